Namespace Entity

    ''' <summary>発送予定の商品明細 1 行（T070DpcPlnTrxBDw）</summary>
    Public Class T070DpcPlnTrxBDw

        ''' <summary>明細の値（項目名は列名。値の無い項目は Nothing）</summary>
        Public Structure DetailRow
            ''' <summary>
            ''' Every field is a String, even quantity, weight, unit price and amount, so any
            ''' arithmetic on them needs a conversion first.
            ''' </summary>
            Public syuyaku_kanri_no, shohin_cd, shohin_nm, shohin_suryo, shohin_jyuryo As String
            Public shohin_tanka, tax_rate_kbn, shohin_kingaku, torikomi_syori_kbn As String
            Public shohin_biko01, shohin_biko02, shohin_biko03, shohin_biko04, shohin_biko05 As String
            Public shohin_biko06, shohin_biko07, shohin_biko08, shohin_biko09, shohin_biko10 As String
        End Structure

        ''' <summary>
        ''' The one row this instance carries; a structure is held by value, so a copy taken from
        ''' m_Detail and changed leaves m_Detail as it was.
        ''' </summary>
        Public m_Detail As DetailRow

    End Class

End Namespace
