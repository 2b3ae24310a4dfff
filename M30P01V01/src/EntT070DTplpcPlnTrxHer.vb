' Reads the shipment-plan template records that belong to the current member ID and PC ID. The
' header and setting lookups build only a fragment of AND conditions and pass that same fragment
' to several query helpers over one shared instance. They then merge the results into one table
' keyed on the primary_key column. The two detail lookups run a complete SELECT on the body table
' through a prepared query, which is disposed whether or not the fill succeeds. Each method
' rethrows any failure to its caller.
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Partial Public Class EntT070DTplpcPlnTrxHer
    Inherits T070DTplpcPlnTrxHer

#Region "コンストラクタ"
    Public Sub New()
        MyBase.New()
    End Sub
#End Region

#Region "メソッド"

    ''' <summary>
    ''' 出荷予定書テンプレートヘッダーデータを検索する
    ''' </summary>
    Public Function SelectHeadData(ByVal tpl_id As String) As DataTable

        'SQL
        Dim cmdText As New System.Text.StringBuilder
        'データテーブル
        Dim dtResulting As DataTable = Nothing
        Dim preRm As PreparedQuery = Nothing

        '変数の初期化
        dtResulting = New DataTable

        Try

            '----------------------------
            ' テーブル検索/取得処理
            '--------------------------------------------------------------
            '外部キー
            cmdText.AppendLine("AND rtrim(T070DTplpcPlnTrxHer_1.com_member_id) =" & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
            ' The fragment begins with AND and is not a full statement. The identical text goes to
            ' all three queries below, so all three are limited to the same member, PC and
            ' template.
            cmdText.AppendLine("AND rtrim(T070DTplpcPlnTrxHer_1.com_pc_id) =" & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
            ' tpl_id is formatted with the number helper, while the member and PC IDs use the
            ' string helper.
            cmdText.AppendLine("AND rtrim(T070DTplpcPlnTrxHer_1.tpl_id) =" & SqlHelper.GetSqlCharForNumber(tpl_id))

            Dim dtTPHer = New DataTable
            Dim dtTPBDw = New DataTable
            Dim dtTPDpc = New DataTable

            ' One instance serves all three queries and is disposed when the block ends, after the
            ' three tables have been read.
            Using db = DataAccess.GetInstance()
                '出荷予定ヘッダー
                dtTPHer = T070DTplpcPlnTrxHer.GetT070DTplpcPlnTrxHer1(db, cmdText.ToString, "")
                '出荷予定ボディー（DW）
                dtTPBDw = T070DTplpcPlnTrxHer.GetT070DTplpcPlnTrxHer2(db, cmdText.ToString, "")
                '出荷予定デバイス情報
                dtTPDpc = T070DTplpcPlnTrxHer.GetT070DTplpcPlnTrxHer3(db, cmdText.ToString, "")
            End Using

            'テーブルが存在する場合、マージを行う
            If dtTPHer.Rows.Count > 0 Then
                ' Each table needs a primary key so that Merge matches rows by primary_key. Body
                ' or device rows whose key equals a header row fill in that row's columns. Rows
                ' with keys not in the header are appended as new rows, and columns the header
                ' lacks are added. If the header query returned no rows, this step is skipped and
                ' the other two tables are dropped.
                dtTPHer.PrimaryKey = New DataColumn() {dtTPHer.Columns("primary_key")}
                dtTPHer.AcceptChanges()
                dtTPBDw.PrimaryKey = New DataColumn() {dtTPBDw.Columns("primary_key")}
                dtTPBDw.AcceptChanges()
                dtTPDpc.PrimaryKey = New DataColumn() {dtTPDpc.Columns("primary_key")}
                dtTPDpc.AcceptChanges()
                'ヘッダーテーブルにマージ
                dtTPHer.Merge(dtTPBDw)
                ' Accepting after each merge leaves every row Unchanged, so the next merge and the
                ' caller see no pending edits.
                dtTPHer.AcceptChanges()
                dtTPHer.Merge(dtTPDpc)
                dtTPHer.AcceptChanges()
            End If

            ' Returns the header table even when it has no rows.
            dtResulting = dtTPHer

        Catch ex As Exception
            Throw ex
        Finally
            If Not preRm Is Nothing Then
                preRm.Dispose()
            End If
        End Try

        Return dtResulting
    End Function

    ''' <summary>
    ''' 出荷予定書テンプレート印字単位ボディーデータを検索する
    ''' </summary>
    Public Function SelectDetailData(ByVal tpl_id As String) As DataTable

        Dim cmdText As New System.Text.StringBuilder
        Dim dtResulting As DataTable = Nothing
        Dim preRm As PreparedQuery = Nothing

        '初期化
        dtResulting = New DataTable()

        '出荷予定ボディー情報テーブル
        cmdText.AppendLine("SELECT ")
        ' Puts a constant column named Sel, valued 0 on every row, ahead of all the body columns.
        cmdText.AppendLine(" 0 AS Sel")
        cmdText.AppendLine(" ,T070TplDpcPlnTrxBDw.*")
        cmdText.AppendLine("FROM ")
        cmdText.AppendLine(" T070TplDpcPlnTrxBDw")
        cmdText.AppendLine("WHERE")
        ' An always-true condition, so every filter line below can start with AND in the same way.
        cmdText.AppendLine(" 1=1")
        '外部キー
        cmdText.AppendLine("AND rtrim(T070TplDpcPlnTrxBDw.com_member_id) =" & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
        cmdText.AppendLine("AND rtrim(T070TplDpcPlnTrxBDw.com_pc_id) =" & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
        cmdText.AppendLine("AND rtrim(T070TplDpcPlnTrxBDw.tpl_id) =" & SqlHelper.GetSqlCharForNumber(tpl_id))

        Try
            ' The query is created first so that the Finally block can dispose of it if Fill
            ' throws.
            preRm = DataAccess.GetInstance().CreatePreparedQuery(cmdText.ToString())
            preRm.Fill(dtResulting)

        Catch ex As Exception
            Throw ex
        Finally
            If Not preRm Is Nothing Then
                preRm.Dispose()
            End If
        End Try

        For Each dr As DataRow In dtResulting.Rows
            ' Rewrites tax_rate_kbn on every row. A null value is replaced by the empty string
            ' passed in, and padding is trimmed, so a value of "1  " is stored as "1".
            dr("tax_rate_kbn") = Utility.Core.ReplaceNullValueAsString(dr("tax_rate_kbn"), "").Trim()
        Next

        Return dtResulting
    End Function


    ''' <summary>
    ''' 出荷テンプレート明細リスト検索データ
    ''' </summary>
    Public Function SelectDetailNoData() As DataTable

        Dim cmdText As New System.Text.StringBuilder
        Dim dtResulting As DataTable = Nothing
        Dim preRm As PreparedQuery = Nothing

        '初期化
        dtResulting = New DataTable()

        '出荷予定ボディー情報テーブル
        cmdText.AppendLine("SELECT ")
        cmdText.AppendLine(" 0 AS Sel")
        cmdText.AppendLine(" ,T070TplDpcPlnTrxBDw.*")
        cmdText.AppendLine("FROM ")
        cmdText.AppendLine(" T070TplDpcPlnTrxBDw")
        cmdText.AppendLine("WHERE")
        ' This condition is never true, so the table is filled with no rows. It still has the same
        ' column layout as SelectDetailData, including Sel.
        cmdText.AppendLine(" 1<>1")

        Try
            preRm = DataAccess.GetInstance().CreatePreparedQuery(cmdText.ToString())
            preRm.Fill(dtResulting)

        Catch ex As Exception
            Throw ex
        Finally
            If Not preRm Is Nothing Then
                preRm.Dispose()
            End If
        End Try

        Return dtResulting
    End Function


    ''' <summary>
    ''' 出荷予定書データ内容を検索する
    ''' </summary>
    Public Function SelectSettingData(ByVal tpl_id As String) As DataTable

        '初期化
        Dim cmdText As New System.Text.StringBuilder
        Dim dtResulting As DataTable = Nothing
        Dim preRm As PreparedQuery = Nothing

        '変数の初期化
        dtResulting = New DataTable

        Try
            '----------------------------
            ' テーブル検索/取得処理
            '--------------------------------------------------------------
            '外部キー
            cmdText.AppendLine("AND rtrim(T070TplDpcPlnTrxCnf_1.com_member_id) =" & SqlHelper.GetSqlCharForString(SystemContext.ComMemberID))
            ' The same AND fragment is built here against the setting table alias and is shared by
            ' both queries below.
            cmdText.AppendLine("AND rtrim(T070TplDpcPlnTrxCnf_1.com_pc_id) =" & SqlHelper.GetSqlCharForString(SystemContext.ComPcID))
            cmdText.AppendLine("AND rtrim(T070TplDpcPlnTrxCnf_1.tpl_id) =" & SqlHelper.GetSqlCharForNumber(tpl_id))

            Dim dtTPCnf = New DataTable
            Dim dtTPDpc = New DataTable

            ' Both queries use the same instance, which is disposed before the merge.
            Using db = DataAccess.GetInstance()
                '出荷予定設定ヘッダー
                dtTPCnf = T070TplDpcPlnTrxCnf.GetT070TplDpcPlnTrxCnf1(db, cmdText.ToString, "")
                '出荷予定デバイス情報
                dtTPDpc = T070TplDpcPlnTrxCnf.GetT070TplDpcPlnTrxCnf2(db, cmdText.ToString, "")
            End Using

            'テーブルが存在する場合、マージを行う
            If dtTPCnf.Rows.Count > 0 Then
                ' Device rows are merged into setting rows by primary_key only when setting rows
                ' exist. Otherwise an empty setting table is returned and the device rows are
                ' dropped.
                dtTPCnf.PrimaryKey = New DataColumn() {dtTPCnf.Columns("primary_key")}
                dtTPCnf.AcceptChanges()
                dtTPDpc.PrimaryKey = New DataColumn() {dtTPDpc.Columns("primary_key")}
                dtTPDpc.AcceptChanges()
                'ヘッダーテーブルにマージ
                dtTPCnf.Merge(dtTPDpc)
                dtTPCnf.AcceptChanges()
            End If

            dtResulting = dtTPCnf

        Catch ex As Exception
            Throw ex
        Finally
            If Not preRm Is Nothing Then
                preRm.Dispose()
            End If
        End Try

        Return dtResulting
    End Function

#End Region


End Class
