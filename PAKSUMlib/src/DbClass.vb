' Wraps a shared data-access object for running SELECT queries and for reading single cells from
' the results. The constructor initializes the system context and obtains the accessor. SqlSelect
' fills a new DataTable through a prepared query. The Cut_ and rows_Cut_ helpers then pull typed
' values from that table, or from an array of its rows. Most failures show a message box with a
' numbered title and yield a fallback value instead of propagating, and close releases the
' accessor when the work is done.
Imports System.Data.OleDb
Public Class DbClass
    '====================================================================
    'プロパティ定義
    '===================================================================

    Private accessor As Priralor.Connection.DataAccess = Nothing

    '====================================================================
    'コンストラクタ
    '===================================================================
    Sub New()

        ' Initialize runs before GetInstance, so if it throws, GetInstance is skipped and accessor
        ' stays Nothing. The exception is only shown in a message box, and construction still
        ' completes.
        Try
            'システムサービスを初期化
            jp.pelrora.LabelPrintClient.Z01I01V01.Configuration.SystemContext.Initialize()

            accessor = Priralor.Connection.DataAccess.GetInstance()

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0001")
        Finally
        End Try

    End Sub

    '=============================================================================================
    'ＤＢクローズ関数
    '=============================================================================================
    Public Function close() As Integer


        Try
            ' Close runs before Dispose on the same accessor object.
            If Not accessor Is Nothing Then
                accessor.Close()
                accessor.Dispose()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0002")
        Finally
        End Try

        ' Returns 0 even when Close or Dispose threw, so the result never reports a failure.
        Return 0

    End Function

    '====================================================================
    '機能：SELECT文を実行し、データテーブルに設定する
    '引数：s_P_SQL    : SQL文
    '      db_P_data : SQL文実行結果を格納するテーブル
    '返値：実行結果　　0:正常　-1:異常
    '====================================================================
    Public Function SqlSelect(ByVal s_P_SQL As String, ByRef db_P_data As DataTable) As Integer

        ' Starts at -1 so that the early return and the Catch path both report failure.
        Dim i_L_ret As Integer = -1
        i_L_ret = -1

        ' When construction left accessor as Nothing, the result is -1.
        If accessor Is Nothing Then
            Return i_L_ret
        End If

        ' CreatePreparedQuery sits outside the Try. Its exceptions reach the caller instead of a
        ' message box.
        Using query As Priralor.Connection.PreparedQuery = accessor.CreatePreparedQuery(s_P_SQL)
            Try
                Dim data As New DataTable

                'データテーブルをクリア
                If Not db_P_data Is Nothing Then
                   ' Clearing empties the caller's original table. Any other reference to that
                   ' table therefore also sees no rows, even though the parameter is then pointed
                   ' at a new table.
                   db_P_data.Clear()
                End If

                'SQL文実行
                i_L_ret = query.Fill(data)

                ' The ByRef parameter is replaced, so the caller ends up holding the newly filled
                ' table.
                db_P_data = data

                SqlSelect = 0
                ' Exit Function still runs the Finally block and the Using disposal, and it
                ' returns 0 however many rows were read.
                Exit Function

            Catch ex As Exception
                MsgBox(ex.Message, , "例外発生0003")
                i_L_ret = -1

            Finally
                ' The query is closed here and then disposed when the Using block ends.
                query.Close()
            End Try
        End Using

        Return i_L_ret

    End Function


    ''' <summary>
    ''' Row numbers are 1-based and column numbers are 0-based, so i_P_Rows 1 with i_P_Col 2 reads
    ''' Rows(0).Item(2). A DBNull cell gives an empty string. An out-of-range index or a null table
    ''' is caught, shown as 例外発生0004, and also gives an empty string.
    ''' </summary>
    Public Function Cut_String(ByRef db_P_data As DataTable _
                      , ByVal i_P_Rows As Integer _
                      , ByVal i_P_Col As Integer) As String


        Dim Chr_data As String = ""

        Try

            If Not IsDBNull(db_P_data.Rows(i_P_Rows - 1).Item(i_P_Col)) Then
                ' The cell is converted to String by assignment, so a numeric cell holding 5 comes
                ' back as "5".
                Chr_data = db_P_data.Rows(i_P_Rows - 1).Item(i_P_Col)
                Return Chr_data
            End If
            Return ""

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0004")
            Chr_data = ""
        Finally
        End Try

        Return Chr_data

    End Function


    ''' <summary>
    ''' Uses the same indexing as Cut_String, and a DBNull cell gives 0.
    ''' </summary>
    Public Function Cut_Integer(ByRef db_P_data As DataTable _
                      , ByVal i_P_Rows As Integer _
                      , ByVal i_P_Col As Integer) As Integer


        Dim Int_data As Integer = 0

        Try

            If Not IsDBNull(db_P_data.Rows(i_P_Rows - 1).Item(i_P_Col)) Then
                ' Assignment converts the cell to Integer, and a value that cannot convert throws
                ' into the Catch.
                Int_data = db_P_data.Rows(i_P_Rows - 1).Item(i_P_Col)
               Return Int_data
            End If
            Return 0

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0005")
            ' After a caught exception the function reaches its end with no Return, so it yields
            ' Integer's default value, 0.
            Int_data = 0
        Finally
        End Try
    End Function


    ''' <summary>
    ''' Works like Cut_String but indexes an array of DataRow instead of a table, so i_P_Rows 1
    ''' reads db_P_rows(0).
    ''' </summary>
    Public Function rows_Cut_String(ByRef db_P_rows() As DataRow _
                      , ByVal i_P_Rows As Integer _
                      , ByVal i_P_Col As Integer) As String


        Dim Chr_data As String = ""

        Try

            If Not IsDBNull(db_P_rows(i_P_Rows - 1).Item(i_P_Col)) Then
                Chr_data = db_P_rows(i_P_Rows - 1).Item(i_P_Col)
                Return Chr_data
            End If
            Return ""

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0006")
            Chr_data = ""

        Finally
        End Try

        Return Chr_data

    End Function


    ''' <summary>
    ''' Integer variant over a DataRow array. A DBNull cell and a caught exception both give 0.
    ''' </summary>
    Public Function rows_Cut_Integer(ByRef db_P_rows() As DataRow _
                      , ByVal i_P_Rows As Integer _
                      , ByVal i_P_Col As Integer) As Integer


        Dim Int_data As Integer = 0

        Try

            If Not IsDBNull(db_P_rows(i_P_Rows - 1).Item(i_P_Col)) Then
                Int_data = db_P_rows(i_P_Rows - 1).Item(i_P_Col)
               Return Int_data
            End If
            Return 0

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0007")
            Int_data = 0
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Decimal variant over a DataRow array. A DBNull cell gives 0, and after a caught exception
    ''' the function ends with no Return, which yields Decimal's default value, 0.
    ''' </summary>
    Public Function rows_Cut_Decimal(ByRef db_P_rows() As DataRow _
                      , ByVal i_P_Rows As Integer _
                      , ByVal i_P_Col As Integer) As Decimal


        Dim Dbl_data As Decimal = 0

        Try

            If Not IsDBNull(db_P_rows(i_P_Rows - 1).Item(i_P_Col)) Then
                Dbl_data = db_P_rows(i_P_Rows - 1).Item(i_P_Col)
               Return Dbl_data
            End If
            Return 0

        Catch ex As Exception
            MsgBox(ex.Message, , "例外発生0008")
            Dbl_data = 0

        Finally
        End Try
    End Function

End Class
