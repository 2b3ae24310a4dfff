Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms

''' <summary>
''' Each test drives one base screen or control through a small screen built here or a plain Form,
''' and checks its effect through the recorded calls, the dialog texts or the database.
''' </summary>
Public Class FormsTests

    ''' <summary>A sub screen listing a required code box, a name box and a check box, as DeliveryGroup and M12P01V01 list theirs.</summary>
    Private Class EntryForm
        Inherits BaseSubForm
        ''' <summary>
        ''' Required and in the Primary group: the first test blanks it to make CheckGroup stop,
        ''' then fills it to let the check run through.
        ''' </summary>
        Public ReadOnly txtCode As New EditText With {.IsRequired = True, .Name = "txtCode", .Group = GroupKey.Primary}
        Public ReadOnly txtName As New EditText With {.Name = "txtName", .Group = GroupKey.Normal}
        Public ReadOnly chkGomi As New CheckBoxEx With {.Group = GroupKey.Primary}
        Public ReadOnly lblCode As New LabelEx With {.Text = "お届け先グループコード"}
        ''' <summary>
        ''' Ids of the controls CheckItem was called for, in call order, so a test can see how far
        ''' CheckGroup got.
        ''' </summary>
        Public Checked As New List(Of String)

        Public Sub New()
            Controls.AddRange(New Control() {lblCode, txtCode, txtName, chkGomi})
        End Sub

        Protected Overrides Sub Initialize()
            MyBase.Initialize()
            ' The order added here is the order the passing check reaches the controls: Checked
            ' comes out as txtCode, txtName, chkGomi, although chkGomi shares txtCode's group.
            m_Controls.AddRange({txtCode, txtName, chkGomi})
        End Sub

        ''' <summary>
        ''' Records the control before the base check, so a control is listed even when its own
        ''' check fails.
        ''' </summary>
        Protected Overrides Function CheckItem(argControl As IControlEx) As Boolean
            Checked.Add(argControl.Id)
            Return MyBase.CheckItem(argControl)
        End Function

        Public Function RunCheckGroup() As Boolean
            Return CheckGroup()
        End Function
    End Class

    ''' <summary>A list screen of 007's form ID with the Public Subs its bar names.</summary>
    Private Class ListForm
        Inherits BaseForm
        ''' <summary>
        ''' Names of the Public Subs the bar or its keys ran, in run order.
        ''' </summary>
        Public Calls As New List(Of String)

        Protected Overrides Sub Initialize()
            MyBase.Initialize()
            ' Set after the base Initialize; the test expects the bar built for this ID to offer
            ' F1 for UpdateDB and F2 for DisplayColumnChange.
            FormID = "420107M06P01V01"
        End Sub

        Public Sub UpdateDB()
            Calls.Add("UpdateDB")
        End Sub

        Public Sub DisplayColumnChange()
            Calls.Add("DisplayColumnChange")
        End Sub

        ''' <summary>
        ''' OnKeyDown is protected; this lets a test send a function key without the form having
        ''' focus.
        ''' </summary>
        Public Sub PressKey(key As Keys)
            OnKeyDown(New KeyEventArgs(key))
        End Sub

        ''' <summary>
        ''' The caption is the bar text without its key prefix, e.g. "更新" for the button shown as
        ''' "F1 更新".
        ''' </summary>
        Public Sub EnableButton(caption As String, enabled As Boolean)
            SetButtonEnable(caption, enabled)
        End Sub
    End Class

    <Fact>
    Public Sub CheckGroupStopsOnARequiredEmptyEditTextAndPassesWhenFilled()
        TestDb.Reset()
        Using frm As New EntryForm()
            frm.Show()
            ' Made before the check so its timer closes the blocking message box with OK; disposed
            ' once the check returns, before Seen is read.
            Dim answerer As New DialogAnswerer()
            frm.txtCode.LinkLabelControl = frm.lblCode
            ' Blanks only count as empty: the check fails with one message built on the linked
            ' label's text, and CheckItem is never reached, so Checked stays empty.
            frm.txtCode.Text = "   "
            Assert.False(frm.RunCheckGroup())
            answerer.Dispose()
            Assert.Single(answerer.Seen)
            Assert.Contains("お届け先グループコードを入力してください。", answerer.Seen(0))
            Assert.Empty(frm.Checked)

            frm.txtCode.Text = "G001"
            Assert.True(frm.RunCheckGroup())
            Assert.Equal({frm.txtCode.Id, frm.txtName.Id, frm.chkGomi.Id}, frm.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub FunctionKeyRunsTheFormsMethodNamedInFunctionKeysXml()
        Using frm As New ListForm()
            frm.Show()
            ' F1 runs UpdateDB through the key and the second bar button runs DisplayColumnChange,
            ' so Calls holds them in that order.
            frm.PressKey(Keys.F1)
            Dim buttons = Bar(frm)
            buttons(1).PerformClick()
            Assert.Equal({"UpdateDB", "DisplayColumnChange"}, frm.Calls)
            Assert.Equal({"F1 更新", "F2 表示列変更"}, buttons.Select(Function(b) b.Text))

            ' A disabled button's key runs nothing.
            frm.EnableButton("更新", False)
            ' F1's button is now disabled and F3 has no button naming a method, so neither key
            ' adds a call and the count stays 2.
            frm.PressKey(Keys.F1)
            frm.PressKey(Keys.F3)
            Assert.Equal(2, frm.Calls.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DropDownFillsFromTheCodeMasterWithBlankEntryConditionAndSortOrder()
        TestDb.Reset()
        Using frm As New Form(), list As New DropDown With {.KBN_NAME = "追跡番号種別"}
            frm.Controls.Add(list)
            frm.Show()
            ' True puts a blank entry first; the extra condition drops code_no 2, leaving the
            ' blank and "1".
            list.SetItems(True, "AND code_no <> '2'")
            Assert.Equal({"", "1"}, list.Items.Cast(Of DropDownItem)().Select(Function(i) CStr(i.Value)))
            list.Value = "1"
            Assert.Equal("ゆうパック", list.Text)

            ' With False there is no blank; the OR condition adds the rows of a second class, so
            ' "1" appears twice among the four values.
            list.SetItems_SysCodSort(False, "OR syscode1 = 'ループ区分'")
            Assert.Equal({"0", "1", "1", "2"}, list.Items.Cast(Of DropDownItem)().Select(Function(i) CStr(i.Value)))
        End Using
    End Sub

    <Fact>
    Public Sub FlexGridExCountsTickedRows()
        Dim table As New DataTable()
        table.Columns.Add("選択", GetType(Boolean))
        table.Columns.Add("todoke_group_nm", GetType(String))
        table.Rows.Add(True, "A")
        table.Rows.Add(False, "B")
        table.Rows.Add(True, "C")
        Using frm As New Form(), grid As New FlexGridEx(), chkAll As New CheckBoxEx()
            ' One line per column, split by vbLf, its fields split by "|"; the tick column carries
            ' a fourth field, check.
            grid.ColumnInfo = "選択|選択|40|check" & vbLf & "todoke_group_nm|名称|100"
            ' Only the columns named in ColumnInfo are shown, not one per table column.
            grid.AutoGenerateColumns = False
            frm.Controls.AddRange(New Control() {grid, chkAll})
            frm.Show()
            grid.DataSource = table
            ' Rows A and C are ticked, giving 2; ticking chkAll ticks every row, giving 3.
            grid.AllCheckBox = chkAll

            Assert.Equal(2, grid.GetSelectCount())
            chkAll.Checked = True
            Assert.Equal(3, grid.GetSelectCount())
        End Using
    End Sub

End Class
