Imports System.Text

Namespace Utility

    ''' <summary>値の変換と計算の共通処理</summary>
    Public Class Core

        ''' <summary>
        ''' データベースの値を文字列にします。Nothing、DBNull は replaceString、'\0' を含むときはその
        ''' 手前まで。
        ''' </summary>
        Public Shared Function ReplaceNullValueAsString(ByVal databaseValue As Object, ByVal replaceString As String) As String
            ' Nothing and DBNull both yield replaceString.
            If Convert.IsDBNull(databaseValue) OrElse databaseValue Is Nothing Then
                Return replaceString
            End If
            Dim retStr As String = Convert.ToString(databaseValue)
            ' The text is cut at the first NUL: "ABC" & NUL & "XY" becomes "ABC".
            If retStr.IndexOf(ControlChars.NullChar) <> -1 Then
                retStr = retStr.Substring(0, retStr.IndexOf(ControlChars.NullChar))
            End If
            Return retStr
        End Function

        ''' <summary>数値にできない値（Nothing、DBNull、空、数字以外）は replaceValue。</summary>
        Public Shared Function ReplaceNullValueAsInteger(ByVal databaseValue As Object, ByVal replaceValue As Integer) As Integer
            ' VB IsNumeric also accepts text such as " 12 " or "1,000". CInt rounds half to even
            ' ("2.5" gives 2, "3.5" gives 4) and throws OverflowException outside the Integer
            ' range, e.g. "3000000000".
            If Not IsNumber(databaseValue) Then
                Return replaceValue
            End If
            Return CInt(databaseValue)
        End Function

        ''' <summary>数値にできない値（Nothing、DBNull、空、数字以外）は replaceValue。</summary>
        Public Shared Function ReplaceNullValueAsLong(ByVal databaseValue As Object, ByVal replaceValue As Long) As Long
            ' Same checks as the Integer version; CLng rounds the same way but allows the Long
            ' range.
            If Not IsNumber(databaseValue) Then
                Return replaceValue
            End If
            Return CLng(databaseValue)
        End Function

        ''' <summary>数値にできない値（Nothing、DBNull、空、数字以外）は replaceValue。</summary>
        Public Shared Function ReplaceNullValueAsDouble(ByVal databaseValue As Object, ByVal replaceValue As Double) As Double
            ' Same check; CDbl keeps fractions, so "2.5" stays 2.5.
            If Not IsNumber(databaseValue) Then
                Return replaceValue
            End If
            Return CDbl(databaseValue)
        End Function

        ''' <summary>文字列を Decimal にします（空や数字以外は 0）。</summary>
        Public Shared Function ConvertToDecimal(ByVal value As Object) As Decimal
            ' Empty, Nothing or non-numeric input gives 0; otherwise CDec converts the value.
            If Not IsNumber(value) Then
                Return 0D
            End If
            Return CDec(value)
        End Function

        ''' <summary>Nothing、空、空白（全角空白も）だけのとき True。</summary>
        Public Shared Function IsNullOrWhiteSpace(ByVal value As String) As Boolean
            Return String.IsNullOrWhiteSpace(value)
        End Function

        ''' <summary>文字列のバイト長（LpcString と同じく UTF-16 のバイト数）。</summary>
        Public Shared Function LpcLengthB(ByVal value As String) As Integer
            ' UTF-16 counts 2 bytes per char, so "あa" is 4 bytes and a surrogate pair is 4 bytes.
            Return New LpcString(value, Encoding.Unicode).LpcLength
        End Function

        ''' <summary>
        ''' 税込金額に含まれる消費税: 金額 × 税率 ÷ (100 + 税率)。taxCalcKbn "0" は四捨五入、"2" は
        ''' 切り上げ、それ以外は切り捨て。
        ''' </summary>
        Public Shared Function In_Tax_Calc(ByVal amount As Decimal, ByVal taxRate As Decimal, ByVal taxCalcKbn As String) As Decimal
            ' A zero amount or zero rate returns 0 before any division.
            If amount = 0 OrElse taxRate = 0 Then
                Return 0D
            End If
            ' For 1100 at rate 10: 11000 / 110 = 100. For 1000 at rate 8: 8000 / 108 = 74.07…,
            ' which gives 74 with "0", 75 with "2" and 74 otherwise. Floor on a negative amount
            ' moves away from zero: -74.07 becomes -75.
            Dim tax As Decimal = amount * taxRate / (100D + taxRate)
            Select Case taxCalcKbn
                Case "0"
                    ' AwayFromZero makes 0.5 round to 1, not 0.
                    Return Math.Round(tax, MidpointRounding.AwayFromZero)
                Case "2"
                    Return Math.Ceiling(tax)
                Case Else
                    Return Math.Floor(tax)
            End Select
        End Function

        ''' <summary>
        ''' Shared gate for every numeric conversion above: the value must be non-Nothing,
        ''' non-DBNull and IsNumeric.
        ''' </summary>
        Private Shared Function IsNumber(ByVal value As Object) As Boolean
            Return value IsNot Nothing AndAlso Not Convert.IsDBNull(value) AndAlso IsNumeric(value)
        End Function

    End Class

End Namespace
