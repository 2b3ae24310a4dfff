Imports System.IO
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M05P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01

''' <summary>
''' The detailed filter editor of M05P01V01 (F03) and its dialogs: import helper F04 (with S03), conversion
''' settings F05, export helper F06, preview S04; the format presets in filterformat/.
''' </summary>
Partial Public Class M05Tests

#Region "helpers"
    ''' <summary>
    ''' Show followed by DoEvents lets the form's pending window messages run before the caller
    ''' reads its controls. This is why every test can query the grid straight after the call.
    ''' </summary>
    Friend Shared Function OpenDetail(mode As String, filterType As String, ioKbn As String, Optional name As String = "") As Frm420107M05P01V01_F03
        Dim frm As New Frm420107M05P01V01_F03(mode, filterType, ioKbn, name)
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' The grid is bound to a DataTable. DirectCast throws if the data source is any other type, so
    ''' a rebinding to another source type fails here first.
    ''' </summary>
    Private Shared Function GridTable(frm As Frm420107M05P01V01_F03) As DataTable
        Return DirectCast(frm.frgGrid.DataSource, DataTable)
    End Function

    Private Shared Function FieldRow(frm As Frm420107M05P01V01_F03, field As String) As DataRow
        ' The field name is placed inside single quotes in the filter expression, so it must hold
        ' no quote. The (0) index throws when no row of the grid table has that field_nm.
        Return GridTable(frm).Select("field_nm = '" & field & "'")(0)
    End Function

    ''' <summary>The grid row of a field.</summary>
    Private Shared Function GridRow(frm As Frm420107M05P01V01_F03, field As String) As Integer
        ' Converts the row's index in the DataTable to a grid row by adding the fixed header rows.
        ' For example, table row 4 with one fixed row is grid row 5. This holds while the grid
        ' shows the table's rows in their stored order.
        Return GridTable(frm).Rows.IndexOf(FieldRow(frm, field)) + frm.frgGrid.Rows.Fixed
    End Function

    ''' <summary>A Shift_JIS CSV sample of the given lines, each cell in double quotes.</summary>
    Private Shared Function SampleCsv(ParamArray lines As String()) As String
        ' The file name comes from TempFile, so each sample gets its own file and concurrent
        ' samples never collide.
        Dim file As String = TempFile(".csv")
        ' Each line is split at commas and every cell is wrapped in double quotes. For example,
        ' A1,山田,0312345678 becomes "A1","山田","0312345678". A cell therefore cannot itself contain
        ' a comma.
        Dim quoted = lines.Select(Function(l) String.Join(",", l.Split(","c).Select(Function(c) ControlChars.Quote & c & ControlChars.Quote)))
        IO.File.WriteAllLines(file, quoted, Text.Encoding.GetEncoding("Shift_JIS"))
        Return file
    End Function

    ''' <summary>A free layout (no format preset): quoted comma-separated Shift_JIS with one header line.</summary>
    Friend Shared Sub SetFreeCsvLayout(frm As Frm420107M05P01V01_F03, file As String)
        ' The format preset is set first. A preset locks and fills the layout controls, as the
        ' first test shows, so the values below must come after it.
        frm.cboFormatSbt.SelectedValue = "00"
        frm.cboDataForm.SelectedValue = "1"
        frm.cboHeaderUmu.SelectedValue = "1"
        frm.txtColheaderLineCnt.Text = "1"
        frm.cboKugiriKbn.SelectedValue = "1"
        frm.cboKakomiKbn.SelectedValue = "1"
        frm.cboCharSet.SelectedValue = "1"
        frm.txtFilePath.Text = file
    End Sub

    ''' <summary>Grid event arguments for a cell, as the grid raises them.</summary>
    Private Shared Function CellArgs(row As Integer, col As Integer) As C1.Win.C1FlexGrid.RowColEventArgs
        ' The grid's RowColEventArgs constructor is not public. It is reached through reflection
        ' with NonPublic and Instance binding, passing row and column in that order.
        Return DirectCast(Activator.CreateInstance(GetType(C1.Win.C1FlexGrid.RowColEventArgs), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {row, col}, Nothing), C1.Win.C1FlexGrid.RowColEventArgs)
    End Function

    ''' <summary>Presses the helper button of a field's row, as its auxinfo cell (grid column 14) does.</summary>
    Friend Shared Sub ClickHelper(frm As Frm420107M05P01V01_F03, field As String)
        ' Calls the form's private cell-button handler with the grid as sender, exactly as a click
        ' on the row's column 14 would.
        Invoke(frm, "frgGrid_CellButtonClick", frm.frgGrid, CellArgs(GridRow(frm, field), 14))
    End Sub

    Private Shared Function Values(row As DataRow, ParamArray columns As String()) As String()
        ' Convert.ToString turns DBNull into an empty string. Columns left unset therefore compare
        ' as "", as format_sbt does in the free-layout test.
        Return columns.Select(Function(c) Convert.ToString(row(c))).ToArray()
    End Function

    ''' <summary>Saves a detailed filter of the logged-in user: its header and the given auxiliary rows (field, column).</summary>
    Private Shared Sub AddDetailFilter(name As String, ioKbn As String, formatSbt As String, weightUnit As String, ParamArray aux As Object())
        ' The header gets fixed values: display_seq 1, filter_sbt '2', kotei_pos 20, kotei_reccnt
        ' 3, kotei_itemcnt 2. Parameters :p0 to :p3 are the user keys, then name, ioKbn, formatSbt
        ' and weightUnit. The modify test reads the 3 back.
        Dim user As Object() = UserKeys()
        TestDb.Execute("INSERT INTO T070MstStgInpOupHer (com_member_id, com_pc_id, login_group_id, login_user_id, data_nm, io_kbn, display_seq, filter_sbt, data_ptn, format_sbt," &
                       " data_form, header_umu, colheader_line_cnt, kugiri_kbn, kakomi_kbn, charset, data_type, weight_unit, kotei_pos, kotei_reccnt, kotei_itemcnt, ins_ymd, upd_ymd)" &
                       " VALUES (:p0, :p1, :p2, :p3, :p4, :p5, 1, '2', '1', :p6, '1', '1', 1, '1', '1', '1', '1', :p7, 20, 3, 2, '2024-01-01 10:00:00', '2024-01-01 10:00:00')",
                       user.Concat({name, ioKbn, formatSbt, weightUnit}).ToArray())
        For i As Integer = 0 To aux.Length - 1 Step 2
            TestDb.Execute("INSERT INTO T070MstStgAuxInpOupBDw (com_member_id, com_pc_id, login_group_id, login_user_id, filter_nm, io_kbn, field_nm, renban, column_seq_no, column_row_no, column_split_no, ins_ymd, upd_ymd)" &
                           " VALUES (:p0, :p1, :p2, :p3, :p4, :p5, :p6, 1, :p7, 1, 1, '2024-01-01 10:00:00', '2024-01-01 10:00:00')", user.Concat({name, ioKbn, aux(i), aux(i + 1)}).ToArray())
        Next
    End Sub

    ''' <summary>A fresh database whose member may use the convenience (08) and integrated-label (09) formats.</summary>
    Private Shared Sub OfferAllFormats()
        TestDb.Reset()
        ' Both member flags are turned on so the convenience and integrated-label presets become
        ' selectable.
        TestDb.Execute("UPDATE T070MemberDic SET mlt_add_mode_kbn = '1', FixLnkageUtlPbyFlg = '1'")
        ' The context is initialised again after the update so the changed member flags are read;
        ' without it the new flag values would not be seen.
        Configuration.SystemContext.Initialize()
    End Sub
#End Region

    <Fact>
    Public Sub NewDetailedFilterTakesTheLockedLayoutOfTheChosenFormatPreset()
        TestDb.Reset()
        Dim seen As String = Nothing
        Using list As New Frm420107M05P01V01_F01()
            list.Show()
            Application.DoEvents()
            ' The answerer handles the dialogs in the order they open: first S02, then the F03
            ' editor that S02's OK leads to from list.Insert.
            Using answerer As New DialogAnswerer(
                Sub(s02)
                    Dim s = DirectCast(s02, Frm420107M05P01V01_S02)
                    s.rdoComplexEdit.Checked = True
                    s.cmbFilterType.SelectedValue = "1"
                    Click(s, "btnOk_Click")
                End Sub,
                Sub(f)
                    Dim f03 = DirectCast(f, Frm420107M05P01V01_F03)
                    ' Choosing preset 01 stores RAKUTEN_TSUJO as format_sbt, so the combo code
                    ' differs from the saved value.
                    f03.cboFormatSbt.SelectedValue = "01"
                    Dim row As Integer = GridRow(f03, "todoke_kokyaku1_nm")
                    ' Records whether data form, character set and the item_pos column are
                    ' editable, the delimiter, quote and header-line values the preset filled in,
                    ' and one field's auxinfo and check_not_null cells.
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
        ' The preset locks all three editors (False) and sets each layout value and the field's
        ' not-null check to 1.
        Assert.Equal("False,False,False,1,1,1,あり,1", seen)
        Dim head As DataRow = TestDb.Query("SELECT * FROM T070MstStgInpOupHer WHERE data_nm = '楽天取込'").Rows(0)
        Assert.Equal({"1", "2", "1", "RAKUTEN_TSUJO", "1", "1"}, Values(head, "io_kbn", "filter_sbt", "data_ptn", "format_sbt", "data_form", "charset"))
        Dim aux = TestDb.Query("SELECT field_nm, column_seq_no FROM T070MstStgAuxInpOupBDw WHERE filter_nm = '楽天取込' ORDER BY column_seq_no")
        Assert.Equal(14, aux.Rows.Count)
        Assert.Equal("todoke_kokyaku1_nm", CStr(aux.Rows(4)("field_nm")))
    End Sub

    <Fact>
    Public Sub ImportHelperWalksTheSampleRowsAndSetsThePiecesOfAField()
        TestDb.Reset()
        ' One header line and one data line; SetFreeCsvLayout declares one header line.
        Dim csv As String = SampleCsv("受注,氏名,電話", "A1,山田,0312345678")
        Dim shown As New List(Of String)
        Using frm = OpenDetail("new", "1", "1")
            SetFreeCsvLayout(frm, csv)
            Using answerer As New DialogAnswerer(
                Sub(f)
                    Dim f04 = DirectCast(f, Frm420107M05P01V01_F04)
                    ' The column dropdown lists each header cell as "number.text", numbered from
                    ' 1.
                    shown.Add(String.Join("|", f04.cboColumnSeqNo.Items.Cast(Of Controls.DropDownItem)().Select(Function(i) i.Text)))
                    ' Row 0 of the helper grid is the data line, not the header. Its cell 1 is the
                    ' second column, 山田.
                    shown.Add(CStr(DirectCast(f04.frgGrid.DataSource, DataTable).Rows(0)(1)))
                    f04.chkColumnSeqNo.Checked = True
                    f04.cboColumnSeqNo.SelectedValue = "2"
                    Click(f04, "btnAdd_Click")
                    f04.chkItemFix.Checked = True
                    f04.txtItemFix.Text = "様"
                    Click(f04, "btnAdd_Click")
                    ' Two pieces are added (column 2, then the fixed text 様), and the set-value
                    ' box lists them one per line, read here as 2.氏名/様.
                    shown.Add(f04.txtSetValue.Text.Replace(vbCrLf, "/"))
                    ' Delete drops the fixed-text piece, leaving only column 2; the saved value
                    ' below is therefore just "2".
                    Click(f04, "btnDel_Click")
                    Click(f04, "btnNext_Click")
                    f04.chkColumnSeqNo.Checked = True
                    f04.cboColumnSeqNo.SelectedValue = "3"
                    f04.txtSplitFrom.Text = "1"
                    f04.txtSplitTo.Text = "2"
                    Click(f04, "btnAdd_Click")
                    ' Previous returns to the first field, whose value now reads only 2.氏名.
                    Click(f04, "btnPrevious_Click")
                    shown.Add(f04.txtSetValue.Text.Trim())
                    Click(f04, "btnClose_Click")
                End Sub)
                ClickHelper(frm, "todoke_kokyaku1_nm")
            End Using
            Assert.Equal({"1.受注|2.氏名|3.電話", "山田", "2.氏名/様", "2.氏名"}, shown)
            ' In the editor grid the field keeps only the column number, and auxinfo marks that
            ' auxiliary data exists.
            Assert.Equal({"2", "あり"}, Values(FieldRow(frm, "todoke_kokyaku1_nm"), "set_value_val", "auxinfo"))
            Assert.Equal({"3(1:2)", "あり"}, Values(FieldRow(frm, "todoke_kokyaku2_nm"), "set_value_val", "auxinfo"))

            frm.txtDataNm.Text = "自由取込"
            ' An answerer is in place for any message the save raises.
            Using answerer As New DialogAnswerer()
                Click(frm, "btnUpdate_Click")
            End Using
        End Using
        Dim aux = TestDb.Query("SELECT field_nm, renban, column_seq_no, split_srt, split_len FROM T070MstStgAuxInpOupBDw WHERE filter_nm = '自由取込' ORDER BY field_nm")
        ' The whole-column piece leaves split_srt and split_len empty, while the split piece
        ' stores 1 and 2. Rows are ordered by field name.
        Assert.Equal({"todoke_kokyaku1_nm:1:2::", "todoke_kokyaku2_nm:1:3:1:2"}, aux.Rows.Cast(Of DataRow).Select(Function(r) String.Join(":", r.ItemArray.Select(Function(v) Convert.ToString(v)))))
        Dim head As DataRow = TestDb.Query("SELECT * FROM T070MstStgInpOupHer WHERE data_nm = '自由取込'").Rows(0)
        ' Preset 00 saves an empty format_sbt, and the chosen sample path is kept in file_path.
        Assert.Equal({"", "1", "1", "1", "1", "1", csv}, Values(head, "format_sbt", "data_form", "kugiri_kbn", "kakomi_kbn", "charset", "colheader_line_cnt", "file_path"))
    End Sub

    <Fact>
    Public Sub ExportHelperSetsTheFieldsAndFixedTextOfEachOutputColumn()
        TestDb.Reset()
        Dim shown As New List(Of String)
        ' io_kbn 2 makes the same helper button open the export helper F06 instead of F04.
        Using frm = OpenDetail("new", "1", "2")
            SetFreeCsvLayout(frm, TempFile(".csv"))
            Using answerer As New DialogAnswerer(
                Sub(f)
                    Dim f06 = DirectCast(f, Frm420107M05P01V01_F06)
                    Dim list As DataTable = DirectCast(f06.frgDBList.DataSource, DataTable)
                    list.Select("field_nm = 'todoke_kokyaku2_nm'")(0)("chk_sel") = 1
                    f06.chkColumnSeqNo.Checked = True
                    Click(f06, "btnAdd_Click")
                    shown.Add(f06.txtOutputPos.Text & ":" & f06.txtSetValue.Text)
                    ' Next moves to output column 2. 様 is added and deleted again, so only 御中
                    ' remains there.
                    Click(f06, "btnNext_Click")
                    f06.chkItemFix.Checked = True
                    f06.txtItemFix.Text = "様"
                    Click(f06, "btnAdd_Click")
                    Click(f06, "btnDel_Click")
                    f06.chkItemFix.Checked = True
                    f06.txtItemFix.Text = "御中"
                    Click(f06, "btnAdd_Click")
                    shown.Add(f06.txtOutputPos.Text & ":" & f06.txtSetValue.Text)
                    Click(f06, "btnClose_Click")
                End Sub)
                ClickHelper(frm, "todoke_kokyaku1_nm")
            End Using
            Assert.Equal({"1:[お届け先 名称1]／[お届け先 名称2]", "2:御中"}, shown)
            ' The rebuilt value keeps the LF of its leading line break (BindAuxData).
            Assert.Equal({vbLf & "1", "あり"}, Values(FieldRow(frm, "todoke_kokyaku2_nm"), "set_value_val", "auxinfo"))

            frm.txtDataNm.Text = "自由出力"
            Using answerer As New DialogAnswerer()
                Click(frm, "btnUpdate_Click")
            End Using
        End Using
        Dim aux = TestDb.Query("SELECT field_nm, column_seq_no, column_row_no, column_split_no, item_fix, split_srt, io_kbn FROM T070MstStgAuxInpOupBDw WHERE filter_nm = '自由出力' ORDER BY column_seq_no, column_split_no")
        ' Fixed text is saved as a _itemfix row with item_fix 御中 and split_srt -1. Every row
        ' carries io_kbn 2. Rows are ordered by column, then split.
        Assert.Equal({"todoke_kokyaku1_nm:1:1:1:::2", "todoke_kokyaku2_nm:1:1:2:::2", "_itemfix:2:1:1:御中:-1:2"}, aux.Rows.Cast(Of DataRow).Select(Function(r) String.Join(":", r.ItemArray.Select(Function(v) Convert.ToString(v)))))
        Assert.Equal("2", CStr(TestDb.Query("SELECT io_kbn FROM T070MstStgInpOupHer WHERE data_nm = '自由出力'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ModifyLoadsTheSavedFilterReappliesItsFormatLockAndSavesTheChange()
        TestDb.Reset()
        ' A YUPA_STANDARD2 filter whose header has kotei_reccnt 3 and whose name field sits at
        ' column 7.
        AddDetailFilter("標準v2", "1", "YUPA_STANDARD2", "1", "okyakusama_kanri_no", 1, "todoke_kokyaku1_nm", 7)
        Dim seen As String = Nothing
        Using list As New Frm420107M05P01V01_F01()
            list.Show()
            Application.DoEvents()
            ' Grid row 1 is the first data row under the fixed header row, so Modify opens this
            ' filter.
            list.frgGridInput.Select(1, 1, 1, 1)
            Using answerer As New DialogAnswerer(
                Sub(f)
                    Dim f03 = DirectCast(f, Frm420107M05P01V01_F03)
                    ' Captures the name lock, the combo code shown for the stored preset, the
                    ' data-form lock, the editable record count with its loaded 3, and the field's
                    ' column.
                    seen = String.Join(",", f03.txtDataNm.Enabled, CStr(f03.cboFormatSbt.Value), f03.cboDataForm.Enabled, f03.txtKoteiReccnt.Enabled,
                                       f03.txtKoteiReccnt.Text, CStr(FieldRow(f03, "todoke_kokyaku1_nm")("set_value_val")).Trim())
                    ' Only the record count changes. The save must keep the preset and the
                    ' auxiliary column 7, which the asserts below check.
                    f03.txtKoteiReccnt.Text = "8"
                    Click(f03, "btnUpdate_Click")
                    f03.Close()
                End Sub)
                list.Modify()
            End Using
        End Using
        Assert.Equal("False,11,False,True,3,7", seen)
        Dim head As DataRow = TestDb.Query("SELECT * FROM T070MstStgInpOupHer WHERE data_nm = '標準v2'").Rows(0)
        Assert.Equal({"8", "YUPA_STANDARD2"}, Values(head, "kotei_reccnt", "format_sbt"))
        Assert.Equal("7", CStr(TestDb.Query("SELECT column_seq_no FROM T070MstStgAuxInpOupBDw WHERE filter_nm = '標準v2' AND field_nm = 'todoke_kokyaku1_nm'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ConversionSettingsOfF05AreSavedWithTheFilter()
        TestDb.Reset()
        Using frm = OpenDetail("new", "1", "1")
            SetFreeCsvLayout(frm, TempFile(".csv"))
            Using answerer As New DialogAnswerer(
                Sub(f)
                    Dim f05 = DirectCast(f, Frm420107M05P01V01_F05)
                    ' A 1-to-n row with all five dest_ columns at 0 is saved as exchange_sbt 1,
                    ' with its haiso_sbt and dest_comprint_no kept.
                    Dim oneToN As DataTable = DirectCast(f05.frgGrid_1n.DataSource, DataTable)
                    Dim row As DataRow = oneToN.NewRow()
                    For Each c In {"dest_yubin_sbt", "dest_horei_sbt", "dest_moto_chaku_sbt", "dest_daibiki_sbt", "dest_sec_sbt"}
                        row(c) = "0"
                    Next
                    row("haiso_sbt") = "宅配便"
                    row("dest_comprint_no") = "YP0001"
                    oneToN.Rows.Add(row)
                    ' The single-setting controls are saved as exchange_sbt 2. Count and weight
                    ' are joined as 3,10 in haiso_sbt, and dest_horei_sbt is 1.
                    f05.txtCntLimit_1.Text = "3"
                    f05.txtWeightLimit_1.Text = "10"
                    f05.cboDestYubinSbt_1.Value = "0"
                    f05.cboDestHoreiSbt_1.Value = "1"
                    f05.cboDestMotoChakuSbt_1.Value = "0"
                    f05.cboDestSecSbt_1.Value = "0"
                    f05.txtDestComprintNo_1.SelectedValue = "YP0001"
                    ' One code-conversion row, 殿 to 1, is saved in T070MstConvrnCod with
                    ' exchange_code_sbt 10.
                    Dim keisho As DataTable = DirectCast(f05.frgKeishoChange.DataSource, DataTable)
                    keisho.Rows.Add(keisho.NewRow())
                    keisho.Rows(0)("henkanmae_cd") = "殿"
                    keisho.Rows(0)("henkanato1_cd") = "1"
                    f05.cboTodokesakiUpdKbn.Value = "1"
                    f05.cboSyohinMst.Value = "2"
                    Click(f05, "btnUpdate_Click")
                End Sub)
                Click(frm, "btnConditionSetting_Click")
            End Using
            frm.txtDataNm.Text = "変換"
            Using answerer As New DialogAnswerer()
                Click(frm, "btnUpdate_Click")
            End Using
        End Using
        Dim dlv = TestDb.Query("SELECT exchange_sbt, haiso_sbt, dest_horei_sbt, dest_comprint_no FROM T070MstConvrnDlvCla WHERE filter_nm = '変換' ORDER BY exchange_sbt")
        Assert.Equal({"1:宅配便:0:YP0001", "2:3,10:1:YP0001"}, dlv.Rows.Cast(Of DataRow).Select(Function(r) String.Join(":", r.ItemArray.Select(Function(v) Convert.ToString(v)))))
        Assert.Equal({"10", "殿", "1"}, Values(TestDb.Query("SELECT * FROM T070MstConvrnCod WHERE filter_nm = '変換'").Rows(0), "exchange_code_sbt", "henkanmae_cd", "henkanato1_cd"))
        Dim head As DataRow = TestDb.Query("SELECT * FROM T070MstStgInpOupHer WHERE data_nm = '変換'").Rows(0)
        Assert.Equal({"1", "", "2", "0", "1"}, Values(head, "todokesaki_upd_kbn", "goirainushi_upd_kbn", "shohin_upd_kbn", "torikomi_cnd_kbn", "yuubin_sbt_trs_kbn"))
    End Sub

    <Fact>
    Public Sub ChangingTheWeightUnitRescalesTheWeightsOfTheConversionSettings()
        TestDb.Reset()
        AddDetailFilter("重量", "1", "", "1")
        Dim user As Object() = UserKeys()
        ' Count 3 and weight 5 are stored together as '3,5' in haiso_sbt, and the condition row
        ' has weight_limit 2. The header's weight unit is 1, shown as kg.
        TestDb.Execute("INSERT INTO T070MstConvrnDlvCla (com_member_id, com_pc_id, login_group_id, login_user_id, filter_nm, exchange_sbt, haiso_sbt) VALUES (:p0, :p1, :p2, :p3, '重量', '2', '3,5')", user)
        TestDb.Execute("INSERT INTO T070MstCndCaptur (com_member_id, com_pc_id, login_group_id, login_user_id, filter_nm, seq_no, cnt_limit, weight_limit) VALUES (:p0, :p1, :p2, :p3, '重量', 1, 4, 2)", user)
        Dim shown As New List(Of String)
        Dim readF05 As Action(Of Form) =
            Sub(f)
                Dim f05 = DirectCast(f, Frm420107M05P01V01_F05)
                shown.Add(f05.lblWeightUnit_1.Text & ":" & f05.txtCntLimit_1.Text & ":" & f05.txtWeightLimit_1.Text & ":" & f05.txtCndWeightLimit_1.Text)
                f05.Close()
            End Sub
        Using frm = OpenDetail("modify", "1", "1", "重量")
            ' The sequence is F05, OK, F05, OK, F05. Each unit change raises one confirmation,
            ' answered OK, between the three openings of F05.
            Using answerer As New DialogAnswerer(readF05, DialogResult.OK, readF05, DialogResult.OK, readF05)
                Click(frm, "btnConditionSetting_Click")
                frm.cboWeightUnit.SelectedValue = "0"
                Click(frm, "btnConditionSetting_Click")
                frm.cboWeightUnit.SelectedValue = "1"
                Click(frm, "btnConditionSetting_Click")
                ' Only the two unit changes raise the message I0742010215; the three openings of
                ' F05 do not.
                Assert.Equal(2, answerer.Seen.Where(Function(t) t.Contains(Utility.MessageManger.GetMessage("I0742010215"))).Count())
            End Using
        End Using
        ' Switching to unit 0 multiplies the weights by 1000 (5 becomes 5000, 2 becomes 2000), and
        ' switching back divides them again. The count stays 3.
        Assert.Equal({"kg:3:5:2", "g:3:5000:2000", "kg:3:5:2"}, shown)
    End Sub

    <Fact>
    Public Sub SwitchingTheWeightUnitToKgAndBackKeepsGramsThatAreNotWholeKilograms()
        TestDb.Reset()
        AddDetailFilter("グラム", "1", "", "0")
        Dim user As Object() = UserKeys()
        ' Weights 1500 and 2500 under unit 0 (grams) are not whole kilograms.
        TestDb.Execute("INSERT INTO T070MstConvrnDlvCla (com_member_id, com_pc_id, login_group_id, login_user_id, filter_nm, exchange_sbt, haiso_sbt) VALUES (:p0, :p1, :p2, :p3, 'グラム', '2', '3,1500')", user)
        TestDb.Execute("INSERT INTO T070MstCndCaptur (com_member_id, com_pc_id, login_group_id, login_user_id, filter_nm, seq_no, cnt_limit, weight_limit) VALUES (:p0, :p1, :p2, :p3, 'グラム', 1, 4, 2500)", user)
        Dim shown As String = Nothing
        Using frm = OpenDetail("modify", "1", "1", "グラム")
            ' The two OK answers go to the confirmations of the two unit changes, and the handler
            ' to F05.
            Using answerer As New DialogAnswerer(DialogResult.OK, DialogResult.OK,
                Sub(f)
                    Dim f05 = DirectCast(f, Frm420107M05P01V01_F05)
                    shown = f05.lblWeightUnit_1.Text & ":" & f05.txtWeightLimit_1.Text & ":" & f05.txtCndWeightLimit_1.Text
                    f05.Close()
                End Sub)
                frm.cboWeightUnit.SelectedValue = "1"
                frm.cboWeightUnit.SelectedValue = "0"
                Click(frm, "btnConditionSetting_Click")
            End Using
        End Using
        ' After going to kg and back, the gram values are still 1500 and 2500.
        Assert.Equal("g:1500:2500", shown)
    End Sub

    <Fact>
    Public Sub PreviewOfAPresetAsksTheColumnCountAndShowsEachFieldsColumnOrFixedValue()
        ' Preset 09 can only be chosen when the member flags allow it.
        OfferAllFormats()
        Dim shown As DataTable = Nothing
        Using frm = OpenDetail("new", "1", "1")
            frm.cboFormatSbt.SelectedValue = "09"
            ' Preset 09 points the file path at sample/sample.csv under the program folder.
            Assert.Equal(Path.Combine(My.Application.Info.DirectoryPath, "sample", "sample.csv"), frm.txtFilePath.Text.Replace("\", "/"))
            ' A fixed value is written straight into the grid's table so the preview shows it for
            ' that field.
            FieldRow(frm, "todoke_kokyaku2_nm")("item_fix") = "御中"
            Using answerer As New DialogAnswerer(
                Sub(s03)
                    ' S03 asks how many columns to preview. Field 代引金額 sits at column 15, so 15
                    ' columns are needed to include it.
                    DirectCast(s03, Frm420107M05P01V01_S03).txtCnt.Text = "15"
                    Click(s03, "btnOk_Click")
                End Sub,
                Sub(s04)
                    shown = DirectCast(DirectCast(s04, Frm420107M05P01V01_S04).frgPreviewList.DataSource, DataTable)
                    s04.DialogResult = DialogResult.OK
                End Sub)
                Click(frm, "btnPreview_Click")
            End Using
        End Using
        Dim values = shown.Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r("field_nm")), Function(r) CStr(r("field_value")))
        ' A mapped field shows its column as "n項目目", a fixed value shows itself, and an unmapped
        ' field stays empty.
        Assert.Equal("5項目目", values("お届け先 名称1"))
        Assert.Equal("15項目目", values("代引金額"))
        Assert.Equal("御中", values("お届け先 名称2"))
        Assert.Equal("", values("お届け先 住所3"))
    End Sub

    <Fact>
    Public Sub ExcelSampleGivesTheSheetListAndTheImportHelpersColumns()
        TestDb.Reset()
        Dim xlsx As String = TempFile(".xlsx")
        Using book As New ClosedXML.Excel.XLWorkbook()
            Dim sheet = book.AddWorksheet("注文")
            sheet.Cell(1, 1).Value = "番号"
            sheet.Cell(1, 2).Value = "宛名"
            ' A numeric cell is used, so the helper grid's text shows how a number is read.
            sheet.Cell(2, 1).Value = 101
            sheet.Cell(2, 2).Value = "鈴木"
            book.AddWorksheet("メモ").Cell(1, 1).Value = "x"
            book.SaveAs(xlsx)
        End Using
        Dim shown As New List(Of String)
        Using frm = OpenDetail("new", "1", "1")
            ' The path is cleared and data form 2 is chosen, so the file dialog below fills in the
            ' workbook.
            SetFreeCsvLayout(frm, "")
            frm.cboDataForm.SelectedValue = "2"
            ' ChooseFile answers the open-file dialog with the workbook path.
            Using answerer As New DialogAnswerer(ChooseFile(xlsx))
                Click(frm, "btnFilePath_Click")
            End Using
            ' The sheet list begins with an empty entry, followed by the sheets in workbook order.
            Assert.Equal({"", "注文", "メモ"}, frm.cboSheetNm.Items.Cast(Of Object)().Select(Function(i) CStr(i)).ToArray())
            frm.cboSheetNm.Text = "注文"
            Using answerer As New DialogAnswerer(
                Sub(f)
                    Dim f04 = DirectCast(f, Frm420107M05P01V01_F04)
                    shown.Add(String.Join("|", f04.cboColumnSeqNo.Items.Cast(Of Controls.DropDownItem)().Select(Function(i) i.Text)))
                    Dim preview As DataTable = DirectCast(f04.frgGrid.DataSource, DataTable)
                    ' The grid's first row is the line below the header, with 101 and 鈴木.
                    shown.Add(String.Join("|", preview.Rows(0).ItemArray))
                    Click(f04, "btnCancel_Click")
                End Sub)
                ClickHelper(frm, "todoke_kokyaku1_nm")
            End Using
        End Using
        Assert.Equal({"1.番号|2.宛名", "101|鈴木"}, shown)
    End Sub

    <Fact>
    Public Sub CheckGridItemWantsTheKindOfHeaderDetailDataAndTheSizeOfFixedLengthData()
        TestDb.Reset()
        Using frm = OpenDetail("new", "1", "1")
            Dim row As Integer = GridRow(frm, "todoke_kokyaku1_nm")
            ' hd_kbn is grid column 5, item_len 7.
            Dim check As Func(Of Integer, Boolean) = Function(col) CBool(Invoke(frm, "CheckGridItem", frm.frgGrid, row, col))
            ' The field gets a position so that it counts as used in the checks below.
            frm.frgGrid(row, "item_pos") = 3
            Using answerer As New DialogAnswerer()
                ' With data type 1 no hd_kbn is needed. Type 3 requires one, so the check fails
                ' until B is entered.
                frm.cboDataType.SelectedValue = "1"
                Assert.True(check(5))
                frm.cboDataType.SelectedValue = "3"
                Assert.False(check(5))
                frm.frgGrid(row, "hd_kbn") = "B"
                Assert.True(check(5))

                ' With data form 3, item_len is required, so the check fails until 10 is entered.
                frm.cboDataForm.SelectedValue = "3"
                Assert.False(check(7))
                frm.frgGrid(row, "item_len") = 10
                Assert.True(check(7))
                ' Row 0 is the grid's fixed header row. It passes without a message, so only the
                ' two failures add messages.
                Assert.True(CBool(Invoke(frm, "CheckGridItem", frm.frgGrid, 0, 7)))
                Assert.Equal(2, answerer.Seen.Count)
                Assert.Contains(Utility.MessageManger.GetMessage("E0742019030", "区分"), answerer.Seen(0))
                Assert.Contains(Utility.MessageManger.GetMessage("E0742019030", "サイズ"), answerer.Seen(1))
            End Using
        End Using
    End Sub

    <Theory>
    <InlineData("1", "08", 16)>
    <InlineData("2", "12", 23)>
    Public Sub AFormatOfTheListTakesItsPresetsColumns(ioKbn As String, code As String, fields As Integer)
        OfferAllFormats()
        Using frm = OpenDetail("new", "1", ioKbn), answerer As New DialogAnswerer()
            frm.cboFormatSbt.SelectedValue = code
            Assert.Equal(code, CStr(frm.cboFormatSbt.SelectedValue))
            ' m_AuxData is public, so GetField needs no binding flags. It holds the preset's
            ' auxiliary rows.
            Dim aux As DataTable = DirectCast(GetType(Frm420107M05P01V01_F03).GetField("m_AuxData").GetValue(frm), DataTable)
            Assert.Equal(fields, aux.Rows.Count)
            ' A chosen preset locks the data form and raises no dialog.
            Assert.False(frm.cboDataForm.Enabled)
            Assert.Empty(answerer.Seen)
        End Using
    End Sub
End Class
