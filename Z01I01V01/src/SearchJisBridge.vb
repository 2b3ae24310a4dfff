''' <summary>
''' 住所検索エンジン（郵便番号・JIS）の呼び出し口。エンジンは郵便番号簿 T021PostalCodeList を引く: ShrJIS_InitZip と
''' ShrJIS_InitJis はそれを読めるか確かめ、読めなければ -1（呼び出し側の「住所検索エンジン起動エラー」）。
''' 呼び出しの間に開いておくものは無いので、Fin と End は何もしない。
''' </summary>
Public Class SearchJisBridge

    Public Shared Function ShrJIS_InitZip() As Integer
        Return OpenPostalList()
    End Function

    Public Shared Function ShrJIS_InitJis() As Integer
        Return OpenPostalList()
    End Function

    Public Shared Sub ShrJIS_FinZip()
    End Sub

    Public Shared Sub ShrJIS_FinJis()
    End Sub

    Public Shared Sub ShrJIS_EndZip()
    End Sub

    ''' <summary>住所 argAdr1 + argAdr2 + argAdr3 の郵便番号を argZip に入れる（見つからなければそのまま）。argTel は使わない。</summary>
    Public Shared Sub ShrJIS_GetZip(ByVal argTel As String, ByVal argAdr1 As String, ByVal argAdr2 As String, ByVal argAdr3 As String, ByRef argZip As String)
        ' The three parts are joined with no separator, so "A", "B" and "C" are looked up as
        ' "ABC". Whether that finds a row is up to FindByAddress.
        Dim row As DataRow = Entity.T021PostalCodeList.FindByAddress(argAdr1 & argAdr2 & argAdr3)
        If row IsNot Nothing Then argZip = Priralor.Connection.DBHelper.GetString(row("PslNum"))
    End Sub

    ''' <summary>
    ''' Runs a row count over the postal list only to learn whether the query can run at all. The
    ''' count is thrown away: success gives 0, and any exception gives -1.
    ''' </summary>
    Private Shared Function OpenPostalList() As Integer
        Try
            Entity.EntityQuery.Fill("SELECT COUNT(*) FROM T021PostalCodeList")
            Return 0
        Catch ex As Exception
            Return -1
        End Try
    End Function

End Class
