' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>ゆうパックの荷姿サイズ（T050YpkSiz）</summary>
Public Class T050YpkSiz

    ''' <summary>サイズ区分 argSizeKbn で選べるサイズ（列 VALUE, TEXT）</summary>
    Public Shared Function FindByPrimaryKey(ByVal argSizeKbn As String) As DataTable
        Dim dt As New DataTable()
        dt.Columns.Add("VALUE", GetType(String))
        dt.Columns.Add("TEXT", GetType(String))
        Return dt
    End Function

End Class
