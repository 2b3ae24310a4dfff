Namespace Entity

    ''' <summary>入力テンプレートの商品明細 1 行（T070TplDpcPlnTrxBDw）</summary>
    Public Class T070TplDpcPlnTrxBDw

        ''' <summary>明細の値</summary>
        Public Structure DetailRow
            ''' <summary>
            ''' All fields are Strings, including numeric-looking ones such as shohin_suryo,
            ''' shohin_tanka and shohin_kingaku, so any conversion is left to the code that uses the
            ''' structure.
            ''' </summary>
            Public com_member_id, com_pc_id, entry_type, koshin_login_group_id, koshin_login_user_id As String
            Public koshin_ymd, meisai_no, shohin_biko01, shohin_biko02, shohin_biko03 As String
            Public shohin_biko04, shohin_biko05, shohin_biko06, shohin_biko07, shohin_biko08 As String
            Public shohin_biko09, shohin_biko10, shohin_cd, shohin_jyuryo, shohin_kingaku As String
            Public shohin_nm, shohin_suryo, shohin_tanka, tax_rate_kbn, torikomi_syori_kbn As String
            Public toroku_ymd, tpl_id, tpl_nm As String
        End Structure

        ''' <summary>
        ''' DetailRow is a Structure, so assigning m_Detail to another variable copies it, and
        ''' changes made to that copy do not reach this instance.
        ''' </summary>
        Public m_Detail As DetailRow

    End Class

End Namespace
