Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M05P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01

''' <summary>
''' The import/export filter screens of M05P01V01: the list F01, the simple editor F02 with its detail
''' controls, and the dialogs S01 (copy), S02 (new), S04 (preview).
''' </summary>
Public Class M05Tests

    ''' <summary>
    ''' These five detail tables are keyed by filter_nm. Together with the header table
    ''' T070MstStgInpOupHer, keyed by data_nm, they are the six tables each filter is written to.
    ''' </summary>
    Private Shared ReadOnly DetailTables As String() = {"T070MstStgInpOupBDw", "T070MstStgAuxInpOupBDw", "T070MstConvrnDlvCla", "T070MstConvrnCod", "T070MstCndCaptur"}

#Region "helpers"
    Private Shared Function Detail(frm As Frm420107M05P01V01_F02) As UC420107M05P01V01_Base
        ' The editor keeps its detail control in the private field ucMastDetail, so it is read by
        ' reflection. The base-type cast lets each test cast on to the control its filter type
        ' chose.
        Return DirectCast(GetType(Frm420107M05P01V01_F02).GetField("ucMastDetail", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm), UC420107M05P01V01_Base)
    End Function

    ''' <summary>Drops a dragged column-list entry on a position box, as a drag from lstColumn does.</summary>
    Private Shared Sub Drop(target As Control, text As String)
        ' The drag data carries the text of the list entry, and both the allowed effect and the
        ' effect are Copy.
        Dim args As New DragEventArgs(New DataObject(DataFormats.Text, text), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        ' OnDragDrop is protected, so it is invoked by reflection on Control. This runs the
        ' target's DragDrop handling without a real drag.
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args})
    End Sub

    ''' <summary>Saves a filter of the logged-in user with one row in each detail table.</summary>
    Private Shared Sub AddFilter(name As String, ioKbn As String, Optional formatSbt As String = "")
        ' The four user keys always come first in the parameters, so they fill :p0 to :p3 and the
        ' extra values follow. In the header insert, name, ioKbn and formatSbt become :p4, :p5 and
        ' :p6.
        Dim user As Object() = UserKeys()
        TestDb.Execute("INSERT INTO T070MstStgInpOupHer (com_member_id, com_pc_id, login_group_id, login_user_id, data_nm, io_kbn, display_seq, filter_sbt, data_ptn, format_sbt, data_form, header_umu, colheader_line_cnt, kugiri_kbn, kakomi_kbn, ins_ymd, upd_ymd)" &
                       " VALUES (:p0, :p1, :p2, :p3, :p4, :p5, 1, '1', '1', :p6, '1', '1', 1, '1', '1', '2024-01-01 10:00:00', '2024-01-01 10:00:00')", user.Concat({name, ioKbn, formatSbt}).ToArray())
        ' The single position stored here, 3, is what the modify test expects to find in the name
        ' box.
        TestDb.Execute("INSERT INTO T070MstStgInpOupBDw (com_member_id, com_pc_id, login_group_id, login_user_id, filter_nm, field_nm, io_kbn, item_pos, ins_ymd, upd_ymd)" &
                       " VALUES (:p0, :p1, :p2, :p3, :p4, 'todoke_kokyaku1_nm', :p5, 3, '2024-01-01 10:00:00', '2024-01-01 10:00:00')", user.Concat({name, ioKbn}).ToArray())
        ' One auxiliary row with renban 1 and column 5 is what the modify test reads back in the
        ' first phone box.
        TestDb.Execute("INSERT INTO T070MstStgAuxInpOupBDw (com_member_id, com_pc_id, login_group_id, login_user_id, filter_nm, field_nm, io_kbn, renban, column_seq_no, ins_ymd, upd_ymd)" &
                       " VALUES (:p0, :p1, :p2, :p3, :p4, 'todoke_kokyaku_tel', :p5, 1, 5, '2024-01-01 10:00:00', '2024-01-01 10:00:00')", user.Concat({name, ioKbn}).ToArray())
        ' The conversion and capture tables take no io_kbn, so only the name is appended to the
        ' keys.
        TestDb.Execute("INSERT INTO T070MstConvrnDlvCla (com_member_id, com_pc_id, login_group_id, login_user_id, filter_nm, exchange_sbt, haiso_sbt, dest_yubin_sbt, ins_ymd, upd_ymd)" &
                       " VALUES (:p0, :p1, :p2, :p3, :p4, '1', 'A', '1', '2024-01-01 10:00:00', '2024-01-01 10:00:00')", user.Concat({name}).ToArray())
        TestDb.Execute("INSERT INTO T070MstConvrnCod (com_member_id, com_pc_id, login_group_id, login_user_id, filter_nm, exchange_code_sbt, henkanmae_cd, henkanato1_cd, ins_ymd, upd_ymd)" &
                       " VALUES (:p0, :p1, :p2, :p3, :p4, '1', 'SAMA', '1', '2024-01-01 10:00:00', '2024-01-01 10:00:00')", user.Concat({name}).ToArray())
        TestDb.Execute("INSERT INTO T070MstCndCaptur (com_member_id, com_pc_id, login_group_id, login_user_id, filter_nm, seq_no, cnt_limit, ins_ymd, upd_ymd)" &
                       " VALUES (:p0, :p1, :p2, :p3, :p4, 1, 10, '2024-01-01 10:00:00', '2024-01-01 10:00:00')", user.Concat({name}).ToArray())
    End Sub

    ''' <summary>Rows of each of the six tables for a filter name.</summary>
    Private Shared Function CountRows(name As String) As Integer()
        ' The header count comes first, then one count per DetailTables entry in array order. A
        ' filter written to all six tables gives {1, 1, 1, 1, 1, 1}.
        Dim counts As New List(Of Integer)
        counts.Add(TestDb.Query("SELECT * FROM T070MstStgInpOupHer WHERE data_nm = :p0", name).Rows.Count)
        For Each t In DetailTables
            ' Only the filter name is a parameter; the table name comes from the fixed array.
            counts.Add(TestDb.Query("SELECT * FROM " & t & " WHERE filter_nm = :p0", name).Rows.Count)
        Next
        Return counts.ToArray()
    End Function

    Private Shared Function OpenList() As Frm420107M05P01V01_F01
        Dim frm As New Frm420107M05P01V01_F01()
        frm.Show()
        ' DoEvents lets pending window messages run after Show, before the test reads the grids.
        Application.DoEvents()
        Return frm
    End Function

    Private Shared Function GridNames(grid As Controls.FlexGridEx) As List(Of String)
        ' Names are read from the bound DataTable, not from the grid cells.
        Return DirectCast(grid.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("data_nm"))).ToList()
    End Function

    Private Shared Sub SelectRow(grid As Controls.FlexGridEx, name As String)
        ' The DataTable index plus the fixed rows gives the grid row. A name at index 0 with one
        ' fixed row selects row 1, column 1.
        Dim index As Integer = GridNames(grid).IndexOf(name) + grid.Rows.Fixed
        grid.Select(index, 1, index, 1)
    End Sub

    Private Shared Function OpenEditor(mode As String, filterType As String, ioKbn As String, Optional name As String = "") As Frm420107M05P01V01_F02
        ' Every test here passes "new" as the mode. An empty name is passed unless one is given.
        Dim frm As New Frm420107M05P01V01_F02(mode, filterType, ioKbn, name)
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>The member, PC, group and user of the logged-in user, the first columns of every filter table.</summary>
    Private Shared Function UserKeys() As Object()
        Return {Configuration.SystemContext.ComMemberID, Configuration.SystemContext.ComPcID, Configuration.SystemContext.LoginGroupID, Configuration.SystemContext.LoginUserID}
    End Function

    Private Shared Function TempFile(ext As String) As String
        ' Each call gives a fresh name in the temp folder. The helper does not remove the files.
        Return Path.Combine(Path.GetTempPath(), "m05-" & Guid.NewGuid().ToString("N") & ext)
    End Function
#End Region

    <Fact>
    Public Sub ListsShowImportAndExportFiltersAndHideTheFormatsTheMemberFlagsTurnOff()
        TestDb.Reset()
        ' Two of these import filters carry a format_sbt value, and the member flags are then set
        ' to "0".
        AddFilter("取込A", "1")
        AddFilter("楽天", "1", "RAKUTEN_CONVENIENCE")
        AddFilter("一体", "1", "ITTAI_MT")
        AddFilter("出力A", "2")
        TestDb.Execute("UPDATE T070MemberDic SET mlt_add_mode_kbn = '0', FixLnkageUtlPbyFlg = '0'")

        Using frm = OpenList()
            ' With the flags off, only the import filter without a format is listed, and the
            ' export list shows 出力A.
            Assert.Equal({"取込A"}, GridNames(frm.frgGridInput))
            Assert.Equal({"出力A"}, GridNames(frm.frgGridOutput))
        End Using

        TestDb.Execute("UPDATE T070MemberDic SET mlt_add_mode_kbn = '1', FixLnkageUtlPbyFlg = '1'")
        ' SystemContext is initialized again after the update, before the list is reopened.
        Configuration.SystemContext.Initialize()
        Using frm = OpenList()
            ' With both flags on, all three import filters are listed.
            Assert.Equal(3, GridNames(frm.frgGridInput).Count)
        End Using
    End Sub

    <Fact>
    Public Sub NewOpensTheSimpleEditorOfTheTypeChosenInS02()
        TestDb.Reset()
        Dim chosen As String = Nothing
        Using frm = OpenList()
            ' The handlers take the windows in turn. First S02, where simple edit and filter type
            ' "3" are chosen and OK is clicked; then the F02 it opens, whose type and detail
            ' control are recorded before it closes.
            Using answerer As New DialogAnswerer(
                Sub(s02)
                    Dim s = DirectCast(s02, Frm420107M05P01V01_S02)
                    s.rdoSimpleEdit.Checked = True
                    s.cmbFilterType.SelectedValue = "3"
                    Click(s, "btnOk_Click")
                End Sub,
                Sub(f02)
                    chosen = f02.GetType().Name & ":" & Detail(DirectCast(f02, Frm420107M05P01V01_F02)).GetType().Name
                    f02.Close()
                End Sub)
                frm.Insert()
            End Using
        End Using
        Assert.Equal("Frm420107M05P01V01_F02:UC420107M05P01V01_Kokyaku", chosen)
    End Sub

    <Fact>
    Public Sub NewSimpleFilterFromACsvFileSavesTheDroppedColumns()
        TestDb.Reset()
        Dim csv As String = TempFile(".csv")
        ' Written in the system default encoding, with a header row of three names.
        File.WriteAllText(csv, "code,name,tel" & vbCrLf & "1,佐藤,03" & vbCrLf, Text.Encoding.Default)

        Dim tsv As String = TempFile(".txt")
        File.WriteAllText(tsv, "code" & vbTab & "name" & vbCrLf, Text.Encoding.Default)

        ' The columns are read with the separator chosen.
        Using frm = OpenEditor("new", "1", "1"), answerer As New DialogAnswerer(ChooseFile(tsv))
            ' The separator is chosen before the file is read, so the tab-separated header splits
            ' into two entries. Each entry reads column number, two spaces, ｶﾗﾑ目, then the header
            ' text.
            frm.cmbSeparate.Value = "2"
            Click(frm, "btnSelectFilter_Click")
            Assert.Equal({"1  ｶﾗﾑ目 code", "2  ｶﾗﾑ目 name"}, frm.lstColumn.Items.Cast(Of String)().ToArray())
        End Using

        ' The file choice answers the open dialog, and the two OKs answer the boxes shown while
        ' saving.
        Using frm = OpenEditor("new", "1", "1"), answerer As New DialogAnswerer(ChooseFile(csv), DialogResult.OK, DialogResult.OK)
            Click(frm, "btnSelectFilter_Click")
            Assert.Equal("2  ｶﾗﾑ目 name", frm.lstColumn.Items(1))
            Dim uc = DirectCast(Detail(frm), UC420107M05P01V01_HassoIn)
            ' Entry 1 is column 2, entry 2 is column 3 and entry 0 is column 1. The name gets one
            ' position, and the phone gets two: 3 then 1.
            Drop(uc.txtTodokeKokyaku1Nm, CStr(frm.lstColumn.Items(1)))
            Drop(uc.txtTodokeKokyakuTel_1, CStr(frm.lstColumn.Items(2)))
            Drop(uc.txtTodokeKokyakuTel_2, CStr(frm.lstColumn.Items(0)))
            frm.txtFilterName.Text = "CSV取込"
            frm.txtColumn.Text = "1"
            Click(frm, "btnUpdate_Click")
        End Using

        Dim head As DataRow = TestDb.Query("SELECT * FROM T070MstStgInpOupHer WHERE data_nm = 'CSV取込'").Rows(0)
        ' The header row of the new filter holds "1" for io_kbn, filter_sbt, data_ptn and
        ' data_form.
        Assert.Equal({"1", "1", "1", "1"}, {CStr(head("io_kbn")), CStr(head("filter_sbt")), CStr(head("data_ptn")), CStr(head("data_form"))})
        ' A field with one position is stored in the main detail table as item_pos.
        Assert.Equal("2", CStr(TestDb.Query("SELECT item_pos FROM T070MstStgInpOupBDw WHERE filter_nm = 'CSV取込' AND field_nm = 'todoke_kokyaku1_nm'").Rows(0)(0)))
        Dim tel = TestDb.Query("SELECT renban, column_seq_no FROM T070MstStgAuxInpOupBDw WHERE filter_nm = 'CSV取込' AND field_nm = 'todoke_kokyaku_tel' ORDER BY renban")
        ' A field with several positions goes to the auxiliary table. Ordered by renban, the
        ' columns come back as 3 then 1, in box order rather than column order.
        Assert.Equal({"3", "1"}, tel.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("column_seq_no"))).ToArray())
    End Sub

    <Fact>
    Public Sub ChoosingAnExcelFileListsTheFirstRowOfTheFirstSheet()
        TestDb.Reset()
        Dim xlsx As String = TempFile(".xlsx")
        Using book As New ClosedXML.Excel.XLWorkbook()
            Dim sheet = book.AddWorksheet("S1")
            sheet.Cell(1, 1).Value = "code"
            sheet.Cell(1, 2).Value = "名前"
            sheet.Cell(1, 4).Value = 12
            sheet.Cell(2, 6).Value = "below the header"
            book.AddWorksheet("S2").Cell(1, 1).Value = "other"
            book.SaveAs(xlsx)
        End Using

        Using frm = OpenEditor("new", "6", "1"), answerer As New DialogAnswerer(ChooseFile(xlsx))
            ' This test relies on the machine having Excel installed.
            Assert.True(frm.IsExcelInstall)
            frm.rdoExcel.Checked = True
            Click(frm, "btnSelectFilter_Click")
            ' Only row 1 of sheet S1 is listed. Empty column 3 gives an entry with no text, the
            ' number 12 shows as "12", and the row-2 cell in column 6 adds nothing, so the list
            ' ends at column 4.
            Assert.Equal({"1  ｶﾗﾑ目 code", "2  ｶﾗﾑ目 名前", "3  ｶﾗﾑ目 ", "4  ｶﾗﾑ目 12"}, frm.lstColumn.Items.Cast(Of String)().ToArray())
        End Using
    End Sub

    <Theory>
    <InlineData("1", "1", "UC420107M05P01V01_HassoIn")>
    <InlineData("2", "2", "UC420107M05P01V01_HassoOut")>
    <InlineData("3", "1", "UC420107M05P01V01_Kokyaku")>
    <InlineData("4", "2", "UC420107M05P01V01_Shohin")>
    <InlineData("5", "1", "UC420107M05P01V01_Kiji")>
    <InlineData("6", "2", "UC420107M05P01V01_Group")>
    Public Sub EachFilterTypeOpensItsDetailControlWithItsFieldMaps(filterType As String, ioKbn As String, control As String)
        ' Each filter type and io_kbn pair opens its own detail control. A fresh control still
        ' yields preview rows, but no BDw rows since no position is set.
        TestDb.Reset()
        Using frm = OpenEditor("new", filterType, ioKbn)
            Dim uc = Detail(frm)
            Assert.Equal(control, uc.GetType().Name)
            Assert.NotEmpty(uc.CreatePreviewData(Nothing).Rows)
            Assert.Empty(DirectCast(uc.GetFromData("F", ioKbn)("BDw"), DataTable).Rows)
        End Using
    End Sub

    <Fact>
    Public Sub PreviewShowsTheFileColumnOrFixedValueOfEachField()
        TestDb.Reset()
        Dim csv As String = TempFile(".csv")
        ' A header with two names; entry 1 is column 2, "nm".
        File.WriteAllText(csv, "cd,nm" & vbCrLf, Text.Encoding.Default)
        Dim shown As DataTable = Nothing
        Dim drawn As Boolean = False
        ' The preview handler keeps the table bound to the S04 grid, then renders the grid to a
        ' bitmap to check that a value is really painted.
        Using frm = OpenEditor("new", "6", "1"), answerer As New DialogAnswerer(ChooseFile(csv),
                Sub(s04)
                    Dim grid = DirectCast(s04, Frm420107M05P01V01_S04).frgPreviewList
                    shown = DirectCast(grid.DataSource, DataTable)
                    ' The first row's value is drawn: its cell holds dark pixels.
                    Using bmp As New Drawing.Bitmap(grid.Width, grid.Height)
                        grid.DrawToBitmap(bmp, New Drawing.Rectangle(0, 0, grid.Width, grid.Height))
                        ' Column 1 of row 0 is taken. Inflating by -3 trims 3 pixels on each side,
                        ' and any pixel darker than brightness 0.5 counts as drawn.
                        Dim cell As Drawing.Rectangle = grid.GetCellDisplayRectangle(1, 0, False)
                        cell.Inflate(-3, -3)
                        drawn = Enumerable.Range(cell.Left, cell.Width).Any(Function(x) Enumerable.Range(cell.Top, cell.Height).Any(Function(y) bmp.GetPixel(x, y).GetBrightness() < 0.5))
                    End Using
                    ' Setting DialogResult closes the modal preview.
                    s04.DialogResult = DialogResult.OK
                End Sub)
            Click(frm, "btnSelectFilter_Click")
            Dim uc = DirectCast(Detail(frm), UC420107M05P01V01_Group)
            Drop(uc.txtTodokeGroupCd, CStr(frm.lstColumn.Items(1)))
            ' The group name gets both a fixed value and position 1. The expected preview shows
            ' 固定名 for it, so the fixed value is what appears.
            uc.txtTodokeGroupNmFix.Text = "固定名"
            uc.txtTodokeGroupNm.Text = "1"
            Click(frm, "btnPreview_Click")
        End Using
        Dim values = shown.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("field_value"))).ToList()
        ' The code shows the column name "nm", the name shows the fixed text, and the two unset
        ' fields are empty.
        Assert.Equal({"nm", "固定名", "", ""}, values)
        Assert.True(drawn)
    End Sub

    <Fact>
    Public Sub SavingANewFilterUnderATakenNameIsRefused()
        TestDb.Reset()
        AddFilter("既存", "1")
        ' OK answers the error box.
        Using frm = OpenEditor("new", "6", "1"), answerer As New DialogAnswerer(DialogResult.OK)
            frm.txtFilterName.Text = "既存"
            frm.txtColumn.Text = "1"
            Click(frm, "btnUpdate_Click")
            ' The expected text is built from message E0742019022 with the name filled in.
            Assert.Contains(Utility.MessageManger.GetMessage("E0742019022", "既存"), answerer.Seen.Single())
        End Using
        ' The existing filter keeps one row in each of the six tables.
        Assert.Equal({1, 1, 1, 1, 1, 1}, CountRows("既存"))
    End Sub

    <Fact>
    Public Sub ModifyLoadsTheSavedMappingAndSavesTheChange()
        TestDb.Reset()
        AddFilter("修正対象", "1")
        Dim loaded As String = Nothing
        Using frm = OpenList()
            ' Modify works on the selected row, so the row is chosen first.
            SelectRow(frm.frgGridInput, "修正対象")
            Using answerer As New DialogAnswerer(
                Sub(f)
                    Dim f02 = DirectCast(f, Frm420107M05P01V01_F02)
                    Dim uc = DirectCast(Detail(f02), UC420107M05P01V01_HassoIn)
                    ' The editor opens with the saved name, its name box disabled, and the stored
                    ' position 3 and phone column 5.
                    loaded = f02.txtFilterName.Text & ":" & f02.txtFilterName.Enabled & ":" & uc.txtTodokeKokyaku1Nm.Text & ":" & uc.txtTodokeKokyakuTel_1.Text
                    uc.txtTodokeKokyaku1Nm.Text = "7"
                    Click(f02, "btnUpdate_Click")
                    f02.Close()
                End Sub, DialogResult.OK, DialogResult.OK)
                frm.Modify()
            End Using
        End Using
        Assert.Equal("修正対象:False:3:5", loaded)
        ' The changed position 7 replaces the saved 3.
        Assert.Equal("7", CStr(TestDb.Query("SELECT item_pos FROM T070MstStgInpOupBDw WHERE filter_nm = '修正対象' AND field_nm = 'todoke_kokyaku1_nm'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub GetFromDataTurnsOnePositionIntoADetailRowAndSeveralIntoAuxiliaryRows()
        TestDb.Reset()
        Using frm = OpenEditor("new", "1", "1")
            Dim uc = DirectCast(Detail(frm), UC420107M05P01V01_HassoIn)
            uc.txtTodokeKokyaku1Nm.Text = "2"
            uc.txtTodokeKokyakuTel_1.Text = "4"
            uc.txtTodokeKokyakuTel_3.Text = "6"
            uc.txtTodokeKokyakuTelFix.Text = "0300000000"
            ' GetFromData takes the filter name and io_kbn and returns a Hashtable of DataTables
            ' under keys such as "BDw" and "AuxBDw".
            Dim tables As Hashtable = uc.GetFromData("F", "1")

            Dim bdw = DirectCast(tables("BDw"), DataTable).Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r("field_nm")))
            Assert.Equal({"todoke_kokyaku1_nm", "todoke_kokyaku_tel"}, bdw.Keys.OrderBy(Function(k) k, StringComparer.Ordinal).ToArray())
            Assert.Equal("2", CStr(bdw("todoke_kokyaku1_nm")("item_pos")))
            ' With two phone positions, the BDw row has a null item_pos and carries only the fixed
            ' value.
            Assert.True(IsDBNull(bdw("todoke_kokyaku_tel")("item_pos")))
            Assert.Equal("0300000000", CStr(bdw("todoke_kokyaku_tel")("item_fix")))
            Dim aux = DirectCast(tables("AuxBDw"), DataTable)
            ' The positions go to the auxiliary table with renban counted in box order. Empty box
            ' 2 is skipped, so 4 and 6 get renban 1 and 2.
            Assert.Equal({"1:4", "2:6"}, aux.Rows.Cast(Of DataRow).Select(Function(r) r("renban").ToString() & ":" & r("column_seq_no").ToString()).ToArray())
            ' The name passed to GetFromData, "F", is stamped on each auxiliary row.
            Assert.All(aux.Rows.Cast(Of DataRow), Sub(r) Assert.Equal("F", CStr(r("filter_nm"))))
        End Using
    End Sub

    <Fact>
    Public Sub CopyWritesTheSixTablesUnderTheNewName()
        TestDb.Reset()
        AddFilter("元", "1")
        Using frm = OpenList()
            SelectRow(frm.frgGridInput, "元")
            ' The S01 handler types the new name and clicks OK. Copy then leaves the list enabled
            ' and listing the copy.
            Using answerer As New DialogAnswerer(
                Sub(f)
                    Dim s01 = DirectCast(f, Frm420107M05P01V01_S01)
                    s01.txtNewFilterName.Text = "写"
                    Click(s01, "btnOk_Click")
                End Sub)
                frm.Copy()
            End Using
            Assert.True(frm.Enabled)
            Assert.Contains("写", GridNames(frm.frgGridInput))
        End Using
        ' The copy and the original each hold one row in all six tables.
        Assert.Equal({1, 1, 1, 1, 1, 1}, CountRows("写"))
        Assert.Equal({1, 1, 1, 1, 1, 1}, CountRows("元"))
    End Sub

    <Fact>
    Public Sub DeleteAfterConfirmationRemovesTheSixTablesAndTheWorkFileRow()
        TestDb.Reset()
        AddFilter("消す", "1")
        AddFilter("残す", "1")
        ' The work file sits beside the running program: under the test runner that is the runner's folder.
        Dim configDir As String = Path.Combine(Application.StartupPath, "Configuration")
        ' madeDir records whether the folder already existed, so the Finally block removes it only
        ' if this test made it.
        Dim madeDir As Boolean = Not Directory.Exists(configDir)
        Directory.CreateDirectory(configDir)
        Dim workFile As String = Path.Combine(configDir, "FilterForm.xml")
        Try
            Dim ds As New DataSet
            Dim dt = ds.Tables.Add("Table1")
            ' The work file is DataSet XML with one row per filter, written as Unicode.
            For Each c In {"com_member_id", "com_pc_id", "login_group_id", "login_user_id", "io_kbn", "data_ptn", "data_nm", "file_path", "Flg"}
                dt.Columns.Add(c)
            Next
            For Each name In {"消す", "残す"}
                dt.Rows.Add(Configuration.SystemContext.ComMemberID, Configuration.SystemContext.ComPcID, Configuration.SystemContext.LoginGroupID, Configuration.SystemContext.LoginUserID, "1", "1", name, "", "1")
            Next
            File.WriteAllText(workFile, ds.GetXml(), Text.Encoding.Unicode)

            Using frm = OpenList()
                SelectRow(frm.frgGridInput, "消す")
                ' No on the confirmation deletes nothing.
                Using answerer As New DialogAnswerer(DialogResult.No)
                    frm.Delete()
                End Using
                Assert.Equal({1, 1, 1, 1, 1, 1}, CountRows("消す"))
                Using answerer As New DialogAnswerer(DialogResult.Yes)
                    frm.Delete()
                    ' After Yes, exactly one box is shown: message I0742010008 with the name.
                    Assert.Contains(Utility.MessageManger.GetMessage("I0742010008", "消す"), answerer.Seen.Single())
                End Using
                Assert.Equal({"残す"}, GridNames(frm.frgGridInput))
            End Using
            Assert.Equal({0, 0, 0, 0, 0, 0}, CountRows("消す"))
            Assert.Equal({1, 1, 1, 1, 1, 1}, CountRows("残す"))
            Dim left As New DataSet
            ' The work file is read back and must list only the filter that remains.
            left.ReadXml(workFile)
            Assert.Equal({"残す"}, left.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("data_nm"))).ToArray())
        Finally
            ' Runs even if an assertion fails, so the work file does not outlive the test.
            File.Delete(workFile)
            If madeDir Then Directory.Delete(configDir)
        End Try
    End Sub

    <Fact>
    Public Sub ExportWritesAPasswordZipAndImportBringsItBackUnderAFreeName()
        TestDb.Reset()
        AddFilter("出す", "1")
        Dim zip As String = TempFile(".zip")
        Using frm = OpenList()
            SelectRow(frm.frgGridInput, "出す")
            ' OK answers the box shown first, and the zip path answers the save dialog.
            Using answerer As New DialogAnswerer(DialogResult.OK, ChooseFile(zip))
                frm.OutputFile()
            End Using
            Assert.True(File.Exists(zip))
            ' A wrong password must fail, either in UnZip or in ReadXml, so ThrowsAny accepts any
            ' exception.
            Assert.ThrowsAny(Of Exception)(Sub() Call New DataSet().ReadXml(ZipUtility.UnZip(zip, "wrong")))

            ' The same zip is imported twice while 出す is taken, so the imports get names with _001
            ' and then _002 appended. Each import writes all six tables.
            For Each expected In {"出す_001", "出す_002"}
                Using answerer As New DialogAnswerer(ChooseFile(zip))
                    frm.InputFile()
                End Using
                Assert.Contains(expected, GridNames(frm.frgGridInput))
                Assert.Equal({1, 1, 1, 1, 1, 1}, CountRows(expected))
            Next
        End Using
        ' The second import keeps the exported position 3.
        Assert.Equal("3", CStr(TestDb.Query("SELECT item_pos FROM T070MstStgInpOupBDw WHERE filter_nm = '出す_002'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ExportWritesTheZipWhenTheExportNameSettingHasNoDot()
        TestDb.Reset()
        AddFilter("出す", "1")
        ' constant01 of sys_code_id 11, code_no 1 is set to a value with no dot. The export must
        ' still write the chosen zip.
        TestDb.Execute("UPDATE T070SigStgMst SET constant01 = 'フィルタ設定' WHERE sys_code_id = '11' AND code_no = '1'")
        Dim zip As String = TempFile(".zip")
        Using frm = OpenList(), answerer As New DialogAnswerer(DialogResult.OK, ChooseFile(zip))
            SelectRow(frm.frgGridInput, "出す")
            frm.OutputFile()
        End Using
        Assert.True(File.Exists(zip))
    End Sub

End Class
