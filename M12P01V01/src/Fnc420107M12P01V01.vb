' Supports the form passed to the constructor. It turns code master rows into code-to-name
' dictionaries and copies one row of the form's grid into a one-row DataTable. That table uses the
' column layout from InitDataTable. Because the form is kept as a field, GetGridData reads
' whatever the grid holds when it is called.
Option Explicit On
Option Strict On

Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity


''' <summary>
''' Fnc420107M12P01V01
''' </summary>
Public Class Fnc420107M12P01V01


    Private frm As Frm420107M12P01V01

    Sub New(ByVal argfrm As Frm420107M12P01V01)
        Me.frm = argfrm
    End Sub

    ''' <summary>
    ''' Keys are code_no with nulls turned into empty strings and trimmed, and values are
    ''' code_ryaku_nm. Dictionary.Add throws if two rows trim to the same code.
    ''' </summary>
    Public Function GetComboHash(ByVal codeNM As String) As Dictionary(Of String, String)
        Dim dtCombo As DataTable = T070CodMst.GetCodeList(codeNM)
        Dim dicCombo As New Dictionary(Of String, String)

        For i As Integer = 0 To dtCombo.Rows.Count - 1
            dicCombo.Add(Utility.Core.ReplaceNullValueAsString(dtCombo.Rows(i)("code_no"), String.Empty).Trim, _
                                Utility.Core.ReplaceNullValueAsString(dtCombo.Rows(i)("code_ryaku_nm"), String.Empty))
        Next
        Return dicCombo
    End Function

    Public Function InitDataTable() As DataTable

        Dim dt As New DataTable

        dt.Columns.Add("com_member_id")
        dt.Columns.Add("com_pc_id")
        dt.Columns.Add("login_group_id")
        dt.Columns.Add("login_user_id")
        dt.Columns.Add("todoke_group_cd")
        dt.Columns.Add("todoke_group_nm")
        dt.Columns.Add("sort_seq")
        dt.Columns.Add("kokyaku_long_cd")
        dt.Columns.Add("del_kbn")
        dt.Columns.Add("toroku_ymd")
        dt.Columns.Add("koshin_login_group_id")
        dt.Columns.Add("koshin_login_user_id")
        dt.Columns.Add("koshin_ymd")

        Return dt

    End Function

    ''' <summary>
    ''' Only seven of the thirteen columns are filled. sort_seq, kokyaku_long_cd, the dates and the
    ''' updater ids stay DBNull.
    ''' </summary>
    Public Function GetGridData(ByVal iRow As Integer) As DataTable
        Dim dt As DataTable = Me.InitDataTable

        Dim addRow As DataRow = dt.NewRow

        With frm.frgGrid
            addRow("com_member_id") = .Item(iRow, "com_member_id")
            addRow("com_pc_id") = .Item(iRow, "com_pc_id")
            addRow("login_group_id") = .Item(iRow, "login_group_id")
            addRow("login_user_id") = .Item(iRow, "login_user_id")
            addRow("todoke_group_cd") = .Item(iRow, "todoke_group_cd")
            addRow("todoke_group_nm") = .Item(iRow, "todoke_group_nm")
            addRow("del_kbn") = .Item(iRow, "del_kbn")
        End With
        dt.Rows.Add(addRow)

        Return dt
    End Function

End Class
