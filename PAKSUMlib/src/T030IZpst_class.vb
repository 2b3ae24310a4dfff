' Wraps three master-table lookups that share one cursor style. A caller sets the public condition
' fields and calls SqlSelect, which loads matching rows from the database into a private DataTable
' through the shared DbClass. The caller then calls SqlSelect_read, which filters that table in
' memory and copies one matched row into the public fields. SqlSelect_read relies on SqlSelect
' having filled the table, and after close it returns -1. Reading overwrites the condition fields
' with the matched row's values, so they must be set again before the next query. Failures are
' returned as negative codes, and caught exceptions are shown in a message box instead of being
' thrown.
Option Explicit On

Imports System
Imports Microsoft.VisualBasic
Imports System.Text
Imports Priralor
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' Cursor over T030CmnSpayCstmerMst. The database query limits rows only by the validity dates and
''' SysDelFlg, and the entity and business-site codes are matched later in memory.
''' </summary>
Public Class T030CmnSpayCstmerMst_Class

    Private dbc As DbClass                  'DbClassクラスインスタンス
    ''' <summary>
    ''' Holds every row loaded by SqlSelect. The constructor creates it and close sets it to
    ''' Nothing.
    ''' </summary>
    Private dt_T030CmnSpayCstmerMst As DataTable       'データテーブル
    ''' <summary>
    ''' Rows matched by the last SqlSelect_read filter; rows_cut reads from this array.
    ''' </summary>
    Private rows_T030CmnSpayCstmerMst As DataRow()     'データロウ

    Public i_Select_sw As Integer = -1 '0:データテーブル 1:ロウ


#Region "カーソル検索条件"
    ''' <summary>
    ''' Set these before SqlSelect and SqlSelect_read. rows_cut overwrites all four with the matched
    ''' row's values.
    ''' </summary>
    Public s_EntCod As String
    Public s_BEsCod As String
    Public s_RcdAplSttYmd As String
    Public s_RcdAplTmtYmd As String
#End Region
#Region "レイアウト構成"
    ''' <summary>
    ''' Output fields, filled only by rows_cut from columns 4 to 7 of the select list.
    ''' </summary>
    Public s_PodCrcUtlFlg As String           '郵便按分利用フラグ
    Public s_PodCrcCndDiv As String           '郵便按分条件区分
    Public s_PodCrcCotDiv As String           '郵便按分係数区分
    Public s_PodMnyTrfMtdDiv As String        '郵便金額振替方法区分
