' Stand-in: the center server is not rebuilt; the medium it takes in is a folder
' (file format at the top of CenterRequest.vb).
''' <summary>
''' 媒体取込: takes in the medium whose folder SystemContext.USBDrive names (a stand-in: see
''' CenterRequest.vb). The requests then read their responses from it.
''' </summary>
Public Class UsbImport
    Inherits CenterRequest

    ''' <summary>
    ''' Takes in the medium for the user of dt ("UserID"). Fails (ReturnCD "9999") when the folder is
    ''' not there.
    ''' </summary>
    Public Function Receive(ByVal dt As DataTable, ByVal errData As Hashtable) As Boolean
        If Not Directory.Exists(SystemContext.USBDrive) Then
            Return SetResult(errData, RETURN_CD_ERROR, "媒体のドライブ " & SystemContext.USBDrive & " が見つかりません。")
        End If
        Return SetResult(errData, RETURN_CD_OK, String.Empty)
    End Function

    ''' <summary>True when the medium holds response files of the requests.</summary>
    Public Function ExistsDownloadFiles() As Boolean
        Return Directory.Exists(SystemContext.USBDrive) AndAlso Directory.GetFiles(SystemContext.USBDrive, "*Req.txt").Length > 0
    End Function

End Class
