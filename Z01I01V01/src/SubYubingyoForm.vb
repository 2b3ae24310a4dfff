Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>郵便局（局留め先）を探すダイアログ（郵便局 T021Office の局名・住所・郵便番号で探す）。</summary>
Public Class SubYubingyoForm
    Inherits SubSelectForm

    ''' <summary>
    ''' Private, so instances are made only inside this class, through ShowSearchDialog.
    ''' </summary>
    Private Sub New()
        MyBase.New("郵便局検索", "局名・住所", "OBsNme|郵便局名|180" & vbLf & "OBsPslNum|郵便番号|70" & vbLf & "OBsAdr|住所|300")
    End Sub

    ''' <summary>
    ''' Name and address match anywhere in the text, but the postal code matches only from its
    ''' start, with hyphens dropped: "100-00" becomes "10000%". Rows whose SysDelFlg is not '0' are
    ''' left out.
    ''' </summary>
    Protected Overrides Function Search(ByVal argText As String) As DataTable
        Return EntityQuery.Fill("SELECT * FROM T021Office WHERE SysDelFlg = '0' AND (OBsNme LIKE :text OR OBsAdr LIKE :text OR OBsPslNum LIKE :zip)" &
                                " ORDER BY OBsPslNum, OBsCod", "text", "%" & argText & "%", "zip", argText.Replace("-", "") & "%")
    End Function

    ''' <summary>
    ''' 郵便局の一覧を開く（argSearch が True なら argName で探した一覧）。OK なら選んだ郵便局を argRow に入れる。
    ''' </summary>
    Public Shared Function ShowSearchDialog(ByVal argName As String, ByVal argSearch As Boolean, ByRef argRow As T021Office.OfficeRow) As DialogResult
        Using form As New SubYubingyoForm()
            ' When argSearch is False, the search box keeps its initial text.
            If argSearch Then form.txtSearch.Text = argName
            Dim row As DataRow = form.ShowPick()
            ' A Nothing pick counts as cancel, and argRow is left unchanged.
            If row Is Nothing Then Return DialogResult.Cancel
            argRow = EntityRow.ToStructure(Of T021Office.OfficeRow)(row)
            Return DialogResult.OK
        End Using
    End Function

End Class
