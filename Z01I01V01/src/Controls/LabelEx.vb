Imports System.ComponentModel

Namespace Controls

    ''' <summary>Caption label of the screens; Value is kept as the designer gives it.</summary>
    Public Class LabelEx
        Inherits Label
        Implements IControlEx, ISupportInitialize

        Public ReadOnly Property Id As String = Guid.NewGuid().ToString() Implements IControlEx.Id
        Public Property Group As GroupKey Implements IControlEx.Group
        Public Property GuideText As String
        Public Property Value As Object Implements IControlEx.Value

        Public Sub SetFocus() Implements IControlEx.SetFocus
            Me.Focus()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
