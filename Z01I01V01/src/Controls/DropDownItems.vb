Namespace Controls

    ''' <summary>Choices for DropDown.SetItems, added as (value, text).</summary>
    Public Class DropDownItems
        Inherits List(Of DropDownItem)

        Public Overloads Sub Add(value As Object, text As String)
            MyBase.Add(New DropDownItem(value, text))
        End Sub

    End Class

End Namespace
