Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>画面の開閉状態（T070WrkToggleState）: ユーザ、画面、コントロールごと。</summary>
    Public Class T070WrkToggleState

        ''' <summary>
        ''' This WHERE clause over the five key columns is shared by the read, the update and,
        ''' through the same names, KeyValues. Parameter names in KeyValues must match these marks.
        ''' </summary>
        Private Const KEY As String = " WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" & _
            " AND login_user_id = :login_user_id AND form_id = :form_id AND control_nm = :control_nm"

        ''' <summary>保存した状態（True: 開いている）。保存が無いときは True。</summary>
        Public Shared Function GetToggleState(ByVal formId As String, ByVal controlName As String) As Boolean
            Dim row As DataRow = EntityQuery.FirstRow("SELECT toggle_state FROM T070WrkToggleState" & KEY, KeyValues(formId, controlName))
            ' Only a stored "0" means closed. A missing row, or any other value such as "1" or an
            ' empty string, reads as open.
            Return row Is Nothing OrElse DBHelper.GetString(row("toggle_state")) <> "0"
        End Function

        ''' <summary>状態を保存します。</summary>
        Public Shared Sub SaveToggleState(ByVal formId As String, ByVal controlName As String, ByVal state As Boolean)
            Dim values As New List(Of String)(KeyValues(formId, controlName))
            ' True is stored as "1" and False as "0", the values GetToggleState interprets.
            values.AddRange(New String() {"toggle_state", If(state, "1", "0")})
            ' The update runs first, and the insert runs only when Execute reports that no row
            ' changed. A later save of the same key therefore updates the existing row instead of
            ' adding another.
            If EntityQuery.Execute("UPDATE T070WrkToggleState SET toggle_state = :toggle_state" & KEY, values.ToArray()) = 0 Then
                EntityQuery.Execute("INSERT INTO T070WrkToggleState (com_member_id, com_pc_id, login_user_id, form_id, control_nm, toggle_state)" & _
                                    " VALUES (:com_member_id, :com_pc_id, :login_user_id, :form_id, :control_nm, :toggle_state)", values.ToArray())
            End If
        End Sub

        Private Shared Function KeyValues(ByVal formId As String, ByVal controlName As String) As String()
            ' The array holds alternating name and value pairs: member, PC and user from
            ' SystemContext, then the form and control passed in.
            Return New String() {"com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID, _
                                 "login_user_id", SystemContext.LoginUserID, "form_id", formId, "control_nm", controlName}
        End Function

    End Class

End Namespace
