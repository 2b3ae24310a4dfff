Imports Priralor.Connection

Namespace Controls

    ''' <summary>
    ''' Drop-down list of the screens. SetItems fills it with given DropDownItems, or with the codes of
    ''' T070CodMst whose syscode1 is KBN_NAME (code_no as value, code_nm as text), optionally with a
    ''' blank first entry and an SQL condition appended to the WHERE clause ("AND code_no &lt;&gt; '2'",
    ''' "OR syscode1 = '...'"). SetItems orders the codes by code_no, SetItems_SysCodSort by the
    ''' master's sort order. Value is the selected value (the text when nothing is bound).
    ''' </summary>
    Public Class DropDown
        Inherits Global.Priralor.Connection.ControlEx.ComboBoxEx
        Implements IControlEx

        Public ReadOnly Property Id As String = Guid.NewGuid().ToString() Implements IControlEx.Id
        Public Property Group As GroupKey Implements IControlEx.Group
        Public Property GuideText As String
        Public Property CanCustomilze As Boolean
        Public Property BgColor As Color
        Public Property FocusColor As Color
        Public Property IsRequired As Boolean
        Public Property KBN_NAME As String

        Public Property Value As Object Implements IControlEx.Value
            Get
                If Me.DataSource Is Nothing Then Return Me.Text
                Return Me.SelectedValue
            End Get
            Set(value As Object)
                If Me.DataSource Is Nothing Then
                    Me.Text = Convert.ToString(value)
                ElseIf value Is Nothing OrElse IsDBNull(value) Then
                    Me.SelectedIndex = -1
                Else
                    Me.SelectedValue = value
                End If
            End Set
        End Property

        Public Sub SetFocus() Implements IControlEx.SetFocus
            Me.Focus()
        End Sub

        Public Sub SetItems(items As DropDownItems)
            Me.DataSource = Nothing
            Me.DisplayMember = "Text"
            Me.ValueMember = "Value"
            Me.DataSource = items
        End Sub

        Public Sub SetItems()
            SetItems(False, String.Empty)
        End Sub

        Public Sub SetItems(hasEmpty As Boolean)
            SetItems(hasEmpty, String.Empty)
        End Sub

        Public Sub SetItems(condition As String)
            SetItems(False, condition)
        End Sub

        Public Sub SetItems(hasEmpty As Boolean, condition As String)
            SetItems(GetCodeItems(hasEmpty, condition, "code_no"))
        End Sub

        Public Sub SetItems_SysCodSort(hasEmpty As Boolean, condition As String)
            SetItems(GetCodeItems(hasEmpty, condition, "sort_no, code_no"))
        End Sub

        Private Function GetCodeItems(hasEmpty As Boolean, condition As String, orderBy As String) As DropDownItems
            Dim items As New DropDownItems
            If hasEmpty Then items.Add(String.Empty, String.Empty)

            Dim table As New DataTable
            Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                    "SELECT code_no, code_nm FROM T070CodMst WHERE syscode1 = :kbn_name " & condition & " ORDER BY " & orderBy)
                query.SetString("kbn_name", KBN_NAME)
                query.Fill(table)
            End Using
            For Each row As DataRow In table.Rows
                items.Add(DBHelper.GetString(row("code_no")).Trim(), DBHelper.GetString(row("code_nm")))
            Next
            Return items
        End Function

        Protected Overrides Sub OnEnter(e As EventArgs)
            If Not FocusColor.IsEmpty Then Me.BackColor = FocusColor
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If Not BgColor.IsEmpty Then Me.BackColor = BgColor
            MyBase.OnLeave(e)
        End Sub

    End Class

End Namespace
