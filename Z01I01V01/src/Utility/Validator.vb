Namespace Utility

    ''' <summary>入力値の文字種チェック</summary>
    Public Class Validator

        ''' <summary>半角の数字、英字、記号、空白だけのとき True（空文字も True）。</summary>
        Public Shared Function IsDigitOrLetterOrSymbolOrHalfSpace(ByVal value As String) As Boolean
            ' Allows only ' ' (0x20) through '~' (0x7E). "A-1 b" passes; "Ａ" and a tab fail;
            ' Nothing counts as empty.
            For Each c As Char In If(value, String.Empty)
                If c < " "c OrElse c > "~"c Then
                    Return False
                End If
            Next
            Return True
        End Function

    End Class

End Namespace
