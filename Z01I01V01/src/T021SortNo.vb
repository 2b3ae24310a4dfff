' 002 の入力テンプレートの項目の検索が使う。ここはその画面がコンパイルでき開けるだけの宣言で、中身は issue 15 で書く。

''' <summary>郵便番号ごとの区分番号・配達局（T021SortNo）</summary>
Public Class T021SortNo

    ''' <summary>郵便番号 argZip の行（列 OfficeName, SrtNumTmnNum, SrtNumDlvStoNum, SrtNumDlvStoSrt, DlvOBsCod, JISCD）</summary>
    Public Shared Function FindByPrimaryKey(ByVal argZip As String) As DataTable
        Return New DataTable()
    End Function

End Class
