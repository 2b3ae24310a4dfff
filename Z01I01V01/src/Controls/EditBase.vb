Imports System.ComponentModel

Namespace Controls

    ''' <summary>
    ''' Common part of EditText, EditDate and EditNumber: Value is the text, the background turns
    ''' FocusColor while the box has the focus and BgColor after, and HighLightText selects the
    ''' whole text on entry. IsRequired is checked by the base form's CheckGroup.
    ''' </summary>
    Public Class EditBase
        Inherits Controls.TextBox
        Implements IControlEx, ISupportInitialize

        Public ReadOnly Property Id As String = Guid.NewGuid().ToString() Implements IControlEx.Id
        Public Property Group As GroupKey Implements IControlEx.Group
        Public Property GuideText As String
        Public Property CanCustomilze As Boolean
        Public Property BgColor As Color
        Public Property FocusColor As Color
        Public Property HighLightText As Boolean
        Public Property IsRequired As Boolean
        Public Property Format As String
        Public Property LinkLabelControl As Control

        Public Property Value As Object Implements IControlEx.Value
            Get
                Return Me.Text
            End Get
            Set(value As Object)
                Me.Text = Convert.ToString(value)
            End Set
        End Property

        Public Sub SetFocus() Implements IControlEx.SetFocus
            Me.Focus()
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            If Not FocusColor.IsEmpty Then Me.BackColor = FocusColor
            If HighLightText Then Me.SelectAll()
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If Not BgColor.IsEmpty Then Me.BackColor = BgColor
            MyBase.OnLeave(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
