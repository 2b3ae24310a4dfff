Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Namespace Forms

    ''' <summary>
    ''' Base of every screen. On load it runs Initialize (the screen lists its inputs in m_Controls)
    ''' and InitializeForm (it clears and fills them), then joins the listed inputs: Enter and Down
    ''' move on to the next input through Control_KeyDown, leaving an input runs CheckItem, and an
    ''' edit of a listed grid runs CheckGridItem (a False result puts the old value back).
    ''' CheckGroup checks every listed input in list order (m_IsCheckGroup is True meanwhile):
    ''' IsRequired and CheckItem for inputs, CheckGridItem per data cell and then CheckGrid for grids;
    ''' the first failing input takes the focus and CheckGroup returns False.
    ''' </summary>
    Public Class BaseSubForm
        Inherits Form

        Protected m_Controls As New ArrayList
        Protected m_IsCheckGroup As Boolean

        Private _editValue As Object

        Protected Overridable Sub Initialize()
        End Sub

        Protected Overridable Sub InitializeForm()
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            If Not Me.DesignMode Then
                Initialize()
                InitializeForm()
                For Each target As IControlEx In m_Controls
                    JoinControl(target)
                Next
            End If
            MyBase.OnLoad(e)
        End Sub

        Private Sub JoinControl(target As IControlEx)
            If TypeOf target Is FlexGridEx Then
                Dim grid As FlexGridEx = DirectCast(target, FlexGridEx)
                AddHandler grid.BeforeEdit, Sub(sender, e) _editValue = grid(e.Row, e.Col)
                AddHandler grid.AfterEdit,
                    Sub(sender, e)
                        If Not CheckGridItem(grid, e.Row, e.Col) Then grid(e.Row, e.Col) = _editValue
                    End Sub
            ElseIf TypeOf target Is Control Then
                Dim ctrl As Control = DirectCast(target, Control)
                If Not TypeOf ctrl Is Button Then AddHandler ctrl.KeyDown, AddressOf Control_KeyDown
                AddHandler ctrl.Leave, Sub(sender, e) If Not m_IsCheckGroup Then CheckItem(target)
            End If
        End Sub

        Protected Overridable Sub Control_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If (e.KeyCode = Keys.Enter AndAlso Not e.Shift) OrElse e.KeyCode = Keys.Down Then
                Me.SelectNextControl(DirectCast(sender, Control), True, True, True, True)
                e.Handled = True
                e.SuppressKeyPress = True
            End If
        End Sub

        Protected Overridable Function CheckItem(ByVal argControl As IControlEx) As Boolean
            Return True
        End Function

        Protected Overridable Function CheckGridItem(ByVal argGrid As Object, ByVal argRow As Integer, ByVal argCol As Integer) As Boolean
            Return True
        End Function

        Protected Overridable Function CheckGrid(ByVal argControl As Object) As Boolean
            Return True
        End Function

        Protected Overridable Function CheckGroup() As Boolean
            m_IsCheckGroup = True
            Try
                For Each target As IControlEx In m_Controls
                    If TypeOf target Is FlexGridEx Then
                        Dim grid As FlexGridEx = DirectCast(target, FlexGridEx)
                        For row As Integer = grid.Rows.Fixed To grid.Rows.Count - 1
                            For col As Integer = 0 To grid.Cols.Count - 1
                                If Not CheckGridItem(grid, row, col) Then
                                    grid.Row = row
                                    grid.Col = col
                                    target.SetFocus()
                                    Return False
                                End If
                            Next
                        Next
                        If Not CheckGrid(grid) Then
                            target.SetFocus()
                            Return False
                        End If
                    ElseIf Not CheckRequired(target) OrElse Not CheckItem(target) Then
                        target.SetFocus()
                        Return False
                    End If
                Next
                Return True
            Finally
                m_IsCheckGroup = False
            End Try
        End Function

        ''' <summary>
        ''' An IsRequired input must not be empty (spaces count as empty unless the EditText allows
        ''' them); the message names the linked label, else the guide text, else the input.
        ''' </summary>
        Private Function CheckRequired(target As IControlEx) As Boolean
            Dim required As Boolean
            Dim text As String
            Dim caption As String
            If TypeOf target Is EditBase Then
                Dim edit As EditBase = DirectCast(target, EditBase)
                required = edit.IsRequired
                text = If(TypeOf edit Is EditText AndAlso DirectCast(edit, EditText).AllowSpace, edit.Text, edit.Text.Trim())
                caption = If(edit.LinkLabelControl IsNot Nothing, edit.LinkLabelControl.Text, edit.GuideText)
            ElseIf TypeOf target Is DropDown Then
                Dim list As DropDown = DirectCast(target, DropDown)
                required = list.IsRequired
                text = Priralor.Connection.DBHelper.GetString(list.Value)
                caption = list.GuideText
            ElseIf TypeOf target Is MaskedEditText Then
                Dim masked As MaskedEditText = DirectCast(target, MaskedEditText)
                required = masked.IsRequired
                text = masked.Text.Replace("-", "").Replace(masked.PromptChar, "").Trim()
                caption = masked.GuideText
            Else
                Return True
            End If
            If Not required OrElse text <> String.Empty Then Return True

            If String.IsNullOrEmpty(caption) Then caption = DirectCast(target, Control).Name
            MessageBox.Show(MessageManger.GetMessage("E0742019001", caption), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Function

        ''' <summary>Empties the listed inputs (all of them, or those of the given group): texts become "", check boxes unchecked, drop-downs show their first entry.</summary>
        Protected Sub ClearControlsValue()
            ClearControls(Nothing)
        End Sub

        Protected Sub ClearControlsValue(ByVal argGroup As GroupKey)
            ClearControls(argGroup)
        End Sub

        Private Sub ClearControls(group As GroupKey?)
            For Each target As IControlEx In m_Controls
                If group.HasValue AndAlso target.Group <> group.Value Then Continue For
                If TypeOf target Is EditBase OrElse TypeOf target Is MaskedEditText Then
                    DirectCast(target, Control).Text = String.Empty
                ElseIf TypeOf target Is CheckBoxEx Then
                    DirectCast(target, CheckBoxEx).Checked = False
                ElseIf TypeOf target Is DropDown Then
                    Dim list As DropDown = DirectCast(target, DropDown)
                    ' A list of records (bound to a DataTable, e.g. 002's template list) clears to no
                    ' choice; a code list clears to its first entry.
                    list.SelectedIndex = If(list.Items.Count > 0 AndAlso Not TypeOf list.DataSource Is DataTable, 0, -1)
                End If
            Next
        End Sub

    End Class

End Namespace
