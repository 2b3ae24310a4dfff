Namespace Entity

    ''' <summary>空港・カウンター T021Airport</summary>
    Public Class T021Airport

        ''' <summary>空港の一覧（表示順）。列 VALUE_MEMBER（空港コード）, DISPLAY_MEMBER（空港名）, AirPrtPslNum（郵便番号）, AirPrtLggAcePleNme（受取場所）</summary>
        Public Shared Function GetT021AirportData() As DataTable
            ' Only rows whose SysDelFlg is '0' are listed. sort_no sets the order and AirPrtCod
            ' breaks ties, so airports with the same sort_no still come back in a fixed order.
            Return EntityQuery.Fill("SELECT AirPrtCod AS VALUE_MEMBER, AirPrtNme AS DISPLAY_MEMBER, AirPrtPslNum, AirPrtLggAcePleNme" &
                                    " FROM T021Airport WHERE SysDelFlg = '0' ORDER BY sort_no, AirPrtCod")
        End Function

    End Class

End Namespace
