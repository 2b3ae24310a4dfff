Namespace Controls

    ''' <summary>Panel that holds the collapsible groups of a screen.</summary>
    Public Class CollapsePanel
        Inherits Panel
    End Class

End Namespace
