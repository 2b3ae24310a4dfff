' Loads rows of T050YpkXraFee through a shared DbClass connection into a cached DataTable, then
' copies one filtered row into the public fields. Callers set s_RcdAplSttYmd and s_RcdAplTmtYmd
' and call SqlSelect to fill the table. They then set the remaining key fields and call
' SqlSelect_read, which filters the cached table in memory instead of querying again. The table
' stays shared between these calls until close disposes it. Each method shows any exception text
' in a message box and reports failure as -1.
Imports jp.pelrora.LabelPrintClient.Z01I01V01

Public Class T050YpkXraFee_Class
    Private dbc As DbClass = Nothing         'コネクションクラス
    Private dt_T050YpkXraFee As DataTable = Nothing    '(読込結果用)
    Private rows_T050YpkXraFee As DataRow() = Nothing

    Public i_Select_sw As Integer = -1

    Public s_YpkSpcialHdlCod As String = Nothing
    Public s_YpkSizDiv As String = Nothing
    Public s_RcdAplSttYmd As String = Nothing
    Public s_RcdAplTmtYmd As String = Nothing
    Public s_YpkSpcialHdlFlgPtn As String = Nothing
    ''' <summary>
    ''' Nothing for a Decimal is 0, so this field reads 0 until a read succeeds.
    ''' </summary>
    Public id_YpkXraFee As Decimal = Nothing

    ''' <summary>
    ''' Keeps the caller's DbClass for later queries and starts with an empty table, so
    ''' SqlSelect_read returns -1 until SqlSelect has loaded rows.
    ''' </summary>
    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try

            '初期値設定
            dbc = cl_P_dbc                             'コネクションクラスセット
            dt_T050YpkXraFee = New System.Data.DataTable()
            Me.i_Select_sw = -1

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1700")
        End Try
    End Sub

    '------------------------------------------------------------------------------------------------
    'クローズ
    '------------------------------------------------------------------------------------------------
    Public Function close() As Integer


        Try

            '一覧クリア
            If Not (dt_T050YpkXraFee Is Nothing) Then
                dt_T050YpkXraFee.Clear()
                dt_T050YpkXraFee.Dispose()
                ' With the table set to Nothing, a later SqlSelect_read returns -1 through its
                ' Nothing check.
                dt_T050YpkXraFee = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1701")
        Finally

        End Try
        Return 0
    End Function
    '=====================================================================
    '   機能      :T050YpkXraFeeのデータセット取得
    '   返り値    :-1 = エラー
    '   機能説明  :T050YpkXraFeeを検索しデータを取得する
    '   備考　　　：
    '
    '=====================================================================
    Public Function SqlSelect() As Integer

        Dim sSql As String
        Dim i_RTN As Integer = 0
        Dim SB As New System.Text.StringBuilder
        Try

            '指定項目およびタイトル取得用("select～from まで)

            SB.Length = 0
            SB.Append("select")
            SB.Append(" YpkSpcialHdlCod ,")
            SB.Append(" YpkSizDiv ,")
            SB.Append(" RcdAplSttYmd ,")
            SB.Append(" RcdAplTmtYmd ,")
            SB.Append(" YpkSpcialHdlFlgPtn ,")
            SB.Append(" YpkXraFee ")
            SB.Append(" from ")
            SB.Append(" T050YpkXraFee ")
            SB.Append(" where ")
            ' A row matches when its own start is at or before s_RcdAplSttYmd and its end is at or
            ' after s_RcdAplTmtYmd, so its period must cover the whole requested span; only these
            ' two fields and the delete flag restrict the query, not the code or size fields.
            SB.Append(" RcdAplSttYmd <= " + Utility.SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) + " AND")
            SB.Append(" RcdAplTmtYmd >= " + Utility.SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) + " AND")
            SB.Append(" SysDelFlg <> '1'")
            sSql = SB.ToString
            SB.Length = 0

            'データセット取得
            i_RTN = dbc.SqlSelect(sSql, dt_T050YpkXraFee)
            If i_RTN >= 0 Then
                dt_T050YpkXraFee.DefaultView.Sort = "YpkSpcialHdlCod,YpkSizDiv,RcdAplSttYmd"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1702")
            i_RTN = -1
        Finally

        End Try
        Return i_RTN

    End Function
    '
    '   機能      :読込データータクラス内展開
    '   返り値    :0 = 該当データあり、-1 = 該当データなし
    '   機能説明  :出力クラスデータセット取得ステートメント内にて的

    Public Function SqlSelect_read() As Integer
        Dim i_RTN As Integer = 0
        Dim SB2 As New System.Text.StringBuilder
        Dim s_where As String

        Try
            '読込件数 0件？

            If dt_T050YpkXraFee Is Nothing Then
                i_RTN = -1
                GoTo exit_Function

            End If
            '読込結果件数
            If dt_T050YpkXraFee.Rows.Count = 0 Then
                i_RTN = -1
                GoTo exit_Function
            End If

            'whereセット
            SB2.Length = 0
            ' Quoting here comes from DbHelper for the DataTable filter expression, separate from
            ' the SQL quoting used in SqlSelect.
            SB2.Append(" YpkSpcialHdlCod = " + DbHelper.GetFilterCharForString(s_YpkSpcialHdlCod) + " AND ")
            SB2.Append(" YpkSizDiv = " + DbHelper.GetFilterCharForString(s_YpkSizDiv) + " AND")
            ' The date test is applied again in memory with the same comparisons, so date fields
            ' changed since SqlSelect narrow the loaded rows further.
            SB2.Append(" RcdAplSttYmd <= " + DbHelper.GetFilterCharForString(s_RcdAplSttYmd) + " AND")
            SB2.Append(" RcdAplTmtYmd >= " + DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))
            s_where = SB2.ToString
            SB2.Length = 0

            '検索対象テーブルを直接検索

            rows_T050YpkXraFee = dt_T050YpkXraFee.Select(s_where)

            ' Passing 1 makes rows_cut require at least one matching row and read the row at
            ' position 1 through dbc.
            i_RTN = rows_cut(1)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1703")
            i_RTN = -1
        Finally
        End Try
exit_Function:
        Return i_RTN
    End Function

    '   機能      :行データカット
    '   返り値    :0 = 該当データあり、-1 = 該当データなし
    '   機能説明  :行データをカットしクラス内のフィールドへセットする
    Private Function rows_cut(ByVal i_Rows_pot As Integer) As Integer
        Dim i_Rows_cnt As Integer = 0
        Dim i_RTN As Integer = 0
        Try
            i_Rows_cnt = rows_T050YpkXraFee.Count
            ' With a position of 1 and zero matches, 0 < 1 gives -1 and no field is touched.
            If i_Rows_cnt < i_Rows_pot Then
                i_RTN = -1
                GoTo exit_Function

            End If

            ' Column positions 0 to 5 follow the select list order in SqlSelect, so reordering
            ' that list shifts these values. A successful read also overwrites the key fields,
            ' which then hold the matched row's values.
            s_YpkSpcialHdlCod = dbc.rows_Cut_String(rows_T050YpkXraFee, i_Rows_pot, 0)
            s_YpkSizDiv = dbc.rows_Cut_String(rows_T050YpkXraFee, i_Rows_pot, 1)
            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T050YpkXraFee, i_Rows_pot, 2)
            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T050YpkXraFee, i_Rows_pot, 3)
            s_YpkSpcialHdlFlgPtn = dbc.rows_Cut_String(rows_T050YpkXraFee, i_Rows_pot, 4)
            id_YpkXraFee = dbc.rows_Cut_Decimal(rows_T050YpkXraFee, i_Rows_pot, 5)

            i_RTN = 0
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1704")
            i_RTN = -1
        Finally
        End Try
exit_Function:
        ' Returns 0 only after all six fields are set; a short row set or an exception gives -1.
        Return i_RTN
    End Function


End Class
