Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>商品を選ぶダイアログ（商品マスタ T070PdtMst を商品名の前方一致で探す）。OK なら選んだ商品を argRow に入れる。</summary>
Public Class SubPdtMstForm
    Inherits SubSelectForm

    Public Sub New()
        MyBase.New("商品選択", "商品名", "shohin_cd|商品番号|100" & vbLf & "shohin_nm|商品名|250" & vbLf & "shohin_suryo|数量|60" & vbLf &
                   "shohin_jyuryo|重量|60" & vbLf & "shohin_tanka|単価|80")
    End Sub

    Protected Overrides Function Search(ByVal argText As String) As DataTable
        Return T070PdtMst.GetShohinDataFromName(argText)
    End Function

    ''' <summary>商品名 argName で探した一覧を開き、OK で選んだ商品を argRow に入れる</summary>
    Public Function showSubDialog(ByRef argRow As T070PdtMst.ProductRow, Optional ByVal argName As String = "") As DialogResult
        ' This is set before ShowPick because the list is filled on load from the search box, so
        ' the first list shown is already searched by argName. The default "" searches with empty
        ' text.
        txtSearch.Text = argName
        Dim row As DataRow = ShowPick()
        If row Is Nothing Then Return DialogResult.Cancel
        ' GetPostRow turns the chosen DataRow into a ProductRow. On Cancel, or with nothing
        ' chosen, argRow keeps its old value.
        argRow = T070PdtMst.GetPostRow(row)
        Return DialogResult.OK
    End Function

End Class
