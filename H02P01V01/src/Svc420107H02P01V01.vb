Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' 発送予定データ入力のデータ処理：お届け先グループのお届け先を読み、お届け先ごとの発送予定データを登録する。
''' </summary>
Public Class Svc420107H02P01V01

    ''' <summary>表ごとの列（登録は表にある列だけを書く）</summary>
    Private ReadOnly m_Columns As New Dictionary(Of String, DataColumnCollection)

    ''' <summary>
    ''' お届け先グループ argCodes のお届け先：T070CliMst の列と todoke_group_cd。ごみ箱のお届け先、お届け先で
    ''' ない顧客は除く。ログインの範囲は M12P01V01 の一覧と同じ（CommonCust = 0: ユーザごと、それ以外: ログイングループ）。
    ''' </summary>
    Public Function GetTodokesaki(ByVal argCodes As IEnumerable(Of String)) As DataTable
        ' All group codes fill this one table. An empty argCodes returns a table with no rows and
        ' no columns, and a code given twice adds its rows twice.
        Dim dt As New DataTable
        For Each code As String In argCodes
            Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                "SELECT CG.todoke_group_cd, CM.* FROM T070GrpDlivryPlcMst CG" &
                " INNER JOIN T070CliMst CM ON RTRIM(CM.kokyaku_long_seq) = RTRIM(CG.kokyaku_long_cd)" &
                " WHERE CG.com_member_id = :com_member_id AND CG.com_pc_id = :com_pc_id AND CG.login_group_id = :login_group_id" &
                " AND (:common = '1' OR CG.login_user_id = :login_user_id) AND CG.todoke_group_cd = :todoke_group_cd" &
                " AND CG.del_kbn = '0' AND CM.kokyaku_otodoke_sbt = '1' ORDER BY CG.kokyaku_long_cd")
                query.SetString("com_member_id", SystemContext.ComMemberID)
                query.SetString("com_pc_id", SystemContext.ComPcID)
                ' When CommonCust is 0, the group parameter is a single space and :common is "0",
                ' so rows must also match the login user. Otherwise the login group is used and
                ' the user test is skipped.
                query.SetString("login_group_id", If(SystemContext.CommonCust = 0, Space(1), SystemContext.LoginGroupID))
                query.SetString("common", If(SystemContext.CommonCust = 0, "0", "1"))
                query.SetString("login_user_id", SystemContext.LoginUserID)
                query.SetString("todoke_group_cd", code)
                ' Fill appends to dt. The first fill creates the columns that later codes reuse.
                query.Fill(dt)
            End Using
        Next
        Return dt
    End Function

    ''' <summary>
    ''' 入力の値 argValues（列名 → 値）と明細 argDetail（T070DpcPlnTrxBDw）の発送予定を、お届け先 argTodokesaki の
    ''' 1 件ごとに登録する：T070DpcPlnTrxHer_1/_2/_3 の 1 行ずつ（お届け先の顧客の値は todoke_ の列へ）と明細の行
    ''' （明細番号は 1 から）。1 つのトランザクションで書き、失敗すれば何も残さずに例外を返す。登録した管理番号を返す。
    ''' </summary>
    Public Function InsertData(ByVal argValues As Dictionary(Of String, String), ByVal argTodokesaki As DataTable, ByVal argDetail As ArrayList) As List(Of String)
        Dim db As DataAccess = DataAccess.GetInstance()
        Dim kanriNo As New List(Of String)
        db.BeginTransaction()
        Try
            ' Each destination gets its own three header rows, kanri_no and detail rows. An empty
            ' table commits nothing and returns an empty list.
            For Each todoke As DataRow In argTodokesaki.Rows
                Dim head As New Dictionary(Of String, String)(argValues, StringComparer.OrdinalIgnoreCase)
                For Each col As DataColumn In argTodokesaki.Columns
                    head("todoke_" & col.ColumnName) = DBHelper.GetString(todoke(col))
                Next
                head("todoke_group_cd") = DBHelper.GetString(todoke("todoke_group_cd"))
                ' The number is read inside the transaction after the earlier destinations' rows
                ' are inserted. If the table maximum is 0000000041, two destinations get
                ' 0000000042 and 0000000043.
                head("kanri_no") = GetKanriNo(db)
                ' Insert writes only the columns each table has, so one dictionary feeds all three
                ' tables.
                Insert(db, "T070DpcPlnTrxHer_1", head)
                Insert(db, "T070DpcPlnTrxHer_2", head)
                Insert(db, "T070DpcPlnTrxHer_3", head)

                ' Detail numbering restarts at 1 for every destination.
                Dim meisaiNo As Integer = 1
                For Each dtl As T070DpcPlnTrxBDw In argDetail
                    Dim row As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                    ' Every public field of DetailRow is copied by name as a string.
                    For Each field As Reflection.FieldInfo In GetType(T070DpcPlnTrxBDw.DetailRow).GetFields()
                        row(field.Name) = CStr(field.GetValue(dtl.m_Detail))
                    Next
                    ' These keys overwrite the detail values with the header's values. argValues
                    ' must hold each of them except kanri_no, or the lookup throws and everything
                    ' rolls back.
                    For Each key As String In {"com_member_id", "com_pc_id", "kanri_no", "entry_type", "koshin_login_group_id", "koshin_login_user_id"}
                        row(key) = head(key)
                    Next
                    row("meisai_no") = meisaiNo.ToString
                    Insert(db, "T070DpcPlnTrxBDw", row)
                    meisaiNo += 1
                Next
                kanriNo.Add(head("kanri_no"))
            Next
            ' Commit happens only after every destination is written.
            db.Commit()
        Catch
            ' The rollback undoes all destinations before the original exception is rethrown.
            db.Rollback()
            Throw
        End Try
        Return kanriNo
    End Function

    ''' <summary>次の管理番号（T070DpcPlnTrxHer_1 の最大 + 1、10 桁）</summary>
    Private Function GetKanriNo(ByVal db As DataAccess) As String
        Using query As PreparedQuery = db.CreatePreparedQuery("SELECT MAX(kanri_no) AS kanri_no FROM T070DpcPlnTrxHer_1" & SqlHelper.LockTable())
            ' Example: "0000000041" → Val gives 41 → 42 → "0000000042". Values past ten digits
            ' print longer.
            Return (CLng(Val(DBHelper.GetString(query.GetFirstRow()("kanri_no")))) + 1).ToString("0000000000")
        End Using
    End Function

    ''' <summary>
    ''' 表 argTable に、値のある列（argValues の表にある列）で 1 行を書く。登録日時・更新日時はデータベースの現在日時。
    ''' </summary>
    Private Sub Insert(ByVal db As DataAccess, ByVal argTable As String, ByVal argValues As Dictionary(Of String, String))
        ' Column lists are cached per table for this instance's lifetime. The query below returns
        ' no rows, only the schema.
        If Not m_Columns.ContainsKey(argTable) Then
            Dim dt As New DataTable
            Using query As PreparedQuery = db.CreatePreparedQuery("SELECT * FROM " & argTable & " WHERE 1 <> 1")
                query.Fill(dt)
            End Using
            m_Columns(argTable) = dt.Columns
        End If
        Dim names As New List(Of String)
        Dim marks As New List(Of String)
        For Each col As DataColumn In m_Columns(argTable)
            ' These two columns always take the database date expression, even if argValues holds
            ' a value for them.
            If col.ColumnName = "toroku_ymd" OrElse col.ColumnName = "koshin_ymd" Then
                names.Add(col.ColumnName)
                marks.Add(SqlHelper.ConvertSqlDate())
            ElseIf argValues.ContainsKey(col.ColumnName) AndAlso Not String.IsNullOrEmpty(argValues(col.ColumnName)) Then
                names.Add(col.ColumnName)
                marks.Add(":" & col.ColumnName)
            End If
        Next
        Using query As PreparedQuery = db.CreatePreparedQuery(
            "INSERT INTO " & argTable & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", marks) & ")")
            For i As Integer = 0 To names.Count - 1
                ' Only ":" marks are parameters. The date expressions have nothing to bind.
                If marks(i).StartsWith(":") Then query.SetString(names(i), argValues(names(i)))
            Next
            query.ExecuteNoQuery()
        End Using
    End Sub

End Class
