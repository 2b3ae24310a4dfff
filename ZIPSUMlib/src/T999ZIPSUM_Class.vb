' Caches rows of the T999ZIPSUM table in memory and looks up one row by key, copying its columns
' into public fields. SqlSelect must run first. It loads, through DbClass, every non-deleted row
' whose date range covers the public date fields into a private DataTable. SqlSelect_start,
' SqlSelect_start_bk and SqlSelect_read then filter that cached table using the public key fields.
' Each hands the resulting row array to rows_cut, which overwrites the eighteen column fields from
' the first row. Callers set the public fields before each call and read them back afterwards, and
' close releases the cached table.
Option Explicit On

Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class T999ZIPSUM_Class

    ''' <summary>
    ''' Database helper supplied by the caller; SqlSelect fills the cache through it and rows_cut
    ''' reads column values of matched rows through it.
    ''' </summary>
    Private dbc As DbClass
    ''' <summary>
    ''' Cache filled by SqlSelect and searched by the three lookup methods; close sets it to
    ''' Nothing, after which those lookups return -1.
    ''' </summary>
    Private dt_T999ZIPSUM As System.Data.DataTable
    ''' <summary>
    ''' Result of the last in-memory lookup, from which rows_cut takes the chosen row.
    ''' </summary>
    Private rows_T999ZIPSUM() As System.Data.DataRow

    Public i_Select_sw As Integer = -1
    Public s_com_member_id As String = Nothing
    Public s_com_pc_id As String = Nothing
    Public s_login_group_id As String = Nothing
    Public s_login_user_id As String = Nothing
    ''' <summary>
    ''' Key and date fields are inputs to the lookups and are also overwritten by rows_cut with the
    ''' matched row, so a second lookup without resetting them searches with the previous match's
    ''' values.
    ''' </summary>
    Public s_yubin_sbt As String = Nothing
    Public s_yubin_kbn As String = Nothing
    Public s_haiten_area As String = Nothing
    ''' <summary>
    ''' Integer fields initialised with Nothing start at 0 in Visual Basic, so i_jyuryo is 0 until
    ''' the caller or a lookup sets it.
    ''' </summary>
    Public i_jyuryo As Integer = Nothing
    Public s_RcdAplSttYmd As String = Nothing
    Public s_RcdAplTmtYmd As String = Nothing
    Public i_kihon_kin As Integer = Nothing
    Public i_kihon_gaku As Integer = Nothing
    Public i_kihon_warimasi As Integer = Nothing
    Public i_option_gaku As Integer = Nothing
    Public i_option_warimasi As Integer = Nothing
    Public i_jyogen_gaku As Integer = Nothing
    Public i_option_waribiki As Integer = Nothing
    Public s_Delete_kbn As String = Nothing

    '----------------------------------------------------------------------------------------------------
    'クラス初期化（コンストラクタ）
    '----------------------------------------------------------------------------------------------------
    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try
            ' The table starts empty, so any lookup made before SqlSelect returns -1.
            dbc = cl_P_dbc
            dt_T999ZIPSUM = New System.Data.DataTable
            i_Select_sw = -1

        Catch Exception As Exception
            MsgBox(Exception.Message, , "例外発生100")
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------------
    'クラス終了処理
    '----------------------------------------------------------------------------------------------------
    Public Function close() As Integer
        Try
            ' The check lets close run more than once; after it the lookups find Nothing and
            ' return -1.
            If Not dt_T999ZIPSUM Is Nothing Then
                dt_T999ZIPSUM.Clear()       'クリア
                dt_T999ZIPSUM.Dispose()     'メモリー解放
                dt_T999ZIPSUM = Nothing
            End If
        Catch Exception As Exception
            MsgBox(Exception.Message, , "例外発生101")
        Finally

        End Try

        ' close reports 0 even when clearing throws and the message box is shown.
        Return (0)

    End Function

    '----------------------------------------------------------------------------------------------------
    '　機能：select
    '　機能：T999ZIPSUMテーブルを検索する
    '----------------------------------------------------------------------------------------------------
    Public Function SqlSelect() As Integer
        Dim i_ret As Integer = 0
        Dim s_select As String
        Dim MyStrBuild As New System.Text.StringBuilder

        Try
            MyStrBuild.Length = 0                       'MyStrBuildをクリア
            MyStrBuild.Append("select")
            MyStrBuild.Append(" [com_member_id] ,")
            MyStrBuild.Append(" [com_pc_id] ,")
            MyStrBuild.Append(" [login_group_id] ,")
            MyStrBuild.Append(" [login_user_id] ,")
            MyStrBuild.Append(" [yubin_sbt] ,")
            MyStrBuild.Append(" [yubin_kbn] ,")
            MyStrBuild.Append(" [haiten_area] ,")
            MyStrBuild.Append(" [jyuryo] ,")
            MyStrBuild.Append(" [RcdAplSttYmd] ,")
            MyStrBuild.Append(" [RcdAplTmtYmd] ,")
            MyStrBuild.Append(" [kihon_kin] ,")
            MyStrBuild.Append(" [kihon_gaku] ,")
            MyStrBuild.Append(" [kihon_warimasi] ,")
            MyStrBuild.Append(" [option_gaku] ,")
            MyStrBuild.Append(" [option_warimasi] ,")
            MyStrBuild.Append(" [jyogen_gaku] ,")
            MyStrBuild.Append(" [option_waribiki] ,")
            ' rows_cut reads columns by ordinal 0 to 17 in this select order, so adding or moving
            ' a column here must be matched there.
            MyStrBuild.Append(" [Delete_kbn] ")
            MyStrBuild.Append(" from ")
            MyStrBuild.Append(" [T999ZIPSUM] ")

            '有効な開始日，有効な終了日から検索する
            MyStrBuild.Append(" where ")
            ' A row qualifies when its start date is on or before s_RcdAplSttYmd and its end date
            ' is on or after s_RcdAplTmtYmd; with both fields set to the same date, only rows
            ' whose range contains that date are loaded.
            MyStrBuild.Append(" [RcdAplSttYmd] <= " + SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) + " and")
            MyStrBuild.Append(" [RcdAplTmtYmd] >= " + SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) + " and")
            ' Only rows with Delete_kbn '0' are cached, so the in-memory filters below carry no
            ' deletion condition.
            MyStrBuild.Append(" [Delete_kbn] = " + SqlHelper.GetSqlCharForString("0"))

            'make a SQL Select-statement
            s_select = MyStrBuild.ToString

            ' A negative result from dbc.SqlSelect skips the sort and is returned unchanged to the
            ' caller.
            i_ret = dbc.SqlSelect(s_select, dt_T999ZIPSUM)

            ' This sort affects only DefaultView; the lookups call DataTable.Select with their own
            ' sort, so it does not decide which row they pick.
            If i_ret >= 0 Then
                'output
                dt_T999ZIPSUM.DefaultView.Sort = "com_member_id,com_pc_id,login_group_id,login_user_id,yubin_sbt,yubin_kbn,haiten_area,jyuryo,RcdAplSttYmd"
            End If

        Catch Exception As Exception
            MsgBox(Exception.Message, , "例外発生102")
            ' Any exception is shown in a message box and reported as -1.
            Return (-1)
        Finally

        End Try

        Return (i_ret)

    End Function

    Public Function SqlSelect_start() As Integer
        Dim i_ret As Integer = 0
        Dim MyStrBuild As New System.Text.StringBuilder
        Dim s_select As String
        Dim s_sort As String

        Try
            ' Both guards return -1 without touching the public fields, covering a table released
            ' by close or a load that found nothing.
            If dt_T999ZIPSUM Is Nothing Then
                Return (-1)
            End If

            If dt_T999ZIPSUM.Rows.Count = 0 Then
                Return (-1)
            End If

            'データテーブルから合致する情報を検索
            MyStrBuild.Length = 0       'MyStrBuildをクリア
            ' DataTable.Select takes a filter expression rather than SQL, so values go through the
            ' DbHelper filter helpers instead of SqlHelper.
            MyStrBuild.Append(" ([com_member_id] = " + DbHelper.GetFilterCharForString(s_com_member_id) + ") and")
            MyStrBuild.Append(" ([com_pc_id] = " + DbHelper.GetFilterCharForString(s_com_pc_id) + ") and")

            MyStrBuild.Append(" ([login_group_id] = " + DbHelper.GetFilterCharForString(s_login_group_id) + ") and")
            MyStrBuild.Append(" ([login_user_id] = " + DbHelper.GetFilterCharForString(s_login_user_id) + ") and")

            MyStrBuild.Append(" ([yubin_sbt] = " + DbHelper.GetFilterCharForString(s_yubin_sbt) + ") and")
            MyStrBuild.Append(" ([yubin_kbn] = " + DbHelper.GetFilterCharForString(s_yubin_kbn) + ") and")
            MyStrBuild.Append(" ([haiten_area] = " + DbHelper.GetFilterCharForString(s_haiten_area) + ") and")

            ' Keeps rows whose jyuryo is at least the requested value; with the ascending sort
            ' below, the first row is the smallest qualifying one. Example: cached 500, 1000 and
            ' 2000 with i_jyuryo 800 gives 1000.
            MyStrBuild.Append(" ([jyuryo] >= " + DbHelper.GetFilterCharForNumber(i_jyuryo.ToString) + ") and")

            ' The date conditions repeat those of SqlSelect, so they still narrow the cache if the
            ' date fields change after loading.
            MyStrBuild.Append(" ([RcdAplSttYmd] <= " + DbHelper.GetFilterCharForString(s_RcdAplSttYmd) + ") and")
            MyStrBuild.Append(" ([RcdAplTmtYmd] >= " + DbHelper.GetFilterCharForString(s_RcdAplTmtYmd) + ")")
            'make a filter expression
            s_select = MyStrBuild.ToString
            MyStrBuild.Length = 0       'MyStrBuildをクリア
            s_sort = "[com_member_id],[com_pc_id],[login_group_id],[login_user_id],[yubin_sbt],[yubin_kbn],[haiten_area],[jyuryo],[RcdAplSttYmd]"

            Me.rows_T999ZIPSUM = Me.dt_T999ZIPSUM.Select(s_select, s_sort)

            ' On success rows_cut overwrites the key fields too, so i_jyuryo becomes 1000 in the
            ' example above; no match returns -1 and leaves the fields as they were.
            i_ret = Me.rows_cut(1)

        Catch Exception As Exception
            MsgBox(Exception.Message, , "例外発生103")
            Return (-1)
        Finally

        End Try

        Return (i_ret)

    End Function

    Public Function SqlSelect_start_bk() As Integer
        Dim i_ret As Integer = 0
        Dim MyStrBuild As New System.Text.StringBuilder
        Dim s_select As String
        Dim s_sort As String

        Try
            If dt_T999ZIPSUM Is Nothing Then
                Return (-1)
            End If

            If dt_T999ZIPSUM.Rows.Count = 0 Then
                Return (-1)
            End If

            'データテーブルから合致する情報を検索
            MyStrBuild.Length = 0       'MyStrBuildをクリア
            MyStrBuild.Append(" ([com_member_id] = " + DbHelper.GetFilterCharForString(s_com_member_id) + ") and")
            MyStrBuild.Append(" ([com_pc_id] = " + DbHelper.GetFilterCharForString(s_com_pc_id) + ") and")
            MyStrBuild.Append(" ([login_group_id] = " + DbHelper.GetFilterCharForString(s_login_group_id) + ") and")
            MyStrBuild.Append(" ([login_user_id] = " + DbHelper.GetFilterCharForString(s_login_user_id) + ") and")
            MyStrBuild.Append(" ([yubin_sbt] = " + DbHelper.GetFilterCharForString(s_yubin_sbt) + ") and")
            MyStrBuild.Append(" ([yubin_kbn] = " + DbHelper.GetFilterCharForString(s_yubin_kbn) + ") and")
            MyStrBuild.Append(" ([haiten_area] = " + DbHelper.GetFilterCharForString(s_haiten_area) + ") and")
            ' Mirror of SqlSelect_start: jyuryo must be at most the requested value and the sort
            ' is descending, so the largest qualifying row comes first. With 500, 1000 and 2000
            ' cached and i_jyuryo 800, this picks 500.
            MyStrBuild.Append(" ([jyuryo] <= " + DbHelper.GetFilterCharForNumber(i_jyuryo.ToString) + ") and")
            MyStrBuild.Append(" ([RcdAplSttYmd] <= " + DbHelper.GetFilterCharForString(s_RcdAplSttYmd) + ") and")
            MyStrBuild.Append(" ([RcdAplTmtYmd] >= " + DbHelper.GetFilterCharForString(s_RcdAplTmtYmd) + ")")
            'make a filter expression
            s_select = MyStrBuild.ToString
            MyStrBuild.Length = 0       'MyStrBuildをクリア
            s_sort = "[com_member_id],[com_pc_id],[login_group_id],[login_user_id],[yubin_sbt],[yubin_kbn],[haiten_area],[jyuryo] DESC,[RcdAplSttYmd]"

            Me.rows_T999ZIPSUM = Me.dt_T999ZIPSUM.Select(s_select, s_sort)

            i_ret = Me.rows_cut(1)

        Catch Exception As Exception
            MsgBox(Exception.Message, , "例外発生104")
            Return (-1)
        Finally

        End Try

        Return (i_ret)

    End Function

    Public Function SqlSelect_read() As Integer
        Dim i_ret As Integer = 0
        Dim MyStrBuild As New System.Text.StringBuilder
        Dim s_select As String

        Try
            If dt_T999ZIPSUM Is Nothing Then
                Return (-1)
            End If

            If dt_T999ZIPSUM.Rows.Count = 0 Then
                Return (-1)
            End If

            'データテーブルから合致する情報を検索
            MyStrBuild.Length = 0       'MyStrBuildをクリア
            MyStrBuild.Append(" ([com_member_id] = " + DbHelper.GetFilterCharForString(s_com_member_id) + ") and")
            MyStrBuild.Append(" ([com_pc_id] = " + DbHelper.GetFilterCharForString(s_com_pc_id) + ") and")
            MyStrBuild.Append(" ([login_group_id] = " + DbHelper.GetFilterCharForString(s_login_group_id) + ") and")
            MyStrBuild.Append(" ([login_user_id] = " + DbHelper.GetFilterCharForString(s_login_user_id) + ") and")
            MyStrBuild.Append(" ([yubin_sbt] = " + DbHelper.GetFilterCharForString(s_yubin_sbt) + ") and")
            MyStrBuild.Append(" ([yubin_kbn] = " + DbHelper.GetFilterCharForString(s_yubin_kbn) + ") and")
            MyStrBuild.Append(" ([haiten_area] = " + DbHelper.GetFilterCharForString(s_haiten_area) + ") and")
            ' Exact match on jyuryo; a request of 800 with only 500, 1000 and 2000 cached finds
            ' nothing, so rows_cut returns -1.
            MyStrBuild.Append(" ([jyuryo] = " + DbHelper.GetFilterCharForNumber(i_jyuryo.ToString) + ") and")
            MyStrBuild.Append(" ([RcdAplSttYmd] <= " + DbHelper.GetFilterCharForString(s_RcdAplSttYmd) + ") and")
            MyStrBuild.Append(" ([RcdAplTmtYmd] >= " + DbHelper.GetFilterCharForString(s_RcdAplTmtYmd) + ")")
            'make a filter expression
            s_select = MyStrBuild.ToString
            MyStrBuild.Length = 0       'MyStrBuildをクリア
            ' No sort is given, so when several date ranges match the same keys, this code does
            ' not fix which row is taken first.
            Me.rows_T999ZIPSUM = Me.dt_T999ZIPSUM.Select(s_select)

            i_ret = Me.rows_cut(1)

        Catch Exception As Exception
            MsgBox(Exception.Message, , "例外発生105")
            Return (-1)
        Finally

        End Try

        Return (i_ret)

    End Function

    ''' <summary>
    ''' Copies one row of rows_T999ZIPSUM into the public fields by column ordinal. Every caller
    ''' passes 1, so the guard below returns -1 exactly when the lookup matched no row.
    ''' </summary>
    Private Function rows_cut(ByVal i_Rows_pot As Integer) As Integer

        rows_cut = 0
        Dim i_max As Integer = 0

        Try
            i_max = rows_T999ZIPSUM.Count

            If i_max < i_Rows_pot Then
                Return (-1)
            End If
            'output
            s_com_member_id = Me.dbc.rows_Cut_String(rows_T999ZIPSUM, i_Rows_pot, 0)
            s_com_pc_id = Me.dbc.rows_Cut_String(rows_T999ZIPSUM, i_Rows_pot, 1)
            s_login_group_id = Me.dbc.rows_Cut_String(rows_T999ZIPSUM, i_Rows_pot, 2)
            s_login_user_id = Me.dbc.rows_Cut_String(rows_T999ZIPSUM, i_Rows_pot, 3)
            s_yubin_sbt = Me.dbc.rows_Cut_String(rows_T999ZIPSUM, i_Rows_pot, 4)
            s_yubin_kbn = Me.dbc.rows_Cut_String(rows_T999ZIPSUM, i_Rows_pot, 5)
            s_haiten_area = Me.dbc.rows_Cut_String(rows_T999ZIPSUM, i_Rows_pot, 6)
            ' Ordinals 7 and 10 to 16 are read as integers and the rest as strings, matching the
            ' types of the receiving fields.
            i_jyuryo = Me.dbc.rows_Cut_Integer(rows_T999ZIPSUM, i_Rows_pot, 7)
            s_RcdAplSttYmd = Me.dbc.rows_Cut_String(rows_T999ZIPSUM, i_Rows_pot, 8)
            s_RcdAplTmtYmd = Me.dbc.rows_Cut_String(rows_T999ZIPSUM, i_Rows_pot, 9)
            i_kihon_kin = Me.dbc.rows_Cut_Integer(rows_T999ZIPSUM, i_Rows_pot, 10)
            i_kihon_gaku = Me.dbc.rows_Cut_Integer(rows_T999ZIPSUM, i_Rows_pot, 11)
            i_kihon_warimasi = Me.dbc.rows_Cut_Integer(rows_T999ZIPSUM, i_Rows_pot, 12)
            i_option_gaku = dbc.rows_Cut_Integer(rows_T999ZIPSUM, i_Rows_pot, 13)
            i_option_warimasi = Me.dbc.rows_Cut_Integer(rows_T999ZIPSUM, i_Rows_pot, 14)
            i_jyogen_gaku = Me.dbc.rows_Cut_Integer(rows_T999ZIPSUM, i_Rows_pot, 15)
            i_option_waribiki = Me.dbc.rows_Cut_Integer(rows_T999ZIPSUM, i_Rows_pot, 16)
            s_Delete_kbn = Me.dbc.rows_Cut_String(rows_T999ZIPSUM, i_Rows_pot, 17)

            ' Assigning the function name sets the result to 0 on success, since no explicit
            ' Return follows.
            rows_cut = 0

        Catch Exception As Exception
            MsgBox(Exception.Message, , "例外発生106")
            Return (-1)
        Finally

        End Try

    End Function

End Class