#End Region
    ''' <summary>
    ''' Keeps the caller's DbClass for queries and column reads, and creates the empty table that
    ''' SqlSelect fills.
    ''' </summary>
    Public Sub New(ByRef cl_P_dbc As DbClass)

        Try
            dbc = cl_P_dbc
            dt_T030CmnSpayCstmerMst = New DataTable

            i_Select_sw = -1

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1100")
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Clears and disposes the loaded table. The null check lets close run a second time without
    ''' error. Returns 0 in every case, even after showing an exception.
    ''' </summary>
    Public Function close() As Integer

        Try
            '必ず存在するとの前提はだめ
            If dt_T030CmnSpayCstmerMst IsNot Nothing Then
                dt_T030CmnSpayCstmerMst.Clear()
                dt_T030CmnSpayCstmerMst.Dispose()
                dt_T030CmnSpayCstmerMst = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1101")
        Finally
        End Try

        Return (0)
    End Function

    ''' <summary>
    ''' Builds the select text and loads the matching rows into the table through dbc.SqlSelect.
    ''' Returns the dbc result unchanged when it is not negative, the negative code on query
    ''' failure, or -1 on an exception.
    ''' </summary>
    Public Function SqlSelect() As Integer
        Dim i_RetCod As Integer = 0
        Dim s_SQL As New StringBuilder

        Try
            s_SQL.Length = 0
            s_SQL.Append("select")
            s_SQL.Append(" EntCod ,")
            s_SQL.Append(" BEsCod ,")
            s_SQL.Append(" RcdAplSttYmd ,")
            s_SQL.Append(" RcdAplTmtYmd ,")
            s_SQL.Append(" PodCrcUtlFlg ,")         '郵便按分利用フラグ
            s_SQL.Append(" PodCrcCndDiv ,")           '郵便按分条件区分
            s_SQL.Append(" PodCrcCotDiv ,")           '郵便按分係数区分
            s_SQL.Append(" PodMnyTrfMtdDiv ")           '郵便金額振替方法区分
            s_SQL.Append(" from ")
            s_SQL.Append(" T030CmnSpayCstmerMst ")
            s_SQL.Append(" where ")

            ' A row is loaded when it starts on or before s_RcdAplSttYmd and ends on or after
            ' s_RcdAplTmtYmd. With both fields set to the same date D, this keeps the rows whose
            ' range contains D. Values pass through SqlHelper.GetSqlCharForString before they are
            ' joined into the text.
            s_SQL.Append(" RcdAplSttYmd <= " & SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) & " AND")           '検索条件
            s_SQL.Append(" RcdAplTmtYmd >= " & SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) & " AND")           '検索条件

            ' Rows whose SysDelFlg is '1' are left out. This clause has no trailing AND, so it
            ' must stay last.
            s_SQL.Append(" SysDelFlg <> '1'")   '検索条件

            ' The text is taken out and the builder is emptied before the query runs.
            Dim sSelect As String = s_SQL.ToString
            s_SQL.Length = 0

            'クエリーの実行
            i_RetCod = dbc.SqlSelect(sSelect, dt_T030CmnSpayCstmerMst)

            ' A negative code returns before the sort is set.
            If i_RetCod < 0 Then             'クエリーエラーならば.
                Return (i_RetCod)
            End If

            ' Sorts only the DefaultView. The table's rows, and the DataTable.Select call in
            ' SqlSelect_read, are not ordered by this.
            dt_T030CmnSpayCstmerMst.DefaultView.Sort = "EntCod,BEsCod,RcdAplSttYmd"

            Return (i_RetCod)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1102")
            Return (-1)
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Filters the loaded table in memory by all four condition fields and copies a match into the
    ''' public fields through rows_cut. Returns -1 when the table was closed, is empty or has no
    ''' match, or when an exception occurs, and 0 on success.
    ''' </summary>
    Public Function SqlSelect_read() As Integer
        Dim i_RetCod As Integer = 0             'メソッドの戻り値
        Dim s_SQl As New StringBuilder

        Try
            'クエリーされた行がない場合
            If dt_T030CmnSpayCstmerMst Is Nothing Then
                ' Reached after close, which sets the table to Nothing.
                Return (-1)
            End If
            '読み込むものがない場合
            If dt_T030CmnSpayCstmerMst.Rows.Count = 0 Then
                ' Also taken when SqlSelect found nothing.
                Return (-1)
            End If

            'データテーブルを参照してデータロウをカーソルに
            s_SQl.Length = 0

            ' This is a DataTable.Select filter expression, not SQL, so values pass through
            ' DbHelper.GetFilterCharForString instead of the SQL helper. The last clause ends
            ' without AND.
            s_SQl.Append(" EntCod = " & DbHelper.GetFilterCharForString(s_EntCod) & " AND ")
            s_SQl.Append(" BEsCod = " & DbHelper.GetFilterCharForString(s_BEsCod) & " AND ")

            ' Applies the same date range as SqlSelect to the loaded rows, together with the two
            ' code equalities above.
            s_SQl.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")       'フィルタ条件
            s_SQl.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))       'フィルタ条件

            Dim sfilter As String = s_SQl.ToString
            s_SQl.Length = 0

            ' Stores every matching row. An empty array is possible and is handled in rows_cut.
            rows_T030CmnSpayCstmerMst = dt_T030CmnSpayCstmerMst.Select(sfilter)

            'データロウからカーソルへ転送
            i_RetCod = rows_cut(1)

            ' Passes on the 0 or -1 from rows_cut, which was given position 1 and needs at least
            ' one matched row.
            Return (i_RetCod)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1103")
            Return (-1)
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Copies one row of the matched array into the public fields. Column indexes follow the order
    ''' of the SqlSelect column list, and i_Rows_pot is the position handed to dbc's column readers.
    ''' </summary>
    Private Function rows_cut(ByVal i_Rows_pot As Integer) As Integer
        Dim i_RowCnt As Integer = 0
        Dim i_RetCod As Integer = 0

        Try
            'データロウからカーソルへ転送
            i_RowCnt = rows_T030CmnSpayCstmerMst.Count()
            ' Example: with 0 matched rows and i_Rows_pot 1, 0 < 1 returns -1, and every public
            ' field keeps its previous value.
            If i_RowCnt < i_Rows_pot Then
                Return (-1)
            End If

            ' The search fields are overwritten from here as well. A later SqlSelect with
            ' unchanged fields therefore searches by this row's own dates, not the caller's.
            s_EntCod = dbc.rows_Cut_String(rows_T030CmnSpayCstmerMst, i_Rows_pot, 0)
            s_BEsCod = dbc.rows_Cut_String(rows_T030CmnSpayCstmerMst, i_Rows_pot, 1)
            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T030CmnSpayCstmerMst, i_Rows_pot, 2)
            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T030CmnSpayCstmerMst, i_Rows_pot, 3)
            s_PodCrcUtlFlg = dbc.rows_Cut_String(rows_T030CmnSpayCstmerMst, i_Rows_pot, 4)
            s_PodCrcCndDiv = dbc.rows_Cut_String(rows_T030CmnSpayCstmerMst, i_Rows_pot, 5)
            s_PodCrcCotDiv = dbc.rows_Cut_String(rows_T030CmnSpayCstmerMst, i_Rows_pot, 6)
            s_PodMnyTrfMtdDiv = dbc.rows_Cut_String(rows_T030CmnSpayCstmerMst, i_Rows_pot, 7)

            Return (0)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1104")
            Return (-1)
        Finally
        End Try

    End Function

