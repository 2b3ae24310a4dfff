' Moves one filter definition between its stored tables and this edit form. BindFormData reads the
' header row for the name in txtDataNm and fills the controls, then gathers the conversion, code
' and capture-condition tables into conditionData. GetFormData goes the other way: it reads the
' controls and grids back into three DataTables and returns them in a Hashtable for saving. Both
' methods key every lookup on txtDataNm.Text and branch on _ioKbn. The header row is the fetched
' row edited in place when one exists; the detail and aux tables are emptied and rebuilt on each
' call.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Partial Public Class Frm420107M05P01V01_F03
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

#Region "メソッド"

#Region "画面初期表示のための参照項目バインド処理記述"

    ''' <summary>
    ''' 画面データバインド処理
    ''' </summary>
    ''' <remarks>Mode2:参照,Mode5:修正の選択日付でデータ読込し、画面の各項目へバインドする</remarks>
    Private Sub BindFormData()
        ' An empty result leaves every control as it was, but conditionData is still built below,
        ' so the four keys are always present and UpdateSet is then Nothing.
        Dim dt As DataTable = T070MstStgInpOupHer.GetMstStgInpOupHerDataByKey(txtDataNm.Text.ToString())
        Dim conditionDt As DataTable
        Dim formatslValDt As DataTable
        Dim captureDt As DataTable

        ''条件設定情報初期化
        conditionData = Nothing

        ''取込条件の保存データ初期化
        updateSetData = Nothing

        ' Only the first row is used; the key lookup is expected to return at most one.
        If (dt.Rows.Count > 0) Then
            Dim row As DataRow = dt.Rows(0)

            ''フィルタ処理種別(共通)
            cboFilterSbt.Value = row("data_ptn")

            ''フォーマット種別(カンマ区切り・固定長)
            cboFormatSbt.Value = FormatSbtToCode(row("format_sbt"))

            ''桁数集計
            If (_ioKbn = "2") Then
                ' This is the same _ioKbn and _filterType test GetFormData uses when writing
                ' output_meisai, so the combo is read and written in exactly the same cases.
                If (_filterType.Equals("1") Or _
                        _filterType.Equals("2") _
                        ) Then
                    cmbOutputMeisai.SelectedValue = DBHelper.GetString(dt.Rows(0).Item("output_meisai"))

                End If
            End If

            ''データ形式
            cboDataForm.Value = row("data_form")

            ''見出し有無
            cboHeaderUmu.Value = row("header_umu")

            ''見出し行数
            txtColheaderLineCnt.Value = DBHelper.GetString(row("colheader_line_cnt"))

            ''改行区切
            cboKaigyoKbn.Value = row("kaigyo_kbn")

            ''区切区分
            cboKugiriKbn.Value = row("kugiri_kbn")

            ''区切区分（その他文字列）
            txtKugiriKbn.Value = DBHelper.GetString(row("custom_separator"))

            ''括り区分
            cboKakomiKbn.Value = row("kakomi_kbn")

            ''番号付区分
            chkNumberDoxedKbn.Checked = DBHelper.GetString(row("number_boxed_kbn")).Equals("0")

            ''ファイルパス
            txtFilePath.Value = DBHelper.GetString(row("file_path"))

            ''文字コード
            cboCharSet.Value = row("charset")

            ' The sheet list is only loaded when data_form is "2", from the stored file path. The
            ' sheet name below is set as text either way, so for other forms it lands in a combo
            ' with no list.
            If (DBHelper.GetString(cboDataForm.Value).Trim().Equals("2")) Then

                ''シート選択
                BindSheetNameComboData(DBHelper.GetString(row("file_path")))

            End If

            cboSheetNm.Text = DBHelper.GetString(row("sheet_nm"))

            ''重量入力単位
            cboWeightUnit.Value = row("weight_unit")
            ' tmpunit keeps the weight unit as loaded, as a string, apart from any later change to
            ' cboWeightUnit.
            tmpunit = DBHelper.GetString(row("weight_unit"))

            ''データ種類
            cboDataType.Value = row("data_type")

            ''レコード長
            txtRecLen.Value = DBHelper.GetString(row("rec_len"))

            ''固定位置
            txtKoteiPos.Value = DBHelper.GetString(row("kotei_pos"))

            ''固定範囲
            txtKoteiLen.Value = DBHelper.GetString(row("kotei_len"))

            ''固定件数
            txtKoteiReccnt.Value = DBHelper.GetString(row("kotei_reccnt"))

            ''固定項目数
            txtKoteiItemcnt.Value = DBHelper.GetString(row("kotei_itemcnt"))

            ''区切レコード位置
            txtRechPos.Value = DBHelper.GetString(row("rech_pos"))

            ''区切レコード文字数
            txtRechSize.Value = DBHelper.GetString(row("rech_size"))

            ''区切レコード区分
            txtRechKbn.Value = DBHelper.GetString(row("rech_kbn"))

            ''区切モード
            txtRecbKbn.Value = DBHelper.GetString(row("recb_kbn"))

            ''フィルタNo、フィルタ処理種別を編集不可にする。
            txtDataNm.Enabled = False
            ' The name and filter type identify the stored record, so they are locked once a
            ' stored record is shown.
            cboFilterSbt.Enabled = False

            ''取込条件
            ''00.到着局（送局）
            ''01.郵便番号
            ''02.差出人
            ''03.商品区分
            ''04.取込条件
            ''05.郵便種別得意先区分
            updateSetData = New List(Of String)

            ' The order is fixed to match the 00–05 numbering above, so a flag is identified by
            ' its index; inserting or reordering an item shifts every later index.
            updateSetData.Add(DBHelper.GetString(row("todokesaki_upd_kbn")))
            updateSetData.Add(DBHelper.GetString(row("goirainushi_upd_kbn")))
            updateSetData.Add(DBHelper.GetString(row("syukasaki_upd_kbn")))
            updateSetData.Add(DBHelper.GetString(row("shohin_upd_kbn")))
            updateSetData.Add(DBHelper.GetString(row("torikomi_cnd_kbn")))
            updateSetData.Add(DBHelper.GetString(row("yuubin_sbt_trs_kbn")))

        End If

        '' 条件設定
        conditionData = New Hashtable

        '' 郵便区分の取込コード設定
        '' C070_郵便区分変換テーブル
        conditionDt = T070MstConvrnDlvCla.GetMstConvrnDlvClaData(txtDataNm.Text.ToString(), "")

        '' 郵便区分表示用コード設定
        '' C070_郵便区分表示用コード変換テーブル
        formatslValDt = T070MstConvrnCod.GetMstConvrnCodData(txtDataNm.Text.ToString(), "")

        '' 取込条件項目設定
        '' C040_取込条件テーブル
        captureDt = T070MstCndCaptur.GetMstCndCapturData(txtDataNm.Text.ToString())

        ' The three tables are loaded by filter name whether or not a header row existed. These
        ' string keys must match wherever conditionData is read back.
        conditionData.Add("ConvrnDlvCla", conditionDt)
        conditionData.Add("ConvrnCod", formatslValDt)
        conditionData.Add("CndCaptur", captureDt)
        conditionData.Add("UpdateSet", updateSetData)

    End Sub

