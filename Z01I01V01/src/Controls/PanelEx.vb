Namespace Controls

    ''' <summary>Screen part without a frame; its inputs are listed in m_Controls for the form to take over.</summary>
    Public Class PanelEx
        Inherits UserControl

        Public m_Controls As New List(Of IControlEx)

        ''' <summary>
        ''' The inputs keep the places the designer gives them: the form sets the part's own bounds
        ''' unscaled, so inputs scaled by a font measured taller than the designer's would leave it.
        ''' </summary>
        Protected Overrides ReadOnly Property ScaleChildren As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>A label of fixed height is at least one line high, as Mono draws no line that does not fit whole.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            For Each label As Label In Me.Controls.OfType(Of Label)()
                If Not label.AutoSize Then label.Height = Math.Max(label.Height, label.Font.Height + 1 + label.Padding.Vertical)
            Next
        End Sub

    End Class

End Namespace
