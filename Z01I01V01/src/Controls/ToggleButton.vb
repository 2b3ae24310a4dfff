Namespace Controls

    ''' <summary>
    ''' Button that switches between Off and On at each click, showing ToggledOffText or
    ''' ToggledOnText. The state changes before the Click handlers run.
    ''' </summary>
    Public Class ToggleButton
        Inherits ButtonBase

        Private _toggleState As ToggleState = ToggleState.Off

        Public Property ToggledOnText As String
        Public Property ToggledOffText As String

        Public Property ToggleState As ToggleState
            Get
                Return _toggleState
            End Get
            Set(value As ToggleState)
                _toggleState = value
                Dim caption As String = If(value = ToggleState.On, ToggledOnText, ToggledOffText)
                If Not String.IsNullOrEmpty(caption) Then Me.Text = caption
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Me.ToggleState = If(_toggleState = ToggleState.On, ToggleState.Off, ToggleState.On)
            MyBase.OnClick(e)
        End Sub

    End Class

End Namespace
