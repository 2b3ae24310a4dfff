Imports Priralor.Connection

Namespace Entity
    ''' <summary>事業所マスタ: the post offices and branches (company OCopCd, office OBsCd) with their name OBsNme.</summary>
    Public Class T021Office

        ''' <summary>The row of one office.</summary>
        Public Function GetT021OfficeData(ByVal argCopCd As String, ByVal argBsCd As String) As DataTable
            Dim dt As New DataTable
            Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                "SELECT * FROM T021Office WHERE OCopCd = :OCopCd AND OBsCd = :OBsCd")
                query.SetString("OCopCd", argCopCd)
                query.SetString("OBsCd", argBsCd)
                query.Fill(dt)
            End Using
            Return dt
        End Function
    End Class
End Namespace
