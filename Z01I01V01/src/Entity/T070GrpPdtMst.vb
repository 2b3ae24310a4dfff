Imports Priralor.Connection

Namespace Entity

    ''' <summary>セット商品マスタ T070GrpPdtMst（ログインの会員・PC のセット商品。1 行が明細 1 件）</summary>
    Public Class T070GrpPdtMst

        ''' <summary>
        ''' Both queries append this tail, so they see the same rows. Deleted rows are skipped, and
        ''' :setshohin_cd is bound through LoginScope.MemberValues beside the member scope.
        ''' </summary>
        Private Const WHERE_SET As String = " FROM T070GrpPdtMst WHERE" & LoginScope.MEMBER &
                                            " AND del_kbn = '0' AND setshohin_cd = :setshohin_cd"

        ''' <summary>セット商品コード argCode の名称（見つからないときは空）</summary>
        Public Shared Function GetSetShohinNm(ByVal argCode As String) As String
            ' The name is read from whichever detail row of the set FirstRow returns first.
            Dim row As DataRow = EntityQuery.FirstRow("SELECT setshohin_nm" & WHERE_SET,
                                                      LoginScope.MemberValues("setshohin_cd", argCode))
            If row Is Nothing Then Return String.Empty
            Return DBHelper.GetString(row("setshohin_nm"))
        End Function

        ''' <summary>
        ''' セット商品コード argCode の商品明細（明細番号順）。明細グリッドの列: Sel（0）, shohin_cd, shohin_nm,
        ''' shohin_suryo, shohin_jyuryo, shohin_tanka, tax_rate_kbn, shohin_kingaku（数量 × 単価）。
        ''' </summary>
        Public Shared Function GetSetShohinData(ByVal argCode As String) As DataTable
            ' The database computes shohin_kingaku; for example, quantity 3 and price 120 give
            ' 360, and a NULL quantity or price gives a NULL amount. Sel starts at 0 for the
            ' grid's check column.
            Return EntityQuery.Fill("SELECT 0 AS Sel, shohin_cd, shohin_nm, shohin_suryo, shohin_jyuryo, shohin_tanka, tax_rate_kbn," &
                                    " shohin_suryo * shohin_tanka AS shohin_kingaku" & WHERE_SET & " ORDER BY meisai_no",
                                    LoginScope.MemberValues("setshohin_cd", argCode))
        End Function

    End Class

End Namespace
