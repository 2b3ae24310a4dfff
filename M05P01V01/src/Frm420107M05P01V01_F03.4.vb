' Provides a sub form for registering label data definitions. Control events enable, disable and
' clear dependent fields and grid columns according to the data form, data type, header and filter
' choices. SetGridData loads the item rows for the entered data name and filter. For input
' definitions it can move the tracking-number rows into m_dtTsuisekiNo; it then numbers the rows
' and binds them to the grid. The update button checks, confirms, then writes the header, item,
' auxiliary and three condition tables in one transaction, rolling back and rethrowing on failure.
' Throughout, _ioKbn = "1" marks input definitions and changes several of these rules.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>
''' (M05P01V01)ラベル出力データ登録 サブフォーム(F03)
''' </summary>
''' <remarks></remarks>
Partial Public Class Frm420107M05P01V01_F03
    Inherits BaseSubForm

    ' 出力データ区分

    '更新フラグ

    '条件設定用ハッシュテーブル
    ' 更新時設定用項目
    '初期化済みフラグ
    '{2014/12/05} EXCELインストールチェック

#Region "コントロールイベント"

#Region "データ形式[cboDataForm]"
    ''' <summary>
    ''' データ形式[cboDataForm]SELECTED CHANGE
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboDataForm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDataForm.SelectedIndexChanged
        Dim iRow As Integer
        ' IsCsv is set to True and never changed here, so each "IsCsv And x" below has the value
        ' of x alone.
        Dim IsCsv As Boolean
        IsCsv = True

        ' While m_FormatSbtEvent is True the handler does nothing, so the delimiter, header and
        ' grid settings keep their current values.
        If m_FormatSbtEvent = True Then
            Exit Sub
        End If

        ' データ形式＝'2'(EXCEL)場合
        If DBHelper.GetString(cboDataForm.Value).Trim.Equals("2") Then
            ' データ１行目
            cboHeaderUmu.Enabled = True
            ' For EXCEL, only the header choice and the sheet name stay editable; delimiter,
            ' enclosure and record-length settings are disabled and reset to their first entry or
            ' empty.
            txtColheaderLineCnt.Enabled = False
            cboKugiriKbn.Enabled = False
            cboKugiriKbn.SelectedIndex = 0
            txtKugiriKbn.Enabled = False
            txtKugiriKbn.Value = String.Empty
            cboKakomiKbn.Enabled = False
            cboKakomiKbn.SelectedIndex = 0
            chkNumberDoxedKbn.Enabled = False
            chkNumberDoxedKbn.Checked = False
            ' 改行区分
            cboKaigyoKbn.Enabled = False
            cboKaigyoKbn.SelectedIndex = 0
            ' レコード長
            txtRecLen.Enabled = False
            txtRecLen.Value = String.Empty
            ' シート名
            cboSheetNm.Enabled = True

            ' 固定長-項目長
            txtKoteiLen.Enabled = False
            ' 付番-項目長
            txtRechSize.Enabled = False

            '{2014/10/29}
            frgGrid.Cols("item_len").AllowEditing = False
            '{2014/10/29}
            ' フレックスグリッドを初期化
            For iRow = 1 To frgGrid.Rows.Count - 1
                ' The item length column is locked for EXCEL, and this loop clears it for rows 1
                ' to the last, leaving row 0 unchanged.
                frgGrid.Item(iRow, "item_len") = String.Empty
            Next

            ' データ形式＝"3"（固定長）の場合
        ElseIf DBHelper.GetString(cboDataForm.Value).Trim.Equals("3") Then
            ' データ１行目
            cboHeaderUmu.Enabled = False
            ' Fixed length has no header line, so the header choice is forced to index 1 and
            ' locked, and the heading line count is cleared.
            cboHeaderUmu.SelectedIndex = 1
            txtColheaderLineCnt.Enabled = False
            txtColheaderLineCnt.Value = String.Empty
            cboKugiriKbn.Enabled = False
            cboKugiriKbn.SelectedIndex = 0
            txtKugiriKbn.Enabled = False
            txtKugiriKbn.Value = String.Empty
            cboKakomiKbn.Enabled = False
            cboKakomiKbn.SelectedIndex = 0
            chkNumberDoxedKbn.Enabled = False
            chkNumberDoxedKbn.Checked = False

            ' 改行区分
            cboKaigyoKbn.Enabled = True
            ' 先頭の改行によるレコード長の場合

            '---------[ STR ]------- 2015/01/13  Ver12.2 Add
            ' ミラサポBizシート入力「0：改行なし、1：先頭の改行によるレコード長、2：レコード長毎に行区切」

            cboKaigyoKbn.SelectedIndex = 0
            '---------[ END ]------- 2015/01/13  Ver12.2 Add
            ' レコード長
            txtRecLen.Enabled = True
            ' Record length is editable only for fixed length, and it is emptied on each switch so
            ' a value from an earlier setting does not carry over.
            txtRecLen.Value = String.Empty

            cboSheetNm.Enabled = False
            ' Code may call this handler with sender Nothing to keep the chosen file path; a real
            ' control event clears it along with the sheet list.
            If Not sender Is Nothing Then
                txtFilePath.Text = String.Empty
            End If
            cboSheetNm.Items.Clear()

            ' 固定長=2      かつ　数量フラグ
            txtKoteiLen.Enabled = IsCsv And DBHelper.GetString(cboDataType.Value).Trim.Equals("2")
            txtRechSize.Enabled = IsCsv And DBHelper.GetString(cboDataType.Value).Trim.Equals("3")

            '{2014/10/29}
            frgGrid.Cols("item_len").AllowEditing = True
        Else
            ' データ１行目
            cboHeaderUmu.Enabled = True
            ' Every other form value, such as delimited text, unlocks the delimiter, enclosure and
            ' numeric-quote settings. The custom delimiter box stays locked until cboKugiriKbn
            ' picks "9".
            cboKugiriKbn.Enabled = True
            txtKugiriKbn.Enabled = False
            cboKakomiKbn.Enabled = True
            chkNumberDoxedKbn.Enabled = True
            ' 改行区分
            cboKaigyoKbn.Enabled = False
            ' 先頭の改行によるレコード長の場合

            '---------[ STR ]------- 2015/01/13  Ver12.2 Add
            ' ミラサポBizシート入力「0：改行なし、1：先頭の改行によるレコード長、2：レコード長毎に行区切」

            cboKaigyoKbn.SelectedIndex = Math.Min(cboKaigyoKbn.Items.Count - 1, 0)
            '---------[ END ]------- 2015/01/13  Ver12.2 Add

            ' レコード長
            txtRecLen.Enabled = False
            ' Record length, the sheet list and the item length column are cleared as in the EXCEL
            ' branch, so they hold values only while fixed length is selected.
            txtRecLen.Value = String.Empty
            ' シート名
            cboSheetNm.Enabled = False
            If Not sender Is Nothing Then
                txtFilePath.Text = String.Empty
            End If
            cboSheetNm.Items.Clear()

            ' 固定長-項目長
            txtKoteiLen.Enabled = False
            ' 付番-項目長
            txtRechSize.Enabled = False

            '{2014/10/29}
            frgGrid.Cols("item_len").AllowEditing = False
            '{2014/10/29}
            ' フレックスグリッドを初期化
            For iRow = 1 To frgGrid.Rows.Count - 1
                frgGrid.Item(iRow, "item_len") = String.Empty
            Next
        End If
    End Sub
#End Region

#Region "データ１行目[cboHeaderUmu]"


    ''' <summary>
    ''' データ１行目[cboHeaderUmu]SELECTED CHANGE
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboHeaderUmu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHeaderUmu.SelectedIndexChanged

        ' ミラサポでEXCELの場合
        If Me.cboFormatSbt.SelectedValue.ToString().Trim().Equals("11") OrElse _
           Me.cboFormatSbt.SelectedValue.ToString().Trim().Equals("12") Then

            ' Format types "11" and "12" take this path. For input ("1"), the heading line count
            ' becomes "1" when the header value is "1", and empty otherwise.
            If _ioKbn = "1" Then
                '------------ 入力の場合 START

                ' 見出し行数
                ' 「データ１行目」が「ある」場合は活性化
                Me.txtColheaderLineCnt.Enabled = DBHelper.GetString(cboHeaderUmu.Value).Trim().Equals("1")

                ' 「データ１行目」が「ない」場合はクリア、「ある」場合は1
                If DBHelper.GetString(cboHeaderUmu.Value).Trim() = "0" Then
                    Me.txtColheaderLineCnt.Text = String.Empty
                Else
                    Me.txtColheaderLineCnt.Text = "1"
                End If

                ' A header value other than "0" or "1" leaves the box disabled, so the "1" set
                ' just above is cleared here.
                If txtColheaderLineCnt.Enabled = False Then
                    ' 不活性になった場合はクリア
                    Me.txtColheaderLineCnt.Text = String.Empty
                End If

                ' データ1行目
                ' 活性
                Me.cboHeaderUmu.Enabled = True
                ' 非活性
                txtColheaderLineCnt.Enabled = False

                '------------ 入力の場合 END
            Else
                '------------ 出力の場合 START

                ' 非活性
                txtColheaderLineCnt.Enabled = False

                ' データ１行目
                If DBHelper.GetString(cboHeaderUmu.Value).Trim.Equals("1") Then
                    ' For output the heading line count is fixed at "1" when the header is
                    ' present; it is never typed in.
                    txtColheaderLineCnt.Text = "1"
                Else
                    txtColheaderLineCnt.Text = String.Empty
                End If
                ' 活性
                Me.cboHeaderUmu.Enabled = True

                ' 非活性
                txtColheaderLineCnt.Enabled = False

                '------------ 出力の場合 END

            End If
        Else
            ' ミラサポ以外
            If _ioKbn = "1" Then
                ' 入力の場合

                '・データ１行目＝ある　⇒　見出し行数　＝　活性
                '・データ１行目＝ない　⇒　見出し行数　＝　非活性
                ' 見出し行数
                ' 「データ１行目」が「ある」場合は活性化
                txtColheaderLineCnt.Enabled = DBHelper.GetString(cboHeaderUmu.Value).Trim().Equals("1")
                ' For other format types with input, the count is editable only when the header
                ' value is "1". Any other value disables it and empties it, so no stale count is
                ' kept.
                If txtColheaderLineCnt.Enabled = False Then
                    ' 不活性になった場合はクリア
                    Me.txtColheaderLineCnt.Text = String.Empty
                End If
            Else
                ' 出力の場合

                '・データ１行目＝ない　⇒　見出し行数　＝　非活性
                '・データ１行目＝ある　⇒　見出し行数　＝　1で固定
                ' 非活性
                txtColheaderLineCnt.Enabled = False
                ' For output with other format types, the box is locked and shows "1" or nothing,
                ' the same as the output case of format types "11" and "12".
                If DBHelper.GetString(cboHeaderUmu.Value).Trim.Equals("1") Then
                    txtColheaderLineCnt.Text = "1"
                Else
                    txtColheaderLineCnt.Text = String.Empty
                End If
            End If
        End If
    End Sub
#End Region

#Region "段落切区分[cboKugiriKbn]"

    ''' <summary>
    ''' 段落切区分[cboKugiriKbn]SELECTED CHANGE
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboKugiriKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboKugiriKbn.SelectedIndexChanged
        ' 活性年の判定
        txtKugiriKbn.Enabled = DBHelper.GetString(cboKugiriKbn.Value).Trim.Equals("9")
        ' Only value "9" opens the free-text delimiter; any other choice empties it so a custom
        ' delimiter is never kept alongside a preset one.
        If txtKugiriKbn.Enabled = False Then
            ' 不活性変化時値クリア用
            txtKugiriKbn.Text = String.Empty
        End If
    End Sub
#End Region

#Region "データ種別[cboDataType]"

    ''' <summary>
    ''' データ種別[cboDataType]SELECTED CHANGE
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboDataType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDataType.SelectedIndexChanged
        Dim iRow As Integer
        Dim IsCsv As Boolean
        IsCsv = True
        ' Types "1", "2" and "3" are handled; any other value leaves every field and grid column
        ' as it is.
        If DBHelper.GetString(cboDataType.Value).Trim.Equals("1") Then
            ' 固定長-項目位置
            txtKoteiPos.Enabled = False
            ' 固定長-項目長
            txtKoteiLen.Enabled = False
            ' 固定長-レコード数
            txtKoteiReccnt.Enabled = False
            ' 固定長-項目数
            txtKoteiItemcnt.Enabled = False
            ' 固定長-項目数
            txtRechPos.Enabled = False
            txtRechSize.Enabled = False
            txtRechKbn.Enabled = False
            txtRecbKbn.Enabled = False

            ' Type "1" uses neither the fixed-length nor the numbering fields, so both groups are
            ' locked and emptied.
            txtRechPos.Text = String.Empty
            txtRechSize.Text = String.Empty
            txtRechKbn.Text = String.Empty
            txtRecbKbn.Text = String.Empty

            txtKoteiPos.Text = String.Empty
            txtKoteiLen.Text = String.Empty
            txtKoteiReccnt.Text = String.Empty
            txtKoteiItemcnt.Text = String.Empty

            ' Outside type "3", the hd_kbn column is locked and cleared on rows 1 onward, and
            ' header_break stays editable.
            frgGrid.Cols("hd_kbn").AllowEditing = False
            frgGrid.Cols("header_break").AllowEditing = IsCsv

            ' フレックスグリッドを初期化
            For iRow = 1 To frgGrid.Rows.Count - 1
                frgGrid.Item(iRow, "hd_kbn") = String.Empty
            Next
        ElseIf DBHelper.GetString(cboDataType.Value).Trim.Equals("2") Then
            ' 固定長-項目位置
            txtKoteiPos.Enabled = True
            ' 固定長-項目長
            txtKoteiLen.Enabled = IsCsv And DBHelper.GetString(cboDataForm.Value).Trim.Equals("3")
            ' 固定長-レコード数
            txtKoteiReccnt.Enabled = True
            ' 固定長-項目数
            txtKoteiItemcnt.Enabled = True
            ' 固定長-項目数
            txtRechPos.Enabled = False
            ' The numbering fields belong to type "3" only, so they are emptied here as well as
            ' locked.
            txtRechPos.Text = String.Empty

            txtRechSize.Enabled = False
            txtRechSize.Text = String.Empty
            txtRechKbn.Enabled = False
            txtRechKbn.Text = String.Empty
            txtRecbKbn.Enabled = False
            txtRecbKbn.Text = String.Empty

            frgGrid.Cols("hd_kbn").AllowEditing = False
            frgGrid.Cols("header_break").AllowEditing = IsCsv

            ' フレックスグリッドを初期化
            For iRow = 1 To frgGrid.Rows.Count - 1
                frgGrid.Item(iRow, "hd_kbn") = String.Empty
            Next

        ElseIf DBHelper.GetString(cboDataType.Value).Trim.Equals("3") Then
            ' 固定長-項目位置
            txtKoteiPos.Enabled = False
            ' 固定長-項目長
            txtKoteiLen.Enabled = False
            ' 固定長-レコード数
            txtKoteiReccnt.Enabled = False
            ' 固定長-項目数
            txtKoteiItemcnt.Enabled = False
            ' 固定長-項目数
            txtKoteiPos.Text = String.Empty
            ' Type "3" is the reverse of type "2": fixed-length fields are emptied and locked, and
            ' numbering fields open. Numbering size again also depends on data form "3".
            txtKoteiLen.Text = String.Empty
            txtKoteiReccnt.Text = String.Empty
            txtKoteiItemcnt.Text = String.Empty

            txtRechPos.Enabled = True
            txtRechSize.Enabled = IsCsv And DBHelper.GetString(cboDataForm.Value).Trim.Equals("3")
            txtRechKbn.Enabled = True
            txtRecbKbn.Enabled = True

            ' With numbering, hd_kbn becomes editable and header_break is locked and reset to
            ' False on rows 1 onward.
            frgGrid.Cols("hd_kbn").AllowEditing = True
            frgGrid.Cols("header_break").AllowEditing = False

            ' フレックスグリッドを初期化
            For iRow = 1 To frgGrid.Rows.Count - 1
                frgGrid.Item(iRow, "header_break") = False
            Next
        End If
    End Sub
#End Region

#Region "フィルタリング[cboFilterSbt]"

    ''' <summary>
    ''' フィルタリング[cboFilterSbt]SELECTED CHANGE
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboFilterSbt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFilterSbt.SelectedIndexChanged
        ' 選択項目が「2：条件」「3：更新時」の場合に活性化
        ' 選択項目が「1：更新時」以外で非活性化
        If cboFilterSbt.SelectedIndex = 1 _
            OrElse cboFilterSbt.SelectedIndex = 2 Then

            ' Indexes 1 and 2 open the condition button for both directions; the menu entry opens
            ' only for input.
            Me.btnConditionSetting.Enabled = True

            If _ioKbn = "1" Then
                Me.条件設定ToolStripMenuItem.Enabled = True
            Else
                Me.条件設定ToolStripMenuItem.Enabled = False
            End If

        Else
            Me.btnConditionSetting.Enabled = False
            Me.条件設定ToolStripMenuItem.Enabled = False
        End If

        If (cboFilterSbt.SelectedIndex = 1 OrElse _
            cboFilterSbt.SelectedIndex = 2) AndAlso _ioKbn = "1" Then
            ' Both branches first load the full data type list. Only index 1 or 2 together with
            ' input keeps all of its entries.
            cboDataType.SetItems(False)
        Else
            cboDataType.SetItems(False)
            Dim datasource As Z01I01V01.Controls.DropDownItems = cboDataType.DataSource
            ' RemoveAt(1) twice drops the entries at positions 1 and 2 of the list. Example:
            ' [a,b,c,d] becomes [a,c,d], then [a,d]. The source must hold at least three rows
            ' here. The shortened list is bound again, as a list of items shows no removal itself.
            datasource.RemoveAt(1)
            datasource.RemoveAt(1)
            cboDataType.SetItems(datasource)
        End If

        ' Once isInitialized is True, a filter change updates only the controls; the grid is
        ' reloaded only before that point.
        If isInitialized Then
            Return
        End If
        '項目明細情報
        SetGridData()
    End Sub
#End Region

#End Region

#Region "設定用メソッド"
    ''' <summary>
    ''' グリッドデータ作成
    ''' </summary>
    ''' <remarks></remarks>
    Protected Friend Sub SetGridData()

        Dim dataRow As DataRow
        Dim userRow As DataRow
        Dim tsuisekiNoImpCls As String = String.Empty
        Dim rakutenYuusbnuseLinChkFlg As String = String.Empty
        ' Item rows are fetched by data name, filter type and input/output kind; the first two go
        ' through SqlHelper.GetSqlCharForString before the query call.
        Dim dir As DataTable = DirectCast(T070MstStgInpOupHer.GetMstStgInpOupDetailSet(SqlHelper.GetSqlCharForString(txtDataNm.Text), _
                                                                          SqlHelper.GetSqlCharForString(cboFilterSbt.Value), _
                                                        _ioKbn), System.Data.DataTable)

        ' The auxiliary rows are kept in m_AuxData and joined to the item rows by BindAuxData
        ' before any rows are removed below.
        Me.m_AuxData = DirectCast(T070MstStgAuxInpOupBDw.GetDataByFilter(DBHelper.GetString(txtDataNm.Text), _ioKbn), System.Data.DataTable)
        Me.BindAuxData(dir, m_AuxData)

        dataRow = T070MemberDic.GetCurrentComMemberInfo()

        '楽天優先ユーザの番号付与をするしないを取得する
        rakutenYuusbnuseLinChkFlg = DBHelper.GetString(dataRow.Item("NumWthYuhMalUtlPbyFlg"))

        ' The tracking import flag defaults to "0" when no user row is found, so the split below
        ' runs for input in that case.
        tsuisekiNoImpCls = "0"
        userRow = T070UsrLinMst.FindByPrimaryKey()
        If Not userRow Is Nothing Then
            '追跡番号取り込みフラグを取得する
            tsuisekiNoImpCls = DBHelper.GetString(userRow.Item("tsuiseki_no_torikomi_flg"))
        End If

        ' Clone copies only the columns, so m_dtTsuisekiNo is empty unless the first branch below
        ' replaces it with a full copy.
        m_dtTsuisekiNo = dir.Clone

        ' For input, unless both the member flag and the tracking import flag are "1", the
        ' tracking-number rows move out of the grid. The loop removes daihyo_tsuiseki_no and
        ' tsuiseki_no from dir and keeps only those two in m_dtTsuisekiNo.
        If _ioKbn = "1" AndAlso (rakutenYuusbnuseLinChkFlg.Equals("1") And _
                                                    tsuisekiNoImpCls.Equals("1")) = False Then

            m_dtTsuisekiNo = dir.Copy
            ' Both tables start as identical copies, and going from the last row up means each
            ' removal shifts only rows already visited, so index lint points to the same row in
            ' both. Example: [A, tsuiseki_no, B, daihyo_tsuiseki_no] ends as dir [A, B] and
            ' m_dtTsuisekiNo [tsuiseki_no, daihyo_tsuiseki_no].
            For lint As Integer = dir.Rows.Count - 1 To 0 Step -1

                Dim dimDownExist As Boolean
                If DBHelper.GetString(dir.Rows(lint).Item("field_nm")).Trim.Equals("okyakusama_kanri_no") Then
                    ' RakutenRow is the 1-based position of okyakusama_kanri_no counted among the
                    ' rows before it as fetched, since rows below it are not yet removed.
                    RakutenRow = lint + 1
                End If

                dimDownExist = True
                If DBHelper.GetString(dir.Rows(lint).Item("field_nm")).Trim.Equals("daihyo_tsuiseki_no") Then
                    dir.Rows.RemoveAt(lint)
                    dimDownExist = False
                End If

                ' dimDownExist skips this test after a removal at lint, which would otherwise read
                ' a different row or run past the end.
                If dimDownExist AndAlso DBHelper.GetString(dir.Rows(lint).Item("field_nm")).Trim.Equals("tsuiseki_no") Then
                    dir.Rows.RemoveAt(lint)
                    ' The moved tsuiseki_no row is marked as required and not repeatable in
                    ' m_dtTsuisekiNo.
                    Me.m_dtTsuisekiNo.Rows(lint).Item("check_not_null") = "1"
                    Me.m_dtTsuisekiNo.Rows(lint).Item("check_repeat") = "1"
                    dimDownExist = False
                End If

                ' Rows that stay in the grid are dropped from m_dtTsuisekiNo, leaving it only the
                ' tracking-number rows.
                If dimDownExist Then
                    Me.m_dtTsuisekiNo.Rows.RemoveAt(lint)
                End If

            Next
        ElseIf _ioKbn = "1" AndAlso _
            (rakutenYuusbnuseLinChkFlg.Equals("1") And _
                    tsuisekiNoImpCls.Equals("1")) = True Then
            ' When both flags are "1", all rows stay in the grid and tsuiseki_no is marked
            ' required and not repeatable in place. Output definitions match neither branch and
            ' keep every row unchanged.
            For lint As Integer = dir.Rows.Count - 1 To 0 Step -1
                If DBHelper.GetString(dir.Rows(lint).Item("field_nm")).Trim.Equals("okyakusama_kanri_no") Then
                    RakutenRow = lint + 1
                End If
                If DBHelper.GetString(dir.Rows(lint).Item("field_nm")).Trim.Equals("tsuiseki_no") Then
                    dir.Rows(lint).Item("check_not_null") = "1"
                    dir.Rows(lint).Item("check_repeat") = "1"
                End If
            Next
        End If
        '行番号の連番をふる
        For i As Integer = 0 To dir.Rows.Count - 1 Step 1
            ' order_no is renumbered 1 to n after removals, so the grid shows no gaps; for
            ' example, [A, B] left from four rows becomes 1 and 2.
            dir.Rows(i).Item("order_no") = i + 1
        Next

        frgGrid.DataSource = dir
    End Sub
#End Region


#Region "補助機能・ボタン"

#Region "更新"

    ''' <summary>
    ''' 更新ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUpdate.Click

        Dim dt As DataTable

        ' The Excel check stops the update only when the data form is "2"; other forms are saved
        ' without Excel.
        If IsExcelInstall = False Then
            If DBHelper.GetString(cboDataForm.Value).Trim.Equals("2") Then
                MsgBox("Excelがインストールされていません。", MsgBoxStyle.Critical, "警告")
                Exit Sub
            End If
        End If

        ' 更新フラグ
        Me.updateFlag = True

        ' 入力チェック
        If CheckGroup() = False Then
            Me.updateFlag = False
            Exit Sub
        End If

        ' 更新確認メッセージ表示

        Dim msgCode As String = "I0742010009"
        ' The message takes the data name as its argument; any answer other than OK cancels before
        ' the database is touched.
        If MessageBox.Show(MessageManger.GetMessage(msgCode, New String() {Me.txtDataNm.Text}), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) <> Windows.Forms.DialogResult.OK Then
            Me.updateFlag = False
            Exit Sub
        End If

        ' DB制御クラスを作成
        Using dataAccess As DataAccess = DataAccess.GetInstance()

            Try
                ' フォームデータの取得
                Dim datas As Hashtable = GetFormData()
                ' DBトラザクション開始
                dataAccess.BeginTransaction()

                ' ラベルＩＤ
                dt = DirectCast(datas.Item(Me.DATAKEY_HEARD), System.Data.DataTable)

                ' The six update settings come from conditionData in a fixed order: delivery,
                ' requester, shipping, product, import condition and postal type. Indexes 0 to 5
                ' must all exist when the list is not Nothing.
                Me.updateSetData = DirectCast(conditionData("UpdateSet"), List(Of String))

                ' Only the first header row gets the settings; an empty header table or a missing
                ' list skips this and saves the header as collected.
                If dt.Rows.Count > 0 _
                    And Not updateSetData Is Nothing Then

                    ' 届け先
                    dt.Rows(0).Item("todokesaki_upd_kbn") = Me.updateSetData(0)

                    ' 依頼主
                    dt.Rows(0).Item("goirainushi_upd_kbn") = Me.updateSetData(1)

                    ' 出荷先
                    dt.Rows(0).Item("syukasaki_upd_kbn") = Me.updateSetData(2)

                    ' 商品
                    dt.Rows(0).Item("shohin_upd_kbn") = Me.updateSetData(3)

                    ' 取込条件
                    dt.Rows(0).Item("torikomi_cnd_kbn") = Me.updateSetData(4)

                    ' 郵便種別
                    dt.Rows(0).Item("yuubin_sbt_trs_kbn") = Me.updateSetData(5)
                End If
                ' ヘッダレコードデータの更新
                T070MstStgInpOupHer.UpdateData(dataAccess, dt)
                ' 明細データの更新
                T070MstStgInpOupBDw.UpdateData(dataAccess, DirectCast(datas.Item(Me.DATAKEY_DETAIL), System.Data.DataTable), _
                             _ioKbn, _
                             Me.txtDataNm.Text)
                ' 補助明細データの更新
                T070MstStgAuxInpOupBDw.UpdateData(dataAccess, DirectCast(datas.Item(Me.DATAKEY_AUX_DETAIL), System.Data.DataTable), _
                                Me.txtDataNm.Text)


                ' 変換用項目データの更新
                CheckDataTable(DirectCast(conditionData("ConvrnDlvCla"), DataTable))
                ' Each condition table first gets an empty filter_nm filled with the data name by
                ' CheckDataTable, then is saved under that name.
                T070MstConvrnDlvCla.UpdateData(dataAccess, DirectCast(conditionData("ConvrnDlvCla"), System.Data.DataTable), _
                    Me.txtDataNm.Text.ToString())
                ' 変換用コードデータの更新
                CheckDataTable(DirectCast(conditionData("ConvrnCod"), DataTable))
                T070MstConvrnCod.UpdateData(dataAccess, DirectCast(conditionData("ConvrnCod"), System.Data.DataTable), _
                    Me.txtDataNm.Text.ToString())
                ' 条件項目データの更新
                CheckDataTable(DirectCast(conditionData("CndCaptur"), DataTable))
                T070MstCndCaptur.UpdateData(dataAccess, DirectCast(conditionData("CndCaptur"), System.Data.DataTable), _
                    Me.txtDataNm.Text.ToString())

                ' DBトラザクション終了
                dataAccess.Commit()

                ' 更新完了メッセージ
                msgCode = "I0742010013"
                MessageBox.Show(MessageManger.GetMessage(msgCode, New String() {Me.txtDataNm.Text.ToString()}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Catch ex As Exception
                ' ロールバック
                dataAccess.Rollback()
                Throw ex
            Finally
                ' 更新フラグ
                Me.updateFlag = False

            End Try
        End Using

    End Sub

    Private Sub CheckDataTable(ByRef dt As DataTable)
        Dim dr As DataRow

        For Each dr In dt.Rows
            ' A filter_nm that is DBNull or empty is replaced with the entered data name, so every
            ' condition row carries the name it is saved under; rows with a name keep it.
            If IsDBNull(dr.Item("filter_nm")) OrElse CStr(dr("filter_nm")) = String.Empty Then
                dr.Item("filter_nm") = txtDataNm.Text
            End If
        Next
    End Sub
#End Region

#Region "閉じる"

    ''' <summary>
    ''' 終了ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        ' Closes the sub form without saving, whatever has been entered.
        Me.Close()
    End Sub
#End Region

#End Region

End Class
