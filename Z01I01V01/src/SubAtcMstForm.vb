Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>記事を選ぶダイアログ（記事マスタ T070AtcMst の、ログインの範囲の記事を記事内容で探す）。OK なら選んだ記事を argRow に入れる。</summary>
Public Class SubAtcMstForm
    Inherits SubSelectForm

    Public Sub New()
        MyBase.New("記事選択", "記事内容", "kiji_cd|記事コード|100" & vbLf & "kiji_nm|記事内容|450")
    End Sub

    Protected Overrides Function Search(ByVal argText As String) As DataTable
        ' The text is bound as :kiji_nm with % on both sides, so "abc" matches any article whose
        ' content contains abc. LoginScope.USER adds the scope condition after WHERE, and
        ' UserValues gets SystemContext.CommonKiji together with that name and value. Rows with
        ' del_kbn other than '0' are left out, and the rest are sorted by toroku_ymd, then
        ' kiji_cd.
        Return EntityQuery.Fill("SELECT * FROM T070AtcMst WHERE" & LoginScope.USER & " AND del_kbn = '0' AND kiji_nm LIKE :kiji_nm ORDER BY toroku_ymd, kiji_cd",
                                LoginScope.UserValues(SystemContext.CommonKiji, "kiji_nm", "%" & argText & "%"))
    End Function

    Public Function showSubDialog(ByRef argRow As T070AtcMst.ProductRow) As DialogResult
        Dim row As DataRow = ShowPick()
        If row Is Nothing Then Return DialogResult.Cancel
        ' argRow is assigned only when a row came back, so on Cancel the caller's value stays as
        ' it was.
        argRow = EntityRow.ToStructure(Of T070AtcMst.ProductRow)(row)
        Return DialogResult.OK
    End Function

End Class
