Namespace Entity
    ''' <summary>
    ''' 配達区分情報: how an import filter turns a delivery kind (haiso_sbt) into the mail type,
    ''' refrigeration, payment, cash-on-delivery, security and waybill type of a shipment
    ''' (exchange_sbt "1"), or a count/weight limit into them ("2").
    ''' </summary>
    Public NotInheritable Class T070MstConvrnDlvCla
        Inherits FilterDetail(Of T070MstConvrnDlvCla)

        ''' <summary>The rows of a filter; of one exchange_sbt unless <paramref name="exchangeSbt"/> is empty.</summary>
        Public Shared Function GetMstConvrnDlvClaData(ByVal filterNm As String, ByVal exchangeSbt As String) As DataTable
            Return FilterTable.SelectFilter(TABLE, filterNm, "", "exchange_sbt", exchangeSbt)
        End Function
    End Class
End Namespace
