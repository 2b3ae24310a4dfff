Namespace Controls

    ''' <summary>Screen part without a frame; its inputs are listed in m_Controls for the form to take over.</summary>
    Public Class PanelEx
        Inherits UserControl

        Public m_Controls As New List(Of IControlEx)

    End Class

End Namespace
