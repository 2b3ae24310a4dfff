Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>画面の開閉状態（T070WrkToggleState）: ユーザ、画面、コントロールごと。</summary>
    Public Class T070WrkToggleState

        Private Const KEY As String = " WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" & _
            " AND login_user_id = :login_user_id AND form_id = :form_id AND control_nm = :control_nm"

        ''' <summary>保存した状態（True: 開いている）。保存が無いときは True。</summary>
        Public Shared Function GetToggleState(ByVal formId As String, ByVal controlName As String) As Boolean
            Dim row As DataRow = EntityQuery.FirstRow("SELECT toggle_state FROM T070WrkToggleState" & KEY, KeyValues(formId, controlName))
            Return row Is Nothing OrElse DBHelper.GetString(row("toggle_state")) <> "0"
        End Function

        ''' <summary>状態を保存します。</summary>
        Public Shared Sub SaveToggleState(ByVal formId As String, ByVal controlName As String, ByVal state As Boolean)
            Dim value As String = If(state, "1", "0")
            If Execute("UPDATE T070WrkToggleState SET toggle_state = :toggle_state" & KEY, formId, controlName, value) = 0 Then
                Execute("INSERT INTO T070WrkToggleState (com_member_id, com_pc_id, login_user_id, form_id, control_nm, toggle_state)" & _
                        " VALUES (:com_member_id, :com_pc_id, :login_user_id, :form_id, :control_nm, :toggle_state)", formId, controlName, value)
            End If
        End Sub

        Private Shared Function KeyValues(ByVal formId As String, ByVal controlName As String) As String()
            Return New String() {"com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID, _
                                 "login_user_id", SystemContext.LoginUserID, "form_id", formId, "control_nm", controlName}
        End Function

        Private Shared Function Execute(ByVal sql As String, ByVal formId As String, ByVal controlName As String, ByVal value As String) As Integer
            Dim query As PreparedQuery = Nothing
            Try
                query = DataAccess.GetInstance().CreatePreparedQuery(sql)
                Dim values() As String = KeyValues(formId, controlName)
                For i As Integer = 0 To values.Length - 1 Step 2
                    query.SetString(values(i), values(i + 1))
                Next
                query.SetString("toggle_state", value)
                Return query.ExecuteNoQuery()
            Finally
                If query IsNot Nothing Then
                    query.Dispose()
                End If
            End Try
        End Function

    End Class

End Namespace
