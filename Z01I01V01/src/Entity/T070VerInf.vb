Imports Priralor.Connection

Namespace Entity

    ''' <summary>
    ''' バージョン情報（T070VerInf）: per kind (ver_sbt: "01"/"02" masters by table_name, "06" the
    ''' client, "AA" tracking status, "AB" collection/settlement) the version downloaded
    ''' (download_ver) and applied (update_ver). Kinds without a table have table_name " ".
    ''' </summary>
    Public Class T070VerInf

        ''' <summary>
        ''' Sets the version of the kinds verSbts with table tableName to ver: argKbn 1 sets
        ''' update_ver, otherwise download_ver.
        ''' </summary>
        Public Shared Sub UpdateVer(ByVal db As DataAccess, ByVal ver As String, ByVal verSbts As String(), _
                                    ByVal tableName As String, ByVal argKbn As Integer)
            Dim column As String = If(argKbn = 1, "update_ver", "download_ver")
            Dim values As New List(Of String) From {"ver", ver, "table_name", tableName}
            EntityQuery.Execute(db, "UPDATE T070VerInf SET " & column & " = :ver" & _
                                " WHERE ver_sbt IN (" & InList(verSbts, values) & ") AND RTRIM(table_name) = RTRIM(:table_name)", values.ToArray())
        End Sub

        ''' <summary>Sets update_ver of the collection/settlement kind ("AB").</summary>
        Public Shared Sub UpdABUpdateVer(ByVal db As DataAccess, ByVal ver As String)
            UpdateVer(db, ver, New String() {"AB"}, " ", 1)
        End Sub

        ''' <summary>
        ''' ver_sbt, table_name, update_ver and before_check_date of the kinds verSbts (of table
        ''' tableName; empty: every table).
        ''' </summary>
        Public Shared Function GetMasterVer(ByVal verSbts As String(), ByVal tableName As String) As DataTable
            Dim values As New List(Of String)
            Dim sql As String = "SELECT ver_sbt, table_name, update_ver, before_check_date FROM T070VerInf" & _
                                " WHERE ver_sbt IN (" & InList(verSbts, values) & ")"
            If tableName <> String.Empty Then
                sql &= " AND table_name = :table_name"
                values.AddRange({"table_name", tableName})
            End If
            Return EntityQuery.Fill(sql & " ORDER BY ver_sbt, table_name", values.ToArray())
        End Function

        ''' <summary>The marks :ver_sbt0, :ver_sbt1 ... of an IN list; adds their names and values to values.</summary>
        Private Shared Function InList(ByVal verSbts As String(), ByVal values As List(Of String)) As String
            Dim marks As New List(Of String)
            For i As Integer = 0 To verSbts.Length - 1
                marks.Add(":ver_sbt" & i)
                values.AddRange({"ver_sbt" & i, verSbts(i)})
            Next
            Return String.Join(", ", marks)
        End Function

    End Class

End Namespace
