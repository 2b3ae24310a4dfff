Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M12P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>Delivery groups: the list M12P01V01 (お届け先グループデータ一覧) and the edit screen DeliveryGroup it opens.</summary>
Public Class M12Tests

    Private Const INSERT_GROUP As String =
        "INSERT INTO T070GrpDlivryPlcMst (com_member_id, com_pc_id, login_group_id, login_user_id, todoke_group_cd, todoke_group_nm," &
        " kokyaku_long_cd, sort_seq, del_kbn, toroku_ymd) VALUES ('0000000001', '001', ' ', 'user01', :p0, :p1, :p2, 0, :p3, '2024-01-01 09:00:00')"
    ''' <summary>
    ''' The parameters are :p0 the long seq that group rows refer to through kokyaku_long_cd, :p1
    ''' the key code searched in the customer dialog and :p2 the first name shown in the edit grid.
    ''' Every other column is a constant shared by all seeded customers.
    ''' </summary>
    Private Const INSERT_CUSTOMER As String =
        "INSERT INTO T070CliMst (com_member_id, com_pc_id, login_group_id, login_user_id, kokyaku_long_seq, kokyaku_key_cd," &
        " kokyaku_otodoke_sbt, kokyaku_goirai_sbt, kokyaku_syuka_sbt, kokyaku1_nm, kokyaku2_nm, kokyaku_zip, kokyaku_adr1, kokyaku_adr2, kokyaku_adr3, kokyaku_tel, del_kbn)" &
        " VALUES ('0000000001', '001', ' ', 'user01', :p0, :p1, '1', '0', '0', :p2, '', '1000001', '東京都千代田区', '千代田1-1', '', '03-0000-0000', '0')"

    ''' <summary>Customers C1 ... C3 (long seq L1 ...); groups G1 (C1, C2), G2 (C3) and G3 (C1) in the trash.</summary>
    Friend Shared Sub Seed()
        ' The database is rebuilt on every call, so each test that opens the list through OpenList
        ' starts from these same rows.
        TestDb.Reset()
        For i As Integer = 1 To 3
            ' For i = 1 this inserts long seq L1, key code C1 and the name 顧客1, which is how a
            ' pick of C2 later saves as L2.
            TestDb.Execute(INSERT_CUSTOMER, "L" & i, "C" & i, "顧客" & i)
        Next
        ' A del_kbn of "0" keeps the row in the live list, and "1" puts it only in the trash view,
        ' as the search test shows with G3.
        TestDb.Execute(INSERT_GROUP, "G1", "東京の得意先", "L1", "0")
        TestDb.Execute(INSERT_GROUP, "G1", "東京の得意先", "L2", "0")
        TestDb.Execute(INSERT_GROUP, "G2", "大阪の得意先", "L3", "0")
        ' G3 reuses customer L1, so L1 sits both in live G1 and in a trashed group.
        TestDb.Execute(INSERT_GROUP, "G3", "古い得意先", "L1", "1")
    End Sub

    ''' <summary>Seeds the groups and opens the list.</summary>
    Private Shared Function OpenList() As Frm420107M12P01V01
        ' The rows are seeded before the form is built, so the search the list runs while loading
        ' already finds G1 and G2.
        Seed()
        Dim frm As New Frm420107M12P01V01()
        frm.Show()
        Return frm
    End Function

    Private Shared Function Codes(grid As FlexGridEx) As String()
        ' Row 0 is the header, so the data rows run from 1 to Count - 1. A grid of three rows
        ' yields the codes of rows 1 and 2, and a grid holding only the header yields an empty
        ' array.
        Return Enumerable.Range(1, grid.Rows.Count - 1).Select(Function(r) CStr(grid(r, "todoke_group_cd"))).ToArray()
    End Function

    Private Shared Function Groups(Optional where As String = "1 = 1") As String()
        ' Each row becomes code:name:customer:del_kbn, for example "G1:東京の得意先:L1:0". The rows are
        ' ordered by code and then customer, so a test can compare exact arrays. The default
        ' condition "1 = 1" returns every row.
        Return TestDb.Query("SELECT todoke_group_cd || ':' || todoke_group_nm || ':' || kokyaku_long_cd || ':' || del_kbn AS g FROM T070GrpDlivryPlcMst WHERE " & where & " ORDER BY todoke_group_cd, kokyaku_long_cd") _
            .Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("g"))).ToArray()
    End Function

    <Fact>
    Public Sub SearchByCodeOrNameInTheLiveListOrTheTrashShowsTheCount()
        Using answerer As New DialogAnswerer(), frm As Frm420107M12P01V01 = OpenList()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            ' G1 has two rows in the table but appears once, because the list shows one line per
            ' group code.
            Assert.Equal({"G1", "G2"}, Codes(grid))
            Assert.Equal("表示件数：2", Find(Of LabelEx)(frm, "lblRowCnt").Text)

            Find(Of EditText)(frm, "todoke_group_cd").Text = "G2"
            Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
            Assert.Equal({"G2"}, Codes(grid))
            Assert.Equal("表示件数：1", Find(Of LabelEx)(frm, "lblRowCnt").Text)

            ' With the code box emptied, only the name condition applies, and the partial text 東京
            ' matches G1's name 東京の得意先.
            Find(Of EditText)(frm, "todoke_group_cd").Text = ""
            Find(Of EditText)(frm, "todoke_group_nm").Text = "東京"
            Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
            Assert.Equal({"G1"}, Codes(grid))
            Assert.Equal("東京の得意先", grid(1, "todoke_group_nm"))

            Find(Of EditText)(frm, "todoke_group_nm").Text = ""
            ' With no conditions, the trash view finds only G3, whose rows alone carry del_kbn
            ' "1".
            Find(Of CheckBoxEx)(frm, "chkGomi").Checked = True
            Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
            Assert.Equal({"G3"}, Codes(grid))
            Assert.Equal("表示件数：1", Find(Of LabelEx)(frm, "lblRowCnt").Text)
            ' No message box has appeared so far; every search up to here found rows.
            Assert.Empty(answerer.Seen)

            ' Nothing found: the list empties and says so.
            Find(Of EditText)(frm, "todoke_group_cd").Text = "G9"
            ' The trash box is still ticked, and G9 matches nothing. Single() checks that the
            ' not-found message is the one and only dialog recorded.
            Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
            Assert.Equal(1, grid.Rows.Count)
            Assert.Equal("表示件数：0", Find(Of LabelEx)(frm, "lblRowCnt").Text)
            Assert.Contains("該当するお届けグループマスタデータはありません。", answerer.Seen.Single())

            ' Leaving the code box fills in the group's name.
            Find(Of EditText)(frm, "todoke_group_cd").Text = "G2"
            ' Focus moves from the code box to the name box, so the code box's leave handling runs
            ' and looks up G2's name.
            Find(Of EditText)(frm, "todoke_group_cd").Focus()
            Find(Of EditText)(frm, "todoke_group_nm").Focus()
            Assert.Equal("大阪の得意先", Find(Of EditText)(frm, "todoke_group_nm").Text)
        End Using
    End Sub

    ''' <summary>Presses the "..." button of the customer cell of grid row <paramref name="row"/> (the customer dialog opens).</summary>
    Private Shared Sub PickCustomer(edit As Form, row As Integer)
        Dim grid = Find(Of FlexGridEx)(edit, "frgGrid")
        ' The current row is set first, so the cell button acts on that row. The dialog it opens
        ' is answered by the next step queued on the DialogAnswerer.
        grid.Row = row
        ClickCellButton(grid, row, "kokyaku_nm")
    End Sub

    ''' <summary>Fills code and name on the edit screen (mode 1), picks the customer code of the dialog's search into row 1, then 適用.</summary>
    Private Shared Function NewGroupStep(code As String, name As String, customer As String) As Action(Of Form)
        ' The edit screen opens while frm.Insert is still running, so the steps are built as a
        ' lambda and queued before Insert is called.
        Return Sub(edit)
                   Find(Of EditText)(edit, "txtCode").Text = code
                   Find(Of EditText)(edit, "txtName").Text = name
                   ' Only a non-Nothing customer triggers a pick. The code actually chosen comes
                   ' from the ChooseCustomer step queued after this one, so the two must be queued
                   ' together.
                   If customer IsNot Nothing Then PickCustomer(edit, 1)
                   Find(Of FunctionButton)(edit, "btnExecute").PerformClick()
                   ' A successful 適用 may already have closed the screen. A refused one leaves it
                   ' open, and it is closed here so that Insert can return.
                   If Not edit.IsDisposed AndAlso edit.Visible Then edit.Close()
               End Sub
    End Function

    ''' <summary>In the customer dialog: searches the code and chooses the customer found.</summary>
    Private Shared Function ChooseCustomer(code As String) As Action(Of Form)
        Return Sub(dialog)
                   Find(Of EditText)(dialog, "txtCode").Text = code
                   ' The search runs first so that OK takes the customer it found, not whichever
                   ' row the dialog showed before.
                   Find(Of Button)(dialog, "btnSearch").PerformClick()
                   Find(Of Button)(dialog, "btnOK").PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub NewGroupIsRegisteredFromTheEditScreenWithTheCustomersPicked()
        Using answerer As New DialogAnswerer(), frm As Frm420107M12P01V01 = OpenList()
            ' The queue is consumed in order: the edit screen, then the customer dialog it opens,
            ' then OK for the next message box. So Seen(0) is the edit screen, Seen(1) the
            ' customer dialog and Seen(2) the message of completion.
            answerer.Add(NewGroupStep("G5", "名古屋の得意先", "C2"), ChooseCustomer("C2"), DialogResult.OK)
            frm.Insert()
            Assert.StartsWith("お届け先グループデータ編集", answerer.Seen(0))
            Assert.Contains("お届け先グループデータを登録しました。", answerer.Seen(2))
            ' The customer picked by key code C2 is saved under its long seq, L2.
            Assert.Equal({"G5:名古屋の得意先:L2:0"}, Groups("todoke_group_cd = 'G5'"))
            ' The list is searched again after the edit screen closes, and G5 sorts after G2.
            Assert.Equal({"G1", "G2", "G5"}, Codes(Find(Of FlexGridEx)(frm, "frgGrid")))
            Assert.True(frm.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub NewGroupWithABlankOrUsedCodeIsRefused()
        Using answerer As New DialogAnswerer(), frm As Frm420107M12P01V01 = OpenList()
            ' This covers two Insert calls. The first, with a blank code, records the edit screen
            ' and a message answered OK. The second records the edit screen, the customer dialog
            ' and a message. That makes five dialogs in all.
            answerer.Add(NewGroupStep("", "名前", Nothing), DialogResult.OK, NewGroupStep("G3", "名前", "C1"), ChooseCustomer("C1"), DialogResult.OK)
            frm.Insert()
            Assert.Contains("お届け先グループコードを入力してください。", answerer.Seen(1))
            frm.Insert()
            ' G3 exists only in the trash, yet its code still counts as used.
            Assert.Contains("同じデータが既に登録されています。お届け先グループコード", answerer.Seen(4))
            Assert.Equal(5, answerer.Seen.Count)
            ' The refused G3 save leaves the trashed row exactly as seeded.
            Assert.Equal({"G3:古い得意先:L1:1"}, Groups("todoke_group_cd = 'G3'"))
        End Using
    End Sub

    <Fact>
    Public Sub AnEditScreenThatFailsToOpenShowsTheListAgainWithTheError()
        Using answerer As New DialogAnswerer(), frm As Frm420107M12P01V01 = OpenList()
            ' Without a login user the edit screen's context fails and its load throws.
            TestDb.Execute("DELETE FROM T070UsrLinMst")
            ' Insert itself must not throw. The list stays shown, and the only dialog recorded is
            ' the error, so no edit screen counts among the dialogs.
            frm.Insert()
            Assert.True(frm.Visible)
            Assert.StartsWith("エラー:", answerer.Seen.Single())
        End Using
    End Sub

    Private Shared Function Customers(edit As Form) As String
        Dim grid = Find(Of FlexGridEx)(edit, "frgGrid")
        ' The result is the code, a colon, then every data row's customer name. The last row is
        ' the empty new-row line, so the text ends with a comma, for example "G1:顧客1,顧客2,".
        Return Find(Of EditText)(edit, "txtCode").Text & ":" & String.Join(",", Enumerable.Range(1, grid.Rows.Count - 1).Select(Function(r) CStr(grid(r, "kokyaku_nm"))))
    End Function

    <Fact>
    Public Sub ModifyPagesThroughTheTickedGroupsAndSavesDeletedAndAddedCustomers()
        Using answerer As New DialogAnswerer(), frm As Frm420107M12P01V01 = OpenList()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            ' Both groups are ticked, so Modify opens the edit screen with two pages, G1 first.
            grid(1, "選択") = True
            grid(2, "選択") = True
            Dim pages As New List(Of String)
            answerer.Add(
                Sub(edit)
                    Dim btnFront = Find(Of FunctionButton)(edit, "btnFrontPage")
                    Dim btnNext = Find(Of FunctionButton)(edit, "btnNextPage")
                    ' On the first page the front button is off and the next button is on, which
                    ' is recorded as "False/True".
                    pages.Add(Customers(edit) & ":" & btnFront.Enabled & "/" & btnNext.Enabled)
                    btnNext.PerformClick()
                    pages.Add(Customers(edit) & ":" & btnFront.Enabled & "/" & btnNext.Enabled)
                    btnFront.PerformClick()
                    Dim editGrid = Find(Of FlexGridEx)(edit, "frgGrid")
                    ' The row of 顧客1 is ticked and deleted, so 顧客2 moves up to row 1 and row 2
                    ' becomes the empty new-row line that PickCustomer fills next.
                    editGrid(1, "選択") = True
                    Find(Of FunctionButton)(edit, "btnDelete").PerformClick()
                    pages.Add(Customers(edit))
                    PickCustomer(edit, 2)
                    Find(Of FunctionButton)(edit, "btnExecute").PerformClick()
                    pages.Add(Customers(edit))
                    Find(Of FunctionButton)(edit, "btnBack").PerformClick()
                End Sub, DialogResult.OK, ChooseCustomer("C3"), DialogResult.OK, DialogResult.OK)
            frm.Modify()
            Assert.Equal({"G1:顧客1,顧客2,:False/True", "G2:顧客3,:True/False", "G1:顧客2,", "G1:顧客2,顧客3,"}, pages)
            Assert.Contains("お届け先グループデータを更新します。よろしいですか？", answerer.Seen(3))
            ' The deleted customer is not removed. Its row stays with del_kbn "1", and the added
            ' C3 arrives as L3.
            Assert.Equal({"G1:東京の得意先:L1:1", "G1:東京の得意先:L2:0", "G1:東京の得意先:L3:0"}, Groups("todoke_group_cd = 'G1'"))
            ' The ticked groups are written to this work table under the edit screen's process id,
            ' one row per group in tick order (sort_seq 0 for G1, 1 for G2). This list is what the
            ' pages step through.
            Assert.Equal({"0:G1", "1:G2"}, TestDb.Query("SELECT sort_seq || ':' || value01 FROM T070WrkTblFwdDat WHERE process_id = '420107M12P01V02' ORDER BY sort_seq").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))

            ' A double-clicked group opens alone.
            pages.Clear()
            ' Only the edit step is queued here. It records the paging state and closes the screen
            ' without saving.
            answerer.Add(
                Sub(edit)
                    pages.Add(Customers(edit) & ":" & Find(Of FunctionButton)(edit, "btnFrontPage").Enabled & "/" & Find(Of FunctionButton)(edit, "btnNextPage").Enabled)
                    edit.Close()
                End Sub)
            grid.Row = 2
            Dim cell As Rectangle = grid.GetCellDisplayRectangle(0, 1, False)
            ' OnMouseDoubleClick is protected, so it is invoked through reflection. The click
            ' point lies 2 pixels inside the cell rectangle the grid reports, with the current row
            ' already on G2.
            GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
                .Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 2, cell.X + 2, cell.Y + 2, 0)})
            ' Only the double-clicked G2 opens, even though G1 and G2 are still ticked. Both
            ' paging buttons are off because there is a single page.
            Assert.Equal({"G2:顧客3,:False/False"}, pages)
        End Using
    End Sub

    <Fact>
    Public Sub TourokuRefusesACustomerTwiceInTheGridOrAlreadyInTheGroupOrInItsTrash()
        Using answerer As New DialogAnswerer(), frm As Frm420107M12P01V01 = OpenList()
            ' The same customer twice in a new group.
            answerer.Add(
                Sub(edit)
                    Find(Of EditText)(edit, "txtCode").Text = "G5"
                    Find(Of EditText)(edit, "txtName").Text = "名古屋"
                    PickCustomer(edit, 1)
                    PickCustomer(edit, 2)
                    Find(Of FunctionButton)(edit, "btnExecute").PerformClick()
                    edit.Close()
                End Sub, ChooseCustomer("C1"), ChooseCustomer("C1"), DialogResult.OK)
            frm.Insert()
            Assert.Contains("指定されたお届け先は既に登録されています。", answerer.Seen(3))

            ' G1's customer 1 sent to the trash, then picked again; customer 2 of G2 registered
            ' meanwhile by another PC.
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            grid(1, "選択") = True
            ' G1's 顧客1 is ticked and deleted, and C1 is then picked again into the free row. The
            ' dialogs are the edit screen (Seen(4)), a message answered OK, the customer dialog
            ' and the refusal at Seen(7).
            answerer.Add(
                Sub(edit)
                    Find(Of FlexGridEx)(edit, "frgGrid")(1, "選択") = True
                    Find(Of FunctionButton)(edit, "btnDelete").PerformClick()
                    PickCustomer(edit, 2)
                    Find(Of FunctionButton)(edit, "btnExecute").PerformClick()
                    edit.Close()
                End Sub, DialogResult.OK, ChooseCustomer("C1"), DialogResult.OK)
            frm.Modify()
            Assert.Contains("指定されたお届け先はゴミ箱に登録されています。", answerer.Seen(7))

            grid(1, "選択") = False
            grid(2, "選択") = True
            answerer.Add(
                Sub(edit)
                    PickCustomer(edit, 2)
                    ' The G2/L2 row is written straight to the database after the pick and before
                    ' 適用. The screen's own grid does not contain it, so the duplicate can only be
                    ' found in the table.
                    TestDb.Execute(INSERT_GROUP, "G2", "大阪の得意先", "L2", "0")
                    Find(Of FunctionButton)(edit, "btnExecute").PerformClick()
                    edit.Close()
                End Sub, ChooseCustomer("C2"), DialogResult.OK)
            frm.Modify()
            Assert.Contains("指定されたお届け先は既に登録されています。", answerer.Seen(10))
            Assert.Equal(11, answerer.Seen.Count)
            Assert.Empty(Groups("todoke_group_cd = 'G5'"))
            ' G2/L2 appears once, so the refused 適用 added no row of its own. G1's L1 has stayed in
            ' the trash.
            Assert.Equal({"G1:東京の得意先:L1:1", "G1:東京の得意先:L2:0", "G2:大阪の得意先:L2:0", "G2:大阪の得意先:L3:0"}, Groups("todoke_group_cd IN ('G1', 'G2')"))
        End Using
    End Sub

    <Fact>
    Public Sub TourokuThatFailsKeepsThePickedCustomerForTheNextTry()
        Using answerer As New DialogAnswerer(), frm As Frm420107M12P01V01 = OpenList()
            ' Row 2 of the list is G2, so the edit screen opens on G2, with 顧客3 in row 1 and the
            ' new-row line in row 2.
            Find(Of FlexGridEx)(frm, "frgGrid")(2, "選択") = True
            answerer.Add(
                Sub(edit)
                    PickCustomer(edit, 2)
                    Find(Of FlexGridEx)(edit, "frgGrid")(2, "選択") = True
                    ' The group name update, the last write before the commit, fails once.
                    TestDb.Execute("CREATE TRIGGER no_update BEFORE UPDATE ON T070GrpDlivryPlcMst BEGIN SELECT RAISE(ABORT, 'no'); END")
                    Find(Of FunctionButton)(edit, "btnExecute").PerformClick()
                    TestDb.Execute("DROP TRIGGER no_update")
                    ' The second 適用 runs with no new pick, so C2 can only be saved if the failed
                    ' attempt left it in the grid.
                    Find(Of FunctionButton)(edit, "btnExecute").PerformClick()
                    edit.Close()
                End Sub, ChooseCustomer("C2"))
            frm.Modify()
            Assert.Contains("お届け先グループデータの登録に失敗しました。", answerer.Seen(3))
            ' After the retry, L2 is added once next to the existing L3.
            Assert.Equal({"G2:大阪の得意先:L2:0", "G2:大阪の得意先:L3:0"}, Groups("todoke_group_cd = 'G2'"))
        End Using
    End Sub

    ''' <summary>A mouse click on the control (a check box toggles, as the user's click does).</summary>
    Private Shared Sub Click(ctl As Control)
        ' CheckBox has no PerformClick, and setting Checked would not raise Click. OnClick both
        ' toggles the box and runs any Click handlers, as a user's click does.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub GroupsGoToTheTrashAndAreRestoredOrPurgedThere()
        Using answerer As New DialogAnswerer(), frm As Frm420107M12P01V01 = OpenList()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            grid(1, "選択") = True
            ' The current row is set together with the tick, so Press acts on the ticked G1.
            grid.Row = 1
            Press(frm, "Delete")
            Assert.Contains("選択したデータをゴミ箱に移動します。よろしいですか？", answerer.Seen(0))
            Assert.Equal({"G2"}, Codes(grid))
            ' Moving to the trash changes del_kbn on both of G1's rows and deletes nothing.
            Assert.Equal({"G1:東京の得意先:L1:1", "G1:東京の得意先:L2:1"}, Groups("todoke_group_cd = 'G1'"))

            Click(Find(Of CheckBoxEx)(frm, "chkGomi"))
            Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
            Assert.Equal({"G1", "G3"}, Codes(grid))
            ' The trash view shows itself by a different alternate-row color, by relabelled F4 and
            ' F5 buttons, and by the UpdateDB button being disabled.
            Assert.Equal(Color.MistyRose, grid.Styles.Alternate.BackColor)
            Assert.Equal({"F4 復帰", "F5 削除"}, Bar(frm).Where(Function(b) b.Method = "Modify" OrElse b.Method = "Delete").Select(Function(b) b.Text))
            Assert.False(Bar(frm).Single(Function(b) b.Method = "UpdateDB").Enabled)
            grid(1, "選択") = True
            grid.Row = 1
            ' In the trash view, the Modify key restores the group: both G1 rows return to del_kbn
            ' "0", and G1 leaves the trash list.
            Press(frm, "Modify")
            Assert.Equal({"G3"}, Codes(grid))
            Assert.Equal({"G1:東京の得意先:L1:0", "G1:東京の得意先:L2:0"}, Groups("todoke_group_cd = 'G1'"))

            grid(1, "選択") = True
            grid.Row = 1
            ' Delete in the trash view purges the group. G3's rows leave the table entirely, and
            ' the grid is left with only its header row.
            Press(frm, "Delete")
            Assert.Contains("選択したデータを完全に削除します。よろしいですか？", answerer.Seen(3))
            Assert.Equal(1, grid.Rows.Count)
            Assert.Empty(Groups("todoke_group_cd = 'G3'"))
            Assert.Equal(5, answerer.Seen.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SelectAllEnablesTheButtonsAndSendsEveryGroupToTheTrash()
        Using answerer As New DialogAnswerer(), frm As Frm420107M12P01V01 = OpenList()
            ' Ticking the select-all box ticks both live groups. The count label and the enabled
            ' Modify and FileOutput buttons follow from that.
            Click(Find(Of CheckBoxEx)(frm, "chkAll"))
            Assert.Equal("選択件数：2", Find(Of LabelEx)(frm, "lblSelectedCnt").Text)
            Assert.All(Bar(frm).Where(Function(b) b.Method = "Modify" OrElse b.Method = "FileOutput"), Sub(b) Assert.True(b.Enabled))
            Press(frm, "Delete")
            Assert.Equal(1, Find(Of FlexGridEx)(frm, "frgGrid").Rows.Count)
            ' G3 was already in the trash, so after this delete no row with del_kbn "0" is left.
            Assert.Empty(Groups("del_kbn = '0'"))
        End Using
    End Sub

    <Fact>
    Public Sub ColumnDisplaySettingAndConditionPanelStateAreKeptForTheForm()
        Using answerer As New DialogAnswerer(), frm As Frm420107M12P01V01 = OpenList()
            answerer.Add(
                Sub(dialog)
                    Dim list = Find(Of CheckedListBox)(dialog, "lstColumns")
                    ' The item is found by its header text, so the column is hidden by its caption
                    ' rather than by a fixed index.
                    list.SetItemChecked(list.Items.IndexOf("お届け先グループ名"), False)
                    Find(Of Button)(dialog, "btnOK").PerformClick()
                End Sub)
            Press(frm, "DisplayColumnChange")
            Assert.False(Find(Of FlexGridEx)(frm, "frgGrid").Cols("todoke_group_nm").Visible)
            Dim grpDetail = Find(Of CollapseGroupBox)(frm, "grpDetail")
            Click(grpDetail.collapseBox)
            Assert.True(grpDetail.collapseBox.IsPlus)
            ' The form is closed explicitly, so the column and panel settings are saved before the
            ' database is read.
            frm.Close()
        End Using
        ' Each column has a row keyed by form id and grid name, ordered by sort_seq, with disp_flg
        ' 1 for shown and 0 for hidden.
        Assert.Equal({"選択:1", "todoke_group_cd:1", "todoke_group_nm:0"}, TestDb.Query("SELECT col_nm || ':' || disp_flg FROM T070WrkGridSort WHERE form_id = '420107M12P01V01' AND grid_nm = 'frgGrid' ORDER BY sort_seq").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))

        ' No reset or seed happens here, so the new form reads back the settings the first form
        ' saved.
        Using frm As New Frm420107M12P01V01()
            frm.Show()
            Assert.False(Find(Of FlexGridEx)(frm, "frgGrid").Cols("todoke_group_nm").Visible)
            Assert.True(Find(Of FlexGridEx)(frm, "frgGrid").Cols("todoke_group_cd").Visible)
            Assert.True(Find(Of CollapseGroupBox)(frm, "grpDetail").collapseBox.IsPlus)
        End Using
    End Sub

    <Fact>
    Public Sub NavigationKeysCloseTheListNamingTheNextScreen()
        ' No seed is needed, because only the navigation keys are tested.
        TestDb.Reset()
        For Each target In {"HasouYotei:420107M01P01V01", "GotoHasouRireki:420107M01P02V01", "GotoPruduct:420107M03P01V01", "GotoKiji:420107M04P01V01", "GotoShohin:420107M02P01V01"}
            Using frm As New Frm420107M12P01V01()
                frm.Show()
                ' For "HasouYotei:420107M01P01V01", the key pressed is HasouYotei, and RetResult
                ' must then be the screen id after the colon.
                Press(frm, target.Split(":"c)(0))
                Assert.Equal(target.Split(":"c)(1), frm.RetResult)
                Assert.False(frm.Visible)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheSearchConditionsAndTheNextSearchLeavesTheTrash()
        Using frm = OpenList()
            ' The trash view is switched on first, so that Clear is seen to untick it.
            Click(Find(Of CheckBoxEx)(frm, "chkGomi"))
            Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
            Find(Of EditText)(frm, "todoke_group_cd").Text = "G1"
            Find(Of EditText)(frm, "todoke_group_nm").Text = "東京"
            Find(Of FunctionButton)(frm, "btnClear").PerformClick()
            Assert.Equal("", Find(Of EditText)(frm, "todoke_group_cd").Text)
            Assert.Equal("", Find(Of EditText)(frm, "todoke_group_nm").Text)
            Assert.False(Find(Of CheckBoxEx)(frm, "chkGomi").Checked)
            Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
            Assert.Equal({"G1", "G2"}, Codes(Find(Of FlexGridEx)(frm, "frgGrid")))
            ' The Modify key is back to its live-list label, which confirms the search left the
            ' trash view.
            Assert.Equal("F4 修正", Bar(frm).Single(Function(b) b.Method = "Modify").Text)
        End Using
    End Sub

    <Fact>
    Public Sub RenamedGroupsAreSavedByUpdateAndANameOver50CharactersIsRefused()
        Using answerer As New DialogAnswerer(), frm As Frm420107M12P01V01 = OpenList()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            ' The name is 51 characters, one over the limit in the test's name. update_kbn is set
            ' together with the edit so that UpdateDB takes up this row.
            grid(2, "todoke_group_nm") = New String("名"c, 51)
            grid(2, "update_kbn") = "1"
            frm.UpdateDB()
            Assert.Contains("入力できる文字数を超えています。", answerer.Seen.Single())
            ' The refusal is the only dialog, and G2's name is unchanged in the table.
            Assert.Equal({"G2:大阪の得意先:L3:0"}, Groups("todoke_group_cd = 'G2'"))

            grid(2, "todoke_group_nm") = "大阪・神戸の得意先"
            ' update_kbn is still "1" from before, so the corrected name is saved. The dialogs are
            ' a confirmation and then the message of completion.
            frm.UpdateDB()
            Assert.Contains("お届けグループマスタを更新します。よろしいですか？", answerer.Seen(1))
            Assert.Contains("お届け先データを登録しました。", answerer.Seen(2))
            Assert.Equal({"G2:大阪・神戸の得意先:L3:0"}, Groups("todoke_group_cd = 'G2'"))
            ' G2 has one row, L3, and its updater column holds the seeded login user.
            Assert.Equal({"user01"}, TestDb.Query("SELECT koshin_login_user_id FROM T070GrpDlivryPlcMst WHERE todoke_group_cd = 'G2'").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        End Using
    End Sub

End Class
