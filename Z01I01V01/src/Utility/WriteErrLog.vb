Imports System.IO

Namespace Utility

    ''' <summary>エラーログ（プログラムのフォルダの ErrLog.log）</summary>
    Public Class WriteErrLog

        ''' <summary>
        ''' Resolved against the program's base folder.
        ''' </summary>
        Private Const FILE_NAME As String = "ErrLog.log"

        ''' <summary>例外を日時とともに書き込みます。showMessage のときは内容を表示します。</summary>
        Public Shared Sub WriteErrLog(ByVal ex As Exception, ByVal showMessage As Boolean)
            ' ex.ToString adds the stack trace and inner exceptions. The file is created if
            ' missing; a failed write throws, and no message is shown.
            File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, FILE_NAME), _
                               DateTime.Now.ToString("yyyy/MM/dd HH:mm:ss") & " " & ex.ToString() & Environment.NewLine)
            If showMessage Then
                ' Only ex.Message is shown, not the logged trace.
                MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

    End Class

End Namespace
