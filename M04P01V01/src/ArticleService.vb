' Handles the article master list screen's database work: it loads rows through the EntT070AtcMst
' object, then deletes, restores and saves the rows chosen on the form's frgGrid. Each write
' method reads its keys from grid cells by column name and runs all row changes inside one
' DataAccess transaction. That transaction is committed or rolled back as a whole, and the outcome
' is shown in a message box. The Boolean results are True when the operation did not complete,
' whether by an exception, a failed check or, for deletion, the user cancelling. ArticleFunctions,
' built on the same form, supplies the blank filter row for the full-table read and the grid
' refresh after a save.
Imports System.Data.SqlClient
Imports C1.Win.C1FlexGrid
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class ArticleService

    ''' <summary>
    ''' Data access object used by every method; each write call is handed the DataAccess on which
    ''' the transaction was begun.
    ''' </summary>
    Private dao As EntT070AtcMst
    ''' <summary>
    ''' The form whose grid supplies the input for every write and receives focus when a validation
    ''' check fails.
    ''' </summary>
    Private frm As ArticleListForm
    ''' <summary>
    ''' Helper bound to the same form; UpdateData uses it for the empty filter row and for the
    ''' per-row refresh after commit.
    ''' </summary>
    Private fnc As ArticleFunctions

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Sub New(ByVal argfrm As ArticleListForm)
        ' fnc is built from frm, so frm must be assigned before it.
        dao = New EntT070AtcMst()
        frm = argfrm
        fnc = New ArticleFunctions(frm)
    End Sub

    ''' <summary>
    ''' 記事マスタデータ取得処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKijiData(condition As DataTable) As DataTable
        Dim ResultSet As New DataTable()

        ' The condition table goes straight to the DAO; the empty table created above is replaced
        ' by whatever the DAO returns.
        ResultSet = dao.GetKijiData(condition)

        Return ResultSet
    End Function

    ''' <summary>
    ''' 記事マスタ削除処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Function DeleteProcess(argGomiFlg As Boolean) As Boolean
        ' Stays False unless the Catch runs; a cancelled confirmation leaves earlier with True
        ' instead.
        Dim IsError As Boolean = False
        Dim dbAccess As DataAccess
        dbAccess = DataAccess.GetInstance()
        Try
            If (argGomiFlg = True) Then
                ' Button2 (Cancel) is the default, so pressing Enter does not delete; any answer
                ' other than OK returns True before the database is touched.
                If MessageBox.Show(MessageManger.GetMessage("I0742010001"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) <> DialogResult.OK Then
                    Return True
                End If
            Else
                If MessageBox.Show(MessageManger.GetMessage("I0742010008", "記事データ"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) <> DialogResult.OK Then
                    Return True
                End If
            End If

            ' One transaction spans every selected row, so a failure on any row also undoes the
            ' rows already deleted in this run.
            dbAccess.BeginTransaction()

            If (argGomiFlg = True) Then
                ' Loops start at 1 to skip row 0, the grid's header. Rows are picked by the 選択
                ' check column, and keys come from gen_kiji_cd and gen_kiji_nm, the columns
                ' UpdateData treats as the pre-edit values, so unsaved edits do not change which
                ' record is removed.
                For intIndex = 1 To frm.frgGrid.Rows.Count - 1
                    If CBool(frm.frgGrid.Item(intIndex, "選択")) = True Then
                        dao.PhysicalDelete(frm.frgGrid.Item(intIndex, "com_member_id"), frm.frgGrid.Item(intIndex, "com_pc_id"), _
                                            frm.frgGrid.Item(intIndex, "login_group_id"), _
                                            frm.frgGrid.Item(intIndex, "login_user_id"), _
                                            frm.frgGrid.Item(intIndex, "gen_kiji_cd"), _
                                            frm.frgGrid.Item(intIndex, "gen_kiji_nm"), _
                                            dbAccess)
                    End If
                Next
            Else
                ' Same selection loop as above, but each row goes to LogicDelete instead of
                ' PhysicalDelete.
                For intIndex = 1 To frm.frgGrid.Rows.Count - 1
                    If CBool(frm.frgGrid.Item(intIndex, "選択")) = True Then
                        dao.LogicDelete(frm.frgGrid.Item(intIndex, "com_member_id"), frm.frgGrid.Item(intIndex, "com_pc_id"), _
                                        frm.frgGrid.Item(intIndex, "login_group_id"), _
                                        frm.frgGrid.Item(intIndex, "login_user_id"), _
                                        frm.frgGrid.Item(intIndex, "gen_kiji_cd"), _
                                        frm.frgGrid.Item(intIndex, "gen_kiji_nm"), _
                                        dbAccess)
                    End If
                Next
            End If

            ' Commit is reached only if every DAO call in the loop succeeded.
            dbAccess.Commit()

            MessageBox.Show(MessageManger.GetMessage("I0742010013", "記事データ"), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Any exception from a DAO call lands here and undoes all rows of this run before the
            ' error message is shown.
            dbAccess.Rollback()
            MessageBox.Show(MessageManger.GetMessage("E0742019013", "記事データ"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            IsError = True
        End Try

        Return IsError
    End Function

    ''' <summary>
    ''' 記事マスタ復元処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Function Recover(argGomiFlg As Boolean) As Boolean
        Dim IsError As Boolean = False
        Dim dbAccess As DataAccess
        dbAccess = DataAccess.GetInstance()
        ' With argGomiFlg False nothing is done and False is returned; unlike deletion, no
        ' confirmation is asked before restoring.
        If argGomiFlg = True Then
            Try
                dbAccess.BeginTransaction()
                For intIndex = 1 To frm.frgGrid.Rows.Count - 1
                    If CBool(frm.frgGrid.Item(intIndex, "選択")) = True Then
                        ' Restore is keyed on kiji_cd without a name, whereas the deletes pass
                        ' gen_kiji_cd and gen_kiji_nm.
                        dao.Recover(frm.frgGrid.Item(intIndex, "com_member_id"), frm.frgGrid.Item(intIndex, "com_pc_id"), _
                                        frm.frgGrid.Item(intIndex, "login_group_id"), _
                                        frm.frgGrid.Item(intIndex, "login_user_id"), _
                                        frm.frgGrid.Item(intIndex, "kiji_cd"), _
                                        dbAccess)
                    End If
                Next
                dbAccess.Commit()
                MessageBox.Show(MessageManger.GetMessage("I0742010013", "記事データ"), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                dbAccess.Rollback()
                MessageBox.Show(MessageManger.GetMessage("E0742019013", "記事データ"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                IsError = True
            End Try
        End If
        Return IsError
    End Function
    ''' <summary>
    ''' 記事マスタ更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Function UpdateData() As Boolean

        Dim dbAccess As DataAccess
        dbAccess = DataAccess.GetInstance()
        Dim IsError As Boolean = False

        Dim dtAllKijiMst As DataTable

        ' Two validation passes run before any write, so a rejected save leaves the database
        ' untouched and returns True with focus on the offending row.
        Try
            'チェック処理
            '***1.すべての記事マスタデータを取得]
            dtAllKijiMst = dao.GetAllKijiData(fnc.EmptyDataRow())

            'データ有無をチェック
            For intIndex = 1 To frm.frgGrid.Rows.Count - 1
                ' A row whose code, name and bunrui_kbn are all blank counts as unused and is
                ' skipped; the same test opens all three grid passes.
                If CStr(frm.frgGrid.Item(intIndex, "kiji_cd")) = "" _
                    And CStr(frm.frgGrid.Item(intIndex, "kiji_nm")) = "" _
                    And CStr(frm.frgGrid.Item(intIndex, "bunrui_kbn")) = "" Then
                    Continue For
                End If


                ' update_kbn "1" marks an edited row; only those rows are checked here and written
                ' later.
                If CStr(frm.frgGrid.Item(intIndex, "update_kbn")) = "1" Then
                    ' The database lookup runs when the code or the name differs from
                    ' gen_kiji_cd and gen_kiji_nm; a pair left as it was is not looked up
                    ' here. The code is padded to 15 characters before comparing, so
                    ' "A1" becomes "A1" followed by 13 spaces. Single quotes are doubled to
                    ' fit the Select filter syntax.
                    Dim kijiCd As String = CStr(frm.frgGrid.Item(intIndex, "kiji_cd"))
                    Dim kijiNm As String = CStr(frm.frgGrid.Item(intIndex, "kiji_nm"))
                    'Gen,Newは使わない
                    If kijiCd <> CStr(frm.frgGrid.Item(intIndex, "gen_kiji_cd")) Or _
                        kijiNm <> CStr(frm.frgGrid.Item(intIndex, "gen_kiji_nm")) Then
                        'DBをチェック
                        If dtAllKijiMst.Select("kiji_cd ='" & kijiCd.PadRight(15).Replace("'", "''") & "' AND kiji_nm ='" & kijiNm.Replace("'", "''") & "'").Count > 0 Then
                            ' A match means a stored record already holds this code and name pair,
                            ' so the save stops before a transaction is begun.
                            MessageBox.Show(MessageManger.GetMessage("E0742019007", "記事コードと名称データ"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            frm.frgGrid.Row = intIndex
                            ' Column 6 is the name column, so the cursor lands where the user can
                            ' correct the name.
                            frm.frgGrid.Col = 6 '記事名称
                            frm.frgGrid.SetFocus()
                            Return True

                        End If
                    End If

                End If
            Next

            'Newは同じデータ状態の場合、更新できない
            Dim dicKijiData As DataTable
            Dim sbkijiCd As String = String.Empty
            Dim sbkijiNm As String = String.Empty
            ' The grid's bound table includes the row being checked and every unchanged row, so a
            ' count of 1 is the row itself and more than 1 is a duplicate on screen. Example: rows
            ' 3 and 5 both hold code A1 and name Box; the filter returns 2, and the first of them
            ' flagged 1 gets focus.
            dicKijiData = frm.frgGrid.DataSource
            'データ有無をチェック
            For intIndex = 1 To frm.frgGrid.Rows.Count - 1
                If CStr(frm.frgGrid.Item(intIndex, "kiji_cd")) = "" _
                    And CStr(frm.frgGrid.Item(intIndex, "kiji_nm")) = "" _
                    And CStr(frm.frgGrid.Item(intIndex, "bunrui_kbn")) = "" Then
                    Continue For
                End If

                If CStr(frm.frgGrid.Item(intIndex, "update_kbn")) = "1" Then
                    sbkijiCd = CStr(frm.frgGrid.Item(intIndex, "kiji_cd"))
                    sbkijiNm = CStr(frm.frgGrid.Item(intIndex, "kiji_nm"))
                    '画面データをチェック
                    If dicKijiData.Select("kiji_cd ='" & sbkijiCd.PadRight(15).Replace("'", "''") & "' AND kiji_nm ='" & sbkijiNm.Replace("'", "''") & "'").Count > 1 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019007", "記事コードと名称データ"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        frm.frgGrid.Row = intIndex
                        frm.frgGrid.Col = 6 '記事名称
                        frm.frgGrid.SetFocus()
                        Return True
                    End If

                End If
            Next

            ' The transaction begins only after both checks have passed for every edited row.
            dbAccess.BeginTransaction()
            Dim dtmTourokuYmd As DateTime

            For intIndex = 1 To frm.frgGrid.Rows.Count - 1
                If CStr(frm.frgGrid.Item(intIndex, "kiji_cd")) = "" _
                 And CStr(frm.frgGrid.Item(intIndex, "kiji_nm")) = "" _
                 And CStr(frm.frgGrid.Item(intIndex, "bunrui_kbn")) = "" Then
                    Continue For
                End If

                ' Reset per row so a date from an earlier row cannot carry into this insert.
                dtmTourokuYmd = Nothing

                ' An edited row is saved as a physical delete followed by an insert in the same
                ' transaction, since its code or name may have changed.
                If CStr(frm.frgGrid.Item(intIndex, "update_kbn")) = "1" Then
                    '名称はブランクの場合
                    If CStr(frm.frgGrid.Item(intIndex, "gen_kiji_nm")).Trim = String.Empty Then
                        '物理削除
                        dao.PhysicalDelete(frm.frgGrid.Item(intIndex, "com_member_id"), frm.frgGrid.Item(intIndex, "com_pc_id"), _
                                            frm.frgGrid.Item(intIndex, "login_group_id"), _
                                            frm.frgGrid.Item(intIndex, "login_user_id"), _
                                            frm.frgGrid.Item(intIndex, "kiji_cd"), _
                                            frm.frgGrid.Item(intIndex, "kiji_nm"), _
                                            dbAccess)
                        ' With a blank original name, the delete uses the current code and name;
                        ' the registration date is still taken from the grid.
                        dtmTourokuYmd = frm.frgGrid.Item(intIndex, "toroku_ymd")
                    Else

                        '削除データは物理削除を行う、論理はできないため
                        dao.PhysicalDelete(frm.frgGrid.Item(intIndex, "com_member_id"), frm.frgGrid.Item(intIndex, "com_pc_id"), _
                                        frm.frgGrid.Item(intIndex, "login_group_id"), _
                                        frm.frgGrid.Item(intIndex, "login_user_id"), _
                                        frm.frgGrid.Item(intIndex, "gen_kiji_cd"), _
                                        frm.frgGrid.Item(intIndex, "gen_kiji_nm"), _
                                        dbAccess)
                        ' Otherwise the old record is removed by its original code and name, and
                        ' toroku_ymd is passed on so the inserted record keeps its registration
                        ' date.
                        dtmTourokuYmd = frm.frgGrid.Item(intIndex, "toroku_ymd")
                    End If

                    '新規
                    dao.Insert(frm.frgGrid.Item(intIndex, "com_member_id"), frm.frgGrid.Item(intIndex, "com_pc_id"), _
                                        frm.frgGrid.Item(intIndex, "login_group_id"), _
                                        frm.frgGrid.Item(intIndex, "login_user_id"), _
                                        frm.frgGrid.Item(intIndex, "kiji_cd"), _
                                        frm.frgGrid.Item(intIndex, "kiji_nm"), _
                                        frm.frgGrid.Item(intIndex, "bunrui_kbn"), _
                                        dtmTourokuYmd, _
                                        dbAccess)

                End If
            Next

            ' Both the deletes and inserts of all edited rows become visible together here, or not
            ' at all.
            dbAccess.Commit()

            ' fnc.SetGridData runs per saved row only after the commit; on failure the Catch is
            ' reached first and no row is refreshed.
            For intIndex = 1 To frm.frgGrid.Rows.Count - 1
                If CStr(frm.frgGrid.Item(intIndex, "update_kbn")) = "1" Then
                    fnc.SetGridData(intIndex)
                End If
            Next
            MessageBox.Show(MessageManger.GetMessage("I0742010013", "記事データ"), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Undoes every delete and insert made in this save, so no row is left removed without
            ' its replacement.
            dbAccess.Rollback()
            MessageBox.Show(MessageManger.GetMessage("E0742019013", "記事データ"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            IsError = True

        End Try

        ' False only when both checks passed and the commit succeeded.
        Return IsError
    End Function
    ''' <summary>
    ''' 記事マスタ新規処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Insert(com_member_id As String, com_pc_id As String, login_group_id As String, _
                                        login_user_id As String, kiji_cd As String, kiji_nm As String, _
                                        bunrui_kbn As String, dAccess As DataAccess)

    End Sub


End Class
