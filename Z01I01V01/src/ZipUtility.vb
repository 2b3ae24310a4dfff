Imports System.IO
Imports System.Text

''' <summary>
''' Password-protected zip files holding one XML text (the filter export and import of M05), through
''' SharpZipLib (ZipCrypto encryption).
''' </summary>
Public NotInheritable Class ZipUtility

    ''' <summary>
    ''' Writes <paramref name="xml"/> (UTF-8) as the entry <paramref name="entryName"/> of a new zip
    ''' file at <paramref name="path"/>, compressed at <paramref name="level"/> (0 stores, 9 is the
    ''' smallest) and encrypted with <paramref name="password"/>.
    ''' </summary>
    Public Shared Sub ZipFile(ByVal xml As String, ByVal path As String, ByVal entryName As String, ByVal level As Integer, ByVal password As String)
        Using zip As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(File.Create(path))
            zip.SetLevel(level)
            zip.Password = password
            zip.PutNextEntry(New ICSharpCode.SharpZipLib.Zip.ZipEntry(entryName))
            Dim data As Byte() = Encoding.UTF8.GetBytes(xml)
            zip.Write(data, 0, data.Length)
        End Using
    End Sub

    ''' <summary>
    ''' The first entry of the zip file at <paramref name="path"/>, decrypted with
    ''' <paramref name="password"/>, as a stream at its start (for DataSet.ReadXml).
    ''' </summary>
    Public Shared Function UnZip(ByVal path As String, ByVal password As String) As Stream
        Using zip As New ICSharpCode.SharpZipLib.Zip.ZipFile(path)
            zip.Password = password
            Using entry As Stream = zip.GetInputStream(0)
                Dim result As New MemoryStream()
                entry.CopyTo(result)
                result.Position = 0
                Return result
            End Using
        End Using
    End Function
End Class
