Imports PAKSUMlib.PAKSUM
Imports ZIPSUMlib.ZIPSUM

''' <summary>
''' The fee libraries PAKSUMlib (cPAKSUM, parcel charges) and ZIPSUMlib (cZIPSUM, mail postage) on master rows
''' put in by each test: a parcel from Tokyo (13/101) to Osaka (27100000), cargo C01, size 60,
''' shipped 2024-04-01, and a mail item of the standard (all-'Z') rate keys.
''' </summary>
Public Class FeeTests
    Implements IDisposable

    ' The libraries show every error they catch in a message box: answer it, and fail the test.
    Private ReadOnly boxes As New DialogAnswerer()

    Private Const FareCalc As String = "T030CmnYpkFareCalcMst(EntCod,BEsCod,Dep001Cod,Dep002Cod,FarPtnNum,SpcialHdlCmsPtnNum,YpkTaxDiv,TaxMnyTaxIncTaxExlPrsDiv,TaxMnyBknNumPrsDiv)"
    Private Const Fare As String = "T030CliYpkFareMst(FarPtnNum,PdtCod,YpkSizDiv,DptRgnCod,ArvRgnCod,AvlJisCod,YpkFar)"
    Private Const CreditFee As String = "T030HistYpkCreditFeeMst(SpcialHdlCmsPtnNum,SpcialHdlCmsDiv,CmsCndDiv,SpcialHdlCms)"
    Private Const Area As String = "T021Area(AllPfcCod,CtyDivWadTwnVlgCod,ZneAllPfcCod,ZneZn2Cod)"
    Private Const Postage As String = "T999ZIPSUM(com_member_id,com_pc_id,login_group_id,login_user_id,yubin_sbt,yubin_kbn,haiten_area,jyuryo,kihon_kin,kihon_warimasi,option_warimasi,kihon_gaku,option_gaku,jyogen_gaku)"

    Public Sub New()
        TestDb.Reset()
        Ins("T021ExciseRate(CspTaxRat)", 0.1)
        Ins(Area, "13", "101", "13", "K1")
        Ins(Area, "27", "000", "27", "K2")
        ' The standard settings (tax division 32 = 8%) and customer E1 on the standard fare pattern
        ' (division 99 = the master rate), tax added on top, truncated.
        Ins(FareCalc, "0000000000", "000000", "0000000000", "000000", "STD", "S01", "32", "1", 1)
        Ins(FareCalc, "E1", "B1", "D1", "D2", "STD", "S01", "99", "1", 1)
        Ins("T030CmnDefpayCstmerMst(EntCod,BEsCod,UnclltBEsTrdHltFlg,CdtExsBEsTrdHltFlg,DPyDisAgrFlg,PodCrcCndDiv)", "E1", "B1", "0", "0", "0", "0")
        Ins("T050YpkCgoPdt(YpkCgoPdtCod,RtpDiv,RlvFeePdtCod1,RlvFeePdtCod2,RlvFeePdtCod3,RlvFeePdtCod4,RlvFeePdtCod5,StdFeePdtCod,MltLotDscPdtCod)", "C01", "0", "P10", "", "", "", "", "P00", "000")
        Ins(Fare, "STD", "P00", "60", "13", "27", "00000000", 1000)
        Ins("T050YpkXraFee(YpkSpcialHdlCod,YpkSizDiv,YpkXraFee)", "30", "60", 220)
        Ins(CreditFee, "S01", "31", "0000060", 100)
        Ins(CreditFee, "S01", "11", "0010000", 260)
        Ins(CreditFee, "S01", "11", "0030000", 330)
        Ins(CreditFee, "S01", "11", "0100000", 440)
        Ins("T050YpkDscFee(YpkDscPtnCod,YpkDscFee,YpkDscRat)", "1000000", 120, 0)

        Dim z As String() = {"ZZZZZZZZ", "ZZZZ", New String("Z"c, 30), New String("Z"c, 30)}
        For Each bracket In {({150, 140}), ({250, 160}), ({500, 230}), ({1000, 360})}
            Ins(Postage, z(0), z(1), z(2), z(3), "1", "10000000", "1", bracket(0), bracket(1), 0, 0, 0, 0, 0)
        Next
        Ins(Postage, z(0), z(1), z(2), z(3), "1", "12000000", "0", 9999, 0, 100, 50, 0, 0, 0)
        Ins(Postage, z(0), z(1), z(2), z(3), "1", "10200000", "0", 9999, 0, 435, 21, 10000, 50000, 5000000)
        Ins(Postage, z(0), z(1), z(2), z(3), "9", "10000000", "1", 0, 84, 0, 0, 0, 0, 0)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        boxes.Dispose()
        Assert.Empty(boxes.Seen)
    End Sub

    ''' <summary>A master row in force from 2000 on: the columns named, then the two dates.</summary>
    Private Shared Sub Ins(tableAndColumns As String, ParamArray values As Object())
        Dim marks As String = String.Join(",", Enumerable.Range(0, values.Length + 2).Select(Function(i) ":p" & i))
        TestDb.Execute("INSERT INTO " & tableAndColumns.TrimEnd(")"c) & ",RcdAplSttYmd,RcdAplTmtYmd) VALUES (" & marks & ")",
                       values.Concat({"20000101", "99991231"}).ToArray())
    End Sub

    ''' <summary>
    ''' Calls a fee method with its inputs given as "parameter=value" (the rest "" or 0) and returns
    ''' the return code ("return") and every ByRef output by its parameter name.
    ''' </summary>
    Private Shared Function Calc(target As Object, method As String, inputs As IEnumerable(Of String)) As Dictionary(Of String, Object)
        Dim given = inputs.ToDictionary(Function(s) s.Split("="c)(0), Function(s) s.Substring(s.IndexOf("="c) + 1))
        Dim ps = target.GetType().GetMethod(method).GetParameters()
        Dim args(ps.Length - 1) As Object
        For i As Integer = 0 To ps.Length - 1
            Dim text As String = If(given.ContainsKey(ps(i).Name), given(ps(i).Name), "")
            Dim type As Type = If(ps(i).ParameterType.IsByRef, ps(i).ParameterType.GetElementType(), ps(i).ParameterType)
            args(i) = If(type Is GetType(Integer), CObj(CInt(Val(text))), CObj(text))
        Next
        Dim result As New Dictionary(Of String, Object) From {{"return", target.GetType().GetMethod(method).Invoke(target, args)}}
        For i As Integer = 0 To ps.Length - 1
            If ps(i).ParameterType.IsByRef Then result(ps(i).Name) = args(i)
        Next
        Return result
    End Function

    Private Shared Function Parcel(pak As cPAKSUM, ParamArray changes As String()) As Dictionary(Of String, Object)
        ' The ship date is given as typed; Sum_All makes it 20240401.
        Return Calc(pak, "Sum_All", {"s_hassou_ymd=2024/4/1", "s_EntCod=E1", "s_BEsCod=B1", "s_Dep001Cod=D1", "s_Dep002Cod=D2",
                                     "s_sashidashi_ken_jis=13", "s_sashidashi_shiku_jis=101", "s_todoke_jis_cd=27100000",
                                     "s_kamotsushohin_cd=C01", "s_size_kbn=60"}.Where(Function(s) Not changes.Any(Function(c) c.Split("="c)(0) = s.Split("="c)(0))).Concat(changes))
    End Function

    Private Shared Function Mail(ParamArray inputs As String()) As Dictionary(Of String, Object)
        Dim zip As New cZIPSUM()
        zip.INIT()
        Try
            Return Calc(zip, "Sum", {"hassou_ymd=20240401", "yumail_spsiyo_kbn=1", "haiten_area=1"}.Concat(inputs))
        Finally
            zip.close()
        End Try
    End Function

    <Fact>
    Public Sub ParcelChargeAddsSurchargesTakesDiscountAndCodFeeAndTax()
        Dim pak As New cPAKSUM()
        ' Frozen (30: 220, tax inside), security registered (31: 100 on the fare), carry-in
        ' discount code 1000000 (120, tax inside), COD of 12000 in cash: the bracket at or above it.
        Dim r = Parcel(pak, "s_horei_sbt=1", "s_kakitome_security_sbt=2", "s_sashidashi_kbn=1", "s_daibiki_sbt=1", "i_daibiki_shinadai_kingaku=12000")
        pak.close()

        Assert.Equal(0, r("return"))
        Assert.Equal(0, r("i_Dsp_kok_kbn"))
        Assert.Equal("STD/P00/60/13/27/00000000", String.Join("/", r("s_Dsp_farPtnNum"), r("s_Dsp_PdtCod"), r("s_Dsp_ypkSizDiv"), r("s_Dsp_H_ZneZn2Cod"), r("s_Dsp_C_ZneZn2Cod"), r("s_Dsp_avlJisCod")))
        Assert.Equal(10000, r("i_Dsp_sTax_ritu"))
        Assert.Equal(1100, r("i_Unchin_amn"))          ' 1000 + 100
        Assert.Equal(200, r("i_Warimashi_amn"))        ' 220 less its tax 20
        Assert.Equal(200, r("i_horei_amn"))
        Assert.Equal(110, r("i_Waribiki_amn"))         ' 120 less its tax 10
        Assert.Equal(330, r("i_Daibiki_hikikae_amn"))
        Assert.Equal(1, r("i_chosei_amn"))             ' 119 tax in the gross 1310 against 110 + 20 - 10
        Assert.Equal(149, r("i_unchinshohizei_amn"))   ' 119 + the COD fee's 30
        Assert.Equal(1640, r("i_Ryosyu_amn"))          ' 1100 + 110 + 220 - 120 + 330
        Assert.Equal(1190, r("i_Yuubinsyokei_amn"))
        Assert.Equal(331, r("i_Sonota_amn"))
        Assert.Equal(1310, r("i_Dsp_Ryosyu_amn"))
    End Sub

    <Fact>
    Public Sub ContractFareComesBeforeTheStandardOneUnlessCollect()
        Ins(FareCalc, "E2", "B1", "D1", "D2", "K01", "S01", "99", "1", 1)
        Ins(Fare, "K01", "P10", "60", "13", "00", "27100000", 800)
        Ins(Fare, "K01", "P10", "60", "13", "27", "00000000", 900)
        Dim pak As New cPAKSUM()

        Dim r = Parcel(pak, "s_EntCod=E2")
        Assert.Equal(0, r("return"))
        Assert.Equal(1, r("i_Dsp_kok_kbn"))
        Assert.Equal(800, r("i_Unchin_amn"))
        Assert.Equal("K01/P10/27100000", String.Join("/", r("s_Dsp_farPtnNum"), r("s_Dsp_PdtCod"), r("s_Dsp_avlJisCod")))

        ' Freight collect (motochaku) takes the standard fare, with the standard tax division (32 = 8%).
        r = Parcel(pak, "s_EntCod=E2", "s_motochaku_sbt=1")
        pak.close()
        Assert.Equal(0, r("i_Dsp_kok_kbn"))
        Assert.Equal(1000, r("i_Unchin_amn"))
        Assert.Equal(8000, r("i_Dsp_sTax_ritu"))
    End Sub

    <Fact>
    Public Sub ParcelReturnCodesForMissingInputAndMissingMasterRows()
        Dim pak As New cPAKSUM()
        Assert.Equal(-1, Parcel(pak, "s_size_kbn=")("return"))
        Assert.Equal(-1, Parcel(pak, "s_Dep002Cod=")("return"))
        Dim r = Parcel(pak, "s_todoke_jis_cd=47100000")
        Assert.Equal(-120, r("return"))
        Assert.Equal(0, r("i_Ryosyu_amn"))
        pak.close()

        TestDb.Execute("DELETE FROM T030CmnYpkFareCalcMst WHERE EntCod = '0000000000'")
        pak = New cPAKSUM()
        Assert.Equal(-112, Parcel(pak)("return"))
        pak.close()
    End Sub

    <Fact>
    Public Sub MailPostageByWeightBracketWithRegisteredAndDeliveryOptionFees()
        ' 180 g takes the 250 g bracket; security registered for 120000 adds 3 units of 50000 over
        ' the 10000 covered; delivery option 2 on reservation day 1 adds the option surcharge.
        Dim r = Mail("yubin_sbt=1", "shohin_jyuryo_amn=180", "kakitome_security_sbt=2", "songaiyosyo_amn=120000",
                     "haitatsushitei_sbt=2", "haitatsushitei_yobi_sbt=1")
        Assert.Equal(0, r("return"))
        Assert.Equal(250, r("sikiichi_jyuryo_amn"))
        Assert.Equal(160, r("unchin_amn"))
        Assert.Equal(150, r("warimashi_amn"))
        Assert.Equal(150, r("sokutatsushitei_amn"))
        Assert.Equal(310, r("yuubinsyokei_amn"))
        Assert.Equal(498, r("kakitome_amn"))          ' 435 + 3 x 21
        Assert.Equal(498, r("sonota_amn"))
        Assert.Equal(808, r("ryosyu_amn"))

        r = Mail("yubin_sbt=1", "shohin_jyuryo_amn=250")
        Assert.Equal(160, r("unchin_amn"))
        ' Above the heaviest bracket the heaviest one is taken.
        r = Mail("yubin_sbt=1", "shohin_jyuryo_amn=1200")
        Assert.Equal(1000, r("sikiichi_jyuryo_amn"))
        Assert.Equal(360, r("ryosyu_amn"))
    End Sub

    <Fact>
    Public Sub MailOfWeightZeroCostsNothingUnlessItsKindIsPricedWithoutWeight()
        Dim r = Mail("yubin_sbt=1", "shohin_jyuryo_amn=0", "kakitome_security_sbt=1")
        Assert.Equal(0, r("return"))
        Assert.True(r.Where(Function(p) p.Key <> "return").All(Function(p) CInt(p.Value) = 0))

        r = Mail("yubin_sbt=9", "shohin_jyuryo_amn=0")
        Assert.Equal(84, r("unchin_amn"))
        Assert.Equal(84, r("ryosyu_amn"))
        Assert.Equal(-1, Mail("yubin_sbt=", "shohin_jyuryo_amn=180")("return"))
    End Sub

    <Fact>
    Public Sub TaxRatesByDivisionAndRoundingByCode()
        Dim pak As New cPAKSUM()
        Assert.Equal({0, 0, 0, 5000, 3000, 6000, 8000, 20000, 10000, 8500},
                     {pak.Sub_Stax_ritu("00", 10D), pak.Sub_Stax_ritu("01", 10D), pak.Sub_Stax_ritu("07", 10D),
                      pak.Sub_Stax_ritu("10", 10D), pak.Sub_Stax_ritu("20", 10D), pak.Sub_Stax_ritu("30", 10D),
                      pak.Sub_Stax_ritu("32", 10D), pak.Sub_Stax_ritu("44", 10D), pak.Sub_Stax_ritu("99", 10D),
                      pak.Sub_Stax_ritu("", 8.5D)})
        ' 0 rounds half up, 2 rounds up, 1, 3 and any other code truncate.
        Assert.Equal({81, 80, 81, 80, 80, 0}, {0, 1, 2, 3, 9, 0}.Select(Function(c, i) pak.Sub_Exp_Stax(If(i = 5, 0, 1007), c, 8000)))
        Assert.Equal({81, 80, 81, 80, 80, 0}, {0, 1, 2, 3, 9, 0}.Select(Function(c, i) pak.Sub_Inp_Stax(1090, c, If(i = 5, 0, 8000))))

        ' A master rate of 1 or more is a percentage; the COD fee's tax truncates only when the
        ' customer's code is 3 (else half up).
        TestDb.Execute("UPDATE T021ExciseRate SET CspTaxRat = 8")
        TestDb.Execute("UPDATE T030CmnYpkFareCalcMst SET TaxMnyBknNumPrsDiv = 3 WHERE EntCod = 'E1'")
        Dim r = Parcel(pak, "s_daibiki_sbt=1", "i_daibiki_shinadai_kingaku=12000")
        pak.close()
        Assert.Equal(8000, r("i_Dsp_sTax_ritu"))
        Assert.Equal(8000, r("i_Dsp_dibiki_sTax_ritu"))
        Assert.Equal(3, r("i_Dsp_daibiki_TaxMnyBknNumPrsDiv"))
    End Sub

End Class
