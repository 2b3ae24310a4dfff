Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>顧客マスタ T070CliMst（お届け先・ご依頼主・出荷元の顧客）</summary>
    Public Class T070CliMst

        ''' <summary>顧客 1 件の値</summary>
        Public Structure ProductRow
            Public kokyaku_key_cd, kokyaku_tel, kokyaku_zip, kokyaku_adr1, kokyaku_adr2, kokyaku_adr3 As String
            Public kokyaku1_nm, kokyaku2_nm, keisho_kbn, mail1_adr, mail2_adr, kiji1, kiji2 As String
            Public kyokudome_kbn, kyokudomemail_kbn, haitatsumail_kbn, saihaitatsumail_kbn, todokemail_kbn, todokehagaki_kbn As String
        End Structure

        ''' <summary>
        ''' 顧客コード argCode・顧客区分 argKbn（"1" ご依頼主, "2" お届け先, "3" 出荷元）の削除されていない顧客
        ''' （顧客シーケンス順）。ログインの範囲（CommonCust = 0: ユーザごと（login_group_id が空白）、それ以外:
        ''' ログイングループ）で探します。
        ''' </summary>
        Public Shared Function GetKokyakuData(ByVal argCode As String, ByVal argKbn As String) As DataTable
            Dim kbnColumn As String = If(argKbn = "1", "kokyaku_goirai_sbt", If(argKbn = "3", "kokyaku_syuka_sbt", "kokyaku_otodoke_sbt"))
            Return EntityQuery.Fill("SELECT * FROM T070CliMst WHERE" & LoginScope.USER & " AND " & kbnColumn & " = '1'" &
                                    " AND del_kbn = '0' AND kokyaku_key_cd = :kokyaku_key_cd ORDER BY kokyaku_long_seq",
                                    LoginScope.UserValues(SystemContext.CommonCust, "kokyaku_key_cd", argCode))
        End Function

        ''' <summary>顧客の行を ProductRow にする（同じ名前の列の値、NULL や無い列は空文字）</summary>
        Public Shared Function ConvertDrToStructure(ByVal argRow As DataRow) As ProductRow
            Return EntityRow.ToStructure(Of ProductRow)(argRow)
        End Function

    End Class

End Namespace
