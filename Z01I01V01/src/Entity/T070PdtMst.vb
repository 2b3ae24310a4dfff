' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、検索そのものは issue 15 で書く。
Namespace Entity

    ''' <summary>商品マスタ T070PdtMst</summary>
    Public Class T070PdtMst

        ''' <summary>商品 1 件の値</summary>
        Public Structure ProductRow
            Public shohin_cd, shohin_nm, shohin_suryo, shohin_jyuryo, shohin_tanka, size_kbn, kakitome_security_sbt As String
            Public tax_rate_kbn As String
        End Structure

        ''' <summary>セット商品でない商品コード argCode の行（issue 15 まで Nothing）</summary>
        Public Shared Function FindByPrimaryKeyNotSetShohin(ByVal argCode As String, ByVal argDataAccess As Object) As DataRow
            Return Nothing
        End Function

        ''' <summary>商品名 argName の行（issue 15 まで空）</summary>
        Public Shared Function GetShohinDataFromName(ByVal argName As String) As DataTable
            Return New DataTable()
        End Function

        ''' <summary>商品の行を ProductRow にする（issue 15）</summary>
        Public Shared Function GetPostRow(ByVal argRow As DataRow) As ProductRow
            Return New ProductRow()
        End Function

    End Class

End Namespace
