' Stand-in for the center server: the server is not rebuilt here and the medium is a folder.
' Every request reads its response from a file in the folder SystemContext.USBDrive names (the
' drive FrmUSB picks), whatever ExecMode says:
'   <folder>/<request class name>.txt (UTF-8), e.g. TsuisekiInfoStatusNewReq.txt
'   line 1    the value the center hands back in "next" (next number or version; may be empty)
'   line 2    the names of the response table's columns, tab-separated (may be left out)
'   line 3 .. one row each, the values tab-separated
' A missing file answers ReturnCD "9999" with an ErrorInfo naming the file.

''' <summary>
''' What the center requests share: ExecMode ("ResponseOnly": only the response is read, nothing is
''' sent) and the "ReturnCD" ("0000" when it went through) and "ErrorInfo" entries each request puts
''' in the caller's Hashtable.
''' </summary>
Public MustInherit Class CenterRequest

    Public Const RETURN_CD_OK As String = "0000"
    Public Const RETURN_CD_ERROR As String = "9999"

    Public Property ExecMode As String = String.Empty

    ''' <summary>Reads this request's response file into table (when given) and nextNo.</summary>
    Protected Function ReadResponse(ByVal table As DataTable, ByRef nextNo As String, ByVal errData As Hashtable) As Boolean
        Dim fileName As String = Me.GetType().Name & ".txt"
        Dim filePath As String = Path.Combine(SystemContext.USBDrive, fileName)
        If Not File.Exists(filePath) Then
            Return SetResult(errData, RETURN_CD_ERROR, "媒体に応答ファイル " & fileName & " がありません。")
        End If

        Dim lines As String() = File.ReadAllLines(filePath, Text.Encoding.UTF8)
        nextNo = If(lines.Length > 0, lines(0).Trim(), String.Empty)
        If table IsNot Nothing AndAlso lines.Length > 1 Then
            For Each name As String In lines(1).Split(ControlChars.Tab)
                table.Columns.Add(name, GetType(String))
            Next
            For i As Integer = 2 To lines.Length - 1
                If lines(i) <> String.Empty Then table.Rows.Add(lines(i).Split(ControlChars.Tab))
            Next
        End If
        Return SetResult(errData, RETURN_CD_OK, String.Empty)
    End Function

    ''' <summary>Puts ReturnCD and ErrorInfo in errData; True when returnCD is "0000".</summary>
    Protected Shared Function SetResult(ByVal errData As Hashtable, ByVal returnCD As String, ByVal errorInfo As String) As Boolean
        errData("ReturnCD") = returnCD
        errData("ErrorInfo") = errorInfo
        Return returnCD = RETURN_CD_OK
    End Function

End Class
