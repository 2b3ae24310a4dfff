' Gathers what the user entered on this sub-form into data tables and a list, which GetFormData
' returns in one Hashtable under the DATAKEY_DLVCLA, DATAKEY_COD, DATAKEY_UPDATESET and
' DATAKEY_CAPTUR keys. Each table comes from its T070 loader for the current _filterNm and is
' emptied at once, so only its column layout is kept. It is then refilled with new rows built from
' grids, combo boxes and text boxes, each stamped with the SystemContext IDs, the filter name and
' the current time. CreateCodeExchangeData and CreateConvrnCodRow turn grid rows into code
' conversion rows, and CreateCndCapturRow fills the condition split rows. The remaining functions
' build code-to-name dictionaries for combo boxes and remove grid rows marked for deletion.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Partial Public Class Frm420107M05P01V01_F05
    Inherits BaseSubForm

    ''' <summary>
    ''' Reads _filterNm and the current state of the controls and changes no stored data itself.
    ''' Every table in the returned Hashtable holds only rows created during this call, so the
    ''' result reflects the screen as it is now and not what the loaders returned.
    ''' </summary>
    Private Function GetFormData() As Hashtable
        Dim dataHash As New Hashtable

        'データ出力項目変換

        Dim MstConvrnDlvClaDt As DataTable = T070MstConvrnDlvCla.GetMstConvrnDlvClaData(_filterNm, "") '出力項目設定
        ' Clearing keeps the schema that the loader returned for _filterNm but drops its rows.
        ' NewRow below then yields rows with the right columns, and no loaded row is mixed in with
        ' the rows rebuilt from the screen.
        MstConvrnDlvClaDt.Rows.Clear()

        '区分データ（1：項目）
        If optType1n.Checked = True Then

            '発送情報区分
            Dim WS_frgGrid_1n As DataTable = DirectCast(frgGrid_1n.DataSource, DataTable)
            ' AcceptChanges commits pending edits and removes rows in the Deleted state. Without
            ' it the loop would meet deleted rows, and reading their column values throws.
            WS_frgGrid_1n.AcceptChanges()

            ' Each grid row becomes one row of exchange_sbt "1". It is added only when postal
            ' type, legal type, origin or destination, compensation type and the comprint number
            ' are all non-empty. The cash-on-delivery column is copied but not tested, so a row
            ' filled in everywhere except dest_sec_sbt is skipped, while a row missing only
            ' dest_daibiki_sbt is kept.
            For Each mstRow As DataRow In WS_frgGrid_1n.Rows

                '発送情報区分1～発送情報区分19（項目名が入力されているもの）
                If DBHelper.GetString(mstRow("dest_yubin_sbt")) = String.Empty OrElse
                    DBHelper.GetString(mstRow("dest_horei_sbt")) = String.Empty OrElse
                    DBHelper.GetString(mstRow("dest_moto_chaku_sbt")) = String.Empty OrElse
                    DBHelper.GetString(mstRow("dest_sec_sbt")) = String.Empty OrElse
                    DBHelper.GetString(mstRow("dest_comprint_no")) = String.Empty Then
                    Continue For
                End If
                Dim mstConvrnDlvClaDr As DataRow = MstConvrnDlvClaDt.NewRow()
                mstConvrnDlvClaDr("com_member_id") = SystemContext.ComMemberID                     '会員ID
                mstConvrnDlvClaDr("com_pc_id") = SystemContext.ComPcID                         'PC-ID
                mstConvrnDlvClaDr("login_group_id") = SystemContext.LoginGroupID                     'ログイングループID
                mstConvrnDlvClaDr("login_user_id") = SystemContext.LoginUserID                      'ログインユーザーID
                mstConvrnDlvClaDr("filter_nm") = _filterNm                                             'フィルタ名
                ' "1" marks rows built from the grid. The three count and weight blocks below
                ' write "2", which keeps both kinds apart in the same table.
                mstConvrnDlvClaDr("exchange_sbt") = "1"                                                      '変換種別
                mstConvrnDlvClaDr("haiso_sbt") = mstRow("haiso_sbt")                             '配送区分
                mstConvrnDlvClaDr("dest_yubin_sbt") = mstRow("dest_yubin_sbt")                   '発送情報区分郵便物種別
                mstConvrnDlvClaDr("dest_horei_sbt") = mstRow("dest_horei_sbt")                   '発送情報区分郵便物法令種別
                mstConvrnDlvClaDr("dest_moto_chaku_sbt") = mstRow("dest_moto_chaku_sbt")         '発送情報区分元着区分
                mstConvrnDlvClaDr("dest_daibiki_sbt") = mstRow("dest_daibiki_sbt")        ' 発送情報区分代引区分
                mstConvrnDlvClaDr("dest_sec_sbt") = mstRow("dest_sec_sbt")                       '発送情報区分補償種別
                ' Only this column goes through DBHelper.GetString; the other grid values are
                ' copied as they are, nulls included.
                mstConvrnDlvClaDr("dest_comprint_no") = DBHelper.GetString(mstRow("dest_comprint_no"))  '発送情報区分羅列表示項目番号
                mstConvrnDlvClaDr("ins_ymd") = DateTime.Now                              '登録日時
                mstConvrnDlvClaDr("upd_ymd") = DateTime.Now                              '更新日時
                mstConvrnDlvClaDr("del_flag") = 0                                        '削除フラグ

                '登録データに追加する
                MstConvrnDlvClaDt.Rows.Add(mstConvrnDlvClaDr)

            Next


            ' Up to three count and weight rows follow, one per numbered set of controls. Each is
            ' added only when its count box has a value, and the weight box is not tested here.
            If DBHelper.GetString(txtCntLimit_1.Value) <> String.Empty Then

                '発送情報区分(個数・重量)
                Dim mstConvrnDlvClaDr As DataRow = MstConvrnDlvClaDt.NewRow()
                mstConvrnDlvClaDr("com_member_id") = SystemContext.ComMemberID                     '会員ID
                mstConvrnDlvClaDr("com_pc_id") = SystemContext.ComPcID                         'PC-ID
                mstConvrnDlvClaDr("login_group_id") = SystemContext.LoginGroupID                     'ログイングループID
                mstConvrnDlvClaDr("login_user_id") = SystemContext.LoginUserID                      'ログインユーザーID
                mstConvrnDlvClaDr("filter_nm") = _filterNm                                             'フィルタ名
                mstConvrnDlvClaDr("exchange_sbt") = "2"                                                      '変換種別
                ' The count and weight are joined with a comma from the boxes' Text. For example,
                ' "10" and "500" give "10,500", and an empty weight gives "10,".
                mstConvrnDlvClaDr("haiso_sbt") = txtCntLimit_1.Text & "," & txtWeightLimit_1.Text    '配送区分
                mstConvrnDlvClaDr("dest_yubin_sbt") = DBHelper.GetString(cboDestYubinSbt_1.Value).Trim() ' 発送情報区分郵便物種別
                mstConvrnDlvClaDr("dest_horei_sbt") = DBHelper.GetString(cboDestHoreiSbt_1.Value).Trim()   ' 発送情報区分郵便物法令種別
                mstConvrnDlvClaDr("dest_moto_chaku_sbt") = DBHelper.GetString(cboDestMotoChakuSbt_1.Value).Trim()         '発送情報区分元着区分
                mstConvrnDlvClaDr("dest_sec_sbt") = DBHelper.GetString(cboDestSecSbt_1.Value).Trim()               ' 発送情報区分補償種別
                ' The comprint number comes from SelectedValue, while the four type columns above
                ' come from the combos' Value, each trimmed after null becomes an empty string.
                mstConvrnDlvClaDr("dest_comprint_no") = DBHelper.GetString(txtDestComprintNo_1.SelectedValue).Trim() '発送情報区分羅列報表示項目番号
                mstConvrnDlvClaDr("ins_ymd") = DateTime.Now      '                        登録日時
                mstConvrnDlvClaDr("upd_ymd") = DateTime.Now      '                        更新日時

                '登録データに追加する
                MstConvrnDlvClaDt.Rows.Add(mstConvrnDlvClaDr)

            End If

            ' Same as the first count and weight block, using the controls numbered 2.
            If DBHelper.GetString(txtCntLimit_2.Value) <> String.Empty Then

                Dim mstConvrnDlvClaDr As DataRow = MstConvrnDlvClaDt.NewRow()
                mstConvrnDlvClaDr("com_member_id") = SystemContext.ComMemberID                     '会員ID
                mstConvrnDlvClaDr("com_pc_id") = SystemContext.ComPcID                         'PC-ID
                mstConvrnDlvClaDr("login_group_id") = SystemContext.LoginGroupID                     'ログイングループID
                mstConvrnDlvClaDr("login_user_id") = SystemContext.LoginUserID                      'ログインユーザーID
                mstConvrnDlvClaDr("filter_nm") = _filterNm                                             'フィルタ名
                mstConvrnDlvClaDr("exchange_sbt") = "2"                                                      '変換種別
                mstConvrnDlvClaDr("haiso_sbt") = txtCntLimit_2.Text & "," & txtWeightLimit_2.Text               '配送区分
                mstConvrnDlvClaDr("dest_yubin_sbt") = DBHelper.GetString(cboDestYubinSbt_2.Value).Trim()            ' 発送情報区分郵便
                mstConvrnDlvClaDr("dest_horei_sbt") = DBHelper.GetString(cboDestHoreiSbt_2.Value).Trim()              ' 発送情報区分郵便物法令種別
                mstConvrnDlvClaDr("dest_moto_chaku_sbt") = DBHelper.GetString(cboDestMotoChakuSbt_2.Value).Trim()     '発送情報区分元着区分
                mstConvrnDlvClaDr("dest_sec_sbt") = DBHelper.GetString(cboDestSecSbt_2.Value).Trim()           ' 発送情報区分補償種別
                mstConvrnDlvClaDr("dest_comprint_no") = DBHelper.GetString(txtDestComprintNo_2.SelectedValue).Trim() '発送情報区分羅列報表示項目番号
                mstConvrnDlvClaDr("ins_ymd") = DateTime.Now      '                        登録日時
                mstConvrnDlvClaDr("upd_ymd") = DateTime.Now      '                        更新日時

                '登録データに追加する
                MstConvrnDlvClaDt.Rows.Add(mstConvrnDlvClaDr)

            End If

            ' Same as the first block, using the controls numbered 3.
            If DBHelper.GetString(txtCntLimit_3.Value) <> String.Empty Then

                Dim mstConvrnDlvClaDr As DataRow = MstConvrnDlvClaDt.NewRow()
                mstConvrnDlvClaDr("com_member_id") = SystemContext.ComMemberID                     '会員ID
                mstConvrnDlvClaDr("com_pc_id") = SystemContext.ComPcID                         'PC-ID
                mstConvrnDlvClaDr("login_group_id") = SystemContext.LoginGroupID                     'ログイングループID
                mstConvrnDlvClaDr("login_user_id") = SystemContext.LoginUserID                      'ログインユーザーID
                mstConvrnDlvClaDr("filter_nm") = _filterNm                                             'フィルタ名
                mstConvrnDlvClaDr("exchange_sbt") = "2"                                                      '変換種別
                mstConvrnDlvClaDr("haiso_sbt") = txtCntLimit_3.Text & "," & txtWeightLimit_3.Text               '配送区分
                mstConvrnDlvClaDr("dest_yubin_sbt") = DBHelper.GetString(cboDestYubinSbt_3.Value).Trim()           ' 発送情報区分郵便
                mstConvrnDlvClaDr("dest_horei_sbt") = DBHelper.GetString(cboDestHoreiSbt_3.Value).Trim()              ' 発送情報区分郵便物法令種別
                mstConvrnDlvClaDr("dest_moto_chaku_sbt") = DBHelper.GetString(cboDestMotoChakuSbt_3.Value).Trim()     '発送情報区分元着区分
                mstConvrnDlvClaDr("dest_sec_sbt") = DBHelper.GetString(cboDestSecSbt_3.Value).Trim()           ' 発送情報区分補償種別
                mstConvrnDlvClaDr("dest_comprint_no") = DBHelper.GetString(txtDestComprintNo_3.SelectedValue).Trim() '発送情報区分羅列報表示項目番号
                mstConvrnDlvClaDr("ins_ymd") = DateTime.Now      '                        登録日時
                mstConvrnDlvClaDr("upd_ymd") = DateTime.Now      '                        更新日時

                '登録データに追加する
                MstConvrnDlvClaDt.Rows.Add(mstConvrnDlvClaDr)

            End If


        End If


        Dim mstConvrnCodDt As DataTable = T070MstConvrnCod.GetMstConvrnCodData(_filterNm, "") '出力項目設定
        ' Emptied for the same reason as the delivery table. Every grid below appends to this one
        ' table, so exchange_code_sbt is what tells the groups apart.
        mstConvrnCodDt.Rows.Clear()
        '区分データ（1：項目）
        If optType11.Checked = True Then
            '発送情報区分(郵便物種別)
            Dim WS_frgDestYubinSbt As DataTable = DirectCast(frgDestYubinSbt.DataSource, DataTable)
            WS_frgDestYubinSbt.AcceptChanges()
            ' Kinds "1", "2", "3", "5" and "6" are added only while optType11 is checked, and no
            ' grid in this method uses kind "4". Each grid is committed first so that its deleted
            ' rows drop out.
            CreateCodeExchangeData(_filterNm, "1", WS_frgDestYubinSbt, mstConvrnCodDt)


            '発送情報区分(郵便物法令種別)
            Dim WS_frgDestHoreiSbt As DataTable = DirectCast(frgDestHoreiSbt.DataSource, DataTable)
            WS_frgDestHoreiSbt.AcceptChanges()
            CreateCodeExchangeData(_filterNm, "2", WS_frgDestHoreiSbt, mstConvrnCodDt)


            '発送情報区分(元着区分)
            Dim WS_frgDestMotoChakuSbt As DataTable = DirectCast(frgDestMotoChakuSbt.DataSource, DataTable)
            WS_frgDestMotoChakuSbt.AcceptChanges()
            CreateCodeExchangeData(_filterNm, "3", WS_frgDestMotoChakuSbt, mstConvrnCodDt)

            '発送情報区分(補償種別)
            Dim WS_frgDestSecSbt As DataTable = DirectCast(frgDestSecSbt.DataSource, DataTable)
            WS_frgDestSecSbt.AcceptChanges()
            CreateCodeExchangeData(_filterNm, "5", WS_frgDestSecSbt, mstConvrnCodDt)

            '発送情報区分(連番表示項目番号)
            Dim WS_frgDestComprintNo As DataTable = DirectCast(frgDestComprintNo.DataSource, DataTable)
            WS_frgDestComprintNo.AcceptChanges()
            CreateCodeExchangeData(_filterNm, "6", WS_frgDestComprintNo, mstConvrnCodDt)
        End If

        '用途変更
        Dim WS_frgUserChange As DataTable = DirectCast(frgUserChange.DataSource, DataTable)
        WS_frgUserChange.AcceptChanges()
        ' Kinds "7" to "10" do not depend on optType11 and are added on every call.
        CreateCodeExchangeData(_filterNm, "7", WS_frgUserChange, mstConvrnCodDt)
        '作成時間（JST変換）
        Dim WS_frgTimeChange As DataTable = DirectCast(frgTimeChange.DataSource, DataTable)
        WS_frgTimeChange.AcceptChanges()
        CreateCodeExchangeData(_filterNm, "8", WS_frgTimeChange, mstConvrnCodDt)
        'サイズ（CM～MM変換）
        Dim WS_frgSizeChange As DataTable = DirectCast(frgSizeChange.DataSource, DataTable)
        WS_frgSizeChange.AcceptChanges()
        CreateCodeExchangeData(_filterNm, "9", WS_frgSizeChange, mstConvrnCodDt)

        ' 形状の変換対応 Start
        Dim WS_frgKeishoChange As DataTable = DirectCast(frgKeishoChange.DataSource, DataTable)
        WS_frgKeishoChange.AcceptChanges()
        CreateCodeExchangeData(_filterNm, "10", WS_frgKeishoChange, mstConvrnCodDt)
        ' 形状の変換対応 End

        mstConvrnCodDt.AcceptChanges()

        '項目更新設定
        Dim WS_mstUpdateSet As New List(Of String) From {
            DBHelper.GetString(cboTodokesakiUpdKbn.Value).Trim(),       ' 届先情報変換方法区分
            DBHelper.GetString(cboGoirainushiUpdKbn.Value).Trim(),      ' 依頼主情報変換方法区分
            DBHelper.GetString(cboSyukasakiUpdKbn.Value).Trim(),        ' 出荷先情報変換方法区分
            DBHelper.GetString(cboSyohinMst.Value).Trim(),      ' 用途
            CStr(IIf(optJokenUnused.Checked, "0", "1")),           ' 条件分割未使用/使用区分
            CStr(IIf(optType1n.Checked, "1", "2"))}       'データ変換区分（nもしくは1：n）

        ' The update settings list built above has no keys, so its meaning rests on the order of
        ' its six strings. These are three update method kinds, then the use, then "0" when
        ' condition split is unused and "1" otherwise, then "1" for the 1:n option and "2"
        ' otherwise.
        Dim mstCndCapturDt As DataTable = T070MstCndCaptur.GetMstCndCapturData(_filterNm)

        ' This table is emptied the same way. When optJokenUsed is not checked, no rows are added,
        ' and an empty table with the loader's columns is returned.
        mstCndCapturDt.Rows.Clear()
        '条件分割使用
        If optJokenUsed.Checked = True Then

            '条件分割情報①ビジネス書簡個数上限
            If txtCndCntLimit_1.Text <> String.Empty And txtCndWeightLimit_1.Text <> String.Empty Then
                ' Each of the three condition slots gives one row only when both its count box and
                ' its weight box have text. seq_no "1" to "3" records which slot it came from, and
                ' imp_exception_sbt is "1" when the slot's D option is checked, otherwise "2".
                Dim mstCndCapturDr As DataRow = mstCndCapturDt.NewRow()

                ' The weight goes in as the box's Value object, not its Text, so whatever type the
                ' control holds reaches the row unchanged.
                Dim weightLimit As Object = txtCndWeightLimit_1.Value

                CreateCndCapturRow(mstCndCapturDr, "1",
                                   txtCndCntLimit_1.Value,
                                   weightLimit,
                                   IIf(optImpExceptionSbt_D_1.Checked, "1", "2"),
                                   txtErrFileFullPath_1.Value)

                mstCndCapturDt.Rows.Add(mstCndCapturDr)
            End If

            '条件分割情報②ビジネス書簡個数上限
            If txtCndCntLimit_2.Text <> String.Empty And txtCndWeightLimit_2.Text <> String.Empty Then
                Dim mstCndCapturDr As DataRow = mstCndCapturDt.NewRow()

                Dim weightLimit As Object = txtCndWeightLimit_2.Value

                CreateCndCapturRow(mstCndCapturDr, "2",
                                   txtCndCntLimit_2.Value,
                                   weightLimit,
                                   IIf(optImpExceptionSbt_D_2.Checked, "1", "2"),
                                   txtErrFileFullPath_2.Value)

                mstCndCapturDt.Rows.Add(mstCndCapturDr)

            End If

            '条件分割情報③ビジネス書簡個数上限
            If txtCndCntLimit_3.Text <> String.Empty And txtCndWeightLimit_3.Text <> String.Empty Then
                '条件分割情報③ビジネス書簡個数上限
                Dim mstCndCapturDr As DataRow = mstCndCapturDt.NewRow()

                Dim weightLimit As Object = txtCndWeightLimit_3.Value

                CreateCndCapturRow(mstCndCapturDr, "3",
                                   txtCndCntLimit_3.Value,
                                   weightLimit,
                                   IIf(optImpExceptionSbt_D_3.Checked, "1", "2"),
                                   txtErrFileFullPath_3.Value)

                mstCndCapturDt.Rows.Add(mstCndCapturDr)

            End If

        End If



        '変換設定マスタ 
        dataHash.Add(DATAKEY_DLVCLA, MstConvrnDlvClaDt)
        '変換マスタ 
        dataHash.Add(DATAKEY_COD, mstConvrnCodDt)
        '項目更新設定
        dataHash.Add(DATAKEY_UPDATESET, WS_mstUpdateSet)
        '変換設定マスタ(条件分割獲得) 
        dataHash.Add(DATAKEY_CAPTUR, mstCndCapturDt)


        ' The caller receives the four entries. No table here has been written anywhere yet.
        Return dataHash
    End Function

    '''' <summary>
    '''' コード変換テーブルの項目をセットする
    '''' </summary>
    '''' <param name="filterName"></param>
    '''' <param name="exchangeSyubetsu"></param>
    '''' <param name="srctable"></param>
    '''' <param name="targettable"></param>
    '''' <remarks></remarks>
    Private Shared Sub CreateCodeExchangeData(filterName As String, exchangeSyubetsu As String, srctable As DataTable, ByRef targettable As DataTable)

        ' Appends one row of the given kind to targettable for each source row whose before code
        ' or after code has non-whitespace text. A pair with only one side filled, such as "A" and
        ' "", is kept. A pair like "" and " " is skipped. Rows go onto the passed table itself.
        Dim henkanahi_cd As String
        Dim henkanmae_cd As String

        For Each mstRow As DataRow In srctable.Rows

            ' ToString turns a DBNull cell into an empty string, so null cells count as blank in
            ' the test below.
            henkanmae_cd = mstRow("henkanmae_cd").ToString()
            henkanahi_cd = mstRow("henkanato1_cd").ToString()

            If Not Core.IsNullOrWhiteSpace(henkanmae_cd) OrElse Not Core.IsNullOrWhiteSpace(henkanahi_cd) Then

                Dim targetRow As DataRow = targettable.NewRow()
                CreateConvrnCodRow(targetRow, filterName, exchangeSyubetsu, henkanmae_cd, henkanahi_cd)


                targettable.Rows.Add(targetRow)

            End If

        Next

    End Sub

    ''' <summary>
    ''' コード変換マスタの新規行を作成する
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="filterName"></param>
    ''' <param name="edsbt"></param>
    ''' <param name="henkanmae_cd"></param>
    ''' <param name="henkanato1_cd"></param>
    ''' <remarks></remarks>
    Private Shared Sub CreateConvrnCodRow(ByVal row As DataRow, filterName As String, edsbt As String, henkanmae_cd As Object, henkanato1_cd As Object)

        ' Only fills the columns; the row is not yet in any table. The caller adds it with
        ' Rows.Add, so a row built here and never added leaves targettable unchanged.
        row("com_member_id") = SystemContext.ComMemberID  '会員ID
        row("com_pc_id") = SystemContext.ComPcID       'PC-ID
        row("login_group_id") = SystemContext.LoginGroupID   'ログイングループID
        row("login_user_id") = SystemContext.LoginUserID    'ログインユーザーID
        row("filter_nm") = filterName                      'フィルタ名
        row("exchange_code_sbt") = edsbt                    '変換コード種別
        row("henkanmae_cd") = henkanmae_cd                  '変換前コード
        row("henkanato1_cd") = henkanato1_cd                '変換後コード
        row("ins_ymd") = DateTime.Now                         '登録日時
        row("upd_ymd") = DateTime.Now                       '更新日時
        row("del_flag") = 0                                 '削除フラグ

    End Sub

    ''' <summary>
    ''' 条件分割設定マスタの新規行を作成する
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="seq_no"></param>
    ''' <param name="cntLimit"></param>
    ''' <param name="weightLimit"></param>
    ''' <param name="impExceptionSbt"></param>
    ''' <param name="errFileFullPath"></param>
    ''' <remarks></remarks>
    Private Sub CreateCndCapturRow(ByVal row As DataRow, seq_no As String, cntLimit As Object, weightLimit As Object, impExceptionSbt As Object, errFileFullPath As Object)

        ' Fills but does not add the row, as CreateConvrnCodRow does. Unlike that method, it reads
        ' the instance field _filterNm instead of taking the filter name as a parameter, which is
        ' why it is not Shared.
        row("com_member_id") = SystemContext.ComMemberID  '会員ID
        row("com_pc_id") = SystemContext.ComPcID       'PC-ID
        row("login_group_id") = SystemContext.LoginGroupID   'ログイングループID
        row("login_user_id") = SystemContext.LoginUserID    'ログインユーザーID
        row("filter_nm") = _filterNm                      'フィルタ名
        row("seq_no") = seq_no                           '連番
        row("cnt_limit") = cntLimit                        '個数上限
        row("weight_limit") = weightLimit                    '重量上限
        row("imp_exception_sbt") = impExceptionSbt              '例外対象区分
        row("err_file_full_path") = errFileFullPath               'エラーファイルフルパス
        row("ins_ymd") = DateTime.Now                         '登録日時
        row("upd_ymd") = DateTime.Now                       '更新日時

    End Sub

    ''' <summary>
    ''' 指定条件のコードリストを作成する
    ''' </summary>
    ''' <param name="sysCodeId">コードＩＤ</param>
    ''' <returns>Dictionary(Of String, String)</returns>
    ''' <remarks></remarks>
    Private Function GetComboHash(ByVal sysCodeId As String) As Dictionary(Of String, String)
        ' コードマスタからシステムコードIDをキーに検索
        ' 存在するコードの場合コードマスタよりデータを取得、なくなったコードの場合はデータビューにて設定済みであるため一覧に表示する
        Dim AllDt As DataTable = T070CodMst.GetCodeList(sysCodeId)

        ' コンボボックス用データリスト作成
        Dim dict As Dictionary(Of String, String) = New Dictionary(Of String, String)
        ' The empty key comes first so that the combo can show no selection. Codes are trimmed
        ' before use as keys, so two codes differing only in spaces, or a code that trims to
        ' empty, make Dictionary.Add throw ArgumentException. CODE_NM is used untrimmed as the
        ' shown text.
        dict.Add("", "")

        For i As Integer = 0 To AllDt.Rows.Count - 1
            dict.Add(Core.ReplaceNullValueAsString(AllDt.Rows(i)("CODE_NO"), String.Empty).Trim(), Core.ReplaceNullValueAsString(AllDt.Rows(i)("CODE_NM"), String.Empty))
        Next
        Return dict

    End Function

    ''' <summary>
    ''' 指定条件のコードリスト①を作成する
    ''' </summary>
    ''' <param name="codeNM_1"></param>
    ''' <param name="codeNM_2"></param>
    ''' <returns>dict</returns>
    ''' <remarks></remarks>
    Public Function GetComboHash_2(ByVal codeNM_1 As String, ByVal codeNM_2 As String) As Dictionary(Of String, String)

        ' データビューに保持するすべてのコード一覧を取得する
        ' コードマスタからシステムコードIDをキーに検索
        ' 存在するコードの場合コードマスタよりデータを取得、なくなったコードの場合はデータビューにて設定済みであるため一覧に表示する

        'All用
        Dim dict As Dictionary(Of String, String) = New Dictionary(Of String, String)

        ' Merges two code lists into one dictionary keyed by trimmed code_no with code_ryaku_nm as
        ' the text. Entries from the first list win: if list 1 gives "01" as "A" and list 2 gives
        ' "01" as "B" and "02" as "C", the result is "01" as "A" and "02" as "C". A duplicate
        ' inside the first list still throws, and no blank entry is added.
        Dim AllDt As DataTable = New DataTable
        Dim idx As Integer


        AllDt = T070CodMst.GetCodeList(codeNM_1)

        ' The first list is added without a ContainsKey check, so it must hold unique trimmed
        ' codes.
        For idx = 0 To AllDt.Rows.Count - 1
            dict.Add(Core.ReplaceNullValueAsString(AllDt.Rows(idx)("code_no"), String.Empty).Trim(), Core.ReplaceNullValueAsString(AllDt.Rows(idx)("code_ryaku_nm"), String.Empty))
        Next

        AllDt = New DataTable

        AllDt = T070CodMst.GetCodeList(codeNM_2)

        ' From the second list only codes not already present are added, so it can repeat codes
        ' from the first without error.
        For idx = 0 To AllDt.Rows.Count - 1
            '重複したコードがない場合のみ追加
            If Not dict.ContainsKey(Core.ReplaceNullValueAsString(AllDt.Rows(idx)("code_no"), String.Empty).Trim()) Then
                dict.Add(Core.ReplaceNullValueAsString(AllDt.Rows(idx)("code_no"), String.Empty).Trim(), Core.ReplaceNullValueAsString(AllDt.Rows(idx)("code_ryaku_nm"), String.Empty))
            End If
        Next

        Return dict

    End Function
    ''' <summary>
    ''' 指定条件のコードリスト①を作成する
    ''' </summary>
    ''' <param name="codeNM_1"></param>
    ''' <param name="codeNM_2"></param>
    ''' <returns>dict</returns>
    ''' <remarks></remarks>
    Public Function GetComboHash_3(ByVal codeNM_1 As String, ByVal codeNM_2 As String) As Dictionary(Of String, String)

        ' データビューに保持するすべてのコード一覧を取得する
        ' コードマスタからシステムコードIDをキーに検索
        ' 存在するコードの場合コードマスタよりデータを取得、なくなったコードの場合はデータビューにて設定済みであるため一覧に表示する

        'All用
        Dim dict As Dictionary(Of String, String) = New Dictionary(Of String, String)

        ' Works like GetComboHash_2 and merges the same way, with first-list entries taking
        ' precedence. It differs only in loading the first list through GetCodeListSort instead of
        ' GetCodeList.
        Dim AllDt As DataTable = New DataTable
        Dim idx As Integer


        AllDt = T070CodMst.GetCodeListSort(codeNM_1)

        For idx = 0 To AllDt.Rows.Count - 1
            dict.Add(Core.ReplaceNullValueAsString(AllDt.Rows(idx)("code_no"), String.Empty).Trim(), Core.ReplaceNullValueAsString(AllDt.Rows(idx)("code_ryaku_nm"), String.Empty))
        Next

        AllDt = New DataTable

        AllDt = T070CodMst.GetCodeList(codeNM_2)

        ' Codes already taken from the sorted first list are skipped, so overlaps keep the first
        ' list's text.
        For idx = 0 To AllDt.Rows.Count - 1
            '重複したコードがない場合のみ追加
            If Not dict.ContainsKey(Core.ReplaceNullValueAsString(AllDt.Rows(idx)("code_no"), String.Empty).Trim()) Then
                dict.Add(Core.ReplaceNullValueAsString(AllDt.Rows(idx)("code_no"), String.Empty).Trim(), Core.ReplaceNullValueAsString(AllDt.Rows(idx)("code_ryaku_nm"), String.Empty))
            End If
        Next

        Return dict

    End Function
    ''' <summary>
    ''' グリッドの表示データを削除する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteGridRowData(ByVal grid As FlexGridEx)

        '行削除
        For i As Integer = grid.Rows.Count - 1 To 1 Step -1

            '行ループ
            Dim row As C1.Win.C1FlexGrid.Row = grid.Rows(i)

            '右クリック削除を行ったデータを削除対象とする
            If DBHelper.GetString(row("del_flag")) = "1" _
                Or DBHelper.GetString(row("del_flag")) = "True" Then

                ' The loop walks from the last row up to index 1, so removing a row never shifts
                ' rows still to be visited, and index 0 is never examined. Both "1" and "True"
                ' count as marked, since del_flag may hold a number or a Boolean.
                grid.RemoveItem(i)
            End If

        Next

    End Sub
    ''' <summary>
    ''' コンボボックス用のデータを作成する
    ''' </summary>
    ''' <returns>Dictionary(Of String, String)</returns>
    ''' <remarks></remarks>
    Private Function GetUserComboHash() As Dictionary(Of String, String)
        ' テーブルより登録ユーザリストを取得（全ユーザ）日付での絞り込みは行わない
        Dim AllDt As DataTable = T070UsrLinMst.GetDaichoUserData()
        ' コンボボックス用データリスト作成
        Dim dict As Dictionary(Of String, String) = New Dictionary(Of String, String)
        ' The empty key gives the combo a blank choice. Keys are trimmed login_user_id values and
        ' the text is login_user_name, so a repeated trimmed ID, or an ID that trims to empty,
        ' makes Add throw.
        dict.Add("", "")

        For i As Integer = 0 To AllDt.Rows.Count - 1
            dict.Add(Core.ReplaceNullValueAsString(AllDt.Rows(i)("login_user_id"), String.Empty).Trim(), Core.ReplaceNullValueAsString(AllDt.Rows(i)("login_user_name"), String.Empty))
        Next
        Return dict
    End Function

End Class
