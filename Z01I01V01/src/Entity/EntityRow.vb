Imports Priralor.Connection

Namespace Entity

    ''' <summary>Turns a table row into one of the entities' value structures (ProductRow, PostalRow ...).</summary>
    Friend Class EntityRow

        ''' <summary>
        ''' The structure with each String field set from the column of the same name (names matched
        ''' ignoring case, NULL as ""); fields the row lacks, or all of them when argRow is Nothing, are "".
        ''' </summary>
        Friend Shared Function ToStructure(Of T As Structure)(ByVal argRow As DataRow) As T
            ' Held as ValueType: an Object would be copied on each SetValue call (GetObjectValue).
            Dim boxed As ValueType = New T()
            For Each field As Reflection.FieldInfo In GetType(T).GetFields()
                If field.FieldType IsNot GetType(String) Then Continue For
                Dim value As String = String.Empty
                If argRow IsNot Nothing AndAlso argRow.Table.Columns.Contains(field.Name) Then value = DBHelper.GetString(argRow(field.Name))
                field.SetValue(boxed, value)
            Next
            Return DirectCast(boxed, T)
        End Function

    End Class

End Namespace
