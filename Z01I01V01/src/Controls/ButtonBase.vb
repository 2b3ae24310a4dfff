Imports System.ComponentModel

Namespace Controls

    ''' <summary>
    ''' The framework's button. A click on a button whose Method is set runs the Public Sub of that
    ''' name on the button's form (the function-key bar is built of such buttons).
    ''' </summary>
    Public Class ButtonBase
        Inherits Button
        Implements IControlEx, ISupportInitialize

        Public ReadOnly Property Id As String = Guid.NewGuid().ToString() Implements IControlEx.Id
        Public Property Group As GroupKey Implements IControlEx.Group
        Public Property GuideText As String
        Public Property CanCustomilze As Boolean
        Public Property Value As Object Implements IControlEx.Value
        Public Property Assembly As String
        Public Property Method As String
        Public Property Parameter As String

        Public Sub SetFocus() Implements IControlEx.SetFocus
            Me.Focus()
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If Not String.IsNullOrEmpty(Method) AndAlso Me.FindForm() IsNot Nothing Then
                CallByName(Me.FindForm(), Method, CallType.Method)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
