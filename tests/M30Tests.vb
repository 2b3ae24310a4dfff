Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M30P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>
''' Part M30P01V01 (入力テンプレート): the menu, and the editors 4 (詳細 郵便) and 6 (出荷先発行 郵便) driven
''' as a user does. The schema seeds one standard template per editor (tpl_id 1 for "04", 2 for "06").
''' </summary>
Partial Public Class M30Tests

    ''' <summary>
    ''' Both names must match the seeded tpl_nm exactly, full-width parentheses included, because
    ''' Choose looks them up with FindStringExact.
    ''' </summary>
    Private Const STANDARD_4 As String = "標準テンプレート（詳細 郵便）"
    Private Const STANDARD_6 As String = "標準テンプレート（出荷先発行 郵便）"

    ''' <summary>
    ''' PerformClick raises the button's own Click event, so the form's handlers run as they do for
    ''' a user.
    ''' </summary>
    Private Shared Sub Click(frm As Form, name As String)
        Find(Of Button)(frm, name).PerformClick()
    End Sub

    ''' <summary>Types into the template box as a user does (Mono's combo keeps its edit box to itself).</summary>
    Private Shared Sub TypeName(frm As Form, name As String)
        Dim cmb As DropDown = Find(Of DropDown)(frm, "cmbTemplate")
        ' The private instance field "textbox_ctrl" of ComboBox is read by reflection; GetField
        ' returns Nothing when the running ComboBox has no field of that name.
        Dim edit = GetType(ComboBox).GetField("textbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        DirectCast(edit.GetValue(cmb), Control).Text = name
    End Sub

    ''' <summary>Chooses the template of that name in the list (the editor loads it).</summary>
    Private Shared Sub Choose(frm As Form, name As String)
        Dim cmb As DropDown = Find(Of DropDown)(frm, "cmbTemplate")
        ' FindStringExact gives -1 when no item has exactly this text, and SelectedIndex -1 leaves
        ' nothing selected, so a wrong name loads no template.
        cmb.SelectedIndex = cmb.FindStringExact(name)
    End Sub

    ''' <summary>Types a name, 新規作成, fills two fields, sets flags of 自由記入欄１ (label shown, not kept), 登録.</summary>
    Private Shared Sub CreateOn4(frm As Form, name As String)
        ' The name has to be typed before 新規作成: clicking it with a blank box only shows the
        ' required-name message, as the refusal test shows.
        TypeName(frm, name)
        Click(frm, "btnNewTemplate")
        Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_01_021", "txtOkyakusama_kanri_no").Text = "K-001"
        Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_161", "txtFree_biko01").Text = "メモ1"
        ' IsTemplateEnable True is the "label shown" flag; it is saved as "0" in the first
        ' character of the field's setting, so free_biko01 becomes "0x".
        Find(Of TemplateLabelEx)(frm, "Ucl420107M30P01V01_Value_161", "lblFree_biko01").IsTemplateEnable = True
        ' The keep toggles are clicked only after the second tab is selected, as a user would do;
        ' the update test also selects it before it reads a keep button.
        Find(Of TabControl)(frm, "TabControlEx1").SelectedIndex = 1
        ' The keep toggle starts On (free_biko02 reads back On), so one click turns it Off and
        ' free_biko01 is stored as "01": shown and not kept.
        Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_161", "btnFree_biko01").PerformClick()
        ' 登録 produces two dialogs, the confirmation and then the result, which tests read as
        ' Seen(0) and Seen(1).
        Click(frm, "btnSubmit")
    End Sub

    ''' <summary>
    ''' The join on com_member_id, com_pc_id and tpl_id, filtered on the header's tpl_nm through
    ''' :p0, finds a template's rows in any of its tables by name alone, without knowing the tpl_id.
    ''' The table name is concatenated, so only the fixed table names of these tests are passed.
    ''' </summary>
    Private Shared Function TemplateRows(table As String, name As String) As DataTable
        Return TestDb.Query("SELECT t.* FROM " & table & " t JOIN T070DTplpcPlnTrxHer_1 h ON h.com_member_id = t.com_member_id" &
                            " AND h.com_pc_id = t.com_pc_id AND h.tpl_id = t.tpl_id WHERE h.tpl_nm = :p0", name)
    End Function

    <Fact>
    Public Sub MenuShowsButtons5And7OnlyWhenTheLinkageDictionariesHoldRecords()
        ' Every test begins with Reset, so the two seeded templates hold tpl_id 1 and 2 and the
        ' first template a test creates gets 3.
        TestDb.Reset()
        Using frm As New MainForm()
            frm.Show()
            Assert.False(Find(Of FunctionButton)(frm, "FunctionButton5").Visible)
            Assert.False(Find(Of FunctionButton)(frm, "FunctionButton7").Visible)
            Assert.True(Find(Of FunctionButton)(frm, "FunctionButton4").Visible)
        End Using
        ' Both linkage dictionaries get one row each. A new MainForm is opened after the inserts,
        ' so the button visibility is checked as a newly opened menu sees the records.
        TestDb.Execute("INSERT INTO T070MemberHndlngPlcLnkageDic (com_member_id, com_pc_id, login_user_id, saki_com_member_id, saki_com_pc_id, saki_login_user_id)" &
                       " VALUES ('0000000001', '001', 'user01', '0000000002', '001', 'user02')")
        TestDb.Execute("INSERT INTO T070MemberBchShpLnkageDic (com_member_id, com_pc_id, login_user_id, lin_shop_cop_cd, lin_shop_cd, lin_shop_nm)" &
                       " VALUES ('0000000001', '001', 'user01', '01', '001', '本店')")
        Using frm As New MainForm()
            frm.Show()
            Assert.True(Find(Of FunctionButton)(frm, "FunctionButton5").Visible)
            Assert.True(Find(Of FunctionButton)(frm, "FunctionButton7").Visible)
            ' Button 6 stays hidden even with both dictionaries filled; only 5 and 7 follow them.
            Assert.False(Find(Of FunctionButton)(frm, "FunctionButton6").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub MenuOpensTheDetailMailEditorAndClosesOn閉じる()
        TestDb.Reset()
        ' The form is not in a Using block: the 閉じる button (FunctionButton8) has to dispose it,
        ' which IsDisposed checks.
        Dim frm As New MainForm()
        frm.Show()
        Using answerer As New DialogAnswerer()
            Click(frm, "FunctionButton4")
            ' Exactly one text is recorded while button 4 is handled, and the part before its
            ' first ":" must be the detail mail editor's title.
            Assert.Equal("発送予定データテンプレート（郵便）", answerer.Seen.Single().Split(":"c)(0))
        End Using
        Click(frm, "FunctionButton8")
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub Editor4RefusesABlankOrTakenNameForANewTemplate()
        TestDb.Reset()
        Using frm As New Frm420107M30P01V01_4()
            frm.Show()
            Using answerer As New DialogAnswerer()
                ' The first click has a blank name and the second a name already taken by the
                ' standard template, so each click adds exactly one message and the count is 2.
                Click(frm, "btnNewTemplate")
                TypeName(frm, STANDARD_4)
                Click(frm, "btnNewTemplate")
                Assert.Equal(2, answerer.Seen.Count)
                Assert.Contains("テンプレート名称は必須入力です。", answerer.Seen(0))
                Assert.Contains("同じデータが既に登録されています。", answerer.Seen(1))
            End Using
            ' Still choosing a template: nothing can be saved.
            Assert.True(Find(Of DropDown)(frm, "cmbTemplate").Enabled)
            ' After both refusals the editor is still at the template choice, with 登録 disabled.
            Assert.False(Find(Of FunctionButton)(frm, "btnSubmit").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Editor4InsertsANewTemplateIntoTheTemplateTables()
        TestDb.Reset()
        Using frm As New Frm420107M30P01V01_4()
            frm.Show()
            Using answerer As New DialogAnswerer()
                CreateOn4(frm, "テスト郵便")
                Assert.Contains("入力テンプレートデータを登録します。よろしいですか？", answerer.Seen(0))
                Assert.Contains("入力テンプレートデータを登録しました。", answerer.Seen(1))
            End Using
            ' After the save the editor is back at the template choice, the new one listed.
            Assert.Equal(-1, Find(Of DropDown)(frm, "cmbTemplate").SelectedIndex)
            Assert.NotEqual(-1, Find(Of DropDown)(frm, "cmbTemplate").FindStringExact("テスト郵便"))
        End Using
        Dim head As DataRow = TemplateRows("T070DTplpcPlnTrxHer_1", "テスト郵便").Rows.Cast(Of DataRow).Single()
        Assert.Equal("04", head("entry_type"))
        Assert.Equal("K-001", head("okyakusama_kanri_no"))
        ' 3 follows from the two seeded ids 1 and 2. CLng converts whatever integer type the query
        ' returns before the comparison.
        Assert.Equal(3L, CLng(head("tpl_id")))
        Assert.Equal("メモ1", TemplateRows("T070DTplpcPlnTrxHer_2", "テスト郵便").Rows(0)("free_biko01"))
        ' Each of the other template tables holds exactly one row for the new template.
        Assert.Equal(1, TemplateRows("T070DTplpcPlnTrxHer_3", "テスト郵便").Rows.Count)
        Assert.Equal(1, TemplateRows("T070TplDpcPlnTrxBDw", "テスト郵便").Rows.Count)
        Assert.Equal(1, TemplateRows("T070TplDpcPlnTrxCnf_2", "テスト郵便").Rows.Count)
    End Sub

    <Fact>
    Public Sub Editor4WritesAndReadsBackTheLabelAndKeepFlagsOfEachField()
        TestDb.Reset()
        Using frm As New Frm420107M30P01V01_4()
            frm.Show()
            Using answerer As New DialogAnswerer()
                CreateOn4(frm, "フラグ")
            End Using
        End Using
        ' Character 0: label shown "0"; character 1: kept "0". 自由記入欄１ shown and not kept,
        ' 自由記入欄２ left as the editor starts (not shown, kept).
        Dim setting As DataRow = TemplateRows("T070TplDpcPlnTrxCnf_1", "フラグ").Rows(0)
        ' Worked example: "01" is label shown ("0") and not kept ("1"); "10" is label not shown
        ' and kept, the editor's starting state.
        Assert.Equal("01", setting("free_biko01"))
        Assert.Equal("10", setting("free_biko02"))

        Using frm As New Frm420107M30P01V01_4()
            frm.Show()
            ' The flags are read from a new form after choosing, so they come from the stored rows
            ' and not from state left in the form that saved them.
            Choose(frm, "フラグ")
            Assert.True(Find(Of TemplateLabelEx)(frm, "Ucl420107M30P01V01_Value_161", "lblFree_biko01").IsTemplateEnable)
            Assert.False(Find(Of TemplateLabelEx)(frm, "Ucl420107M30P01V01_Value_161", "lblFree_biko02").IsTemplateEnable)
            Assert.Equal(ToggleState.Off, Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_161", "btnFree_biko01").ToggleState)
            Assert.Equal(ToggleState.On, Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_161", "btnFree_biko02").ToggleState)
        End Using
    End Sub

    <Fact>
    Public Sub Editor4LoadsAChosenTemplateAndUpdatesItInPlace()
        TestDb.Reset()
        Using frm As New Frm420107M30P01V01_4()
            frm.Show()
            Using answerer As New DialogAnswerer()
                CreateOn4(frm, "更新用")
            End Using
        End Using
        Using frm As New Frm420107M30P01V01_4()
            frm.Show()
            Using answerer As New DialogAnswerer()
                Choose(frm, "更新用")
                Dim memo As EditText = Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_161", "txtFree_biko01")
                Assert.Equal("メモ1", memo.Text)
                Assert.Equal("K-001", Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_01_021", "txtOkyakusama_kanri_no").Text)
                ' Once a template is loaded, the choice box is locked until やり直し or a save.
                Assert.False(Find(Of DropDown)(frm, "cmbTemplate").Enabled)
                Find(Of TabControl)(frm, "TabControlEx1").SelectedIndex = 1
                Assert.False(Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_08_021", "btnShiteibasyo_flg").Font.Bold)
                memo.Text = "メモ2"
                ' The saved template was chosen, so 登録 asks to update instead of insert; the count
                ' of rows named 更新用 stays 1.
                Click(frm, "btnSubmit")
                Assert.Contains("入力テンプレートデータを更新します。よろしいですか？", answerer.Seen(0))
            End Using
        End Using
        Assert.Equal(1, TestDb.Query("SELECT * FROM T070DTplpcPlnTrxHer_1 WHERE tpl_nm = :p0", "更新用").Rows.Count)
        Assert.Equal("メモ2", TemplateRows("T070DTplpcPlnTrxHer_2", "更新用").Rows(0)("free_biko01"))
        Assert.Equal("K-001", TemplateRows("T070DTplpcPlnTrxHer_1", "更新用").Rows(0)("okyakusama_kanri_no"))
        ' The update keeps a single detail row instead of adding a second one.
        Assert.Equal(1, TemplateRows("T070TplDpcPlnTrxBDw", "更新用").Rows.Count)
    End Sub

    <Fact>
    Public Sub Editor4DeletesAUserTemplateButNotAStandardOne()
        TestDb.Reset()
        Using frm As New Frm420107M30P01V01_4()
            frm.Show()
            Using answerer As New DialogAnswerer()
                Choose(frm, STANDARD_4)
                ' A standard template cannot be deleted; btnClear then returns to the choice so
                ' that CreateOn4 can type a new name.
                Assert.False(Find(Of FunctionButton)(frm, "btnDelete").Enabled)
                Click(frm, "btnClear")

                CreateOn4(frm, "削除用")
                Choose(frm, "削除用")
                Assert.True(Find(Of FunctionButton)(frm, "btnDelete").Enabled)
                Click(frm, "btnDelete")
                ' Seen(2) because CreateOn4 already recorded the confirmation and the result of
                ' the save.
                Assert.Contains("入力テンプレートデータを削除します。よろしいですか？", answerer.Seen(2))
            End Using
            Assert.Equal(-1, Find(Of DropDown)(frm, "cmbTemplate").FindStringExact("削除用"))
        End Using
        For Each table As String In {"T070DTplpcPlnTrxHer_1", "T070DTplpcPlnTrxHer_2", "T070DTplpcPlnTrxHer_3",
                                     "T070TplDpcPlnTrxCnf_1", "T070TplDpcPlnTrxCnf_2", "T070TplDpcPlnTrxBDw"}
            ' tpl_id 3 is the template created above, so all six tables must hold no row of it
            ' after the delete.
            Assert.Equal(0, TestDb.Query("SELECT * FROM " & table & " WHERE tpl_id = 3").Rows.Count)
        Next
        ' The seeded standard template keeps its header row and its detail row.
        Assert.Equal(1, TestDb.Query("SELECT * FROM T070DTplpcPlnTrxHer_1 WHERE tpl_id = 1").Rows.Count)
        Assert.Equal(1, TestDb.Query("SELECT * FROM T070TplDpcPlnTrxBDw WHERE tpl_id = 1").Rows.Count)
    End Sub

    <Fact>
    Public Sub Editor4CancelledConfirmationsChangeNothing()
        TestDb.Reset()
        Using frm As New Frm420107M30P01V01_4()
            frm.Show()
            ' With every dialog answered Cancel, only the confirmation appears (Single), so
            ' nothing goes on to the save or its result message.
            Using answerer As New DialogAnswerer(DialogResult.Cancel)
                CreateOn4(frm, "取消")
                Assert.Single(answerer.Seen)
            End Using
            ' The input stays for another try.
            Assert.Equal("メモ1", Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_161", "txtFree_biko01").Text)
            Assert.True(Find(Of FunctionButton)(frm, "btnSubmit").Enabled)
        End Using
        ' No header row exists for the cancelled name.
        Assert.Equal(0, TestDb.Query("SELECT * FROM T070DTplpcPlnTrxHer_1 WHERE tpl_nm = :p0", "取消").Rows.Count)
    End Sub

    <Fact>
    Public Sub Editor4SaveThatFailsHalfwayLeavesNoPartOfTheTemplate()
        TestDb.Reset()
        ' The last table of the save is gone, so the head rows written before it must be rolled back.
        TestDb.Execute("DROP TABLE T070TplDpcPlnTrxCnf_2")
        Using frm As New Frm420107M30P01V01_4()
            frm.Show()
            Using answerer As New DialogAnswerer()
                CreateOn4(frm, "失敗")
                ' Seen(1) is the failure message that follows the confirmation.
                Assert.Contains("入力テンプレートデータの登録に失敗しました。", answerer.Seen(1))
            End Using
            Assert.True(Find(Of FunctionButton)(frm, "btnSubmit").Enabled)
        End Using
        ' The dropped table is left out of this list, since querying it would fail; every table
        ' written before it must be empty for tpl_id 3.
        For Each table As String In {"T070DTplpcPlnTrxHer_1", "T070DTplpcPlnTrxHer_2", "T070DTplpcPlnTrxHer_3", "T070TplDpcPlnTrxBDw", "T070TplDpcPlnTrxCnf_1"}
            Assert.Equal(0, TestDb.Query("SELECT * FROM " & table & " WHERE tpl_id = 3").Rows.Count)
        Next
    End Sub

    <Fact>
    Public Sub Editor4ClearGoesBackToTheTemplateChoiceAndCancelCloses()
        TestDb.Reset()
        ' Not in a Using block: btnCancel must dispose the form, as IsDisposed checks.
        Dim frm As New Frm420107M30P01V01_4()
        frm.Show()
        Choose(frm, STANDARD_4)
        Dim label As TemplateLabelEx = Find(Of TemplateLabelEx)(frm, "Ucl420107M30P01V01_Value_161", "lblFree_biko01")
        Dim keep As ToggleButton = Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_161", "btnFree_biko01")
        ' The flag is set after the template loads, so the clear has to undo a change the user
        ' made and not only the loaded values.
        label.IsTemplateEnable = True
        Click(frm, "btnClear")
        ' やり直し resets the template flags (label not shown, not kept) and the template choice.
        Assert.False(label.IsTemplateEnable)
        Assert.Equal(ToggleState.Off, keep.ToggleState)
        Assert.Equal(0, Find(Of TabControl)(frm, "TabControlEx1").SelectedIndex)
        Assert.Equal(-1, Find(Of DropDown)(frm, "cmbTemplate").SelectedIndex)
        Assert.True(Find(Of DropDown)(frm, "cmbTemplate").Enabled)
        Assert.False(Find(Of FunctionButton)(frm, "btnSubmit").Enabled)
        Click(frm, "btnCancel")
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub Editor6InsertsAndReloadsATemplate()
        TestDb.Reset()
        Using frm As New Frm420107M30P01V01_6()
            frm.Show()
            Using answerer As New DialogAnswerer()
                ' The standard template of editor 6 also cannot be deleted. Clearing it returns to
                ' the choice, where a new name can be typed.
                Choose(frm, STANDARD_6)
                Assert.False(Find(Of FunctionButton)(frm, "btnDelete").Enabled)
                Click(frm, "btnClear")
                TypeName(frm, "出荷先")
                Click(frm, "btnNewTemplate")
                Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_161", "txtFree_biko01").Text = "メモ6"
                Click(frm, "btnSubmit")
                Assert.Contains("入力テンプレートデータを登録しました。", answerer.Seen(1))
                ' Choosing the new template right after the save loads it back from the stored
                ' rows, and the delete button turns on for a user template.
                Choose(frm, "出荷先")
                Assert.Equal("メモ6", Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_161", "txtFree_biko01").Text)
                Assert.True(Find(Of FunctionButton)(frm, "btnDelete").Enabled)
            End Using
        End Using
        ' entry_type "06" tells editor 6's templates apart from editor 4's "04".
        Assert.Equal("06", TemplateRows("T070DTplpcPlnTrxHer_1", "出荷先").Rows(0)("entry_type"))
    End Sub

    <Fact>
    Public Sub Editor4And6OpenATemplateWithoutDetailRows()
        TestDb.Reset()
        ' This removes the detail rows of every template, the seeded ones included. The disabled
        ' choice box then shows that each editor still loads a template with no detail row.
        TestDb.Execute("DELETE FROM T070TplDpcPlnTrxBDw")
        Using frm As New Frm420107M30P01V01_4()
            frm.Show()
            Choose(frm, STANDARD_4)
            Assert.False(Find(Of DropDown)(frm, "cmbTemplate").Enabled)
        End Using
        Using frm As New Frm420107M30P01V01_6()
            frm.Show()
            Choose(frm, STANDARD_6)
            Assert.False(Find(Of DropDown)(frm, "cmbTemplate").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Editor6RefusesADeliveryDateBeforeTheShipDate()
        TestDb.Reset()
        Using frm = Open(Of Frm420107M30P01V01_6)("配達日")
            Find(Of RadioButton)(frm, "Ucl420107M30P01V01_Value_02_031", "rdoYubin_sbt7").Checked = True
            ' Both dates are formatted with the invariant culture, so the separator is a literal
            ' "/" whatever the machine's culture. The delivery date is one day before the ship
            ' date.
            Find(Of Control)(frm, "Ucl420107M30P01V01_Value_01_021", "txtHaisoyoteidd_ymd").Text = Date.Today.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture)
            Find(Of Control)(frm, "Ucl420107M30P01V01_Value_08_021", "txtHaitatsushitei_ymd").Text = Date.Today.AddDays(-1).ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture)
            ' The first text shown on 登録 must start with "エラー:", so the date check refuses the
            ' save before anything is written.
            Assert.StartsWith("エラー:", Answered(Sub() Click(frm, "btnSubmit")).First())
        End Using
        ' The refused save leaves no header row under the name 配達日.
        Assert.Equal(0, TestDb.Query("SELECT * FROM T070DTplpcPlnTrxHer_1 WHERE tpl_nm = :p0", "配達日").Rows.Count)
    End Sub

End Class
