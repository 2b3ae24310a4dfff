' Backs the delivery-group edit form: it loads group head and detail data, deletes checked grid
' rows and registers edited rows through the data object, all inside one transaction from the
' shared data access instance. Each public action reads the form's grid and text boxes directly,
' asks the user with message boxes and returns True when the action was not completed (nothing
' selected, user cancelled, a check failed or an error occurred) and False once work was
' committed. Registration runs the duplicate-key check before any transaction is started.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports C1.Win.C1FlexGrid
Public Class DeliveryGroupService

#Region "クラス変数宣言"

    ''' <summary>
    ''' Data object that runs every query and update for this service; the write calls receive the
    ''' shared data access object so they join its transaction.
    ''' </summary>
    Dim dao As EntT070GrpDlivryPlcMst

    ''' <summary>
    ''' Form whose grid, code box and name box supply all input to deletion and registration.
    ''' </summary>
    Dim frm As DeliveryGroupEditForm

    Dim fnc As DeliveryGroupEditFunctions

#End Region 'クラス変数宣言

#Region "プロパティ定義"
#End Region 'プロパティ定義

    ''' <summary>
    ''' Helper is built with the same form, so it reads and resets the same grid rows this service
    ''' loops over.
    ''' </summary>
    Public Sub New(ByVal argfrm As DeliveryGroupEditForm)
        dao = New EntT070GrpDlivryPlcMst()
        frm = argfrm
        fnc = New DeliveryGroupEditFunctions(frm)
    End Sub

#Region "SELECT処理"
    ''' <summary>
    ''' グループ詳細データ取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKokyakuGroupDetailData(machineID As String, NowPage As Integer) As DataTable

        '抽出処理実行
        Dim resultDt As DataTable = dao.GetKokyakuGroupDetailData(machineID, NowPage)

        Return resultDt

    End Function


    ''' <summary>
    ''' Passes the machine ID and current page straight to the data object and returns its table
    ''' unchanged.
    ''' </summary>
    Public Function GetKokyakuGroupHeadData(machineID As String, NowPage As Integer) As DataTable

        '抽出処理実行
        Dim resultDt As DataTable = dao.GetKokyakuGroupHeadData(machineID, NowPage)

        Return resultDt

    End Function

#End Region

#Region "DELETE処理"
    ''' <summary>
    ''' グループ削除処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Function DeleteProcess() As Boolean

        ' Stays False only when the delete is committed; every early exit returns True instead.
        Dim ret As Boolean = False
        ' トランザクション開始
        Dim da As DataAccess = DataAccess.GetInstance()
        Try
            Dim dt As DataTable = DirectCast(frm.frgGrid.DataSource, DataTable)
            ' With no checked row an error is shown and True is returned before any transaction is
            ' opened.
            If dt.Select("選択 = 'True'").Count = 0 Then
                MessageBox.Show(MessageManger.GetMessage("E0742019005"), "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                Return True
            End If

            ' If every row that has a code is checked (for example 3 coded rows, 3 of them
            ' checked) the user must confirm; the same prompt appears when no row has a code and
            ' the checked rows have none either (0 = 0).
            Dim shokiCnt As Integer = dt.Select("kokyaku_long_cd <> ''").Count

            Dim selectedCnt As Integer = dt.Select("選択 = 'True' AND kokyaku_long_cd <> ''").Count
            If shokiCnt = selectedCnt Then
                If MessageBox.Show(MessageManger.GetMessage("I0742010003"), "確認", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.Cancel Then
                    Return True
                End If
            End If

            da.BeginTransaction()

            ' Grid rows are read from 1, skipping row 0.
            For i As Integer = 1 To frm.frgGrid.Rows.Count - 1 Step 1
                If CType(frm.frgGrid.Item(i, "選択"), String) = "True" Then
                    '明細データの存在する行を削除
                    If CType(frm.frgGrid.Item(i, "data_kbn"), String) = "Server" Then
                        ' Only checked rows whose data came from the server are deleted in the
                        ' database; checked rows added on screen have nothing stored to delete.
                        dao.LogicDetailDataDelete(da, fnc.GetGridData(i))
                    End If
                End If
            Next

            'トランザクションのコミット
            da.Commit()

            MessageBox.Show(MessageManger.GetMessage("I0742010013", New String() {"お届け先グループデータ"}), "情報", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)

        Catch ex As Exception
            ' Any failure undoes every delete made so far in this transaction.
            da.Rollback()
            MessageBox.Show(MessageManger.GetMessage("E0742019013", New String() {"お届け先グループデータ"}), "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            ret = True
        End Try

        Return ret

    End Function

#End Region

#Region "本登録、仮登録、社内確認登録"
    ''' <summary>
    ''' グリッドのキー重複チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Function FlexGridItemCheck(ByVal model As Integer) As Boolean

        ' Returns True on the first duplicate found, after showing a message and putting focus on
        ' that row, so the caller can stop before registering.
        Try

            Dim dt As DataTable = DirectCast(frm.frgGrid.DataSource, DataTable)


            ' Checks stop at the first offending row, so later rows are not examined.
            For i As Integer = 1 To frm.frgGrid.Rows.Count - 1 Step 1

                ' Only changed rows are checked, and only if their key differs from the
                ' original key. In mode 1 every changed row is checked. A null code is compared
                ' as an empty string.
                If CType(frm.frgGrid.Item(i, "change_kbn"), String) = "1" And (Core.ReplaceNullValueAsString(frm.frgGrid.Item(i, "kokyaku_long_cd"), "").Trim <> Core.ReplaceNullValueAsString(frm.frgGrid.Item(i, "gen_kokyaku_long_cd"), "").Trim Or model = 1) Then
                    'キーの重複チェック

                    If dt.Select("todoke_group_cd ='" & Replace(CType(frm.frgGrid.Item(i, "todoke_group_cd"), String), "'", "''") & "' AND kokyaku_long_cd ='" & Replace(CType(frm.frgGrid.Item(i, "kokyaku_long_cd"), String), "'", "''") & "'").Count > 1 Then

                        ' The local table always contains the row itself, so a count above 1 means
                        ' another grid row has the same group and code, e.g. two rows with the
                        ' same group and code give 2.
                        MessageBox.Show(MessageManger.GetMessage("E0742019022", New String() {"指定されたお届け先"}), "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        frm.frgGrid.Select(i, 10, -1, -1)
                        frm.frgGrid.SetFocus()
                        Return True
                    End If

                    'お届け先グループデータ削除区分０のキーの重複をチェック
                    Dim KokyakuGroupDeleteKbn0Cnt As Integer
                    ' The same key is then looked up in stored data with delete flag 0; any match
                    ' counts as a duplicate with the same message as a grid duplicate.
                    KokyakuGroupDeleteKbn0Cnt = dao.GetKokyakuGroupDataDeleteKbn0Cnt(CType(frm.frgGrid.Item(i, "todoke_group_cd"), String), CType(frm.frgGrid.Item(i, "kokyaku_long_cd"), String))
                    If KokyakuGroupDeleteKbn0Cnt > 0 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019022", New String() {"指定されたお届け先"}), "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        frm.frgGrid.Select(i, 10, -1, -1)
                        frm.frgGrid.SetFocus()
                        Return True
                    End If
                    'お届け先グループデータ削除区分１のキーの重複をチェック
                    Dim KokyakuGroupDeleteKbn1Cnt As Integer
                    ' A stored match with delete flag 1 gives a different message.
                    KokyakuGroupDeleteKbn1Cnt = dao.GetKokyakuGroupDataDeleteKbn1Cnt(CType(frm.frgGrid.Item(i, "todoke_group_cd"), String), CType(frm.frgGrid.Item(i, "kokyaku_long_cd"), String))
                    If KokyakuGroupDeleteKbn1Cnt > 0 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019008"), "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        frm.frgGrid.Select(i, 10, -1, -1)
                        frm.frgGrid.SetFocus()
                        Return True
                    End If


                End If
            Next

            Return False

        Catch ex As Exception
            ' Any exception counts as a failed check, with no message of its own, so registration
            ' is stopped.
            Return True
        End Try

    End Function


    ''' <summary>
    ''' 本登録、仮登録、社内確認登録
    ''' </summary>
    ''' <remarks></remarks>
    Public Function TourokuProcess(ByVal ProcessMode As Integer) As Boolean

        Dim ret As Boolean = False
        ' トランザクション開始
        Dim da As DataAccess = DataAccess.GetInstance()
        Try

            'キーの重複チェック
            If FlexGridItemCheck(ProcessMode) = True Then
                ' Returns before the transaction is opened, so a failed check writes nothing.
                Return True
            End If

            ' In mode 2 the user is asked once, at the first row marked as updated; OK lets
            ' registration go on and Cancel ends it with True.
            If ProcessMode = 2 Then
                '本登録の場合
                'グリッドがらみのチェックの中で更新があったら確認メッセージを表示
                For i As Integer = 1 To frm.frgGrid.Rows.Count - 1 Step 1
                    If CType(frm.frgGrid.Item(i, "update_kbn"), String) = "1" Then
                        '更新がある場合でOKの場合のみ登録
                        If MessageBox.Show(MessageManger.GetMessage("I0742010208", New String() {"お届け先グループデータ"}), "情報", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.OK Then
                            Exit For
                        Else
                            Return True
                        End If
                    End If
                Next
            End If

            ' トランザクション開始
            da.BeginTransaction()

            ' In mode 1 every row with a non-empty code is inserted whatever its change flag, then
            ' the group name is saved.
            If ProcessMode = 1 Then
                '初期データ取得の場合

                For i As Integer = 1 To frm.frgGrid.Rows.Count - 1 Step 1
                    If Core.ReplaceNullValueAsString(frm.frgGrid.Item(i, "kokyaku_long_cd"), "") <> String.Empty Then
                        dao.InsertDetailData(da, fnc.GetGridData(i), ProcessMode)
                    End If
                Next


                'お届け先グループマスタの更新
                dao.UpdateKokyakuGroupName(da, frm.txtCode.Text.Trim(), frm.txtName.Text.Trim())

            Else
                '仮登録、社内確認の場合

                For i As Integer = 1 To frm.frgGrid.Rows.Count - 1 Step 1
                    ' In other modes only changed rows are written: the stored row is removed
                    ' first and then reinserted only if a code is still entered, so clearing a
                    ' row's code removes that row from the group.
                    If CType(frm.frgGrid.Item(i, "change_kbn"), String) = "1" Then
                        '更新レコードの場合

                        If ProcessMode <> 1 Then
                            ' データが存在する場合は物理削除
                            dao.PhysicalDetailDataDelete(da, fnc.GetGridData(i))
                        End If

                        If Core.ReplaceNullValueAsString(frm.frgGrid.Item(i, "kokyaku_long_cd"), "") <> String.Empty Then
                            dao.InsertDetailData(da, fnc.GetGridData(i), ProcessMode)
                        End If

                    End If
                Next

                'お届け先グループマスタの更新
                dao.UpdateKokyakuGroupName(da, frm.txtCode.Text.Trim(), frm.txtName.Text.Trim())
            End If

            ' トランザクション終了
            da.Commit()

            ' Grid rows are reset through the helper only after a successful commit, so a failed
            ' save leaves the edits on screen.
            For i As Integer = 1 To frm.frgGrid.Rows.Count - 1 Step 1
                fnc.SetInitGridData(i)
            Next


            MessageBox.Show(MessageManger.GetMessage("I0742010013", New String() {"お届け先グループデータ"}), "情報", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)

        Catch ex As Exception
            ' Rolls back every insert, delete and name update made in this call.
            da.Rollback()
            '例外が発生した時の処理
            MessageBox.Show(MessageManger.GetMessage("E0742019013", New String() {"お届け先グループデータ"}), "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            ret = True
        End Try

        Return ret

    End Function
#End Region

#Region "SELECT処理"
    ''' <summary>
    ''' お届け先グループ件数取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKokyakuGroupDataCnt(ByVal machineID As String) As Integer

        '抽出処理実行
        Dim resultData As Integer = dao.GetKokyakuGroupDataCnt(machineID)

        ' The count comes straight from the data object for the given machine ID.
        Return resultData

    End Function


    Public Function GetTodokeGroupNameByCode(ByVal condition As DataTable) As String
        Dim result As String
        ' Only the first row's group code is used; an empty table gives an empty string without a
        ' query.
        If condition.Rows.Count > 0 Then
            result = dao.GetTodokeGroupNameByCode(CStr(condition.Rows(0)("todoke_group_cd")))
        Else
            result = String.Empty
        End If

        Return result
    End Function

#End Region
End Class
