Namespace Controls

    ''' <summary>Option button; Value is Checked.</summary>
    Public Class RadioButtonEx
        Inherits RadioButton
        Implements IControlEx

        Public ReadOnly Property Id As String = Guid.NewGuid().ToString() Implements IControlEx.Id
        Public Property Group As GroupKey Implements IControlEx.Group
        Public Property GuideText As String
        Public Property CanCustomilze As Boolean

        Public Property Value As Object Implements IControlEx.Value
            Get
                Return Me.Checked
            End Get
            Set(value As Object)
                Me.Checked = Not (value Is Nothing OrElse IsDBNull(value)) AndAlso CBool(value)
            End Set
        End Property

        Public Sub SetFocus() Implements IControlEx.SetFocus
            Me.Focus()
        End Sub

    End Class

End Namespace
