' Loads the grid data from the print label settings master through EntT070PrtLblCnfMst and saves
' the form's grid edits back to it. UpdateData reads the form's grid directly and checks each
' flagged row against the master inside one transaction. It then updates or inserts each row, so
' either all flagged rows are saved or none are.
Option Explicit On

Imports System.Data
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01

Public Class Svc420107M06P01V01

#Region " 変数定義 "

    '画面の参照
    Private dao As EntT070PrtLblCnfMst
    Private frm As Frm420107M06P01V01
    Private fnc As Fnc420107M06P01V01

#End Region

#Region " 機能処理 "
    ''' <summary>
    ''' Keeps the form so UpdateData can read its grid, and creates its own Fnc420107M06P01V01 for
    ''' that form.
    ''' </summary>
    Public Sub New(ByVal argfrm As Frm420107M06P01V01)
        dao = New EntT070PrtLblCnfMst
        frm = argfrm
        fnc = New Fnc420107M06P01V01(frm)
    End Sub

    Public Function GetComprintData() As DataTable
        Dim dt As DataTable
        dt = New DataTable
        dt = dao.GetComprintData
        Return dt
    End Function
    Private Function CheckIfExist(ByVal comprint_no As String, ByVal comprint_eda_no As String, ByVal dAccess As DataAccess) As DataTable
        Dim dt As DataTable
        dt = New DataTable
        dt = dao.CheckIfExist(comprint_no, comprint_eda_no, dAccess)
        Return dt
    End Function

    ''' <summary>
    ''' Returns True when the save failed and was rolled back, and False on success; the form
    ''' reloads its grid only on False.
    ''' </summary>
    Public Function UpdateData() As Boolean

        Dim blnERR As Boolean = False

        Dim dtMeisai As DataTable
        ' All checks and writes share this DataAccess instance, so they run inside the one
        ' transaction begun below.
        Dim dAccess As DataAccess = DataAccess.GetInstance
        Try
            dAccess.BeginTransaction()

            '****************************************
            '* 印刷ラベル設定マスタ
            '****************************************
            dtMeisai = frm.frgGrid.DataSource
            ' Rows start at 1 because row 0 is the grid's fixed header row. For example, with rows
            ' 1 to 3 where only row 2 was edited, only row 2 is written.
            For i As Integer = 1 To frm.frgGrid.Rows.Count - 1
                If CStr(frm.frgGrid.Item(i, "update_kbn")) = "1" Then
                    ' The existence check uses comprint_no and comprint_eda_no. A match updates
                    ' the row by all its keys; otherwise a new row is inserted with only use_kbn
                    ' and those two numbers.
                    If CheckIfExist(frm.frgGrid.Item(i, "comprint_no"), frm.frgGrid.Item(i, "comprint_eda_no"), dAccess).Rows.Count > 0 Then
                        dao.UpdateData(frm.frgGrid.Item(i, "use_kbn"), frm.frgGrid.Item(i, "com_member_id"), frm.frgGrid.Item(i, "com_pc_id"), frm.frgGrid.Item(i, "login_group_id"), frm.frgGrid.Item(i, "login_user_id"), frm.frgGrid.Item(i, "comprint_no"), frm.frgGrid.Item(i, "comprint_eda_no"), dAccess)
                    Else
                        dao.InsertData(frm.frgGrid.Item(i, "use_kbn"), frm.frgGrid.Item(i, "comprint_no"), frm.frgGrid.Item(i, "comprint_eda_no"), dAccess)
                    End If
                End If
            Next
            dAccess.Commit()
            ' Flags are cleared only after the commit, so after a failure they stay set and the
            ' same rows are sent again on the next save.
            For i As Integer = 1 To frm.frgGrid.Rows.Count - 1
                If CStr(frm.frgGrid.Item(i, "update_kbn")) = "1" Then
                    frm.frgGrid.Item(i, "update_kbn") = "0"
                End If
            Next


            Windows.Forms.MessageBox.Show(Utility.MessageManger.GetMessage("I0742010013", "印刷ラベル設定マスタ"), "情報", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        Catch ex As Exception
            ' Any exception undoes every write made in this call, including rows processed before
            ' the failing one.
            dAccess.Rollback()
            blnERR = True
            Windows.Forms.MessageBox.Show(Utility.MessageManger.GetMessage("E0742019013", "印刷ラベル設定マスタ"), "エラー", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End Try

        Return blnERR
    End Function

#End Region

End Class