End Class


''' <summary>
''' Cursor over T030CmnYpkFareCalcMst, keyed by entity, business site and two department codes. As
''' in the first class, the query restricts rows only by dates and SysDelFlg, and SqlSelect_read
''' applies the code keys.
''' </summary>
Public Class T030CmnYpkFareCalcMst_Class

    Private dbc As DbClass                  'DbClassクラスインスタンス
    ''' <summary>
    ''' Holds the rows loaded for every code within the date range; close sets it to Nothing.
    ''' </summary>
    Private dt_T030CmnYpkFareCalcMst As DataTable       'データテーブル
    Private rows_T030CmnYpkFareCalcMst As DataRow()     'データロウ

    Public i_Select_sw As Integer = -1 '0:データテーブル 1:ロウ

#Region "カーソル検索条件"
    Public s_EntCod As String                           'データ項目
    Public s_BEsCod As String                           'データ項目
    ''' <summary>
    ''' The department codes take part only in the in-memory filter here, not in the database query.
    ''' </summary>
    Public s_Dep001Cod As String                        'データ項目
    Public s_Dep002Cod As String                        'データ項目
    Public s_RcdAplSttYmd As String                     'データ項目
    Public s_RcdAplTmtYmd As String                     'データ項目
#End Region
#Region "レイアウト構成"
    Public s_FarPtnNum As String                        'データ項目   add
    Public s_SpcialHdlCmsPtnNum As String               'データ項目   add
    Public s_YpkTaxDiv As String                        'データ項目
    Public s_TaxMnyTaxIncTaxExlPrsDiv As String         'データ項目
    ''' <summary>
    ''' The only Integer output. rows_cut fills it with rows_Cut_Integer from column 10.
    ''' </summary>
    Public i_TaxMnyBknNumPrsDiv As Integer              'データ項目
