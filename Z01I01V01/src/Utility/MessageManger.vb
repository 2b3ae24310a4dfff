Imports System.Text.RegularExpressions
Imports Priralor.Connection

Namespace Utility

    ''' <summary>画面に出すメッセージ（T070MsgMst）</summary>
    Public Class MessageManger

        ''' <summary>
        ''' メッセージIDの文を返します。{0}、{1} ... には args を順に入れ、渡されなかった番号は空にします。登録の無いIDはIDそのもの。
        ''' </summary>
        Public Shared Function GetMessage(ByVal messageId As String, ByVal ParamArray args() As Object) As String
            Dim dt As New DataTable()
            Dim query As PreparedQuery = Nothing
            Try
                query = DataAccess.GetInstance().CreatePreparedQuery( _
                    "SELECT message_nm FROM T070MsgMst WHERE message_id = :message_id")
                query.SetString("message_id", messageId)
                query.Fill(dt)
            Finally
                If query IsNot Nothing Then
                    query.Dispose()
                End If
            End Try
            If dt.Rows.Count = 0 Then
                Return messageId
            End If
            Return Regex.Replace(DBHelper.GetString(dt.Rows(0)("message_nm")), "\{(\d+)\}", _
                                 Function(m As Match) If(CInt(m.Groups(1).Value) < args.Length, Convert.ToString(args(CInt(m.Groups(1).Value))), String.Empty))
        End Function

    End Class

End Namespace
