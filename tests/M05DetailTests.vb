Imports System.IO
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M05P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01

<Collection("UI")>
Public Class M05DetailTests

    Private Shared Function OpenDetail(mode As String, filterType As String, ioKbn As String, Optional name As String = "") As Frm420107M05P01V01_F03
        Dim frm As New Frm420107M05P01V01_F03(mode, filterType, ioKbn, name)
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Function GridTable(frm As Frm420107M05P01V01_F03) As DataTable
        Return DirectCast(frm.frgGrid.DataSource, DataTable)
    End Function

    Private Shared Function GridRow(frm As Frm420107M05P01V01_F03, field As String) As Integer
        Return GridTable(frm).Rows.IndexOf(GridTable(frm).Select("field_nm = '" & field & "'")(0)) + frm.frgGrid.Rows.Fixed
    End Function

    <Fact>
    Public Sub NewDetailedFilterTakesTheLockedLayoutOfTheChosenFormatPreset()
        TestDb.Reset()
        Dim seen As String = Nothing
        Using list As New Frm420107M05P01V01_F01()
            list.Show()
            Application.DoEvents()
            Using steps As New FormSteps(
                Sub(s02)
                    Dim s = DirectCast(s02, Frm420107M05P01V01_S02)
                    s.rdoComplexEdit.Checked = True
                    s.cmbFilterType.SelectedValue = "1"
                    Click(s, "btnOk_Click")
                End Sub,
                Sub(f)
                    Dim f03 = DirectCast(f, Frm420107M05P01V01_F03)
                    f03.cboFormatSbt.SelectedValue = "01"
                    Dim row As Integer = GridRow(f03, "todoke_kokyaku1_nm")
                    seen = String.Join(",", f03.cboDataForm.Enabled, f03.cboCharSet.Enabled, f03.frgGrid.Cols("item_pos").AllowEditing,
                                       CStr(f03.cboKugiriKbn.Value), CStr(f03.cboKakomiKbn.Value), f03.txtColheaderLineCnt.Text,
                                       CStr(f03.frgGrid(row, "auxinfo")), CStr(f03.frgGrid(row, "check_not_null")))
                    f03.txtDataNm.Text = "楽天取込"
                    Click(f03, "btnUpdate_Click")
                    f03.Close()
                End Sub)
                list.Insert()
            End Using
        End Using
        Assert.Equal("False,False,False,1,1,1,あり,1", seen)
        Dim head As DataRow = TestDb.Query("SELECT * FROM T070MstStgInpOupHer WHERE data_nm = '楽天取込'").Rows(0)
        Assert.Equal({"1", "2", "1", "RAKUTEN_TSUJO", "1", "1"}, {"io_kbn", "filter_sbt", "data_ptn", "format_sbt", "data_form", "charset"}.Select(Function(c) CStr(head(c))).ToArray())
        Dim aux = TestDb.Query("SELECT field_nm, column_seq_no FROM T070MstStgAuxInpOupBDw WHERE filter_nm = '楽天取込' ORDER BY column_seq_no")
        Assert.Equal(14, aux.Rows.Count)
        Assert.Equal("todoke_kokyaku1_nm", CStr(aux.Rows(4)("field_nm")))
    End Sub
End Class
