Imports System.Text

Namespace Utility

    ''' <summary>文字列を、指定したエンコーディングのバイト数で扱います。</summary>
    Public Class LpcString

        ''' <summary>
        ''' Stores Nothing as empty text, so every member works on a string.
        ''' </summary>
        Private ReadOnly _text As String
        Private ReadOnly _encoding As Encoding

        Public Sub New(ByVal text As String, ByVal encoding As Encoding)
            _text = If(text, String.Empty)
            _encoding = encoding
        End Sub

        Public ReadOnly Property Text As String
            Get
                Return _text
            End Get
        End Property

        ''' <summary>バイト数</summary>
        Public ReadOnly Property LpcLength As Integer
            Get
                ' Counted in the given encoding on every read.
                Return _encoding.GetByteCount(_text)
            End Get
        End Property

        ''' <summary>
        ''' バイト位置 startIndex から length バイトの部分文字列。範囲に収まらない文字は含めません。
        ''' </summary>
        Public Function substringB(ByVal startIndex As Integer, ByVal length As Integer) As String
            ' Walks the text one char at a time, or a surrogate pair at a time, tracking the byte
            ' offset; pairs are never split.
            Dim sb As New StringBuilder()
            Dim position As Integer = 0
            Dim i As Integer = 0
            While i < _text.Length
                Dim count As Integer = If(Char.IsSurrogatePair(_text, i), 2, 1)
                Dim size As Integer = _encoding.GetByteCount(_text.Substring(i, count))
                ' A char is kept only if all its bytes lie inside the range. For Shift_JIS "あいう"
                ' with substringB(1, 4): あ starts at 0 and is dropped; い fills bytes 2–3 and is
                ' kept; う ends at 6 > 5 and is dropped; the result is "い". A length of zero or
                ' less gives empty text.
                If position >= startIndex AndAlso position + size <= startIndex + length Then
                    sb.Append(_text, i, count)
                End If
                position += size
                i += count
            End While
            Return sb.ToString()
        End Function

    End Class

End Namespace
