' Stand-in for ADODB.Field: the value of one field of a Recordset's current record.
Public Class Field

    Public ReadOnly Property Value As Object

    Friend Sub New(value As Object)
        Me.Value = value
    End Sub

End Class
