''' <summary>ゆうパックの荷姿サイズ（T050YpkSiz）</summary>
Public Class T050YpkSiz

    ''' <summary>サイズ区分 argSizeKbn で今日選べるサイズ（サイズ順）。列 VALUE（サイズ）, TEXT（名称）</summary>
    Public Shared Function FindByPrimaryKey(ByVal argSizeKbn As String) As DataTable
        ' The dates are compared as yyyyMMdd strings, so string order equals date order. A NULL
        ' start becomes '', which is always earlier than today. A NULL end becomes '99999999',
        ' which is never passed.
        Return Entity.EntityQuery.Fill("SELECT YpkSizDiv AS VALUE, YpkSizNme AS TEXT FROM T050YpkSiz WHERE SizKbn = :SizKbn AND SysDelFlg = '0'" &
                                       " AND ISNULL(RcdAplSttYmd, '') <= :today AND ISNULL(RcdAplTmtYmd, '99999999') >= :today ORDER BY YpkSizDiv",
                                       "SizKbn", argSizeKbn, "today", Date.Today.ToString("yyyyMMdd"))
    End Function

End Class
