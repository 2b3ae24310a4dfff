' Service behind the delivery-group list form: it reads the list form's grid and passes each
' checked or changed row to the EntT070GrpDlivryPlcMst data object. Delete, recover and update
' each run as one DataAccess transaction that commits only when every row succeeds and rolls back
' otherwise. The boolean returns mean the opposite of success: False when the work completed, True
' when nothing was checked, the user cancelled, or an exception was caught. Recovery outside the
' trash view does not restore rows directly; it stages group codes in a work table and then opens
' the edit form in mode 2.
Imports System.Windows.Forms
Imports System.Data
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Business
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.M12P01V02
Imports jp.pelrora.LabelPrintClient.F8V.Business


''' <summary>
''' 通知設定一覧Service
''' </summary>
''' <remarks></remarks>
Public Class Svc420107M12P01V01

    '通知設定一覧dao
    Private dao As EntT070GrpDlivryPlcMst = New EntT070GrpDlivryPlcMst

    '通知設定一覧FRM
    Private frm As Frm420107M12P01V01

    ''' <summary>
    ''' Built in the constructor from the same list form as the frm field.
    ''' </summary>
    Private fnc As Fnc420107M12P01V01


    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(argfrm As Frm420107M12P01V01)
        ' The form must be stored before the helper is built, because the helper is created from
        ' it.
        Me.frm = argfrm
        Me.fnc = New Fnc420107M12P01V01(Me.frm)
    End Sub

    ''' <summary>
    ''' お届け先グループデータを取得する
    ''' </summary>
    ''' <returns>お届け先グループデータ検索結果</returns>
    ''' <remarks></remarks>
    Public Function GetTodokeGroupData(condition As DataTable) As DataTable

        ' Passes the condition table straight to the data object and returns its result unchanged.
        Dim dt As DataTable = dao.GetTodokeGroupData(condition)

        Return dt

    End Function

    Public Function GetTodokeGroupNameByCode(condition As DataTable) As String

        If condition.Rows.Count > 0 Then
            Return dao.GetTodokeGroupNameByCode(CType(condition.Rows(0)("todoke_group_cd"), String))
        End If

        ' Returned when the condition table has no rows.
        Return String.Empty

    End Function

    ''' <summary>
    ''' 通知設定一覧削除処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Function DeleteProcess(ByVal argGomiFlg As Boolean) As Boolean

        '戻り値を設定する。
        DeleteProcess = False

        'ＤＡオブジェクトの生成
        Dim DA As DataAccess = DataAccess.GetInstance()

        ' Every outcome returns True except a committed delete, so the caller can treat True as
        ' "nothing changed".
        Try
            'グリッドのデータを取得する。
            Dim dtSource As DataTable = CType(Me.frm.frgGrid.DataSource, DataTable)

            ''チェックボックスが１つもチェックされていない場合エラー
            If dtSource.Select("選択 = 'True'").Count = 0 Then
                ' Counts checked rows on the bound DataTable rather than the grid; with none
                ' checked, no transaction is started.
                MessageBox.Show(MessageManger.GetMessage("E0742019005"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Returning True here reports that no delete took place.
                Return True
            ElseIf argGomiFlg = True Then
                '確認メッセージ表示
                If MessageBox.Show(MessageManger.GetMessage("I0742010001"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) = DialogResult.OK Then

                Else
                    '戻り値情報を設定する
                    Return True
                End If
            Else
                ' Both branches ask for confirmation with Cancel as the default button, so
                ' pressing Enter declines; only OK continues to the transaction.
                If MessageBox.Show(MessageManger.GetMessage("I0742010002"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) = DialogResult.OK Then

                Else
                    '戻り値情報を設定する
                    Return True
                End If
            End If

            ''トランザクション開始
            DA.BeginTransaction()

            ' argGomiFlg chooses PhysicalDelete when True and LogicDelete when False; both send
            ' the same five key columns and share the one transaction.
            If argGomiFlg Then
                '物理削除処理
                For intRow As Integer = 1 To Me.frm.frgGrid.Rows.Count - 1
                    '明細選択チェックボックスが選択されている場合
                    If CType(Me.frm.frgGrid(intRow, "選択"), Boolean) = True Then

                        ' Grid rows are read from index 1, so row 0 is never passed to the data
                        ' object.
                        Me.dao.PhysicalDelete( _
                        CType(Me.frm.frgGrid(intRow, "com_member_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "com_pc_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "login_group_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "login_user_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "todoke_group_cd"), String), _
                        DA)

                    End If
                Next

            Else
                '論理削除処理
                For intRow As Integer = 1 To Me.frm.frgGrid.Rows.Count - 1
                    '明細選択チェックボックスが選択されている場合
                    If CType(Me.frm.frgGrid(intRow, "選択"), Boolean) = True Then

                        ' Any exception thrown by one row jumps to the Catch, and the rollback
                        ' there also undoes rows already processed in this loop.
                        Me.dao.LogicDelete( _
                        CType(Me.frm.frgGrid(intRow, "com_member_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "com_pc_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "login_group_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "login_user_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "todoke_group_cd"), String), _
                        DA)

                    End If
                Next

            End If

            'トランザクションのコミット
            DA.Commit()

            'エラーが発生しなかった場合、メッセージＩ０７４２０１００１３を表示する。
            MessageBox.Show(MessageManger.GetMessage("I0742010013", New String() {"お届け先データ"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            'トランザクションのロールバック
            DA.Rollback()
            'エラーメッセージを表示する
            MessageBox.Show(MessageManger.GetMessage("E0742019013", New String() {"お届け先データ"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

            '戻り値を設定する。
            DeleteProcess = True

        End Try

    End Function

    ''' <summary>
    ''' 通知設定一覧復旧処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Function Recover(ByVal dRow As DataRow, ByVal argGomiFlg As Boolean) As Boolean

        '戻り値を設定する。
        Recover = False

        ' A check is needed only when no single row is supplied, because the grid selection is the
        ' only input in that case.
        If dRow Is Nothing Then
            'グリッドのデータを取得する。
            Dim dtSource As DataTable = CType(Me.frm.frgGrid.DataSource, DataTable)

            ''チェックボックスが１つもチェックされていない場合エラー
            If dtSource.Select("選択 = 'True'").Count = 0 Then
                ' With nothing checked, the method stops before creating a DataAccess object.
                MessageBox.Show(MessageManger.GetMessage("E0742019005"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' True tells the caller that nothing was recovered.
                Return True
            End If
        End If

        ' A single row in trash mode is refused: it returns True with no database work.
        If (Not dRow Is Nothing) AndAlso argGomiFlg Then
            '単品の復旧
            '戻り値情報を設定する
            Return True
        End If

        'ＤＡオブジェクトの生成
        Dim DADB As DataAccess = DataAccess.GetInstance()

        ' In trash mode the checked rows are restored in place; otherwise recovery goes through
        ' the work table and the edit form.
        If argGomiFlg Then
            'ごみ箱でのボタン操作は常に復旧処理

            Try

                '復活処理はワークを使用しないため、ＤＡオブジェクトの開始時点で
                'トランザクションを開始する
                DADB.BeginTransaction()

                ' Reads grid rows from index 1 and sends each checked row's five key columns to
                ' dao.Recover in one transaction.
                For intRow As Integer = 1 To Me.frm.frgGrid.Rows.Count - 1
                    '明細選択チェックボックスが選択されている場合
                    If CType(Me.frm.frgGrid(intRow, "選択"), Boolean) = True Then
                        '削除されたデータを復旧する
                        dao.Recover( _
                        CType(Me.frm.frgGrid(intRow, "com_member_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "com_pc_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "login_group_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "login_user_id"), String), _
                        CType(Me.frm.frgGrid(intRow, "todoke_group_cd"), String), _
                        DADB)
                    End If
                Next

                ''トランザクションのコミット
                DADB.Commit()

                'エラーが発生しなかった場合、メッセージＩ０７４２０１００１３を表示する。
                MessageBox.Show(MessageManger.GetMessage("I0742010013", New String() {"お届け先データ"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Catch ex As Exception
                'トランザクションのロールバック
                DADB.Rollback()
                'エラーメッセージを表示する
                MessageBox.Show(MessageManger.GetMessage("E0742019013", New String() {"お届け先データ"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                '戻り値を設定する。
                Recover = True
            End Try

        Else

            ' Clearing the work table and inserting the new codes share one transaction, so a
            ' failure leaves the earlier work-table contents in place.
            Try

                'トランザクション開始
                DADB.BeginTransaction()
                'ワークテーブルを全件削除
                dao.DeleteWorkTable(DADB)

                ' Position counter passed with each code, so the codes are numbered 0, 1, 2 in the
                ' order they are inserted.
                Dim row As Integer = 0

                'ワークテーブルへお届け先グループコードを登録
                If dRow Is Nothing Then
                    ' When no single row is given, every checked grid row is staged.
                    For intRow As Integer = 1 To Me.frm.frgGrid.Rows.Count - 1
                        ' Example: if grid rows 2 and 5 are checked, their codes are stored with
                        ' positions 0 and 1.
                        If CType(Me.frm.frgGrid(intRow, "選択"), Boolean) = True Then

                            dao.InsertWorkTable(CType(Me.frm.frgGrid(intRow, "todoke_group_cd"), String), row, DADB)

                            ' Increases only for checked rows, so positions stay consecutive even
                            ' when some rows are skipped.
                            row = row + 1

                        End If
                    Next
                Else
                    ' A single row supplied by the caller is staged alone at position 0.
                    dao.InsertWorkTable(CType(dRow.Item("todoke_group_cd"), String), row, DADB)

                    row = row + 1
                End If

                'トランザクションのコミット
                DADB.Commit()

                '復旧画面へ遷移
                Dim frm As New DeliveryGroupEditForm(2)
                ' The local frm shadows the field; Me.frm is the list form, hidden while the edit
                ' form is open.
                Me.frm.Hide()
                ' ShowDialog blocks until the edit form closes; the work table has already been
                ' committed, so that form can read the staged codes.
                frm.ShowDialog(Me.frm)
                ' The list form is shown again after the dialog closes, and the method then
                ' returns False.
                Me.frm.Show()


            Catch ex As Exception
                'トランザクションのロールバック
                DADB.Rollback()
                'エラーメッセージを表示する
                MessageBox.Show(MessageManger.GetMessage("E0742019013", New String() {"お届け先データ"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

                '戻り値を設定する。
                Recover = True
            End Try
        End If

    End Function

    ''' <summary>
    ''' 物理削除処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PhysicalDelete()

    End Sub

    ''' <summary>
    ''' ワークテーブルを全件削除
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DeleteWorkTable()

    End Sub

    ''' <summary>
    ''' ワークテーブルへお届け先グループコードを登録
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InsertWorkTable()

    End Sub


    ''' <summary>
    ''' 通知設定一覧変更処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Function UpdateData() As Boolean

        '戻り値を設定する。
        UpdateData = False

        'ＤＡオブジェクトの生成
        Dim DA As DataAccess = DataAccess.GetInstance()

        ' True is returned only when an exception is caught; when no row is marked changed, it
        ' commits an empty transaction and still shows the success message.
        Try
            ''トランザクション開始
            DA.BeginTransaction()

            ' Reads grid rows from index 1 and applies every changed row inside the same
            ' transaction.
            For intRow As Integer = 1 To Me.frm.frgGrid.Rows.Count - 1
                '変更区分が変更の場合
                If CType(Me.frm.frgGrid(intRow, "update_kbn"), String) = "1" Then
                    Me.dao.UpdateData( _
                    DA, _
                    CType(Me.frm.frgGrid(intRow, "com_member_id"), String), _
                    CType(Me.frm.frgGrid(intRow, "com_pc_id"), String), _
                    CType(Me.frm.frgGrid(intRow, "login_group_id"), String), _
                    CType(Me.frm.frgGrid(intRow, "login_user_id"), String), _
                    CType(Me.frm.frgGrid(intRow, "todoke_group_cd"), String), _
                    CType(Me.frm.frgGrid(intRow, "todoke_group_nm"), String) _
                    )
                End If
            Next

            ''トランザクションのコミット
            DA.Commit()

            'エラーが発生しなかった場合、メッセージＩ０７４２０１００１３を表示する。
            MessageBox.Show(MessageManger.GetMessage("I0742010013", New String() {"お届け先データ"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            'トランザクションのロールバック
            DA.Rollback()
            'エラーメッセージを表示する
            MessageBox.Show(MessageManger.GetMessage("E0742019013", New String() {"お届け先データ"}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)

            '戻り値を設定する。
            UpdateData = True

        End Try

    End Function

End Class
