Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Namespace Entity

    ''' <summary>
    ''' プリンタ設定マスタ T070MstPrintrStg: per report form (帳票No. and 枝番) of the logged-in
    ''' member, PC, group and user, the printer, its tray and the top/left margins of the print.
    ''' </summary>
    Public Class T070MstPrintrStg

        ''' <summary>A printer and tray picked in SubPrinterForm.</summary>
        Public Class ProductRow
            Public printer_nm As String
            Public tray_cd As String
            Public tray_nm As String
        End Class

        Private Const LOGIN_KEYS As String =
            " com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND login_group_id = :login_group_id AND login_user_id = :login_user_id"

        ''' <summary>
        ''' The login's report forms (T070SepDefLdgShtMstHer) by number and branch, each with its
        ''' printer settings (empty when none is stored): 選択 (0), comprint_no, comprint_eda_no,
        ''' report_nm, printer_nm, tray_cd, tray_nm, yohaku_top, yohaku_left.
        ''' </summary>
        Public Shared Function GetReportData() As DataTable
            Return EntityQuery.Fill(
                "SELECT 0 AS 選択, HR.comprint_no, HR.comprint_eda_no, HR.report_nm," &
                " PS.printer_nm, PS.tray_cd, PS.tray_nm, PS.yohaku_top, PS.yohaku_left" &
                " FROM T070SepDefLdgShtMstHer AS HR LEFT JOIN T070MstPrintrStg AS PS" &
                " ON PS.com_member_id = HR.com_member_id AND PS.com_pc_id = HR.com_pc_id" &
                " AND PS.login_group_id = HR.login_group_id AND PS.login_user_id = HR.login_user_id" &
                " AND PS.comprint_no = HR.comprint_no AND PS.comprint_eda_no = HR.comprint_eda_no" &
                " WHERE HR.com_member_id = :com_member_id AND HR.com_pc_id = :com_pc_id" &
                " AND HR.login_group_id = :login_group_id AND HR.login_user_id = :login_user_id" &
                " ORDER BY HR.comprint_no, HR.comprint_eda_no",
                "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID,
                "login_group_id", SystemContext.LoginGroupID, "login_user_id", SystemContext.LoginUserID)
        End Function

        ''' <summary>Deletes the login's settings of the forms in dt (comprint_no, comprint_eda_no), on argDA.</summary>
        Public Shared Sub DeleteData(ByVal argDA As DataAccess, ByVal dt As DataTable)
            For Each dr As DataRow In dt.Rows
                Using query As PreparedQuery = Prepare(argDA, "DELETE FROM T070MstPrintrStg WHERE" & LOGIN_KEYS &
                                                       " AND comprint_no = :comprint_no AND comprint_eda_no = :comprint_eda_no", dr)
                    query.ExecuteNoQuery()
                End Using
            Next
        End Sub

        ''' <summary>
        ''' Stores the rows of dt (comprint_no, comprint_eda_no, printer_nm, tray_cd, tray_nm,
        ''' yohaku_top, yohaku_left as text; an empty margin is stored as NULL) for the login, on argDA.
        ''' </summary>
        Public Shared Sub InsertData(ByVal argDA As DataAccess, ByVal dt As DataTable)
            For Each dr As DataRow In dt.Rows
                Using query As PreparedQuery = Prepare(argDA,
                    "INSERT INTO T070MstPrintrStg (com_member_id, com_pc_id, login_group_id, login_user_id, comprint_no, comprint_eda_no," &
                    " printer_nm, tray_cd, tray_nm, yohaku_top, yohaku_left, toroku_ymd, koshin_ymd) VALUES" &
                    " (:com_member_id, :com_pc_id, :login_group_id, :login_user_id, :comprint_no, :comprint_eda_no," &
                    " :printer_nm, :tray_cd, :tray_nm, :yohaku_top, :yohaku_left, " & SqlHelper.ConvertSqlDate() & ", " & SqlHelper.ConvertSqlDate() & ")", dr)
                    query.SetString("printer_nm", DBHelper.GetString(dr("printer_nm")))
                    query.SetString("tray_cd", DBHelper.GetString(dr("tray_cd")))
                    query.SetString("tray_nm", DBHelper.GetString(dr("tray_nm")))
                    For Each margin As String In New String() {"yohaku_top", "yohaku_left"}
                        If DBHelper.GetString(dr(margin)).Trim() = String.Empty Then
                            query.SetDBNull(margin, CommDbType._Decimal)
                        Else
                            query.SetDecimal(margin, CDec(dr(margin)))
                        End If
                    Next
                    query.ExecuteNoQuery()
                End Using
            Next
        End Sub

        ''' <summary>The statement on argDA with the login's keys and the form of dr bound.</summary>
        Private Shared Function Prepare(ByVal argDA As DataAccess, ByVal sql As String, ByVal dr As DataRow) As PreparedQuery
            Dim query As PreparedQuery = argDA.CreatePreparedQuery(sql)
            query.SetString("com_member_id", SystemContext.ComMemberID)
            query.SetString("com_pc_id", SystemContext.ComPcID)
            query.SetString("login_group_id", SystemContext.LoginGroupID)
            query.SetString("login_user_id", SystemContext.LoginUserID)
            query.SetString("comprint_no", DBHelper.GetString(dr("comprint_no")))
            query.SetInt("comprint_eda_no", DBHelper.GetInt(dr("comprint_eda_no")))
            Return query
        End Function

    End Class

End Namespace
