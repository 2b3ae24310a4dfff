' Loads a per-format preset from an XML file next to the executable into the data-tab controls,
' and resets the detail grid and the lookup data to empty defaults. Two loaders read the same file
' and table. Both stamp its rows with the login context, make sure every expected column exists,
' and copy the first row into the controls. They differ only in how they treat the header settings
' and the fixed-length record count. Both loaders and the reset write the shared updateSetData
' list, whose six positions always hold the same update kinds in the same order. The reset also
' rebuilds conditionData from that list and three lookup tables.
Imports Priralor.Connection

Partial Public Class Frm420107M05P01V01_F03
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    'そのほかタブの項目

    ' 検索画面から返ってきたデータ
    ' 「更新種類」のチェックボックスデータ

    'データタブ項目
    '***************************************************************
    'データ項目入力設定フォーマット選択変更時に自動設定される項目を設定する。
    Private Sub SetDefaultFormatSbtData_YUPA_STANDARD()
        ' The Finally block disposes this DataSet on every path out of the Try, including the
        ' early Exit Sub when the preset file is missing.
        Dim dsDefault As New DataSet
        ' This empty table is only a placeholder; it is replaced by the file's table, and nothing
        ' below reads it unless that table exists.
        Dim dt0 As New DataTable
        Dim strFileDir As String
        Dim filePath As String
        Try
            ' The folder is fixed relative to the application directory, so presets are looked up
            ' there whatever the current working directory is.
            strFileDir = IO.Path.Combine(My.Application.Info.DirectoryPath, "filterformat")
            ' The preset is looked up next to the executable. If CodeToFormatSbt returns 3, the
            ' path is <app dir>\filterformat\FORMAT_3.xml. A Nothing combo value throws here, and
            ' the error is shown below.
            filePath = IO.Path.Combine(strFileDir, _
                           "FORMAT_" & CodeToFormatSbt(cboFormatSbt.Value.ToString).ToString & ".xml")

            ' ファイルが存在するかチェック
            Dim fi As New System.IO.FileInfo(filePath)
            ' With no preset file the method returns quietly: no control changes, and
            ' updateSetData keeps whatever list it held before.
            If Not (fi.Exists) Then
                Exit Sub
            End If

            'xml読み込み
            dsDefault.ReadXml(filePath)

            '設定内容をセット
            '<データタブ>
            If dsDefault.Tables.Contains("MstStgInpOupHerDt") Then
                dt0 = dsDefault.Tables("MstStgInpOupHerDt")
                ' Every row, not just the first, is stamped with the current member, PC, group and
                ' user IDs and the data name typed on the form. If the file lacks any of these
                ' columns, this throws and the message box reports it.
                For Each dr As DataRow In dt0.Rows
                    dr("com_member_id") = Z01I01V01.Configuration.SystemContext.ComMemberID
                    dr("com_pc_id") = Z01I01V01.Configuration.SystemContext.ComPcID
                    dr("login_group_id") = Z01I01V01.Configuration.SystemContext.LoginGroupID
                    dr("login_user_id") = Z01I01V01.Configuration.SystemContext.LoginUserID
                    dr("data_nm") = txtDataNm.Text
                Next
                ' After AcceptChanges, the stamped rows report RowState Unchanged rather than
                ' Modified.
                dt0.AcceptChanges()
                ' These checks make every column read below exist. A preset that omits a setting
                ' then yields DBNull in the existing rows instead of an error for an unknown
                ' column name. Added columns have no type given, so they are String columns.
                If Not dt0.Columns.Contains("todokesaki_upd_kbn") Then
                    dt0.Columns.Add("todokesaki_upd_kbn")
                End If
                If Not dt0.Columns.Contains("goirainushi_upd_kbn") Then
                    dt0.Columns.Add("goirainushi_upd_kbn")
                End If
                If Not dt0.Columns.Contains("syukasaki_upd_kbn") Then
                    dt0.Columns.Add("syukasaki_upd_kbn")
                End If
                If Not dt0.Columns.Contains("shohin_upd_kbn") Then
                    dt0.Columns.Add("shohin_upd_kbn")
                End If
                If Not dt0.Columns.Contains("torikomi_cnd_kbn") Then
                    dt0.Columns.Add("torikomi_cnd_kbn")
                End If
                If Not dt0.Columns.Contains("yuubin_sbt_trs_kbn") Then
                    dt0.Columns.Add("yuubin_sbt_trs_kbn")
                End If
                If Not dt0.Columns.Contains("data_form") Then
                    dt0.Columns.Add("data_form")
                End If
                If Not dt0.Columns.Contains("header_umu") Then
                    dt0.Columns.Add("header_umu")
                End If
                If Not dt0.Columns.Contains("colheader_line_cnt") Then
                    dt0.Columns.Add("colheader_line_cnt")
                End If
                If Not dt0.Columns.Contains("kaigyo_kbn") Then
                    dt0.Columns.Add("kaigyo_kbn")
                End If
                If Not dt0.Columns.Contains("kugiri_kbn") Then
                    dt0.Columns.Add("kugiri_kbn")
                End If
                If Not dt0.Columns.Contains("custom_separator") Then
                    dt0.Columns.Add("custom_separator")
                End If
                If Not dt0.Columns.Contains("kakomi_kbn") Then
                    dt0.Columns.Add("kakomi_kbn")
                End If
                If Not dt0.Columns.Contains("number_boxed_kbn") Then
                    dt0.Columns.Add("number_boxed_kbn")
                End If
                If Not dt0.Columns.Contains("data_type") Then
                    dt0.Columns.Add("data_type")
                End If
                If Not dt0.Columns.Contains("rec_len") Then
                    dt0.Columns.Add("rec_len")
                End If
                If Not dt0.Columns.Contains("charset") Then
                    dt0.Columns.Add("charset")
                End If
                If Not dt0.Columns.Contains("kotei_pos") Then
                    dt0.Columns.Add("kotei_pos")
                End If
                If Not dt0.Columns.Contains("kotei_len") Then
                    dt0.Columns.Add("kotei_len")
                End If
                If Not dt0.Columns.Contains("kotei_reccnt") Then
                    dt0.Columns.Add("kotei_reccnt")
                End If
                If Not dt0.Columns.Contains("kotei_itemcnt") Then
                    dt0.Columns.Add("kotei_itemcnt")
                End If
                If Not dt0.Columns.Contains("rech_pos") Then
                    dt0.Columns.Add("rech_pos")
                End If
                If Not dt0.Columns.Contains("rech_size") Then
                    dt0.Columns.Add("rech_size")
                End If
                If Not dt0.Columns.Contains("rech_kbn") Then
                    dt0.Columns.Add("rech_kbn")
                End If
                If Not dt0.Columns.Contains("recb_kbn") Then
                    dt0.Columns.Add("recb_kbn")
                End If
                If Not dt0.Columns.Contains("weight_unit") Then
                    dt0.Columns.Add("weight_unit")
                End If
                If Not dt0.Columns.Contains("output_meisai") Then
                    dt0.Columns.Add("output_meisai")
                End If
                ' A new list is created on each successful load, so any other holder of the
                ' previous list keeps the old values.
                updateSetData = New List(Of String)
                ' Only the first row is used. If the file has the table but no rows, this line
                ' throws. The Catch shows its message, updateSetData is left as a new empty list,
                ' and no control is changed.
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("todokesaki_upd_kbn")))                               '届先情報
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("goirainushi_upd_kbn")))                             '依頼主情報
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("syukasaki_upd_kbn")))                                '集荷先情報
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("shohin_upd_kbn")))                                   '商品情報
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("torikomi_cnd_kbn")))                                 '取込条件
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("yuubin_sbt_trs_kbn")))                               '郵便種別ﾃｰﾌﾞﾙ連携
                ' drDefault is the same first row used for updateSetData above; later rows in the
                ' preset are never read.
                Dim drDefault As DataRow = dt0.Rows(0)                'デフォルト設定値を退避
                ' Combo values get the raw field object, which is DBNull for a column added above;
                ' text values go through DBHelper.GetString instead.
                cboDataForm.Value = drDefault("data_form")                                                                  'データ形式
                cboHeaderUmu.Value = drDefault("header_umu")                                                                'ヘッダ有無
                txtColheaderLineCnt.Value = DBHelper.GetString(drDefault("colheader_line_cnt"))                             '項目名行数
                cboKaigyoKbn.Value = drDefault("kaigyo_kbn")                                                                '改行コード区分
                cboKugiriKbn.Value = drDefault("kugiri_kbn")                                                                '区切文字
                txtKugiriKbn.Value = DBHelper.GetString(drDefault("custom_separator"))                                      'カスタム文字
                cboKakomiKbn.Value = drDefault("kakomi_kbn")                                                                '囲み文字
                ' The box is checked only when the stored text is exactly "0"; for example, "1" or
                ' any other text leaves it unchecked.
                chkNumberDoxedKbn.Checked = DBHelper.GetString(drDefault("number_boxed_kbn")).Equals("0")                   '数字の囲み区分
                cboCharSet.Value = drDefault("charset")                                                                     '文字コード
                cboWeightUnit.Value = drDefault("weight_unit")                                                              '重量単位
                ' tmpunit keeps the preset's weight unit as text, separately from the combo's
                ' value.
                tmpunit = DBHelper.GetString(drDefault("weight_unit"))                                                      '重量単位
                cboDataType.Value = drDefault("data_type")                                                                  'データ種別
                txtRecLen.Value = DBHelper.GetString(drDefault("rec_len"))                                                  'レコード長
                txtKoteiPos.Value = DBHelper.GetString(drDefault("kotei_pos"))                                              '(固定長)開始位置
                ' The fixed-length start position, record count and item count are filled from the
                ' preset and then disabled. Record length and the RECH/RECB fields are filled, but
                ' their Enabled state is left as it was.
                txtKoteiPos.Enabled = False
                txtKoteiReccnt.Value = DBHelper.GetString(drDefault("kotei_reccnt"))                                        '(固定長)レコード数
                txtKoteiReccnt.Enabled = False
                txtKoteiItemcnt.Value = DBHelper.GetString(drDefault("kotei_itemcnt"))                                      '(固定長)項目数
                txtKoteiItemcnt.Enabled = False
                txtRechPos.Value = DBHelper.GetString(drDefault("rech_pos"))                                                '(RECH)開始位置
                txtRechSize.Value = DBHelper.GetString(drDefault("rech_size"))                                              '(RECH)サイズ
                txtRechKbn.Value = DBHelper.GetString(drDefault("rech_kbn"))                                                '(RECH)区分
                txtRecbKbn.Value = DBHelper.GetString(drDefault("recb_kbn"))                                                '(RECB)区分
            End If
        Catch ex As Exception
            ' Any failure (an unknown format code, a malformed file, a table with no rows) is only
            ' shown to the user. Controls assigned before the failing line keep their new values,
            ' so the tab can be partly updated.
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs after the early Exit Sub as well as after success or an error.
            dsDefault.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as SetDefaultFormatSbtData_YUPA_STANDARD, except in two places. Outside new mode,
    ''' the header settings may be kept rather than taken from the preset. The record count is
    ''' filled only when empty and left editable.
    ''' </summary>
    Private Sub SetDefaultFormatSbtData_YUPA_STANDARD2()
        Dim dsDefault As New DataSet
        Dim dt0 As New DataTable
        Dim strFileDir As String
        Dim filePath As String
        Try
            ' Same folder rule as the first loader: presets live in the filterformat folder under
            ' the application directory.
            strFileDir = IO.Path.Combine(My.Application.Info.DirectoryPath, "filterformat")
            filePath = IO.Path.Combine(strFileDir, _
                           "FORMAT_" & CodeToFormatSbt(cboFormatSbt.Value.ToString).ToString & ".xml")

            ' ファイルが存在するかチェック
            Dim fi As New System.IO.FileInfo(filePath)
            ' A missing file returns before the m_Yupa2_Hanbestu flag is cleared below, so the
            ' flag stays set for the next call.
            If Not (fi.Exists) Then
                Exit Sub
            End If

            'xml読み込み
            dsDefault.ReadXml(filePath)

            '設定内容をセット
            '<データタブ>
            If dsDefault.Tables.Contains("MstStgInpOupHerDt") Then
                dt0 = dsDefault.Tables("MstStgInpOupHerDt")
                ' As in the first loader, every row is stamped with the login context and the
                ' current data name, and then accepted.
                For Each dr As DataRow In dt0.Rows
                    dr("com_member_id") = Z01I01V01.Configuration.SystemContext.ComMemberID
                    dr("com_pc_id") = Z01I01V01.Configuration.SystemContext.ComPcID
                    dr("login_group_id") = Z01I01V01.Configuration.SystemContext.LoginGroupID
                    dr("login_user_id") = Z01I01V01.Configuration.SystemContext.LoginUserID
                    dr("data_nm") = txtDataNm.Text
                Next
                dt0.AcceptChanges()
                If Not dt0.Columns.Contains("todokesaki_upd_kbn") Then
                    dt0.Columns.Add("todokesaki_upd_kbn")
                End If
                If Not dt0.Columns.Contains("goirainushi_upd_kbn") Then
                    dt0.Columns.Add("goirainushi_upd_kbn")
                End If
                If Not dt0.Columns.Contains("syukasaki_upd_kbn") Then
                    dt0.Columns.Add("syukasaki_upd_kbn")
                End If
                If Not dt0.Columns.Contains("shohin_upd_kbn") Then
                    dt0.Columns.Add("shohin_upd_kbn")
                End If
                If Not dt0.Columns.Contains("torikomi_cnd_kbn") Then
                    dt0.Columns.Add("torikomi_cnd_kbn")
                End If
                If Not dt0.Columns.Contains("yuubin_sbt_trs_kbn") Then
                    dt0.Columns.Add("yuubin_sbt_trs_kbn")
                End If
                If Not dt0.Columns.Contains("data_form") Then
                    dt0.Columns.Add("data_form")
                End If
                If Not dt0.Columns.Contains("header_umu") Then
                    dt0.Columns.Add("header_umu")
                End If
                If Not dt0.Columns.Contains("colheader_line_cnt") Then
                    dt0.Columns.Add("colheader_line_cnt")
                End If
                If Not dt0.Columns.Contains("kaigyo_kbn") Then
                    dt0.Columns.Add("kaigyo_kbn")
                End If
                If Not dt0.Columns.Contains("kugiri_kbn") Then
                    dt0.Columns.Add("kugiri_kbn")
                End If
                If Not dt0.Columns.Contains("custom_separator") Then
                    dt0.Columns.Add("custom_separator")
                End If
                If Not dt0.Columns.Contains("kakomi_kbn") Then
                    dt0.Columns.Add("kakomi_kbn")
                End If
                If Not dt0.Columns.Contains("number_boxed_kbn") Then
                    dt0.Columns.Add("number_boxed_kbn")
                End If
                If Not dt0.Columns.Contains("data_type") Then
                    dt0.Columns.Add("data_type")
                End If
                If Not dt0.Columns.Contains("rec_len") Then
                    dt0.Columns.Add("rec_len")
                End If
                If Not dt0.Columns.Contains("charset") Then
                    dt0.Columns.Add("charset")
                End If
                If Not dt0.Columns.Contains("kotei_pos") Then
                    dt0.Columns.Add("kotei_pos")
                End If
                If Not dt0.Columns.Contains("kotei_len") Then
                    dt0.Columns.Add("kotei_len")
                End If
                If Not dt0.Columns.Contains("kotei_reccnt") Then
                    dt0.Columns.Add("kotei_reccnt")
                End If
                If Not dt0.Columns.Contains("kotei_itemcnt") Then
                    dt0.Columns.Add("kotei_itemcnt")
                End If
                If Not dt0.Columns.Contains("rech_pos") Then
                    dt0.Columns.Add("rech_pos")
                End If
                If Not dt0.Columns.Contains("rech_size") Then
                    dt0.Columns.Add("rech_size")
                End If
                If Not dt0.Columns.Contains("rech_kbn") Then
                    dt0.Columns.Add("rech_kbn")
                End If
                If Not dt0.Columns.Contains("recb_kbn") Then
                    dt0.Columns.Add("recb_kbn")
                End If
                If Not dt0.Columns.Contains("weight_unit") Then
                    dt0.Columns.Add("weight_unit")
                End If
                If Not dt0.Columns.Contains("output_meisai") Then
                    dt0.Columns.Add("output_meisai")
                End If
                ' Same six-position order as the first loader: delivery, requester, pickup,
                ' product, import condition, postal type link.
                updateSetData = New List(Of String)
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("todokesaki_upd_kbn")))                               '届先情報
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("goirainushi_upd_kbn")))                             '依頼主情報
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("syukasaki_upd_kbn")))                                '集荷先情報
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("shohin_upd_kbn")))                                   '商品情報
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("torikomi_cnd_kbn")))                                 '取込条件
                updateSetData.Add(DBHelper.GetString(dt0.Rows(0).Item("yuubin_sbt_trs_kbn")))                               '郵便種別ﾃｰﾌﾞﾙ連携
                Dim drDefault As DataRow = dt0.Rows(0)                 'デフォルト設定値を退避
                cboDataForm.Value = drDefault("data_form")                                                                  'データ形式
                ' In new mode the header flag and column-header line count come from the preset.
                ' Otherwise, with m_Yupa2_Hanbestu set, the assignments below write each control's
                ' own value back, so the user's settings survive. Without the flag, the preset's
                ' header flag is applied and the line count is blanked. In both non-new branches
                ' the header combo is enabled.
                If _mode = MODE_NEW Then
                    cboHeaderUmu.Value = drDefault("header_umu")                                                            'ヘッダ有無
                    txtColheaderLineCnt.Value = DBHelper.GetString(drDefault("colheader_line_cnt"))                         '項目名行数
                Else
                    If m_Yupa2_Hanbestu Then
                        cboHeaderUmu.Value = cboHeaderUmu.Value
                        txtColheaderLineCnt.Value = txtColheaderLineCnt.Value                                               'ヘッダ有と項目名行数を保持する
                        cboHeaderUmu.Enabled = True
                    Else
                        cboHeaderUmu.Value = drDefault("header_umu")                                                        'ヘッダ有無では項目ヘッダ有で設定する
                        txtColheaderLineCnt.Value = String.Empty
                        cboHeaderUmu.Enabled = True
                    End If
                End If
                ' The flag is cleared after every load that reaches this point, so it affects only
                ' one call. An exception raised earlier leaves it set.
                m_Yupa2_Hanbestu = False
                cboKaigyoKbn.Value = drDefault("kaigyo_kbn")                                                                '改行コード区分
                cboKugiriKbn.Value = drDefault("kugiri_kbn")                                                                '区切文字
                txtKugiriKbn.Value = DBHelper.GetString(drDefault("custom_separator"))                                      'カスタム文字
                cboKakomiKbn.Value = drDefault("kakomi_kbn")                                                                '囲み文字
                ' Same rule as the first loader: checked only for the exact text "0".
                chkNumberDoxedKbn.Checked = DBHelper.GetString(drDefault("number_boxed_kbn")).Equals("0")                   '数字の囲み区分
                cboCharSet.Value = drDefault("charset")                                                                     '文字コード
                cboWeightUnit.Value = drDefault("weight_unit")                                                              '重量単位
                ' As in the first loader, the weight unit is also kept as text in tmpunit.
                tmpunit = DBHelper.GetString(drDefault("weight_unit"))                                                      '重量単位
                cboDataType.Value = drDefault("data_type")                                                                  'データ種別
                txtRecLen.Value = DBHelper.GetString(drDefault("rec_len"))                                                  'レコード長
                txtKoteiPos.Value = DBHelper.GetString(drDefault("kotei_pos"))                                              '(固定長)開始位置
                ' Start position and item count are still disabled here, as in the first loader,
                ' but the record count below is handled differently.
                txtKoteiPos.Enabled = False
                ' A record count the user already entered is kept; the preset value is used only
                ' when the box is empty. If Value is Nothing, ToString throws and the error goes
                ' to the message box.
                If txtKoteiReccnt.Value.ToString() = String.Empty Then
                    txtKoteiReccnt.Value = DBHelper.GetString(drDefault("kotei_reccnt"))                                    '(固定長)レコード数
                End If
                ' Unlike the first loader, the record count stays editable after a load.
                txtKoteiReccnt.Enabled = True
                txtKoteiItemcnt.Value = DBHelper.GetString(drDefault("kotei_itemcnt"))                                      '(固定長)項目数
                txtKoteiItemcnt.Enabled = False
                txtRechPos.Value = DBHelper.GetString(drDefault("rech_pos"))                                                '(RECH)開始位置
                txtRechSize.Value = DBHelper.GetString(drDefault("rech_size"))                                              '(RECH)サイズ
                txtRechKbn.Value = DBHelper.GetString(drDefault("rech_kbn"))                                                '(RECH)区分
                txtRecbKbn.Value = DBHelper.GetString(drDefault("recb_kbn"))                                                '(RECB)区分
            End If
        Catch ex As Exception
            ' As in the first loader, errors are only displayed, and controls set before the
            ' failure keep their new values.
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dsDefault.Dispose()
        End Try
    End Sub

    '***************************************************************
    '初期化
    Private Sub ClearDefaultFormatSbtData()
        ' These placeholder tables are replaced by the fetched results; if a fetch throws, the
        ' later ones are never assigned.
        Dim StgAuxDef As DataTable = New DataTable()
        Dim ConvrnDlvClaDef As DataTable = New DataTable()
        Dim ConvrnCodDef As DataTable = New DataTable()
        Dim CndCapturDef As DataTable = New DataTable()
        Try
            '詳細項目入力の<詳細情報>タブのデータを初期化
            '連番と項目番号は初期化しない
            Dim idxRow, idxCol As Integer
            Dim colNmae As String
            ' The loop starts at row 1, so row 0 is never changed. Columns not named in the cases
            ' below keep their values. For example, a row with check_not_null "1", trim_kbn "X"
            ' and item_pos 5 becomes "0", empty and DBNull.
            For idxRow = 1 To frgGrid.Rows.Count - 1
                For idxCol = 0 To frgGrid.Cols.Count - 1
                    colNmae = frgGrid.Cols(idxCol).Name
                    ' Columns are matched by name, not position, so the reset still works if the
                    ' grid's column order changes.
                    Select Case colNmae
                        Case "format_kbn", "header_break", "check_not_null", "check_repeat"
                            ' チェックボックスは"0"を設定
                            frgGrid.Rows(idxRow).Item(idxCol) = "0"
                        Case "hd_kbn", "trim_kbn", "item_fix"
                            ' テキストは空を設定
                            frgGrid.Rows(idxRow).Item(idxCol) = String.Empty
                        Case "item_pos", "item_len"
                            ' 数値項目はNULLを設定
                            frgGrid.Rows(idxRow).Item(idxCol) = DBNull.Value
                        Case Else
                            ' 該当項目名なし
                    End Select
                Next
            Next

            '定型項目入力 の<サフィックス情報>タブのデータを初期化
            StgAuxDef = Z01I01V01.Entity.T070MstStgAuxInpOupBDw.GetDataByFilter(String.Empty, "0")
            m_AuxData = StgAuxDef                                              '元ﾃﾞｰﾀを保持しておく。

            BindAuxData(frgGrid.DataSource, StgAuxDef)
            ' <集配区分><国際郵便種別> は空を設定（DB参照）
            ConvrnDlvClaDef = Z01I01V01.Entity.T070MstConvrnDlvCla.GetMstConvrnDlvClaData(String.Empty, "")
            '<国際郵便コード> は空を設定（DB参照）
            ConvrnCodDef = Z01I01V01.Entity.T070MstConvrnCod.GetMstConvrnCodData(String.Empty, "")
            ' 定型取込条件マスタから全データをセット
            CndCapturDef = Z01I01V01.Entity.T070MstCndCaptur.GetMstCndCapturData(String.Empty)
            ' Six empty strings, one for each position the loaders fill, so code that reads by
            ' index finds every position present.
            updateSetData = New List(Of String)
            updateSetData.Add(String.Empty)
            updateSetData.Add(String.Empty)
            updateSetData.Add(String.Empty)
            updateSetData.Add(String.Empty)
            updateSetData.Add(String.Empty)
            updateSetData.Add(String.Empty)

            ' A new Hashtable is built on each call under four fixed keys. "UpdateSet" refers to
            ' the list just created. A later loader that assigns a new list to updateSetData does
            ' not change this entry.
            conditionData = New System.Collections.Hashtable()
            conditionData.Add("ConvrnDlvCla", ConvrnDlvClaDef)
            conditionData.Add("ConvrnCod", ConvrnCodDef)
            conditionData.Add("CndCaptur", CndCapturDef)
            conditionData.Add("UpdateSet", updateSetData)
        Catch ex As Exception
            ' A failure before this point leaves conditionData as it was, while grid rows already
            ' reset stay reset.
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#Region "列挙体"
    '詳細項目<詳細情報>Gridの列名
    Private Enum DetailGridColumn
        ''' <summary>
        ''' Numbering starts at 1, so each later member is one higher than its position in the list:
        ''' FieldName is 2, Position is 6 and Hojo is 14.
        ''' </summary>
        No = 1                'No.
        FieldName             '項目名
        FieldType             '項目属性
        MaxSize               '最大サイズ
        HeaderBodyKubun       'ヘッダボディー区分
        Position              '開始位置
        Size                  'サイズ
        Format                'フォーマット区分
        BreakKubun            '改行区分
        IsRequired            '必須区分
        CheckDuplicate        '重複チェック区分
        SpaceKubun            '空白区分
        Leteral               '固定長
        Hojo                  '補助
    End Enum
#End Region
End Class
