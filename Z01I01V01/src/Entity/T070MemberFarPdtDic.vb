Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>
    ''' 会員台帳申請運賃（T070MemberFarPdtDic）: the fare pattern of each cargo product of the member
    ''' and PC, for prepaid (motochaku_sbt "0", 元払い) and collect (motochaku_sbt "1", 着払い).
    ''' </summary>
    Public Class T070MemberFarPdtDic

        ''' <summary>
        ''' 着レコード作成: gives every prepaid row of the member and PC that has no collect row of its
        ''' product a collect row with the same fare pattern. False when it fails.
        ''' </summary>
        Public Shared Function ChakuRecMake(ByVal db As DataAccess) As Boolean
            Try
                EntityQuery.Execute(db, _
                    "INSERT INTO T070MemberFarPdtDic (com_member_id, com_pc_id, kamotsushohin_cd, motochaku_sbt, far_ptn_num," & _
                    " toroku_ymd, koshin_ymd, koshin_login_user_id)" & _
                    " SELECT com_member_id, com_pc_id, kamotsushohin_cd, '1', far_ptn_num, GETDATE(), GETDATE(), :login_user_id" & _
                    " FROM T070MemberFarPdtDic M WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id AND motochaku_sbt = '0'" & _
                    " AND NOT EXISTS (SELECT * FROM T070MemberFarPdtDic C WHERE C.com_member_id = M.com_member_id" & _
                    " AND C.com_pc_id = M.com_pc_id AND C.kamotsushohin_cd = M.kamotsushohin_cd AND C.motochaku_sbt = '1')", _
                    "login_user_id", SystemContext.LoginUserID, "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID)
                Return True
            Catch ex As Exception
                Utility.WriteErrLog.WriteErrLog(ex, False)
                Return False
            End Try
        End Function

    End Class

End Namespace
