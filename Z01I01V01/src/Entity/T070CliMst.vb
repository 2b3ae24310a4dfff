Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>顧客マスタ T070CliMst（お届け先・ご依頼主・出荷元の顧客）</summary>
    Public Class T070CliMst

        ''' <summary>顧客 1 件の値</summary>
        Public Structure ProductRow
            ''' <summary>
            ''' Every field is a String named like a T070CliMst column. ConvertDrToStructure fills
            ''' the fields by those names, so a renamed field is no longer filled.
            ''' </summary>
            Public kokyaku_key_cd, kokyaku_tel, kokyaku_zip, kokyaku_adr1, kokyaku_adr2, kokyaku_adr3 As String
            Public kokyaku1_nm, kokyaku2_nm, keisho_kbn, mail1_adr, mail2_adr, kiji1, kiji2 As String
            Public kyokudome_kbn, kyokudomemail_kbn, haitatsumail_kbn, saihaitatsumail_kbn, todokemail_kbn, todokehagaki_kbn As String
            Public kokyaku_long_seq As String
        End Structure

        ''' <summary>
        ''' 顧客コード argCode・顧客区分 argKbn（"1" ご依頼主, "2" お届け先, "3" 出荷元）の削除されていない顧客
        ''' （顧客シーケンス順）。ログインの範囲（CommonCust = 0: ユーザごと（login_group_id が空白）、それ以外:
        ''' ログイングループ）で探します。
        ''' </summary>
        Public Shared Function GetKokyakuData(ByVal argCode As String, ByVal argKbn As String) As DataTable
            ' Any argKbn other than "1" or "3", including an empty or unknown value, selects the
            ' delivery-destination flag column.
            Dim kbnColumn As String = If(argKbn = "1", "kokyaku_goirai_sbt", If(argKbn = "3", "kokyaku_syuka_sbt", "kokyaku_otodoke_sbt"))
            ' LoginScope.USER begins with its own space after WHERE. UserValues supplies the
            ' member and PC IDs, the login group, the CommonCust sharing flag, the user ID and
            ' then the customer code.
            Return EntityQuery.Fill("SELECT * FROM T070CliMst WHERE" & LoginScope.USER & " AND " & kbnColumn & " = '1'" &
                                    " AND del_kbn = '0' AND kokyaku_key_cd = :kokyaku_key_cd ORDER BY kokyaku_long_seq",
                                    LoginScope.UserValues(SystemContext.CommonCust, "kokyaku_key_cd", argCode))
        End Function

        ''' <summary>顧客の行を ProductRow にする（同じ名前の列の値、NULL や無い列は空文字）</summary>
        Public Shared Function ConvertDrToStructure(ByVal argRow As DataRow) As ProductRow
            Return EntityRow.ToStructure(Of ProductRow)(argRow)
        End Function

        ''' <summary>
        ''' 顧客区分 argKbn（"1" ご依頼主, "2" お届け先, "3" 出荷元）の削除されていない顧客（顧客コード順）。
        ''' argCode は顧客コードの前方一致、argName は顧客名1・2の部分一致（空なら条件なし）。
        ''' 対象は argSakiMember・argSakiPc・argSakiUser の顧客（空ならログインの範囲: CommonCust = 0 でユーザごと、
        ''' それ以外はログイングループ）。
        ''' </summary>
        Public Shared Function GetKokyakuList(ByVal argKbn As String, ByVal argCode As String, ByVal argName As String,
                                              ByVal argSakiMember As String, ByVal argSakiPc As String, ByVal argSakiUser As String) As DataTable
            ' Same choice as in GetKokyakuData: any value other than "1" or "3" falls back to the
            ' delivery-destination column.
            Dim kbnColumn As String = If(argKbn = "1", "kokyaku_goirai_sbt", If(argKbn = "3", "kokyaku_syuka_sbt", "kokyaku_otodoke_sbt"))
            ' Only argSakiMember decides whether another user's customers are read. When it is
            ' set, argSakiPc and argSakiUser are used as given, even if they are empty.
            Dim saki As Boolean = Not String.IsNullOrEmpty(argSakiMember)
            ' With saki, :saki = '1' skips the group test and by_group is '0', so login_user_id
            ' must equal argSakiUser. Without saki and with CommonCust = 0, the group ' ' and the
            ' user's own ID are both required. Without saki and with CommonCust not 0, the login
            ' group is required and by_group = '1' lifts the user test.
            Return EntityQuery.Fill("SELECT * FROM T070CliMst WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" &
                " AND (:saki = '1' OR login_group_id = :login_group_id)" &
                " AND (:by_group = '1' OR login_user_id = :login_user_id)" &
                " AND " & kbnColumn & " = '1' AND del_kbn = '0'" &
                " AND kokyaku_key_cd LIKE :code AND (kokyaku1_nm LIKE :name OR kokyaku2_nm LIKE :name)" &
                " ORDER BY kokyaku_key_cd",
                "com_member_id", If(saki, argSakiMember, SystemContext.ComMemberID),
                "com_pc_id", If(saki, argSakiPc, SystemContext.ComPcID),
                "saki", If(saki, "1", "0"),
                "login_group_id", If(SystemContext.CommonCust = 0, Space(1), SystemContext.LoginGroupID),
                "by_group", If(Not saki AndAlso SystemContext.CommonCust <> 0, "1", "0"),
                "login_user_id", If(saki, argSakiUser, SystemContext.LoginUserID),
                "code", argCode & "%", "name", "%" & argName & "%")
        End Function

    End Class

End Namespace
