Namespace Entity

    ''' <summary>商品マスタ T070PdtMst（ログインの会員・PC の商品。setshohin_kbn "1" はセット商品）</summary>
    Public Class T070PdtMst

        ''' <summary>商品 1 件の値</summary>
        Public Structure ProductRow
            ''' <summary>
            ''' Every field is a String, so numeric values such as quantity, weight and unit price
            ''' stay as text. GetPostRow fills them from a data row through EntityRow.ToStructure.
            ''' </summary>
            Public shohin_cd, shohin_nm, shohin_suryo, shohin_jyuryo, shohin_tanka, size_kbn, kakitome_security_sbt As String
            Public tax_rate_kbn As String
        End Structure

        ''' <summary>
        ''' Base query shared by both lookups. It limits rows to the login scope in
        ''' LoginScope.MEMBER and to rows whose del_kbn is '0', and callers append further
        ''' conditions that start with " AND".
        ''' </summary>
        Private Const SELECT_PDT As String = "SELECT * FROM T070PdtMst WHERE" & LoginScope.MEMBER & " AND del_kbn = '0'"

        ''' <summary>セット商品でない商品コード argCode の行（無いときは Nothing）。argDataAccess は使わない。</summary>
        Public Shared Function FindByPrimaryKeyNotSetShohin(ByVal argCode As String, ByVal argDataAccess As Object) As DataRow
            ' The added setshohin_kbn <> '1' condition skips set products. LoginScope.MemberValues
            ' supplies the scope parameters together with shohin_cd.
            Return EntityQuery.FirstRow(SELECT_PDT & " AND shohin_cd = :shohin_cd AND setshohin_kbn <> '1'",
                                        LoginScope.MemberValues("shohin_cd", argCode))
        End Function

        ''' <summary>商品名が argName で始まる商品（商品コード順）</summary>
        Public Shared Function GetShohinDataFromName(ByVal argName As String) As DataTable
            ' Appending "%" makes this a prefix match: argName "AB" is bound as "AB%". An empty
            ' argName becomes "%" and matches every product in scope.
            Return EntityQuery.Fill(SELECT_PDT & " AND shohin_nm LIKE :shohin_nm ORDER BY shohin_cd",
                                    LoginScope.MemberValues("shohin_nm", argName & "%"))
        End Function

        ''' <summary>商品の行を ProductRow にする</summary>
        Public Shared Function GetPostRow(ByVal argRow As DataRow) As ProductRow
            Return EntityRow.ToStructure(Of ProductRow)(argRow)
        End Function

    End Class

End Namespace
