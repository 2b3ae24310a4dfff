' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。
Namespace Entity

    ''' <summary>空港・カウンター T021Airport</summary>
    Public Class T021Airport

        ''' <summary>空港の一覧（列 VALUE_MEMBER, DISPLAY_MEMBER, AirPrtPslNum, AirPrtLggAcePleNme）</summary>
        Public Shared Function GetT021AirportData() As DataTable
            Dim dt As New DataTable()
            For Each col As String In New String() {"VALUE_MEMBER", "DISPLAY_MEMBER", "AirPrtPslNum", "AirPrtLggAcePleNme"}
                dt.Columns.Add(col, GetType(String))
            Next
            Return dt
        End Function

    End Class

End Namespace
