Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

Namespace Biz

    ''' <summary>
    ''' 代引区分の判定: 発送予定データ argData の会員・PC が代金引換を取り扱えるか、引換金を取りまとめるか。
    ''' 会員・PC の郵便窓口設定 T070PodStg と、会員・PC・ユーザーの申請運賃台帳 T070MemberFarDic で決める
    ''' （M06P01V01 の帳票一覧と同じ読み方）:
    ''' - 設定行が無いか、郵便窓口送金方法区分 daibiki_sokin_kbn が "0"（空も "0"）なら代引を取り扱わず False。
    ''' - argKbn は、まとめ送り matome_use が "0" 以外で運賃計算利用 FarClcPbyFlg が "1" なら "2"（引換金の取りまとめ）、ほかは "1"。
    ''' - argRow は設定行、argTable は設定行に台帳の列（FarClcPbyFlg、着払の代引の申請 fpd_shinnsei098）を付けた表。
    ''' 支店直接（ShitenCyokusetsu）はユーザーの連携店（T070MemberLinDic で lin_shop_cd のある行）が要り、それを
    ''' argTenbetBumon に入れる。全国（Zenkoku）は連携店を argTenbetBumon に、支店集荷の連携台帳
    ''' T070MemberBchShpLnkageDic の行を argSoukatu に入れ、後者が要る。argKind（呼び出しの用途）で判定は変わらない。
    ''' </summary>
    Public Class BizCommon

        Public Enum GETKIND
            Normal
            INPUT
            JITTAKBN
        End Enum

        ''' <summary>
        ''' Standard and Syukka add no lookup of their own, so they give the same answer for the
        ''' same argData. When the settings query finds no row, argRow and argKbn keep whatever the
        ''' caller passed in, while argTable is always replaced.
        ''' </summary>
        Public Shared Function GetDaibikiKbnStandard(ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData, ByRef argRow As DataRow, ByRef argTable As DataTable, ByRef argKbn As String, ByVal argKind As GETKIND) As Boolean
            Return GetDaibikiKbn(argData, argRow, argTable, argKbn)
        End Function

        Public Shared Function GetDaibikiKbnSyukka(ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData, ByRef argRow As DataRow, ByRef argTable As DataTable, ByRef argKbn As String, ByVal argKind As GETKIND) As Boolean
            Return GetDaibikiKbn(argData, argRow, argTable, argKbn)
        End Function

        ''' <summary>
        ''' argTenbetBumon is filled before the check, so the caller gets it even on False. AndAlso
        ''' skips GetDaibikiKbn when the user has no linked shop, so the settings query then never
        ''' runs and argRow, argTable and argKbn keep the caller's values.
        ''' </summary>
        Public Shared Function GetDaibikiKbnShitenCyokusetsu(ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData, ByRef argRow As DataRow, ByRef argTable As DataTable, ByRef argTenbetBumon As DataTable, ByRef argKbn As String, ByVal argKind As GETKIND) As Boolean
            argTenbetBumon = LinkedShops(argData)
            Return argTenbetBumon.Rows.Count > 0 AndAlso GetDaibikiKbn(argData, argRow, argTable, argKbn)
        End Function

        ''' <summary>
        ''' Both tables are filled before any check, and only argSoukatu's row count gates the
        ''' result: an empty argTenbetBumon does not make this False, unlike the branch-direct case.
        ''' </summary>
        Public Shared Function GetDaibikiKbnZenkoku(ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData, ByRef argRow As DataRow, ByRef argTable As DataTable, ByRef argTenbetBumon As DataTable, ByRef argSoukatu As DataTable, ByRef argKbn As String, ByVal argKind As GETKIND) As Boolean
            argTenbetBumon = LinkedShops(argData)
            ' A null del_kbn counts as not deleted. This ledger is matched on member and PC only,
            ' not on the login user.
            argSoukatu = EntityQuery.Fill("SELECT * FROM T070MemberBchShpLnkageDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" &
                                          " AND ISNULL(del_kbn, '0') = '0'", "com_member_id", argData.Head.com_member_id, "com_pc_id", argData.Head.com_pc_id)
            Return argSoukatu.Rows.Count > 0 AndAlso GetDaibikiKbn(argData, argRow, argTable, argKbn)
        End Function

        Private Shared Function GetDaibikiKbn(ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData, ByRef argRow As DataRow, ByRef argTable As DataTable, ByRef argKbn As String) As Boolean
            ' The LEFT JOIN keeps the settings row when the user has no fare ledger row, and the
            ' joined columns are then null. Several ledger rows for the same member, PC and user
            ' would give several result rows.
            argTable = EntityQuery.Fill("SELECT P.*, F.FarClcPbyFlg, F.fpd_shinnsei098 FROM T070PodStg P LEFT JOIN T070MemberFarDic F" &
                                        " ON F.com_member_id = P.com_member_id AND F.com_pc_id = P.com_pc_id AND F.login_user_id = :login_user_id" &
                                        " WHERE P.com_member_id = :com_member_id AND P.com_pc_id = :com_pc_id",
                                        "login_user_id", argData.Head.login_user_id, "com_member_id", argData.Head.com_member_id, "com_pc_id", argData.Head.com_pc_id)
            If argTable.Rows.Count = 0 Then Return False
            ' Only the first row is read, and with no ORDER BY the database decides which of
            ' several rows comes first.
            argRow = argTable.Rows(0)
            If Setting(argRow, "daibiki_sokin_kbn") = "0" Then Return False
            ' Worked cases: an empty matome_use reads as "0" and gives "1"; matome_use "1" with
            ' FarClcPbyFlg "1" gives "2"; matome_use "1" with FarClcPbyFlg "0" gives "1".
            argKbn = If(Setting(argRow, "matome_use") <> "0" AndAlso Setting(argRow, "FarClcPbyFlg") = "1", "2", "1")
            Return True
        End Function

        ''' <summary>設定行の値（空は "0"）</summary>
        Private Shared Function Setting(ByVal argRow As DataRow, ByVal argName As String) As String
            ' Trimming first makes a blank-only value count as empty, so "  " reads as "0" and " 1
            ' " reads as "1".
            Dim value As String = DBHelper.GetString(argRow(argName)).Trim()
            Return If(value = String.Empty, "0", value)
        End Function

        ''' <summary>ユーザーの連携店（店別部門）: 連携店コードのある会員連携台帳の行</summary>
        Private Shared Function LinkedShops(ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData) As DataTable
            ' Rows whose lin_shop_cd is null or empty are both left out. Unlike the
            ' branch-shipping ledger, this table is also filtered by login user.
            Return EntityQuery.Fill("SELECT * FROM T070MemberLinDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" &
                                    " AND login_user_id = :login_user_id AND ISNULL(lin_shop_cd, '') <> ''",
                                    "com_member_id", argData.Head.com_member_id, "com_pc_id", argData.Head.com_pc_id, "login_user_id", argData.Head.login_user_id)
        End Function

    End Class

End Namespace
