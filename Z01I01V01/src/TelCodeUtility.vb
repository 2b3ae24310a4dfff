Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

''' <summary>
''' 電話番号から郵便番号・名前・住所を補う（TEL番号→郵便番号等自動補てん）。外部の電話帳は無いので、会員・PC の
''' 顧客マスタ T070CliMst で電話番号（数字だけを比べる）が同じ顧客を引く。
''' </summary>
Public Class TelCodeUtility

    ''' <summary>
    ''' TELCDCALL reads only Telno from this structure.
    ''' </summary>
    Public Structure IN_REC_TYPE_AXS_STR
        Public Telno, Tel_Eda As String
    End Structure

    ''' <summary>
    ''' TELCDCALL fills these fields only when a customer is found.
    ''' </summary>
    Public Structure OUT_REC_TYPE_AXS_STR
        Public Post_No, Name_Kj, Adrs1_Kj, Adrs2_Kj As String
    End Structure

    ''' <summary>
    ''' argIn.Telno の顧客が見つかれば 0 を返し、argOut に郵便番号、顧客名1、住所1、住所2 と住所3 をつないだものを入れる。
    ''' 見つからなければ 1（argOut はそのまま）。枝番 Tel_Eda は使わない。
    ''' </summary>
    Public Shared Function TELCDCALL(ByRef argIn As IN_REC_TYPE_AXS_STR, ByRef argOut As OUT_REC_TYPE_AXS_STR) As Integer
        ' Keeps digits only: "03-1234-5678" becomes "0312345678". Char.IsDigit also accepts other
        ' Unicode digits, such as full-width ones, and keeps them unchanged.
        Dim digits As String = New String(Priralor.Connection.DBHelper.GetString(argIn.Telno).Where(AddressOf Char.IsDigit).ToArray())
        ' Input with no digits returns 1 without querying.
        If digits = String.Empty Then Return 1
        ' '-', '(' and ')' are removed from the stored number, so "(03)1234-5678" equals
        ' "0312345678"; spaces are not removed. With several matches, ORDER BY kokyaku_long_seq
        ' puts the lowest sequence first.
        Dim row As DataRow = EntityQuery.FirstRow("SELECT * FROM T070CliMst WHERE" & LoginScope.MEMBER & " AND del_kbn = '0'" &
                                                  " AND REPLACE(REPLACE(REPLACE(kokyaku_tel, '-', ''), '(', ''), ')', '') = :tel ORDER BY kokyaku_long_seq",
                                                  LoginScope.MemberValues("tel", digits))
        If row Is Nothing Then Return 1
        Dim customer As T070CliMst.ProductRow = T070CliMst.ConvertDrToStructure(row)
        argOut.Post_No = customer.kokyaku_zip
        argOut.Name_Kj = customer.kokyaku1_nm
        argOut.Adrs1_Kj = customer.kokyaku_adr1
        ' Address parts 2 and 3 are joined with no separator.
        argOut.Adrs2_Kj = customer.kokyaku_adr2 & customer.kokyaku_adr3
        Return 0
    End Function

End Class
