Imports System.Text

Namespace Utility

    ''' <summary>文字列をつなげ、指定したエンコーディングのバイト位置で切り出します。</summary>
    Public Class LpcStringBuilder

        ''' <summary>
        ''' Text accumulates here; the encoding is used only by substringB.
        ''' </summary>
        Private ReadOnly _builder As New StringBuilder()
        Private ReadOnly _encoding As Encoding

        Public Sub New(ByVal encoding As Encoding)
            _encoding = encoding
        End Sub

        Public Sub Append(ByVal value As String)
            _builder.Append(value)
        End Sub

        ''' <summary>バイト位置 startIndex から length バイト（LpcString.substringB と同じ）</summary>
        Public Function substringB(ByVal startIndex As Integer, ByVal length As Integer) As String
            ' Builds a new string and LpcString on every call, so the cost grows with the content.
            Return New LpcString(_builder.ToString(), _encoding).substringB(startIndex, length)
        End Function

        Public Overrides Function ToString() As String
            Return _builder.ToString()
        End Function

    End Class

End Namespace
