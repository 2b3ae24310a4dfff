Imports System.ComponentModel

Namespace Controls

    ''' <summary>Masked input (postal codes); Value is the text with prompts and literals as TextMaskFormat gives it.</summary>
    Public Class MaskedEditText
        Inherits Controls.MaskedTextBox
        Implements IControlEx, ISupportInitialize

        Public ReadOnly Property Id As String = Guid.NewGuid().ToString() Implements IControlEx.Id
        Public Property Group As GroupKey Implements IControlEx.Group
        Public Property GuideText As String
        Public Property CanCustomilze As Boolean
        Public Property BgColor As Color
        Public Property FocusColor As Color
        Public Property HighLightText As Boolean
        Public Property IsRequired As Boolean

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
