Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Utility

    ''' <summary>
    ''' Builds the SQL literals of the screens' statements for the database in use
    ''' (SystemContext.SysInfo.SQLType: 0 Access, otherwise SQL Server).
    ''' </summary>
    Public Class SqlHelper

        Private Enum VALUE_STATE
            STS_OBJECT
            STS_STRING
            STS_DATE
            STS_NUMBER
        End Enum

        ''' <summary>Accessのとき True</summary>
        Private Shared ReadOnly Property IsAccess As Boolean
            Get
                Return SystemContext.SysInfo.SQLType = 0
            End Get
        End Property

        ''' <summary>
        ''' 文字列の値を SQL の文字列リテラルにします。SQL Server は N'..'、Access は '..'、'
        ''' は二重にします。値が無い（Nothing、DBNull、空白だけ）ときは isNullSet で NULL、
        ''' withoutQuot で空文字、どちらでもなければ '' または空白をそのまま囲んだもの。
        ''' withoutQuot のときは引用符で囲みません。
        ''' </summary>
        Public Shared Function GetSqlCharForString(ByVal objData As Object, _
                                                   Optional ByVal withoutQuot As Boolean = False, _
                                                   Optional ByVal isNullSet As Boolean = False) As String
            If Not IsValue(objData, VALUE_STATE.STS_STRING) Then
                If isNullSet Then
                    Return "NULL"
                ElseIf withoutQuot Then
                    Return String.Empty
                ElseIf objData Is Nothing Then
                    Return "''"
                Else
                    Return "'" & objData.ToString() & "'"
                End If
            End If

            Dim value As String = ConvertSingleQuot(Core.ReplaceNullValueAsString(objData, String.Empty))
            If withoutQuot Then
                Return value
            ElseIf IsAccess Then
                Return "'" & value & "'"
            Else
                Return "N'" & value & "'"
            End If
        End Function

        ''' <summary>数値の値をそのまま（値が無いときは NULL）。数値でないときは例外。</summary>
        Public Shared Function GetSqlCharForNumber(ByVal objData As Object) As String
            If Not IsValue(objData, VALUE_STATE.STS_NUMBER) Then
                Return "NULL"
            End If
            Return Core.ReplaceNullValueAsString(objData, String.Empty)
        End Function

        ''' <summary>
        ''' 日付の値を SQL の日付にします（値が無いときは NULL）。SQL Server は
        ''' convert(datetime2, 'yyyy/MM/dd[ HH:mm:ss]', 120)、Access は cdate('..')。
        ''' </summary>
        Public Shared Function GetSqlCharForDate(ByVal objData As Object, Optional ByVal withTime As Boolean = False) As String
            If Not IsValue(objData, VALUE_STATE.STS_DATE) Then
                Return "NULL"
            End If
            Dim strDate As String = CDate(objData).ToString(If(withTime, "yyyy/MM/dd HH:mm:ss", "yyyy/MM/dd"))
            If IsAccess Then
                Return String.Format("cdate('{0}')", strDate)
            End If
            Return String.Format("convert(datetime2, '{0}', 120)", strDate)
        End Function

        ''' <summary>現在日時を表す SQL（SQL Server は GETDATE()、Access は Now()）</summary>
        Public Shared Function ConvertSqlDate() As String
            If IsAccess Then
                Return "Now()"
            End If
            Return "GETDATE()"
        End Function

        ''' <summary>データベースの現在日時</summary>
        Public Shared Function GetNowDate() As DateTime
            Dim query As PreparedQuery = Nothing
            Try
                query = DataAccess.GetInstance().CreatePreparedQuery("SELECT " & ConvertSqlDate() & " AS now_date")
                Return DBHelper.GetDateTime(query.GetFirstRow()("now_date"))
            Finally
                If query IsNot Nothing Then
                    query.Dispose()
                End If
            End Try
        End Function

        ''' <summary>' を二重にします。</summary>
        Public Shared Function ConvertSingleQuot(ByVal value As String) As String
            Return value.Replace("'", "''")
        End Function

        ''' <summary>テーブル一覧の後ろに置く排他ロックの指定（SQL Server のみ）</summary>
        Public Shared Function LockTable() As String
            If IsAccess Then
                Return String.Empty
            End If
            Return " WITH (TABLOCKX) "
        End Function

        ''' <summary>
        ''' 値を持つとき True。STS_STRING は空白だけも値なし。STS_DATE、STS_NUMBER は値が日付、数値で
        ''' ないとき例外。
        ''' </summary>
        Private Shared Function IsValue(ByVal objData As Object, ByVal enmState As VALUE_STATE) As Boolean
            If objData Is Nothing OrElse DBNull.Value.Equals(objData) OrElse objData.ToString().Equals(String.Empty) Then
                Return False
            End If
            Select Case enmState
                Case VALUE_STATE.STS_STRING
                    Return Not objData.ToString().TrimEnd().Equals(String.Empty)
                Case VALUE_STATE.STS_DATE
                    If Not IsDate(objData) OrElse CDate(objData).Ticks <= 0 Then
                        Throw New Exception("値が日付型ではありません。")
                    End If
                    Return True
                Case VALUE_STATE.STS_NUMBER
                    If Not IsNumeric(objData) Then
                        Throw New Exception("値が数値型ではありません。")
                    End If
                    Return True
                Case Else
                    Return True
            End Select
        End Function

    End Class

End Namespace
