Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>ワークテーブル（T070WrkTblFwdDat）: この端末（machine_id）で処理（process_id）から次の画面へ渡す行。</summary>
    Public Class T070WrkTblFwdDat

        ''' <summary>
        ''' この端末の処理 argProcessId の行を argTable の行（sort_seq と value01 ... value10 の同じ名前の列）に置き換えます。
        ''' </summary>
        Public Shared Sub UpdateT070WrkTblFwdDat(ByVal argTable As DataTable, ByVal argProcessId As String)
            ' Deleting first makes the call a replacement, so rows from an earlier run of the same
            ' process on this machine do not remain next to the new ones.
            EntityQuery.Execute("DELETE FROM T070WrkTblFwdDat WHERE machine_id = :machine_id AND process_id = :process_id",
                                "machine_id", SystemContext.MachineId, "process_id", argProcessId)
            ' Each row of argTable becomes one INSERT. An empty table leaves the process with no
            ' rows at all.
            For Each row As DataRow In argTable.Rows
                Dim names As New List(Of String)
                Dim values As New List(Of String) From {"machine_id", SystemContext.MachineId, "process_id", argProcessId}
                ' Every column name of argTable is used both as a table column and as a parameter
                ' name, so each one must exist in T070WrkTblFwdDat and must not be machine_id or
                ' process_id.
                For Each column As DataColumn In argTable.Columns
                    names.Add(column.ColumnName)
                    ' DBHelper.GetString turns each cell into text before it is bound as a
                    ' parameter.
                    values.AddRange(New String() {column.ColumnName, DBHelper.GetString(row(column))})
                Next
                ' For example, columns sort_seq and value01 build "INSERT INTO T070WrkTblFwdDat
                ' (machine_id, process_id, sort_seq, value01) VALUES (:machine_id, :process_id,
                ' :sort_seq, :value01)".
                EntityQuery.Execute("INSERT INTO T070WrkTblFwdDat (machine_id, process_id, " & String.Join(", ", names) &
                                    ") VALUES (:machine_id, :process_id, :" & String.Join(", :", names) & ")", values.ToArray())
            Next
        End Sub

    End Class

End Namespace
