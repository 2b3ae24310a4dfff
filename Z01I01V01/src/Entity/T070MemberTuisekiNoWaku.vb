Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>会員の追跡番号枠 T070MemberTuisekiNoWaku（ID区分・商品コードごとの追跡番号の個数）</summary>
    Public Class T070MemberTuisekiNoWaku

        ''' <summary>ログイン中の会員・PC の、ID区分 argShikibetsuCd・商品コード argShohinCd の枠（列 tsuiseki_no_kosu）</summary>
        Public Shared Function SelectRecord(ByVal argShikibetsuCd As String, ByVal argShohinCd As String) As DataTable
            ' The result is a table rather than a row, so callers test Rows.Count; it has zero
            ' rows when the logged-in member and PC have no entry for that ID type and product.
            Return EntityQuery.Fill( _
                "SELECT * FROM T070MemberTuisekiNoWaku WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" & _
                " AND tsuisekinoshikibetsucd = :shikibetsu_cd AND kamotsushohincd = :shohin_cd", _
                "com_member_id", SystemContext.ComMemberID, "com_pc_id", SystemContext.ComPcID, _
                "shikibetsu_cd", argShikibetsuCd, "shohin_cd", argShohinCd)
        End Function

    End Class

End Namespace
