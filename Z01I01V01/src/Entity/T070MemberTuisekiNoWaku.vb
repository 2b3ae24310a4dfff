Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Namespace Entity

    ''' <summary>会員の追跡番号枠 T070MemberTuisekiNoWaku（ID区分・商品コードごとの追跡番号の個数）</summary>
    Public Class T070MemberTuisekiNoWaku

        ''' <summary>ログイン中の会員・PC の、ID区分 argShikibetsuCd・商品コード argShohinCd の枠（列 tsuiseki_no_kosu）</summary>
        Public Shared Function SelectRecord(ByVal argShikibetsuCd As String, ByVal argShohinCd As String) As DataTable
            Dim dt As New DataTable
            Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery( _
                "SELECT * FROM T070MemberTuisekiNoWaku WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" & _
                " AND shikibetsu_cd = :shikibetsu_cd AND shohin_cd = :shohin_cd")
                query.SetString("com_member_id", SystemContext.ComMemberID)
                query.SetString("com_pc_id", SystemContext.ComPcID)
                query.SetString("shikibetsu_cd", argShikibetsuCd)
                query.SetString("shohin_cd", argShohinCd)
                query.Fill(dt)
            End Using
            Return dt
        End Function

    End Class

End Namespace
