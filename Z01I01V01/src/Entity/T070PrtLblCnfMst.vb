Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>
    ''' 帳票（送り状）設定マスタ T070PrtLblCnfMst。ログイン中の会員・PC・グループ・ユーザーの行を読む。
    ''' 使える帳票の一覧は一度読んだら ClearPrintNoData まで持ち続ける。
    ''' </summary>
    Public Class T070PrtLblCnfMst

        ''' <summary>使える帳票の一覧（ClearPrintNoData で捨てる）</summary>
        Private Shared m_PrintNoData As DataTable = Nothing

        ''' <summary>帳票一覧を捨て、次の読み出しで読み直させる</summary>
        Public Shared Sub ClearPrintNoData()
            ' Clearing only resets the cache. The next SelectPrintNoDropDownItems call reads the
            ' table again, so call this after the report settings change.
            m_PrintNoData = Nothing
        End Sub

        ''' <summary>
        ''' 印字No. の候補: 使用区分 "1" の帳票（枝番 0）を帳票No. 順に。列 comprint_no, report_type_nm（帳票種類名称）,
        ''' convenience_uketori_kbn, ittai_picking_kbn, ittai_paid_kbn, yobi5_kbn, yobi9_kbn。
        ''' 呼び出し側が行を選り分ける（argData は候補の絞り込みに使わない）。
        ''' </summary>
        Public Shared Function SelectPrintNoDropDownItems(Optional ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData = Nothing) As DataTable
            ' The cache is Shared and filled only while it is Nothing, so every caller sees the
            ' first result until ClearPrintNoData runs. argData plays no part in the query.
            If m_PrintNoData Is Nothing Then
                ' The LEFT JOIN keeps reports that have no T070SigStgMst row with sys_code_id '46'
                ' and code_no equal to yobi1_kbn. For those reports report_type_nm is DBNull.
                Dim dt As DataTable = EntityQuery.Fill( _
                    "SELECT RH.comprint_no, stg.constant01 AS report_type_nm" & _
                    " ,RH.convenience_uketori_kbn, RH.ittai_picking_kbn, RH.ittai_paid_kbn, RH.yobi5_kbn, RH.yobi9_kbn" & _
                    " FROM T070PrtLblCnfMst AS RH" & _
                    " LEFT JOIN T070SigStgMst AS stg ON (stg.sys_code_id = '46' AND stg.code_no = RH.yobi1_kbn)" & _
                    " WHERE RH.com_member_id = :com_member_id AND RH.com_pc_id = :com_pc_id" & _
                    " AND RH.login_group_id = :login_group_id AND RH.login_user_id = :login_user_id" & _
                    " AND RH.comprint_eda_no = 0 AND RH.use_kbn = '1'" & _
                    " ORDER BY RH.comprint_no", _
                    "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID, _
                    "login_group_id", SystemContext.LoginGroupID, "login_user_id", SystemContext.LoginUserID)
                m_PrintNoData = dt
            End If
            ' Returning a copy means callers that filter or edit the table do not change the
            ' cached one.
            Return m_PrintNoData.Copy()
        End Function

        ''' <summary>コンビニ受取（convenience_uketori_kbn "1"）の帳票</summary>
        Public Shared Function SelectPrintNoDropDownItemsConvenience() As DataTable
            Dim dt As DataTable = SelectPrintNoDropDownItems()
            ' Clone copies only the schema, so result starts empty with the same columns.
            ' ImportRow then adds each row whose convenience_uketori_kbn is '1'.
            Dim result As DataTable = dt.Clone()
            For Each row As DataRow In dt.Select("convenience_uketori_kbn = '1'")
                result.ImportRow(row)
            Next
            Return result
        End Function

        ''' <summary>帳票の設定行（argPrintNo が空なら使える帳票すべて）</summary>
        Public Shared Function GetPrintNoData(ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData, ByVal argPrintNo As String) As DataTable
            Dim dt As DataTable = SelectPrintNoDropDownItems(argData)
            ' When argPrintNo is Nothing or empty, the full copy comes back without filtering.
            If String.IsNullOrEmpty(argPrintNo) Then Return dt
            Dim result As DataTable = dt.Clone()
            For Each row As DataRow In dt.Rows
                ' Both sides are trimmed, so "3 " matches " 3". If comprint_no repeats in the
                ' cache, every matching row is imported.
                If DBHelper.GetString(row("comprint_no")).Trim() = argPrintNo.Trim() Then result.ImportRow(row)
            Next
            Return result
        End Function

        ''' <summary>帳票の予備5区分（帳票が無ければ空）</summary>
        Public Shared Function GetYobi5Kbn(ByVal argPrintNo As String) As String
            Dim dt As DataTable = GetPrintNoData(Nothing, argPrintNo)
            ' The empty check matters because GetPrintNoData returns every report for an empty
            ' argPrintNo. Without it, the first report's yobi5_kbn would be returned.
            If String.IsNullOrEmpty(argPrintNo) OrElse dt.Rows.Count = 0 Then Return String.Empty
            Return DBHelper.GetString(dt.Rows(0)("yobi5_kbn"))
        End Function

    End Class

End Namespace
