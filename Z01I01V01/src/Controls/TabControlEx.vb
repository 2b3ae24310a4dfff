Namespace Controls

    ''' <summary>Tab control of the screens.</summary>
    Public Class TabControlEx
        Inherits TabControl
        Implements IControlEx

        Public ReadOnly Property Id As String = Guid.NewGuid().ToString() Implements IControlEx.Id
        Public Property Group As GroupKey Implements IControlEx.Group
        Public Property GuideText As String
        Public Property Value As Object Implements IControlEx.Value

        Public Sub SetFocus() Implements IControlEx.SetFocus
            Me.Focus()
        End Sub

    End Class

End Namespace