#End Region

    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try
            dbc = cl_P_dbc
            dt_T030CmnYpkFareCalcMst = New DataTable            'データテーブル名設定
            i_Select_sw = -1
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1200")
        Finally
        End Try
    End Sub

    Public Function close() As Integer

        Try
            '必ず存在するとの前提はダメ
            If dt_T030CmnYpkFareCalcMst IsNot Nothing Then
                dt_T030CmnYpkFareCalcMst.Clear()
                dt_T030CmnYpkFareCalcMst.Dispose()
                dt_T030CmnYpkFareCalcMst = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1201")
        Finally
        End Try

        Return (0)
    End Function

    ''' <summary>
    ''' Same flow as the first class's SqlSelect, with eleven columns. The positions in this list
    ''' are the indexes that rows_cut reads.
    ''' </summary>
    Public Function SqlSelect() As Integer
        Dim i_RetCod As Integer = 0
        Dim s_SQL As New StringBuilder

        Try
            s_SQL.Length = 0
            s_SQL.Append("select")
            s_SQL.Append(" EntCod ,")             '企業コード
            s_SQL.Append(" BEsCod ,")             '事業所コード
            s_SQL.Append(" Dep001Cod ,")          '部門1コード
            s_SQL.Append(" Dep002Cod ,")          '部門2コード
            s_SQL.Append(" RcdAplSttYmd ,")       'レコード適用開始年月日
            s_SQL.Append(" RcdAplTmtYmd ,")       'レコード適用終了年月日
            s_SQL.Append(" FarPtnNum ,")          '運賃パターン番号       add
            s_SQL.Append(" SpcialHdlCmsPtnNum ,") '割増手数料パターン番号 add
            s_SQL.Append(" YpkTaxDiv ,")          '郵便税区分
            s_SQL.Append(" TaxMnyTaxIncTaxExlPrsDiv ,") '税額算出時税込外別明示区分
            s_SQL.Append(" TaxMnyBknNumPrsDiv ")
            s_SQL.Append(" from ")
            s_SQL.Append(" T030CmnYpkFareCalcMst ")
            s_SQL.Append(" where ")

            ' Date range only, so rows for every entity, site and department within the range are
            ' loaded.
            s_SQL.Append(" RcdAplSttYmd <= " & SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) & " AND")         '検索条件
            s_SQL.Append(" RcdAplTmtYmd >= " & SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) & " AND")         '検索条件

            s_SQL.Append(" SysDelFlg <> '1'")   '検索条件

            Dim sSelect As String = s_SQL.ToString
            s_SQL.Length = 0

            'クエリーの実行
            i_RetCod = dbc.SqlSelect(sSelect, dt_T030CmnYpkFareCalcMst)

            If i_RetCod < 0 Then             'クエリーエラーならば.
                Return (i_RetCod)
            End If

            ' The sort keys are the four code columns and the start date, but they affect only the
            ' DefaultView.
            dt_T030CmnYpkFareCalcMst.DefaultView.Sort = "EntCod,BEsCod,Dep001Cod,Dep002Cod,RcdAplSttYmd"

            Return (i_RetCod)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1202")
            Return (-1)
        Finally
        End Try

    End Function
    ''' <summary>
    ''' Filters the loaded rows by six conditions: four code equalities and the date range. Return
    ''' codes are the same as in the first class.
    ''' </summary>
    Public Function SqlSelect_read() As Integer
        Dim i_RetCod As Integer = 0             'メソッドの戻り値
        Dim s_SQL As New StringBuilder

        Try
            'クエリーされた行がない場合
            If dt_T030CmnYpkFareCalcMst Is Nothing Then
                Return (-1)
            End If
            '読み込むものがない場合
            If dt_T030CmnYpkFareCalcMst.Rows.Count = 0 Then
                Return (-1)
            End If

            'データテーブルを参照してデータロウをカーソルに
            s_SQL.Length = 0

            s_SQL.Append(" EntCod = " & DbHelper.GetFilterCharForString(s_EntCod) & " AND ")
            s_SQL.Append(" BEsCod = " & DbHelper.GetFilterCharForString(s_BEsCod) & " AND ")
            s_SQL.Append(" Dep001Cod = " & DbHelper.GetFilterCharForString(s_Dep001Cod) & " AND ")
            s_SQL.Append(" Dep002Cod = " & DbHelper.GetFilterCharForString(s_Dep002Cod) & " AND ")

            s_SQL.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")       'フィルタ条件
            s_SQL.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))       'フィルタ条件

            Dim sfilter As String = s_SQL.ToString
            s_SQL.Length = 0

            ' An empty result makes rows_cut return -1.
            rows_T030CmnYpkFareCalcMst = dt_T030CmnYpkFareCalcMst.Select(sfilter)

            'データロウからカーソルへ転送
            i_RetCod = rows_cut(1)

            Return (i_RetCod)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1203")
            Return (-1)
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Reads columns 0 to 10. Adding a column to the SqlSelect list means shifting these indexes to
    ''' match.
    ''' </summary>
    Private Function rows_cut(ByVal i_Rows_pot As Integer) As Integer
        Dim i_RowCnt As Integer = 0
        Dim i_RetCod As Integer = 0

        Try
            'データロウからカーソルへ転送
            i_RowCnt = rows_T030CmnYpkFareCalcMst.Count()
            If i_RowCnt < i_Rows_pot Then
                Return (-1)
            End If

            s_EntCod = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst, i_Rows_pot, 0)
            s_BEsCod = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst, i_Rows_pot, 1)
            s_Dep001Cod = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst, i_Rows_pot, 2)
            s_Dep002Cod = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst, i_Rows_pot, 3)
            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst, i_Rows_pot, 4)
            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst, i_Rows_pot, 5)
            s_FarPtnNum = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst, i_Rows_pot, 6)
            s_SpcialHdlCmsPtnNum = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst, i_Rows_pot, 7)
            s_YpkTaxDiv = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst, i_Rows_pot, 8)
            s_TaxMnyTaxIncTaxExlPrsDiv = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst, i_Rows_pot, 9)
            ' Column 10 is read as Integer; all the others are read as String.
            i_TaxMnyBknNumPrsDiv = dbc.rows_Cut_Integer(rows_T030CmnYpkFareCalcMst, i_Rows_pot, 10)
            Return (0)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1204")
            Return (-1)
        Finally
        End Try

    End Function

