Namespace Controls

    ''' <summary>One choice of a DropDown: the value it stands for and the text it shows.</summary>
    Public Class DropDownItem

        Public Sub New(value As Object, text As String)
            Me.Value = value
            Me.Text = text
        End Sub

        Public Property Value As Object
        Public Property Text As String

    End Class

End Namespace
