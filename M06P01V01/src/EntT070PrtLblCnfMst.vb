' Reads and writes the per-user print label configuration table on top of the inherited
' T070PrtLblCnfMst entity. GetComprintData first turns several settings into flags: the member
' fare ledger, the postal window settings, the tracking-number quota for codes 104 and 105, the
' member info and two linkage flags. It then builds one SELECT from those flags and from the
' session's member, PC, group and user. CheckIfExist, UpdateData and InsertData run on the
' DataAccess the caller passes in, while GetComprintData uses DataAccess.GetInstance(). Every
' value is spliced into the SQL text through SqlHelper.GetSqlCharForString or
' SqlHelper.ConvertSqlDate.
Imports System.Text
Imports Priralor.Connection

Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity


''' <summary>
''' Adds query and write methods to the base entity; every statement here targets T070PrtLblCnfMst,
''' alone or joined with the report sheet tables.
''' </summary>
Public Class EntT070PrtLblCnfMst
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070PrtLblCnfMst

    ''' <summary>
    ''' Returns one row per report number with branch number 0 for the session user, ordered by
    ''' report number. Each row has report_type_nm looked up from code master 46, and update_kbn is
    ''' '1' only where use_kbn was blank and has been defaulted to '0'.
    ''' </summary>
    Public Function GetComprintData() As DataTable

        'SQL構築用
        Dim sql As New StringBuilder
        Dim query As PreparedQuery = Nothing
        Dim sConstant01 As String = String.Empty
        '会員台帳申請運賃情報
        Dim rowFarData As DataRow
        '郵便窓口送金方法区分
        Dim strDaibikiSokinKbn As String

        'ログイン社員他人連動利用区分 2016/08/26 AND START
        Dim strLoginTajinRenkeiRiy As String
        'ログイン登録連動利用区分　2017/01/30　AND START
        Dim strLoginTorokuRenkeiRiy As String
        'メモリテーブルの構造を作成する
        Dim retDt As New DataTable
        '台帳申請運賃情報取得
        rowFarData = T070MemberFarDic.GetRowData(SystemContext.ComMemberID, SystemContext.ComPcID, SystemContext.LoginUserID)
        ' Without the fare ledger row the method stops here with an ApplicationException, before
        ' any SQL is built or run.
        If rowFarData Is Nothing = True Then
            Throw New ApplicationException("会員台帳申請運賃情報が取得できませんでした。")
        End If
        Dim matomeUse As String = "0" '一括使用判定用変数
        '2016/07/13 まとめID取得時を達着で差し替えAND START
        'まとめ送り項目が「利用する」の場合
        '郵便窓口送金方法取得
        Dim dtPodStg As DataTable = T070PodStg.GetPodStgList()
        ' Defaults to "0" when there is no postal settings row or its value is null; "0" adds the
        ' cash-on-delivery exclusions in both filter branches.
        strDaibikiSokinKbn = "0"
        If dtPodStg.Rows.Count > 0 Then
            '郵便窓口送金方法区分
            strDaibikiSokinKbn = Core.ReplaceNullValueAsString(dtPodStg.Rows(0)("daibiki_sokin_kbn"), "0")
        End If
        '運賃利用がOFF時は一括使用しない
        If Core.ReplaceNullValueAsString(rowFarData("FarClcPbyFlg"), "").Trim() = "1" Then
            ' Only the first postal settings row is read, for both daibiki_sokin_kbn and
            ' matome_use.
            If dtPodStg.Rows.Count > 0 Then
                matomeUse = Core.ReplaceNullValueAsString(dtPodStg.Rows(0)("matome_use"), "0")
            End If
        End If
        '追跡番号枠区分（重量前払料金）取得
        '追跡考慮がONの場合、印刷不可の帳票を表示しない
        '追跡枠登録があり、追跡考慮ONの場合のみチェックを行う
        Dim blnTsuisekicnt As Boolean = False
        Dim dtTsuisekiWaku As New DataTable
        dtTsuisekiWaku = T070MemberTuisekiNoWaku.SelectRecord("2", "104") '重量前払料金
        If Not dtTsuisekiWaku Is Nothing AndAlso dtTsuisekiWaku.Rows.Count > 0 Then
            ' Only the first quota row counts, and a null count is read as 0, which leaves the
            ' flag False.
            If Core.ReplaceNullValueAsInteger(DBHelper.GetInt(dtTsuisekiWaku.Rows(0)("tsuiseki_no_kosu")), 0) > 0 Then
                blnTsuisekicnt = True
            End If
        End If
        '追跡番号枠区分（重量後払料金）取得
        If blnTsuisekicnt = False Then
            dtTsuisekiWaku = T070MemberTuisekiNoWaku.SelectRecord("2", "105") '重量後払料金
            If Not dtTsuisekiWaku Is Nothing AndAlso dtTsuisekiWaku.Rows.Count > 0 Then
                If Core.ReplaceNullValueAsInteger(DBHelper.GetInt(dtTsuisekiWaku.Rows(0)("tsuiseki_no_kosu")), 0) > 0 Then
                    blnTsuisekicnt = True
                End If
            End If
        End If

        '会員台帳情報取得
        Dim rowData As DataRow
        '2017/01/11 コンビニキャンペーン　AND START 

        'コンビニ取得印刷利用判定
        Dim blnComKousaFlg As Boolean = False

        '会員台帳情報取得
        rowData = T070MemberDic.GetCurrentComMemberInfo()
        Dim strComKousaFlg = DBHelper.GetString(rowData("mlt_add_mode_kbn"))
        'コンビニキャンペーン項目に利用する場合
        If strComKousaFlg = "1" Then
            'コンビニ取得印刷利用可能の場合
            blnComKousaFlg = True
        Else
            'コンビニ取得印刷を利用しない
            blnComKousaFlg = False
        End If
        '2017/01/11 コンビニキャンペーン　AND END 

        'ログイン社員連動利用区分の初期化
        Dim blnLoginTajinRenkeiRiyoF = False
        Dim blnLoginTolokuRenkeiRiyoF = False
        '連動利用区分取得
        strLoginTajinRenkeiRiy = DBHelper.GetString(rowData("ReservLnkageUtlPbyFlg"))
        strLoginTorokuRenkeiRiy = DBHelper.GetString(rowData("FixLnkageUtlPbyFlg"))
        '2017/01/30　ログイン社員連動利用区分　AND END
        'ログイン社員連動利用区分
        If strLoginTajinRenkeiRiy = "1" Then
            blnLoginTajinRenkeiRiyoF = True
        Else
            blnLoginTajinRenkeiRiyoF = False
        End If
        'ログイン登録連動利用区分
        If strLoginTorokuRenkeiRiy = "1" Then
            blnLoginTolokuRenkeiRiyoF = True
        Else
            blnLoginTolokuRenkeiRiyoF = False
        End If
        '取得した項目を条件に含める
        sql.AppendLine(" SELECT                             ")
        sql.AppendLine("   HM.com_member_id                 ")    'メンバーID
        sql.AppendLine("  ,HM.com_pc_id                     ")    'PCID
        sql.AppendLine("  ,HM.login_group_id                ")    'ログイングループID
        sql.AppendLine("  ,HM.login_user_id                 ")    'ログインユーザID
        sql.AppendLine("  ,HM.comprint_no                   ")   '帳票NO
        sql.AppendLine("  ,HM.comprint_eda_no               ")   '帳票枝番
        sql.AppendLine("  ,HM.use_kbn                       ")   '使用区分
        sql.AppendLine("  ,HM.toroku_ymd                    ")   '登録年月日
        sql.AppendLine("  ,HM.koshin_ymd                    ")   '更新年月日
        sql.AppendLine("  ,HM.koshin_login_group_id         ")   '更新ログイングループID
        sql.AppendLine("  ,HM.koshin_login_user_id          ")   '更新ログインユーザID
        sql.AppendLine("  ,HM.report_nm                     ")   '帳票名
        sql.AppendLine("  ,stg.constant01 AS report_type_nm ")   '帳票種類名称
        ' Constant '0' in SQL, so the loop after Fill can flag the rows it defaults by setting
        ' '1'.
        sql.AppendLine("  ,'0' AS update_kbn   ")                 '更新区分
        sql.AppendLine(" FROM                               ")
        sql.AppendLine("(")
        sql.AppendLine("   (SELECT                          ")
        sql.AppendLine("    MR.com_member_id   AS com_member_id       ")   '会員ID
        sql.AppendLine("   ,MR.com_pc_id   AS com_pc_id               ")   'PCID
        sql.AppendLine("   ,MR.login_group_id   AS login_group_id     ")   'ログイングループID
        sql.AppendLine("   ,MR.login_user_id    AS login_user_id      ")   'ユーザID
        sql.AppendLine("   ,MR.comprint_no  AS comprint_no            ")   '帳票No
        sql.AppendLine("   ,MR.comprint_eda_no  AS comprint_eda_no    ")   '帳票枝番
        sql.AppendLine("   ,RH.use_kbn  AS use_kbn                    ")   '使用区分
        sql.AppendLine("   ,RH.toroku_ymd   AS toroku_ymd             ")   '登録年月日
        sql.AppendLine("   ,RH.koshin_ymd   AS koshin_ymd             ")   '更新年月日
        sql.AppendLine("   ,RH.koshin_login_group_id  AS koshin_login_group_id  ")   '更新ログイングループID
        sql.AppendLine("   ,RH.koshin_login_user_id   AS koshin_login_user_id   ")   '更新ログインユーザID
        sql.AppendLine("   ,MR.report_nm  AS report_nm ")                         '帳票名
        sql.AppendLine("   ,RH.yobi1_kbn AS yobi1_kbn ")
        sql.AppendLine("   FROM ")
        sql.AppendLine("   T070SepDefLdgShtMstHer  AS MR  ")
        sql.AppendLine("   INNER JOIN T070PrtLblCnfMst AS  RH  ")
        ' The inner join keeps only reports that have both a sheet row and a configuration row for
        ' the same member, PC, group, user, report number and branch number.
        sql.AppendLine("   ON RH.comprint_no  = MR.comprint_no AND RH.comprint_eda_no  = MR.comprint_eda_no  ")
        'WHERE_START_AND
        sql.AppendLine("   AND MR.com_member_id = RH.com_member_id ")
        sql.AppendLine("   AND MR.com_pc_id = RH.com_pc_id ")
        sql.AppendLine("   AND MR.login_group_id = RH.login_group_id ")
        sql.AppendLine("   AND MR.login_user_id = RH.login_user_id ")
        ' The always-true predicate lets every optional condition below begin with AND, whichever
        ' branches append it.
        sql.AppendLine("   WHERE 1=1") '以下条件文にて上書き
        ' rtrim makes the comparison ignore trailing padding in the report number.
        sql.AppendLine("   AND rtrim(MR.comprint_no) <> 'SHITENRENKEI'")  '支店連携2014/10/29

        ' For a nonzero value the filter becomes: (yobi9_kbn in 0,1,3 with the yupac exclusion, OR
        ' yobi9_kbn 2 limited by code list 68) OR (any postal flag '1' with the postal COD
        ' exclusion). The parentheses opened at 156 and 177 close at 176, 189 and 190, so edits
        ' must keep them balanced.
        If matomeUse <> "0" Then
            sql.AppendLine("   AND (((RH.yobi9_kbn in ('0','1','3') ")
            ' ゆうパック元払いかつ代引指定が不可とする郵便窓口送金方法でない場合
            If strDaibikiSokinKbn = "0" Then
                '郵便窓口送金方法区分'0'以外のときはゆうパック代引利用・代引不可なし'1'のとき
                sql.AppendLine(" AND not (RH.yupac_motobarai_shitei_kbn = '0' and RH.yupac_daibiki_shitei_kbn = '1') ")
            End If
            sql.AppendLine(" ) OR (RH.yobi9_kbn = '2' ")
            ' Builds a quoted, comma-separated list from CONSTANT01 of code list 68, trimmed, with
            ' single quotes doubled. Example: rows "A1" and "B'2" give 'A1','B''2'.
            Dim dtSousyuBunruiMst As DataTable = T070SigStgMst.GetCodeList("68")
            Dim strCode As String = String.Empty
            Dim strComma As String = String.Empty
            For Each sbRow As DataRow In dtSousyuBunruiMst.Rows
                strCode = strCode & strComma & "'" & DBHelper.GetString(sbRow("CONSTANT01")).Trim().Replace("'", "''") & "'"
                strComma = ","
            Next
            ' "1" excludes the listed report numbers for yobi9_kbn 2, and "2" keeps only them; any
            ' other nonzero value adds no report-number limit to that group.
            Select Case matomeUse
                Case "1"
                    sql.AppendLine(" AND RH.comprint_no not in (" & strCode & ") ")
                Case "2"
                    sql.AppendLine(" AND RH.comprint_no in (" & strCode & ") ")
            End Select
            sql.AppendLine(" )) ")
            sql.AppendLine("      OR (( RH.yubin_mail_shitei_kbn         = '1' ")
            sql.AppendLine("        OR RH.teikei_yubin_shitei_kbn       = '1' ")
            sql.AppendLine("        OR RH.teikeigai_yubin_shitei_kbn    = '1' ")
            sql.AppendLine("        OR RH.haitatsushitei_zon_shitei_kbn = '1' ")
            sql.AppendLine("        OR RH.pospacket_shitei_kbn          = '1' ")
            sql.AppendLine("        OR RH.atena_label_shitei_kbn        = '1' ")
            sql.AppendLine("      ) ")
            ' ゆうパック元払いかつ代引指定が不可とする郵便窓口送金方法でない場合
            If strDaibikiSokinKbn = "0" Then
                '郵便窓口送金方法'0'以外のとき 今後ユースを実施しない予定のため'2'は条件に含めない
                sql.AppendLine(" AND not (RH.yubin_daibiki_shitei_kbn ='1') ")
            End If
            sql.AppendLine("   ) ")
            sql.AppendLine("   ) ")
        Else
            '郵便窓口送金方法に関わらず
            sql.AppendLine("   AND (RH.yobi9_kbn in ('0','1','3') ")
            ' ゆうパック元払いかつ代引指定が不可とする郵便窓口送金方法でない場合
            If strDaibikiSokinKbn = "0" Then
                '郵便窓口送金方法区分'0'以外のときはゆうパック代引利用・代引不可なし'1'のとき
                sql.AppendLine(" AND not (RH.yupac_motobarai_shitei_kbn = '0' and RH.yupac_daibiki_shitei_kbn = '1') ")
            End If
            sql.AppendLine("      OR (( RH.yubin_mail_shitei_kbn         = '1' ")
            sql.AppendLine("        OR RH.teikei_yubin_shitei_kbn       = '1' ")
            sql.AppendLine("        OR RH.teikeigai_yubin_shitei_kbn    = '1' ")
            sql.AppendLine("        OR RH.haitatsushitei_zon_shitei_kbn = '1' ")
            sql.AppendLine("        OR RH.pospacket_shitei_kbn          = '1' ")
            sql.AppendLine("        OR RH.atena_label_shitei_kbn        = '1' ")
            sql.AppendLine("      ) ")
            ' ゆうパック元払いかつ代引指定が不可とする郵便窓口送金方法でない場合
            If strDaibikiSokinKbn = "0" Then
                '郵便窓口送金方法'0'以外のとき 今後ユースを実施しない予定のため'2'は条件に含めない
                sql.AppendLine(" AND not (RH.yubin_daibiki_shitei_kbn ='1') ")
            End If
            sql.AppendLine("   ) ")
            sql.AppendLine("   ) ")
        End If
        '追跡考慮がONの場合、印刷不可の帳票を表示をしない
        '追跡枠登録があり、追跡考慮ONの場合は判定を行わない
        If False = blnTsuisekicnt Then
            ' Applied only when neither tracking quota code has a positive count.
            sql.AppendLine("   AND rtrim(RH.yupacket_shitei_kbn) <> '1' ")  '2013/11/20 追加
        End If
        If blnComKousaFlg = False Then  'コンビニキャンペーン　2017/01/11　AND　STRAT
            '郵便窓口送金方法に関わらず
            sql.AppendLine("   AND rtrim(RH.convenience_uketori_kbn) <> '1' ") '2016/07/29 2016/08/22 コンビニキャンペーン項目追加
        End If   'コンビニキャンペーン　2017/01/11　AND　END
        'ログイン社員連動利用区分OFF時は含めない
        If blnLoginTajinRenkeiRiyoF = False Then
            sql.AppendLine("   AND rtrim(RH.ittai_picking_kbn) <> '1' ") '2016/08/26 一体化ピッキングリスト2016/11/22
        End If
        'ログイン登録連動利用区分OFF時は含めない
        If blnLoginTolokuRenkeiRiyoF = False Then
            sql.AppendLine("   AND rtrim(RH.ittai_paid_kbn) <> '1' ") '2016/08/26 一体化ペイドリスト2016/11/22
        End If
        'WHERE_END_AND
        'WHERE_START_AND
        sql.AppendLine("   AND MR.com_member_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        sql.AppendLine("   AND MR.com_pc_id = " & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        ' Both branches append the same values, since Space(1) is used only when LoginGroupID
        ' already equals a single space.
        If SystemContext.LoginGroupID = Space(1) Then
            sql.AppendLine(" AND MR.login_group_id = " & SqlHelper.GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND MR.login_user_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND MR.login_group_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
            sql.AppendLine(" AND MR.login_user_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        End If
        ' Closes the derived table HM. The inner join keeps only report numbers that also exist in
        ' T070DefLdgShtMst; it matches on comprint_no alone, so several rows there for one number
        ' would repeat HM rows.
        sql.AppendLine("    ) AS HM  ")
        sql.AppendLine("   INNER JOIN   T070DefLdgShtMst AS DL  ")
        sql.AppendLine("   ON DL.comprint_no = HM.comprint_no  ")
        sql.AppendLine(") ")

        sql.AppendLine("left join T070SigStgMst as stg on (stg.sys_code_id = '46' and stg.code_no = hm.yobi1_kbn) ")
        '2014/10/21 20141021修対No.1_3_005 追加END

        'WHERE_START_AND
        sql.AppendLine(" WHERE HM.comprint_eda_no = 0              ")
        'WHERE_END_AND
        ''2014/03/20 20140326_ソートキー変更START
        sql.AppendLine(" ORDER BY                      ")
        sql.AppendLine("   HM.comprint_no              ")
        sql.AppendLine("   ,HM.comprint_eda_no         ")
        ''2014/03/20 20140326_ソートキー変更END


        Try
            ' The query object is disposed in Finally whether Fill succeeds or throws.
            query = DataAccess.GetInstance().CreatePreparedQuery(sql.ToString())
            query.Fill(retDt)
            'クエリーの発行結果をメモリテーブルに入れる
            '使用区分が未設定の場合「0」にする
            Dim dr As DataRow
            ' Example: a row with use_kbn DBNull becomes use_kbn "0" and update_kbn "1"; a row
            ' with use_kbn "1" keeps "1" and update_kbn "0".
            For Each dr In retDt.Rows()
                If Core.ReplaceNullValueAsString(dr("use_kbn"), "") = "" Then
                    dr("use_kbn") = "0"
                    dr("update_kbn") = "1"
                End If
            Next
        Catch ex As Exception
            Throw ex
        Finally
            If Not query Is Nothing Then
                query.Dispose()
            End If
        End Try

        Return retDt

    End Function

    ''' <summary>
    ''' 一覧更新のために更新対象のデータが存在するかをチェックする
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckIfExist(ByVal comprint_no As String, ByVal comprint_eda_no As String, ByVal dAccess As DataAccess) As DataTable
        ' Matches on group, user, report number and branch number but not on member or PC; returns
        ' an empty table when nothing matches.
        Dim dt As New DataTable
        Dim sql As New StringBuilder
        Dim query As PreparedQuery = Nothing

        sql.AppendLine(" SELECT                  ")
        sql.AppendLine("   RH.comprint_no         ")
        sql.AppendLine("  ,RH.comprint_eda_no    ")
        sql.AppendLine("  ,RH.use_kbn    ")
        sql.AppendLine("  ,RH.toroku_ymd          ")   '登録年月日
        sql.AppendLine("  ,RH.koshin_ymd          ")   '更新年月日
        sql.AppendLine("  ,RH.koshin_login_group_id          ")   '更新ログイングループID
        sql.AppendLine("  ,RH.koshin_login_user_id          ")   '更新ログインユーザID
        sql.AppendLine(" FROM                    ")
        sql.AppendLine("   T070PrtLblCnfMst AS  RH")
        sql.AppendLine(" WHERE 1 = 1             ")
        ' Same group/user choice as in GetComprintData, so both produce the same key values for
        ' one session.
        If SystemContext.LoginGroupID = Space(1) Then
            sql.AppendLine(" AND RH.login_group_id = " & SqlHelper.GetSqlCharForString(Space(1)))
            sql.AppendLine(" AND RH.login_user_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine(" AND RH.login_group_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
            sql.AppendLine(" AND RH.login_user_id = " & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        End If
        sql.AppendLine(" AND RH.comprint_no  =" & SqlHelper.GetSqlCharForString(comprint_no))
        ' The branch number goes through the same GetSqlCharForString overload that InsertData
        ' uses for it, so a lookup and an insert render that value the same way.
        sql.AppendLine(" AND RH.comprint_eda_no  =" & SqlHelper.GetSqlCharForString(comprint_eda_no, True, False))
        sql.AppendLine(" ORDER BY")
        sql.AppendLine("   RH.comprint_no")
        sql.AppendLine("   ,RH.comprint_eda_no")
        Try
            query = dAccess.CreatePreparedQuery(sql.ToString())
            query.Fill(dt)

        Catch ex As Exception
            Throw ex
        Finally
            If Not query Is Nothing Then
                query.Dispose()
            End If
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' Writes use_kbn and the update stamp using the keys passed in. Rows match on member, PC,
    ''' group, user and report number, so every branch number of that report receives the new
    ''' use_kbn.
    ''' </summary>
    Public Function UpdateData(ByVal use_kbn As String, ByVal com_member_id As String, ByVal com_pc_id As String, ByVal login_group_id As String, ByVal login_user_id As String, _
                               ByVal comprint_no As String, ByVal comprint_eda_no As String, ByVal dAccess As DataAccess) As Boolean

        Dim sql As New StringBuilder
        Dim query As PreparedQuery = Nothing
        Dim result As Boolean = False
        sql.AppendLine("UPDATE T070PrtLblCnfMst ")
        sql.AppendLine("SET ")
        sql.AppendLine(" use_kbn             =" & SqlHelper.GetSqlCharForString(use_kbn))
        sql.AppendLine(",koshin_ymd             =" & SqlHelper.ConvertSqlDate)
        ' The updater fields always come from the session, not from the key parameters.
        sql.AppendLine(",koshin_login_group_id             =" & SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        sql.AppendLine(",koshin_login_user_id             =" & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        sql.AppendLine(" WHERE 1=1")
        sql.AppendLine(" AND com_member_id  =" & SqlHelper.GetSqlCharForString(com_member_id))
        sql.AppendLine(" AND com_pc_id      =" & SqlHelper.GetSqlCharForString(com_pc_id))
        sql.AppendLine(" AND login_group_id =" & SqlHelper.GetSqlCharForString(login_group_id))
        sql.AppendLine(" AND login_user_id  =" & SqlHelper.GetSqlCharForString(login_user_id))
        sql.AppendLine(" AND comprint_no  =" & SqlHelper.GetSqlCharForString(comprint_no))
        Try
            query = dAccess.CreatePreparedQuery(sql.ToString())
            query.ExecuteNoQuery()
            ' Set after ExecuteNoQuery returns, so True also results when no row matched; failures
            ' propagate as exceptions instead of False.
            result = True

        Catch ex As Exception
            Throw ex
        Finally
            If Not query Is Nothing Then
                query.Dispose()
            End If
        End Try
        Return result

    End Function

    ''' <summary>
    ''' Member, PC, group and user come from the session rather than from parameters, so the
    ''' inserted key matches what CheckIfExist and GetComprintData filter on.
    ''' </summary>
    Public Function InsertData(ByVal use_kbn As String, _
                               ByVal comprint_no As String, ByVal comprint_eda_no As String, ByVal dAccess As DataAccess) As Boolean

        Dim sql As New StringBuilder
        Dim query As PreparedQuery = Nothing
        Dim result As Boolean = False
        sql.AppendLine("INSERT INTO T070PrtLblCnfMst ")
        sql.AppendLine("(")
        sql.AppendLine(" com_member_id        ")
        sql.AppendLine(",com_pc_id            ")
        sql.AppendLine(",login_group_id       ")
        sql.AppendLine(",login_user_id        ")
        sql.AppendLine(",comprint_no          ")
        sql.AppendLine(",comprint_eda_no      ")
        sql.AppendLine(",use_kbn              ")
        sql.AppendLine(",toroku_ymd           ")
        sql.AppendLine(",koshin_ymd           ")
        sql.AppendLine(",koshin_login_group_id        ")
        sql.AppendLine(",koshin_login_user_id         ")
        sql.AppendLine(")VALUES(")
        sql.AppendLine(SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        If SystemContext.LoginGroupID = Space(1) Then
            sql.AppendLine("," & SqlHelper.GetSqlCharForString(Space(1)))
            sql.AppendLine("," & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        Else
            sql.AppendLine("," & SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
            sql.AppendLine("," & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        End If
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(comprint_no))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(comprint_eda_no, True, False))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(use_kbn))
        ' Registration and update dates both come from SqlHelper.ConvertSqlDate, so a new row
        ' starts with equal values.
        sql.AppendLine("," & SqlHelper.ConvertSqlDate())
        sql.AppendLine("," & SqlHelper.ConvertSqlDate())
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(SystemContext.LoginGroupID))
        sql.AppendLine("," & SqlHelper.GetSqlCharForString(SystemContext.LoginUserID))
        sql.AppendLine(")")
        Try
            query = dAccess.CreatePreparedQuery(sql.ToString())
            query.ExecuteNoQuery()
            ' True only means the statement ran without an exception.
            result = True

        Catch ex As Exception
            Throw ex
        Finally
            If Not query Is Nothing Then
                query.Dispose()
            End If
        End Try

        Return result
    End Function

End Class