End Class

''' <summary>
''' Same fields and source table as T030CmnYpkFareCalcMst_Class, but the database query itself
''' filters by the four codes. Only rows for one entity, site and department pair are loaded.
''' </summary>
Public Class T030CmnYpkFareCalcMst9_Class

    Private dbc As DbClass                  'DbClassクラスインスタンス
    ''' <summary>
    ''' Loaded from table T030CmnYpkFareCalcMst; the 9 appears only in the class and field names.
    ''' </summary>
    Private dt_T030CmnYpkFareCalcMst9 As DataTable       'データテーブル
    Private rows_T030CmnYpkFareCalcMst9 As DataRow()     'データロウ

    Public i_Select_sw As Integer = -1 '0:データテーブル 1:ロウ

#Region "カーソル検索条件"
    Public s_EntCod As String                           'データ項目
    Public s_BEsCod As String                           'データ項目
    Public s_Dep001Cod As String                        'データ項目
    Public s_Dep002Cod As String                        'データ項目
    Public s_RcdAplSttYmd As String                     'データ項目
    Public s_RcdAplTmtYmd As String                     'データ項目
#End Region
#Region "レイアウト構成"
    Public s_FarPtnNum As String                        'データ項目   add
    Public s_SpcialHdlCmsPtnNum As String               'データ項目   add
    Public s_YpkTaxDiv As String                        'データ項目
    Public s_TaxMnyTaxIncTaxExlPrsDiv As String         'データ項目
    Public i_TaxMnyBknNumPrsDiv As Integer              'データ項目
#End Region

    Public Sub New(ByRef cl_P_dbc As DbClass)
        Try
            dbc = cl_P_dbc
            dt_T030CmnYpkFareCalcMst9 = New DataTable            'データテーブル名設定
            i_Select_sw = -1
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1300")
        Finally
        End Try
    End Sub

    Public Function close() As Integer

        Try
            '必ず存在するとの前提はダメ
            If dt_T030CmnYpkFareCalcMst9 IsNot Nothing Then
                dt_T030CmnYpkFareCalcMst9.Clear()
                dt_T030CmnYpkFareCalcMst9.Dispose()
                dt_T030CmnYpkFareCalcMst9 = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1301")
        Finally
        End Try

        Return (0)
    End Function

    ''' <summary>
    ''' All six condition fields appear in the where clause, so each should hold the wanted value
    ''' before this call.
    ''' </summary>
    Public Function SqlSelect() As Integer
        Dim i_RetCod As Integer = 0
        Dim s_SQL As New StringBuilder

        Try
            s_SQL.Length = 0
            s_SQL.Append("select")
            s_SQL.Append(" EntCod ,")             '企業コード
            s_SQL.Append(" BEsCod ,")             '事業所コード
            s_SQL.Append(" Dep001Cod ,")          '部門1コード
            s_SQL.Append(" Dep002Cod ,")          '部門2コード
            s_SQL.Append(" RcdAplSttYmd ,")       'レコード適用開始年月日
            s_SQL.Append(" RcdAplTmtYmd ,")       'レコード適用終了年月日
            s_SQL.Append(" FarPtnNum ,")          '運賃パターン番号       add
            s_SQL.Append(" SpcialHdlCmsPtnNum ,") '割増手数料パターン番号 add
            s_SQL.Append(" YpkTaxDiv ,")          '郵便税区分
            s_SQL.Append(" TaxMnyTaxIncTaxExlPrsDiv ,") '税額算出時税込外別明示区分
            s_SQL.Append(" TaxMnyBknNumPrsDiv ")
            s_SQL.Append(" from ")
            s_SQL.Append(" T030CmnYpkFareCalcMst ")
            s_SQL.Append(" where ")

            ' Each code value passes through SqlHelper.GetSqlCharForString. Each clause ends with
            ' AND so that the date and SysDelFlg conditions can follow.
            s_SQL.Append(" EntCod = " & SqlHelper.GetSqlCharForString(s_EntCod) & " AND ")
            s_SQL.Append(" BEsCod = " & SqlHelper.GetSqlCharForString(s_BEsCod) & " AND ")
            s_SQL.Append(" Dep001Cod = " & SqlHelper.GetSqlCharForString(s_Dep001Cod) & " AND ")
            s_SQL.Append(" Dep002Cod = " & SqlHelper.GetSqlCharForString(s_Dep002Cod) & " AND ")

            s_SQL.Append(" RcdAplSttYmd <= " & SqlHelper.GetSqlCharForString(s_RcdAplSttYmd) & " AND")         '検索条件
            s_SQL.Append(" RcdAplTmtYmd >= " & SqlHelper.GetSqlCharForString(s_RcdAplTmtYmd) & " AND")         '検索条件

            s_SQL.Append(" SysDelFlg <> '1'")   '検索条件

            Dim sSelect As String = s_SQL.ToString
            s_SQL.Length = 0

            'クエリーの実行
            i_RetCod = dbc.SqlSelect(sSelect, dt_T030CmnYpkFareCalcMst9)

            If i_RetCod < 0 Then             'クエリーエラーならば.
                Return (i_RetCod)
            End If

            ' Sorts the view only, as in the other classes.
            dt_T030CmnYpkFareCalcMst9.DefaultView.Sort = "EntCod,BEsCod,Dep001Cod,Dep002Cod,RcdAplSttYmd"

            Return (i_RetCod)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1302")
            Return (-1)
        Finally
        End Try

    End Function
    ''' <summary>
    ''' Reapplies the same six conditions to the already narrowed table. Because rows_cut overwrites
    ''' the fields, a second call without resetting them matches against the previous row's own
    ''' dates.
    ''' </summary>
    Public Function SqlSelect_read() As Integer
        Dim i_RetCod As Integer = 0             'メソッドの戻り値
        Dim s_SQL As New StringBuilder

        Try
            'クエリーされた行がない場合
            If dt_T030CmnYpkFareCalcMst9 Is Nothing Then
                Return (-1)
            End If
            '読み込むものがない場合
            If dt_T030CmnYpkFareCalcMst9.Rows.Count = 0 Then
                Return (-1)
            End If

            'データテーブルを参照してデータロウをカーソルに
            s_SQL.Length = 0

            s_SQL.Append(" EntCod = " & DbHelper.GetFilterCharForString(s_EntCod) & " AND ")
            s_SQL.Append(" BEsCod = " & DbHelper.GetFilterCharForString(s_BEsCod) & " AND ")
            s_SQL.Append(" Dep001Cod = " & DbHelper.GetFilterCharForString(s_Dep001Cod) & " AND ")
            s_SQL.Append(" Dep002Cod = " & DbHelper.GetFilterCharForString(s_Dep002Cod) & " AND ")

            s_SQL.Append(" RcdAplSttYmd <= " & DbHelper.GetFilterCharForString(s_RcdAplSttYmd) & " AND")       'フィルタ条件
            s_SQL.Append(" RcdAplTmtYmd >= " & DbHelper.GetFilterCharForString(s_RcdAplTmtYmd))       'フィルタ条件

            Dim sfilter As String = s_SQL.ToString
            s_SQL.Length = 0

            ' With the query already narrowed by code, this mainly rechecks the date range against
            ' the current fields.
            rows_T030CmnYpkFareCalcMst9 = dt_T030CmnYpkFareCalcMst9.Select(sfilter)

            'データロウからカーソルへ転送
            i_RetCod = rows_cut(1)

            Return (i_RetCod)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1303")
            Return (-1)
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Same column mapping as T030CmnYpkFareCalcMst_Class.rows_cut, because both select the same
    ''' eleven columns in the same order.
    ''' </summary>
    Private Function rows_cut(ByVal i_Rows_pot As Integer) As Integer
        Dim i_RowCnt As Integer = 0
        Dim i_RetCod As Integer = 0

        Try
            'データロウからカーソルへ転送
            i_RowCnt = rows_T030CmnYpkFareCalcMst9.Count()
            If i_RowCnt < i_Rows_pot Then
                Return (-1)
            End If

            s_EntCod = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst9, i_Rows_pot, 0)
            s_BEsCod = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst9, i_Rows_pot, 1)
            s_Dep001Cod = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst9, i_Rows_pot, 2)
            s_Dep002Cod = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst9, i_Rows_pot, 3)
            s_RcdAplSttYmd = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst9, i_Rows_pot, 4)
            s_RcdAplTmtYmd = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst9, i_Rows_pot, 5)
            s_FarPtnNum = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst9, i_Rows_pot, 6)
            s_SpcialHdlCmsPtnNum = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst9, i_Rows_pot, 7)
            s_YpkTaxDiv = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst9, i_Rows_pot, 8)
            s_TaxMnyTaxIncTaxExlPrsDiv = dbc.rows_Cut_String(rows_T030CmnYpkFareCalcMst9, i_Rows_pot, 9)
            ' Column 10 is again the only Integer read.
            i_TaxMnyBknNumPrsDiv = dbc.rows_Cut_Integer(rows_T030CmnYpkFareCalcMst9, i_Rows_pot, 10)

            Return (0)

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生1304")
            Return (-1)
        Finally
        End Try

    End Function
End Class
