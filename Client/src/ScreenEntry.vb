''' <summary>
''' A screen the client opens: its form ID, its name in the pick list and how it is created.
''' </summary>
Public Class ScreenEntry

    Public ReadOnly FormID As String
    Public ReadOnly Name As String
    Public ReadOnly Create As Func(Of Form)

    Public Sub New(ByVal formID As String, ByVal name As String, ByVal create As Func(Of Form))
        Me.FormID = formID
        Me.Name = name
        Me.Create = create
    End Sub

    Public Overrides Function ToString() As String
        Return FormID & "  " & Name
    End Function

End Class