#End Region

#Region "登録に使用するデータテーブル取得"

    ''' <summary>
    ''' クエリー保存・更新処理に必要なデータテーブル取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetFormData() As Hashtable

        ''結果返却用
        Dim rtnData As New Hashtable
        Dim dtMstStgAuxInpOupB As DataTable
        Dim dtMstStgInpOupB As DataTable
        Dim dtHrdStgInpOup As DataTable
        Dim rowHrdStgInpOup As DataRow

        '帳票用
        Dim drstring() As String
        Dim drcol As DataRow
        Dim intColumnSeqNo As Integer
        Dim intRenBan As Integer

        ''フィルター情報テーブル
        ' 参照キー情報コピー
        dtHrdStgInpOup = T070MstStgInpOupHer.GetMstStgInpOupHerDataByKey(txtDataNm.Text.ToString())
        ' A blank row is made first so the assignments below work for a new record. If a stored
        ' row exists it replaces the blank one and is edited in place, so it stays in its table
        ' rather than being added.
        rowHrdStgInpOup = dtHrdStgInpOup.NewRow()

        If (dtHrdStgInpOup.Rows.Count > 0) Then
            rowHrdStgInpOup = dtHrdStgInpOup.Rows(0)
        End If

        ' ユーザー情報, ファンクションキー

        rowHrdStgInpOup("com_member_id") = SystemContext.ComMemberID
        rowHrdStgInpOup("com_pc_id") = SystemContext.ComPcID
        rowHrdStgInpOup("login_group_id") = SystemContext.LoginGroupID
        rowHrdStgInpOup("login_user_id") = SystemContext.LoginUserID

        ' 追加/更新時のみ
        rowHrdStgInpOup("data_nm") = txtDataNm.Text
        rowHrdStgInpOup("io_kbn") = _ioKbn
        ' display_seq is set to the current maximum plus one on every call, for updates as well as
        ' new records.
        rowHrdStgInpOup("display_seq") = T070MstStgInpOupHer.GetMaxDisplaySeq() + 1
        ' filter_sbt is always stored as "2". In the fields that follow, a numeric text box stores
        ' DBNull when empty and DBHelper.GetInt of its text otherwise, so "" gives NULL while "12"
        ' gives 12.
        rowHrdStgInpOup("filter_sbt") = "2"

        ' データパターン
        rowHrdStgInpOup("data_ptn") = cboFilterSbt.Value

        ' データ形式
        rowHrdStgInpOup("data_form") = cboDataForm.Value

        ' 見出し有無
        rowHrdStgInpOup("header_umu") = cboHeaderUmu.Value

        ' 見出し行数
        rowHrdStgInpOup("colheader_line_cnt") = IIf(txtColheaderLineCnt.Value.Equals(String.Empty), DBNull.Value, DBHelper.GetInt(txtColheaderLineCnt.Value))

        ' 改行区切（区切）/レコード長（固定）
        rowHrdStgInpOup("kaigyo_kbn") = cboKaigyoKbn.Value

        ' 区切区分
        rowHrdStgInpOup("kugiri_kbn") = cboKugiriKbn.Value

        ' 区切区分（その他文字列）
        rowHrdStgInpOup("custom_separator") = txtKugiriKbn.Value

        ' 括り区分
        rowHrdStgInpOup("kakomi_kbn") = cboKakomiKbn.Value

        ' 番号付区分
        rowHrdStgInpOup("number_boxed_kbn") = IIf(chkNumberDoxedKbn.Checked, "0", "1")

        ' ファイルパス
        rowHrdStgInpOup("file_path") = txtFilePath.Value

        ' 文字コード
        rowHrdStgInpOup("charset") = cboCharSet.Value

        ' シート選択
        rowHrdStgInpOup("sheet_nm") = cboSheetNm.Value

        ' 重量入力単位
        rowHrdStgInpOup("weight_unit") = cboWeightUnit.Value

        ' データ種類
        rowHrdStgInpOup("data_type") = cboDataType.Value

        ' レコード長
        rowHrdStgInpOup("rec_len") = IIf(txtRecLen.Value.Equals(String.Empty), DBNull.Value, DBHelper.GetInt(txtRecLen.Value))

        ' 固定位置
        rowHrdStgInpOup("kotei_pos") = IIf(txtKoteiPos.Value.Equals(String.Empty), DBNull.Value, DBHelper.GetInt(txtKoteiPos.Value))

        ' 固定範囲
        rowHrdStgInpOup("kotei_len") = IIf(txtKoteiLen.Value.Equals(String.Empty), DBNull.Value, DBHelper.GetInt(txtKoteiLen.Value))

        ' 固定件数
        rowHrdStgInpOup("kotei_reccnt") = IIf(txtKoteiReccnt.Value.Equals(String.Empty), DBNull.Value, DBHelper.GetInt(txtKoteiReccnt.Value))

        ' 固定項目数
        rowHrdStgInpOup("kotei_itemcnt") = IIf(txtKoteiItemcnt.Value.Equals(String.Empty), DBNull.Value, DBHelper.GetInt(txtKoteiItemcnt.Value))

        ' 区切レコード位置
        rowHrdStgInpOup("rech_pos") = IIf(txtRechPos.Value.Equals(String.Empty), DBNull.Value, DBHelper.GetInt(txtRechPos.Value))

        ' 区切レコード文字数
        rowHrdStgInpOup("rech_size") = IIf(txtRechSize.Value.Equals(String.Empty), DBNull.Value, DBHelper.GetInt(txtRechSize.Value))

        ' 区切レコード区分
        rowHrdStgInpOup("rech_kbn") = txtRechKbn.Value

        ' 区切モード
        rowHrdStgInpOup("recb_kbn") = txtRecbKbn.Value

        '最終更新年月日
        If _mode = MODE_NEW Then
            ' ins_ymd is only stamped for MODE_NEW; on an update the fetched row keeps its stored
            ' value, while upd_ymd is refreshed every time.
            rowHrdStgInpOup("ins_ymd") = DateTime.Now
        End If
        rowHrdStgInpOup("upd_ymd") = DateTime.Now
        ' フォーマット形式
        rowHrdStgInpOup("format_sbt") = CodeToFormatSbt(cboFormatSbt.Value.ToString())

        ' 桁数集計
        If (_ioKbn = "2") Then
            ' This matches the condition in BindFormData; otherwise output_meisai keeps whatever
            ' the fetched row held.
            If (_filterType.Equals("1") Or _
                    _filterType.Equals("2") _
                    ) Then

                rowHrdStgInpOup("output_meisai") = cmbOutputMeisai.Value

            End If

        End If

        ' Only a row created by NewRow needs adding; a fetched row is already in the table.
        If (dtHrdStgInpOup.Rows.Count = 0) Then
            dtHrdStgInpOup.Rows.Add(rowHrdStgInpOup)
        End If

        ' 返却用データテーブルに追加
        rtnData.Add(DATAKEY_HEARD, dtHrdStgInpOup)

        '''''''''明細情報テーブル(得意先個別定義フィルタ情報【明細用】)
        ' 参照キー情報コピー
        dtMstStgInpOupB = T070MstStgInpOupBDw.GetDataByFilter(txtDataNm.Text.ToString(), _ioKbn)
        ' hisDate takes the first stored detail row's ins_ymd so that rebuilt rows keep the
        ' original creation date. With no stored rows it stays the default DateTime, and the loop
        ' falls back to Now.
        Dim hisDate As DateTime = New DateTime
        If dtMstStgInpOupB.Rows.Count > 0 Then
            hisDate = DBHelper.GetDateTime(dtMstStgInpOupB.Rows(0)("ins_ymd"))
        End If
        ' 対象項目初期化
        dtMstStgInpOupB.Rows.Clear()

        '''''''''帳票用テーブル(得意先個別定義出力項目情報【明細用】)
        ' 参照キー情報コピー
        dtMstStgAuxInpOupB = T070MstStgAuxInpOupBDw.GetDataByFilter(txtDataNm.Text.ToString(), _ioKbn)

        ' 対象項目初期化
        dtMstStgAuxInpOupB.Rows.Clear()

        ' Both tables were cleared above, so the returned tables hold exactly the rows built
        ' below, not a merge with stored rows.
        Dim dtBaseTmpData As DataTable = Nothing
        Dim intDtCnt As Integer = 0

        ' The loop makes two passes. Pass 0 works on a copy of the grid's DataTable and pass 1 on
        ' a copy of m_dtTsuisekiNo, so neither source is changed.
        While intDtCnt <= 1

            If (intDtCnt = 0) Then

                dtBaseTmpData = DirectCast(frgGrid.DataSource, DataTable).Copy

            Else

                dtBaseTmpData = m_dtTsuisekiNo.Copy()

                ' m_dtTsuisekiNo rows are kept only when the format_sbt just written is "EKESSAI";
                ' for any other value the copy is emptied and pass 1 adds nothing. This depends on
                ' what CodeToFormatSbt returned above.
                If (Core.ReplaceNullValueAsString(rowHrdStgInpOup("format_sbt"), String.Empty) = "EKESSAI") Then
                    ' 書式形式が固定長の場合のみ、項目数分のレコード数を設定する

                Else

                    dtBaseTmpData.Clear()

                End If

            End If

            For Each rowBaseTmpDataDetail As DataRow In dtBaseTmpData.Rows

                ' Each source row becomes one detail row. An empty-string item_pos or item_len
                ' becomes DBNull. Each check column is stored as "1" only when the source holds
                ' "True" or "1", so both a checkbox value and a stored flag map correctly;
                ' anything else gives "0".
                Dim rowMstStgInpOupB As DataRow = dtMstStgInpOupB.NewRow()

                '' ユーザー情報, ファンクションキー

                rowMstStgInpOupB("com_member_id") = SystemContext.ComMemberID
                rowMstStgInpOupB("com_pc_id") = SystemContext.ComPcID
                rowMstStgInpOupB("login_group_id") = SystemContext.LoginGroupID
                rowMstStgInpOupB("login_user_id") = SystemContext.LoginUserID

                ' 抽出条件名
                rowMstStgInpOupB("filter_nm") = txtDataNm.Text.ToString()

                ' フィールド名
                rowMstStgInpOupB("field_nm") = rowBaseTmpDataDetail("field_nm")

                ' 見出区分
                rowMstStgInpOupB("hd_kbn") = rowBaseTmpDataDetail("hd_kbn")

                ' 項目位置（開始位置）
                rowMstStgInpOupB("item_pos") = IIf(rowBaseTmpDataDetail("item_pos").Equals(String.Empty), DBNull.Value, rowBaseTmpDataDetail("item_pos"))

                ' 設定項目長
                rowMstStgInpOupB("item_len") = IIf(rowBaseTmpDataDetail("item_len").Equals(String.Empty), DBNull.Value, rowBaseTmpDataDetail("item_len"))

                ' 書式区分
                rowMstStgInpOupB("format_kbn") = rowBaseTmpDataDetail("format_kbn")

                ' 改ページ
                rowMstStgInpOupB("header_break") = IIf(rowBaseTmpDataDetail("header_break").Equals("True") Or rowBaseTmpDataDetail("header_break").Equals("1"), "1", "0")

                ' 必須チェック
                rowMstStgInpOupB("check_not_null") = IIf(rowBaseTmpDataDetail("check_not_null").Equals("True") Or rowBaseTmpDataDetail("check_not_null").Equals("1"), "1", "0")

                ' 重複チェック
                rowMstStgInpOupB("check_repeat") = IIf(rowBaseTmpDataDetail("check_repeat").Equals("True") Or rowBaseTmpDataDetail("check_repeat").Equals("1"), "1", "0")

                ' トリム対象
                rowMstStgInpOupB("trim_kbn") = rowBaseTmpDataDetail("trim_kbn")

                ' 固定値
                rowMstStgInpOupB("item_fix") = rowBaseTmpDataDetail("item_fix")

                ' 最終更新年月日
                If Not hisDate = Nothing Then
                    rowMstStgInpOupB("ins_ymd") = hisDate
                Else
                    rowMstStgInpOupB("ins_ymd") = DateTime.Now
                End If

                rowMstStgInpOupB("upd_ymd") = DateTime.Now

                rowMstStgInpOupB("io_kbn") = _ioKbn

                dtMstStgInpOupB.Rows.Add(rowMstStgInpOupB)

                ''2015/09/05
                ''帳票用項目情報(項目設定時に表示項目にて指定した項目の場合)
                If _ioKbn.Equals("1") Then

                    ''項目設定：設定ボタン選択→画面データD
                    ''0010：(帳票用)分割設定用の入力項目を取得
                    drstring = DBHelper.GetString(rowBaseTmpDataDetail("set_value_val")).Trim().Split(ControlChars.CrLf)

                    ' renban restarts at 1 for each source row and counts only non-empty lines,
                    ' numbering that field's aux rows 1, 2, 3 and so on.
                    intRenBan = 1

                    For Each drLine As String In drstring

                        If (drLine.Equals(String.Empty)) Then
                            Continue For
                        End If

                        '0020：	（帳票用)					
                        drcol = dtMstStgAuxInpOupB.NewRow()

                        ' The value -2 means "not given", and neither split column is written for
                        ' it; -1 marks a fixed-text line.
                        Dim columnSplit As Integer = -2
                        Dim splitLen As Integer = -2
                        Dim fields As String = ""


                        ' A line lacking any of "(", ":" or ")" must be a bare column number: "5"
                        ' gives column_seq_no 5. CInt throws on non-numeric text, and that
                        ' exception ends GetFormData.
                        If drLine.IndexOf("(") = -1 Or drLine.IndexOf(":") = -1 Or drLine.IndexOf(")") = -1 Then
                            intColumnSeqNo = CInt(drLine)
                        Else
                            ' Any line containing "-1" anywhere is fixed text. Everything before
                            ' the last "(" is kept, trimmed, as item_fix, so "ABC(-1:-1)" gives
                            ' "ABC" with split_srt -1.
                            If drLine.IndexOf("-1") >= 0 Then
                                '0100：書式１列目・書式２列目・連結１列目・連結２列目
                                fields = drLine.Substring(0, drLine.LastIndexOf("(")).Trim()
                                columnSplit = -1
                                splitLen = -1
                            Else
                                '0200：上記以外
                                intColumnSeqNo = CInt(drLine.Substring(0, drLine.LastIndexOf("(")))
                                ' The remaining form is N(start:length). For example, "3(2:4)"
                                ' gives column 3, split_srt 2 and split_len 4, with N taken from
                                ' before the last "(".
                                Dim columnLine As String = drLine.Substring(drLine.LastIndexOf("("))

                                columnLine = columnLine.Replace("(", "")
                                columnLine = columnLine.Replace(")", "")
                                columnSplit = CInt(columnLine.Split(":"c)(0))
                                splitLen = CInt(columnLine.Split(":"c)(1))
                            End If

                        End If

                        '帳票抽出名
                        drcol("com_member_id") = SystemContext.ComMemberID
                        drcol("com_pc_id") = SystemContext.ComPcID
                        drcol("login_group_id") = SystemContext.LoginGroupID
                        drcol("login_user_id") = SystemContext.LoginUserID
                        drcol("filter_nm") = txtDataNm.Text.ToString()
                        drcol("field_nm") = rowBaseTmpDataDetail("field_nm")
                        drcol("renban") = intRenBan
                        ' Fixed-text rows carry item_fix and split_srt -1 but no column_seq_no.
                        ' Column rows write the split values only when they were parsed, that is,
                        ' not left at -2.
                        If (columnSplit = -1) Then
                            drcol("item_fix") = fields
                            drcol("split_srt") = columnSplit
                        Else
                            drcol("column_seq_no") = intColumnSeqNo

                            If (columnSplit >= 0) Then
                                drcol("split_srt") = columnSplit
                            End If

                            If (splitLen >= 0) Then
                                drcol("split_len") = splitLen
                            End If
                        End If

                        drcol("ins_ymd") = DateTime.Now

                        drcol("upd_ymd") = DateTime.Now

                        drcol("io_kbn") = _ioKbn

                        '項目設定で設定した項目をTemp表にListの数分insert
                        dtMstStgAuxInpOupB.Rows.Add(drcol)

                        intRenBan = intRenBan + 1

                        ''2015/09/05 修正終了----------------------------------------------------

                    Next

                End If

            Next

            intDtCnt = intDtCnt + 1

        End While

        ''2015/09/05
        ''帳票用項目情報(項目設定・定型から選択時)
        If _ioKbn.Equals("2") Then
            ' クリア
            dtMstStgAuxInpOupB.Rows.Clear()

            '2015/09/17_備考として追記︰出力項目は項目チェック
            Dim view As DataView = New DataView(m_AuxData, String.Empty, "field_nm, column_seq_no, column_row_no, column_split_no", DataViewRowState.CurrentRows)

            ' For _ioKbn "2" the aux rows come from m_AuxData instead, and the table was cleared
            ' just above. The view sorts by field_nm, then column_seq_no, column_row_no and
            ' column_split_no, so each field's rows are contiguous and the renban reset below
            ' works.
            Dim fieldNm As String = String.Empty
            Dim RenBan As Integer = 1

            For Each drView As DataRow In view.ToTable().Rows

                ' renban resets whenever the trimmed field_nm changes: sorted rows A, A, B give 1,
                ' 2, 1.
                If (fieldNm <> Core.ReplaceNullValueAsString(drView("field_nm"), String.Empty).Trim()) Then

                    fieldNm = Core.ReplaceNullValueAsString(drView("field_nm"), String.Empty).Trim()
                    RenBan = 1

                End If

                Dim drNewRow As DataRow
                drNewRow = dtMstStgAuxInpOupB.NewRow

                drNewRow("com_member_id") = SystemContext.ComMemberID
                drNewRow("com_pc_id") = SystemContext.ComPcID
                drNewRow("login_group_id") = SystemContext.LoginGroupID
                drNewRow("login_user_id") = SystemContext.LoginUserID
                drNewRow("filter_nm") = txtDataNm.Text.ToString()
                drNewRow("field_nm") = drView("field_nm")
                drNewRow("renban") = RenBan
                drNewRow("column_seq_no") = drView("column_seq_no")
                drNewRow("column_len") = drView("column_len")
                drNewRow("column_row_no") = drView("column_row_no")
                drNewRow("column_split_no") = drView("column_split_no")

                ' A null split_srt counts as 0 here, so it reaches the else branch and its DBNull
                ' is copied. A value of -1 marks fixed text and copies item_fix with it; values
                ' below -1 are not copied.
                If (Core.ReplaceNullValueAsInteger(drView("split_srt"), 0) = -1) Then
                    drNewRow("item_fix") = drView("item_fix")
                    drNewRow("split_srt") = drView("split_srt")
                Else
                    If (Core.ReplaceNullValueAsInteger(drView("split_srt"), 0)) >= 0 Then

                        drNewRow("split_srt") = drView("split_srt")
                    End If

                    ' A null split_len is also treated as 0, so it is copied as DBNull; only
                    ' negative values are skipped.
                    If (Core.ReplaceNullValueAsInteger(drView("split_len"), 0)) >= 0 Then
                        drNewRow("split_len") = drView("split_len")
                    End If

                End If

                ' Aux rows always get Now as ins_ymd, unlike detail rows, which reuse hisDate.
                drNewRow("ins_ymd") = DateTime.Now
                drNewRow("upd_ymd") = DateTime.Now
                drNewRow("io_kbn") = _ioKbn

                drNewRow("format_kbn") = drView("format_kbn")
                drNewRow("trim_kbn") = drView("trim_kbn")

                dtMstStgAuxInpOupB.Rows.Add(drNewRow)

                RenBan = RenBan + 1

            Next

        End If


        ' 返却用データテーブルに追加
        rtnData.Add(DATAKEY_DETAIL, dtMstStgInpOupB)

        ' 返却用データテーブルに追加
        rtnData.Add(DATAKEY_AUX_DETAIL, dtMstStgAuxInpOupB)

        ' The Hashtable holds the header, detail and aux tables under DATAKEY_HEARD,
        ' DATAKEY_DETAIL and DATAKEY_AUX_DETAIL. The aux table is empty when _ioKbn is neither "1"
        ' nor "2".
        Return rtnData

    End Function

#End Region

#End Region

End Class
