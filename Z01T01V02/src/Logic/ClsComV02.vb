Namespace Logic

    ''' <summary>Base of a screen's logic: ResultTable holds the rows the logic read (006's LogicMain).</summary>
    Public Class ClsComV02
        Public Property ResultTable As DataTable
    End Class

End Namespace
