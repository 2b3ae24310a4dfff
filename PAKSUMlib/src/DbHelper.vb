' Turns values into SQL literal text for building statements. Strings become quoted, with embedded
' single quotes doubled. Numbers become unquoted invariant-culture text, and dates become a
' conversion call that suits the configured database type. Each public method first passes the
' value through IsValue, which decides whether the value is missing and should become NULL, or an
' empty quoted string for text. For dates and numbers, a value that is present but of the wrong
' kind makes IsValue throw instead of returning False, so those errors reach the caller.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports System.Globalization
''' <summary>
''' レコード挿入用のデータベースヘルパークラス
''' </summary>
''' <remarks></remarks>
Public Class DbHelper

    ''' <summary>
    ''' データベースに対して挿入する値の状態
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum VALUE_STATE
        ''' <summary>オブジェクト</summary>
        STS_OBJECT
        ''' <summary>文字列型</summary>
        STS_STRING
        ''' <summary>日付型</summary>
        STS_DATE
        ''' <summary>数値</summary>
        STS_NUMBER
    End Enum

    ''' <summary>
    ''' 文字列型の値をフィルタリングする
    ''' </summary>
    ''' <param name="objData">設定する値</param>
    ''' <returns>フィルタリングした値</returns>
    ''' <remarks></remarks>
    Private Shared Function GetFilterCharForString(ByVal objData As Object, ByVal withoutQuot As Boolean, ByVal isNullSet As Boolean) As String
        Dim strResult As String = String.Empty

        Try
            '文字列か確認する
            If (IsValue(objData, VALUE_STATE.STS_STRING) = False) Then
                ' Reached for Nothing, DBNull, an empty string, or a string of only trailing
                ' whitespace. isNullSet takes precedence over withoutQuot. When neither is set the
                ' value is quoted as it is, so "  " becomes "'  '", and DBNull, whose text is
                ' empty, becomes "''".
                If (isNullSet) Then
                    strResult = "NULL"
                Else
                    If (withoutQuot) Then
                        strResult = ""
                    Else
                        If (objData Is Nothing) Then
                            strResult = "''"
                        Else
                            strResult = "'" & objData.ToString & "'"
                        End If
                    End If
                End If
                Return strResult
            End If

            ' A valid string has each single quote doubled by ConvertSingleQuot, so it's becomes
            ' 'it''s' when quoted.
            If (withoutQuot) Then
                strResult = ConvertSingleQuot(Core.ReplaceNullValueAsString(objData, String.Empty))
            Else
                strResult = "'" & ConvertSingleQuot(Core.ReplaceNullValueAsString(objData, String.Empty)) & "'"
            End If

        Catch autoex As Exception
            Throw autoex

        End Try

        Return strResult

    End Function

    ''' <summary>
    ''' 'をフィルタリングする
    ''' </summary>
    ''' <param name="objData">フィルタリングする値</param>
    ''' <returns>フィルタリング後の値</returns>
    ''' <remarks></remarks>
    Public Shared Function GetFilterCharForString(ByVal objData As Object) As String
        ' This public form always quotes and never yields NULL, so Nothing or an empty string
        ' gives ''.
        Return GetFilterCharForString(objData, False, False)
    End Function

    ''' <summary>
    ''' Missing values (Nothing, DBNull or empty text) give NULL. A non-empty value that IsNumeric
    ''' rejects, such as "abc", makes IsValue throw.
    ''' </summary>
    Public Shared Function GetFilterCharForNumber(ByVal objData As Object) As String
        Dim strResult As String = String.Empty

        Try
            '数値か確認する
            If (IsValue(objData, VALUE_STATE.STS_NUMBER) = False) Then
                strResult = "NULL"
                Return strResult
            End If

            ' The value is written unquoted, in invariant-culture number form.
            If (TypeOf objData Is String) Then
                ' A numeric string is parsed by CDec with the current culture and then rewritten
                ' in invariant form, so a decimal comma becomes a point. Other numeric types are
                ' written directly, so a Double of 1.5 gives 1.5.
                strResult = CDec(objData).ToString(CultureInfo.InvariantCulture)
            Else
                strResult = Convert.ToString(objData, CultureInfo.InvariantCulture)
            End If

        Catch autoex As Exception
            Throw autoex

        End Try

        Return strResult

    End Function

    ''' <summary>
    ''' 日付をフィルタリングする
    ''' </summary>
    ''' <param name="objData">フィルタリングする値</param>
    ''' <returns>フィルタリング後の文字列</returns>
    ''' <remarks></remarks>
    Public Shared Function GetFilterCharForDate(ByVal objData As Object) As String
        ' Defaults to the date only, without the time part.
        Return GetFilterCharForDate(objData, False)
    End Function

    ''' <summary>
    ''' 日付をフィルタリングする
    ''' </summary>
    ''' <param name="objData">フィルタリングする値</param>
    ''' <returns>フィルタリング後の文字列</returns>
    ''' <remarks></remarks>
    Public Shared Function GetFilterCharForDate(ByVal objData As Object, ByVal withTime As Boolean) As String
        Dim strResult As String = String.Empty

        Try
            '日付か確認する
            If (IsValue(objData, VALUE_STATE.STS_DATE) = False) Then
                ' Gives NULL only for missing values. A value that IsDate rejects, or the minimum
                ' date with zero ticks, makes IsValue throw before this point.
                strResult = "NULL"
                Return strResult
            End If

            Dim strDate As String = String.Empty
            If (withTime) Then
                ' The invariant culture keeps "/" and ":" as the separators on every machine.
                strDate = CDate(objData).ToString("yyyy/MM/dd HH:mm:ss", CultureInfo.InvariantCulture)
            Else
                strDate = CDate(objData).ToString("yyyy/MM/dd", CultureInfo.InvariantCulture)
            End If

            ' The quoted text is wrapped in cdate(...) for Access or in convert(datetime2, ...,
            ' 120) for SQL Server. Any other SQLType matches no case, and the result stays an
            ' empty string.
            Select Case (SystemContext.SysInfo.SQLType)

                Case Common.CONNECTION_TYPE.ACCESSDB
                    strResult = String.Format("cdate({0})", GetFilterCharForString(strDate))

                Case Common.CONNECTION_TYPE.SQLSERVER
                    strResult = String.Format("convert(datetime2, {0}, 120)", GetFilterCharForString(strDate))

            End Select

        Catch autoex As Exception
            Throw autoex

        End Try

        Return strResult
    End Function

    ''' <summary>
    ''' 値の状態を確認する
    ''' </summary>
    ''' <param name="objData">確認する値</param>
    ''' <returns>判定結果</returns>
    ''' <remarks></remarks>
    Private Shared Function IsValue(ByVal objData As Object) As Boolean
        ' Performs only the common presence check: Nothing, DBNull and empty text give False, and
        ' anything else gives True.
        Return IsValue(objData, VALUE_STATE.STS_OBJECT)
    End Function

    ''' <summary>
    ''' 値の状態を確認する
    ''' </summary>
    ''' <param name="objData">確認する値</param>
    ''' <param name="enmState">確認の種類</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function IsValue(ByVal objData As Object, ByVal enmState As VALUE_STATE) As Boolean
        ' Stays False for Nothing, DBNull and values whose text is empty, and those cases fall
        ' through to the final return.
        Dim bolResult As Boolean = False

        Try
            '値が有効か確認する
            If Not IsNothing(objData) Then
                If Not DBNull.Value.Equals(objData) Then
                    If Not (objData.ToString().Equals(String.Empty)) Then
                        Select Case (enmState)

                            '文字列かを確認
                            Case VALUE_STATE.STS_STRING
                                ' CStr converts non-string values first. Only trailing whitespace
                                ' is trimmed, so "  " counts as missing while "  a" does not.
                                If Not (CStr(objData).TrimEnd.Equals(String.Empty)) Then
                                    bolResult = True
                                Else
                                    bolResult = False
                                End If

                                Return bolResult

                                'datetime型で未設定かを確認
                            Case VALUE_STATE.STS_DATE
                                If (IsDate(objData)) Then
                                    ' Zero ticks is the minimum DateTime. It is thrown on like an
                                    ' invalid date instead of being reported as missing.
                                    If (CDate(objData).Ticks > 0) Then
                                        bolResult = True
                                        Return bolResult
                                    End If
                                End If
                                ' Present values that are not valid dates end here and raise an
                                ' exception, so callers write NULL only for values that are
                                ' missing.
                                Throw New Exception("値が日付型ではありません。")

                            Case VALUE_STATE.STS_NUMBER
                                If (IsNumeric(objData)) Then
                                    bolResult = True
                                    Return bolResult
                                End If
                                ' Present values that are not numeric raise an exception here
                                ' instead of returning False.
                                Throw New Exception("値が数値型ではありません。")

                            Case Else
                                'ここに到達したときは、無条件にOK。
                                bolResult = True
                                Return bolResult

                        End Select
                    End If
                End If
            End If

        Catch autoex As Exception
            Throw autoex

        End Try

        Return bolResult
    End Function

    ''' <summary>
    ''' 単一引き用をフィルタリングした文字列に変換する
    ''' </summary>
    ''' <param name="value">変換する文字列</param>
    ''' <returns>変換後の文字列</returns>
    ''' <remarks></remarks>
    Private Shared Function ConvertSingleQuot(ByVal value As String) As String
        Dim result As String = ""

        ' Doubling each quote keeps it inside the SQL literal, so a'b becomes a''b.
        result = value.Replace("'", "''")

        Return result
    End Function

End Class
