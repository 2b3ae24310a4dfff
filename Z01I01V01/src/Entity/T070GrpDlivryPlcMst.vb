' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、検索そのものは issue 15 で書く。
Namespace Entity

    ''' <summary>お届け先グループマスタ T070GrpDlivryPlcMst</summary>
    Public Class T070GrpDlivryPlcMst

        ''' <summary>お届け先グループコード argCode の名称（issue 15 まで空 = 見つからない）</summary>
        Public Shared Function GetTodokeGroupNm(ByVal argCode As String) As String
            Return String.Empty
        End Function

    End Class

End Namespace
