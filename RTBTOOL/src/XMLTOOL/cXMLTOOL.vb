Imports System.IO
Imports System.Xml

Namespace XMLTOOL
    ''' <summary>
    ''' Reads the database settings of a ゆうプリＲ folder from its settings file
    ''' (&lt;folder&gt;\Configuration\Settings.xml): SQLType (0 Access), AccessEngine and AccessFile.
    ''' </summary>
    Public Class cXMLTOOL
        '// member
        Private x_Xmltool_Document As XmlDocument = Nothing
        '// constructor
        Public Sub New()
            x_Xmltool_Document = Nothing
        End Sub
        '// public
        ''' <summary>
        ''' Without a settings file the type is -1 and both strings are empty; a missing element
        ''' gives -1 or an empty string.
        ''' </summary>
        Public Sub Sub_Settings_get(ByVal s_P_yprmdb_fold_id As String, ByRef i_P_sqltype As Int32, _
                                    ByRef s_P_AccessEngine As String, ByRef s_P_AccessFile As String)
            Dim s_file_id As String = Path.Combine(Path.Combine(s_P_yprmdb_fold_id, "Configuration"), "Settings.xml")
            Dim s_sqltype As String
            i_P_sqltype = -1
            s_P_AccessEngine = ""
            s_P_AccessFile = ""
            If Not File.Exists(s_file_id) Then
                Exit Sub
            End If
            x_Xmltool_Document = New XmlDocument()
            x_Xmltool_Document.Load(s_file_id)
            s_sqltype = Sub_Settings_item("SQLType")
            If s_sqltype <> "" Then
                i_P_sqltype = CInt(s_sqltype)
            End If
            s_P_AccessEngine = Sub_Settings_item("AccessEngine")
            s_P_AccessFile = Sub_Settings_item("AccessFile")
        End Sub
        Public Function close() As Int32
            x_Xmltool_Document = Nothing
            Return (0)
        End Function
        '// private
        Private Function Sub_Settings_item(ByVal s_P_name As String) As String
            Dim nodes As XmlNodeList = x_Xmltool_Document.GetElementsByTagName(s_P_name)
            If nodes.Count = 0 Then
                Return ""
            End If
            Return nodes.Item(0).InnerText.Trim()
        End Function
    End Class
End Namespace
