''' <summary>郵便番号ごとの区分番号・配達局（T021SortNo）</summary>
Public Class T021SortNo

    ''' <summary>郵便番号 argZip の行（列 OfficeName, SrtNumTmnNum, SrtNumDlvStoNum, SrtNumDlvStoSrt, DlvOBsCod, JISCD）</summary>
    Public Shared Function FindByPrimaryKey(ByVal argZip As String) As DataTable
        Return Entity.EntityQuery.Fill("SELECT * FROM T021SortNo WHERE PslNum = :PslNum AND SysDelFlg = '0'", "PslNum", argZip)
    End Function

End Class
