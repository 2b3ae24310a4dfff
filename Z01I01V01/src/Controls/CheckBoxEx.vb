Namespace Controls

    ''' <summary>Check box; Value is Checked (set from True/False, "1"/"0" or Nothing).</summary>
    Public Class CheckBoxEx
        Inherits CheckBox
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

        Private m_LastState As CheckState = CheckState.Unchecked

        ''' <summary>A change of Checked raises CheckStateChanged, as .NET's does (Mono raises it only when CheckState is set).</summary>
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            OnCheckStateChanged(e)
        End Sub

        ''' <summary>Raised once per change of state.</summary>
        Protected Overrides Sub OnCheckStateChanged(e As EventArgs)
            If Me.CheckState = m_LastState Then Return
            m_LastState = Me.CheckState
            MyBase.OnCheckStateChanged(e)
        End Sub

    End Class

End Namespace
