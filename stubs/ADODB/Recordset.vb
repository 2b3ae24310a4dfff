' Stand-in for the ADODB.Recordset COM object that the updater (K01P01V01) creates with
' CreateObject("ADODB.Recordset") and gets back from Connection.Execute: it stands on the first
' record of the first result, which is all the updater reads (Fields(name).Value).
<ProgId("ADODB.Recordset")>
Public Class Recordset

    Private _record As Dictionary(Of String, Object)

    ''' <summary>Reads the result the reader stands on; keeps the first record of the first result.</summary>
    Friend Sub Load(rd As IDataReader)
        Do While rd.Read()
            If _record Is Nothing Then
                _record = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For i As Integer = 0 To rd.FieldCount - 1
                    _record(rd.GetName(i)) = rd.GetValue(i)
                Next
            End If
        Loop
    End Sub

    ''' <summary>The field of the current record; as in ADO, there is none when no record was found.</summary>
    Public ReadOnly Property Fields(name As String) As Field
        Get
            If _record Is Nothing Then Throw New InvalidOperationException("Either BOF or EOF is True.")
            Return New Field(_record(name))
        End Get
    End Property

    Public Sub Close()
        _record = Nothing
    End Sub

End Class
