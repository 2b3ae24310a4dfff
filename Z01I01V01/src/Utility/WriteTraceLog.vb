Imports System.IO

Namespace Utility

    ''' <summary>トレースログ（プログラムのフォルダの TraceLog.log）</summary>
    Public Class WriteTraceLog

        ''' <summary>
        ''' Resolved against the program's base folder.
        ''' </summary>
        Private Const FILE_NAME As String = "TraceLog.log"

        ''' <summary>日時、見出し、内容を1行に書き込みます。</summary>
        Public Shared Sub WriteTraceLog(ByVal title As String, ByVal message As String)
            ' One line per call, unless title or message itself contains line breaks.
            File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, FILE_NAME), _
                               DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss") & " " & title & " " & message & Environment.NewLine)
        End Sub

    End Class

End Namespace
