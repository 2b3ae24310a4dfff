Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>
''' 住所・郵便番号を探すダイアログ（郵便番号簿 T021PostalCodeList）。渡された住所 1-3 をつないだ文字で、それを含む住所か、
''' それが町域までの住所で始まるものを並べる。電話番号から探す種類（PHONE_ADDR）で住所が空なら、電話番号の顧客の住所
''' （TelCodeUtility）で探す。OK なら JISData が選んだ住所。
''' </summary>
Public Class SubJyusyoForm
    Inherits SubSelectForm

    ''' <summary>
    ''' In this class only PHONE_ADDR changes anything. Every other type searches by the joined
    ''' address.
    ''' </summary>
    Public Enum SEARCH_TYPE
        JIS
        ADR_SEARCH
        PHONE_ADDR
        SEARCH_TYPE_SEIKYUSAKI
        TYPE_GOIRAISAKI
    End Enum

    Public Sub New(ByVal argType As SEARCH_TYPE, ByVal argTel As String, ByVal argAdr1 As String, ByVal argAdr2 As String, ByVal argAdr3 As String)
        MyBase.New("住所検索", "住所", "PslNum|郵便番号|70" & vbLf & "AllPfcNme|都道府県|70" & vbLf & "D20CtyDivWadTwnVlgNme|市区町村|120" & vbLf &
                   "LclAdrNme|町域|150" & vbLf & "D62AzaChoumeNme|字丁目|80" & vbLf & "LrgLotCliNme|大口事業所|100")
        ' The parts are joined without a separator and trimmed only at the ends, so spaces inside
        ' stay. The list filled on load searches for this text.
        txtSearch.Text = (argAdr1 & argAdr2 & argAdr3).Trim()
        ' The phone lookup runs only for PHONE_ADDR with an empty joined address. A TELCDCALL
        ' result of 0 puts the two kanji address parts into the box, and any other result leaves
        ' it empty.
        If argType = SEARCH_TYPE.PHONE_ADDR AndAlso txtSearch.Text = String.Empty Then
            Dim telIn As New TelCodeUtility.IN_REC_TYPE_AXS_STR With {.Telno = argTel}
            Dim telOut As New TelCodeUtility.OUT_REC_TYPE_AXS_STR
            If TelCodeUtility.TELCDCALL(telIn, telOut) = 0 Then txtSearch.Text = telOut.Adrs1_Kj & telOut.Adrs2_Kj
        End If
    End Sub

    Protected Overrides Function Search(ByVal argText As String) As DataTable
        ' A row matches in two ways. Its town-level address plus its trimmed 字丁目 (null read as
        ' empty) can contain the text. Or the text can start with its town-level address, so an
        ' input going past the town still finds the town's entry. Rows with SysDelFlg not '0' are
        ' dropped.
        Return EntityQuery.Fill("SELECT * FROM T021PostalCodeList WHERE SysDelFlg = '0' AND (" & T021PostalCodeList.TOWN_SQL &
                                " + RTRIM(ISNULL(D62AzaChoumeNme, '')) LIKE :contains OR :address LIKE " & T021PostalCodeList.TOWN_SQL & " + '%')" &
                                " ORDER BY PslNum", "contains", "%" & argText & "%", "address", argText)
    End Function

    ''' <summary>選んだ住所</summary>
    Public ReadOnly Property JISData As T021PostalCodeList.PostalRow
        Get
            ' Nothing here checks how the dialog closed, so this reads whatever row the list has
            ' current.
            Return EntityRow.ToStructure(Of T021PostalCodeList.PostalRow)(SelectedRow)
        End Get
    End Property

End Class
