Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity
    ''' <summary>帳票（送り状）設定マスタ: the waybill layouts (印字No.) of the logged-in user.</summary>
    Public Class T070PrtLblCnfMst

        ''' <summary>The layouts in use (comprint_no, and report_type_nm the name of the waybill kind), by number.</summary>
        Public Shared Function SelectPrintNoDropDownItems() As DataTable
            Return SelectPrintNo("")
        End Function

        ''' <summary>The layouts in use for convenience-store handover (convenience_uketori_kbn "1").</summary>
        Public Shared Function SelectPrintNoDropDownItemsConvenience() As DataTable
            Return SelectPrintNo(" AND RH.convenience_uketori_kbn = '1'")
        End Function

        Private Shared Function SelectPrintNo(ByVal where As String) As DataTable
            Return EntityQuery.Fill(
                "SELECT RH.comprint_no, stg.constant01 AS report_type_nm FROM T070PrtLblCnfMst AS RH" &
                " LEFT JOIN T070SigStgMst AS stg ON (stg.sys_code_id = '46' AND stg.code_no = RH.yobi1_kbn)" &
                " WHERE RH.com_member_id = :com_member_id AND RH.com_pc_id = :com_pc_id AND RH.login_group_id = :login_group_id AND RH.login_user_id = :login_user_id" &
                " AND RH.comprint_eda_no = 0 AND RH.use_kbn = '1'" & where & " ORDER BY RH.comprint_no",
                "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID,
                "login_group_id", SystemContext.LoginGroupID, "login_user_id", SystemContext.LoginUserID)
        End Function
    End Class
End Namespace
