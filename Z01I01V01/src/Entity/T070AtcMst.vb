Namespace Entity

    ''' <summary>記事マスタ T070AtcMst</summary>
    Public Class T070AtcMst

        ''' <summary>記事 1 件の値</summary>
        Public Structure ProductRow
            ''' <summary>
            ''' Holds only the article name; no query on this table is made in this class.
            ''' </summary>
            Public kiji_nm As String
        End Structure

    End Class

End Namespace
