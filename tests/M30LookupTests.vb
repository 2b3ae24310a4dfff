Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M30P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Biz

''' <summary>
''' The field lookups of part 002's editors: customer, product, set product, group, article and date
''' pickers, the customer code and the customer registration screen, zip and address, post offices,
''' the destination history, and the cash-on-delivery rules of Biz.BizCommon.
''' </summary>
<Collection("UI")>
Public Class M30LookupTests

    Private Const EDITOR_4 As String = "標準テンプレート（詳細 郵便）"
    Private Const EDITOR_6 As String = "標準テンプレート（出荷先発行 郵便）"

    ''' <summary>The control at the path of control names below root.</summary>
    Private Shared Function Ctl(Of T As Control)(root As Control, ParamArray names() As String) As T
        Return DirectCast(names.Aggregate(root, Function(c, name) c.Controls.Find(name, True).First()), T)
    End Function

    ''' <summary>
    ''' Opens the editor with the template of that name chosen (its standard one), or with a new one of
    ''' that name (typed, 新規作成), so its fields can be edited.
    ''' </summary>
    Private Shared Function Open(Of F As {Form, New})(template As String) As F
        Dim frm As New F()
        frm.Show()
        Dim cmb As DropDown = Ctl(Of DropDown)(frm, "cmbTemplate")
        If cmb.FindStringExact(template) >= 0 Then
            cmb.SelectedIndex = cmb.FindStringExact(template)
            Return frm
        End If
        ' Mono's combo keeps its edit box to itself.
        Dim edit = GetType(ComboBox).GetField("textbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        DirectCast(edit.GetValue(cmb), Control).Text = template
        Using answerer As New DialogAnswerer()
            answerer.Keep(frm)
            Ctl(Of Button)(frm, "btnNewTemplate").PerformClick()
        End Using
        Return frm
    End Function

    ''' <summary>The user leaves the field (the editor checks it).</summary>
    Private Shared Sub LeaveField(ctl As Control)
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    Private Shared Sub AddCustomer(code As String, kind As String, name As String, tel As String)
        TestDb.Execute("INSERT INTO T070CliMst (com_member_id, com_pc_id, login_group_id, login_user_id, kokyaku_long_seq, kokyaku_key_cd," &
                       " kokyaku_otodoke_sbt, kokyaku_goirai_sbt, kokyaku_syuka_sbt, kokyaku1_nm, kokyaku2_nm, kokyaku_zip, kokyaku_adr1," &
                       " kokyaku_adr2, kokyaku_adr3, kokyaku_tel, mail1_adr, del_kbn)" &
                       " VALUES ('0000000001', '001', ' ', 'user01', '9', :p0, :p1, :p2, '0', :p3, '御中', '1000005', '東京都千代田区'," &
                       " '丸の内', '1-1', :p4, 'a@example.jp', '0')",
                       code, If(kind = "2", "1", "0"), If(kind = "1", "1", "0"), name, tel)
    End Sub

    Private Shared Function Recipient(frm As Form, field As String) As String
        Return Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_041", field).Text
    End Function

    <Fact>
    Public Sub Editor6CustomerCodeFillsTheRecipientFields()
        TestDb.Reset()
        AddCustomer("C001", "2", "山田商店", "03-1111-2222")
        Using frm = Open(Of Frm420107M30P01V01_6)(EDITOR_6)
            Dim code As EditText = Ctl(Of EditText)(frm, "Ucl420107M30P01V01_Value_041", "txtTodoke_kokyaku_key_cd")
            code.Text = "C001"
            LeaveField(code)
            Assert.Equal("山田商店", Recipient(frm, "txtTodoke_kokyaku1_nm"))
            Assert.Equal("東京都千代田区", Recipient(frm, "txtTodoke_kokyaku_adr1"))
            Assert.Equal("03-1111-2222", Recipient(frm, "txtTodoke_kokyaku_tel"))
            Assert.Equal("100-0005", Recipient(frm, "txtTodoke_kokyaku_zip"))
        End Using
    End Sub

    <Fact>
    Public Sub Editor6UnknownCustomerCodeIsRegisteredThroughTheCustomerScreen()
        TestDb.Reset()
        TestDb.Execute("UPDATE T070SysControl SET field13 = '1'")
        Using frm = Open(Of Frm420107M30P01V01_6)(EDITOR_6)
            Ctl(Of EditText)(frm, "Ucl420107M30P01V01_Value_041", "txtTodoke_kokyaku1_nm").Text = "新規商会"
            Ctl(Of EditText)(frm, "Ucl420107M30P01V01_Value_041", "txtTodoke_kokyaku_adr1").Text = "大阪府大阪市北区"
            Dim code As EditText = Ctl(Of EditText)(frm, "Ucl420107M30P01V01_Value_041", "txtTodoke_kokyaku_key_cd")
            code.Text = "N001"
            Using answerer As New DialogAnswerer()
                answerer.Keep(frm)
                LeaveField(code)
                Assert.Equal(2, answerer.Seen.Count)
                Assert.StartsWith("顧客マスタ登録:", answerer.Seen(1))
            End Using
            Assert.Equal("N001", code.Text)
            Assert.Equal("新規商会", Recipient(frm, "txtTodoke_kokyaku1_nm"))
        End Using
        Dim row As DataRow = TestDb.Query("SELECT * FROM T070CliMst WHERE kokyaku_key_cd = 'N001'").Rows.Cast(Of DataRow).Single()
        Assert.Equal("新規商会", row("kokyaku1_nm"))
        Assert.Equal("大阪府大阪市北区", row("kokyaku_adr1"))
        Assert.Equal("1", row("kokyaku_otodoke_sbt"))
        Assert.Equal("0", row("kokyaku_goirai_sbt"))
        Assert.Equal("user01", row("login_user_id"))
    End Sub

    <Fact>
    Public Sub Editor6UnknownCustomerCodeWithoutRegistrationIsRefused()
        TestDb.Reset()
        Using frm = Open(Of Frm420107M30P01V01_6)(EDITOR_6)
            Dim code As EditText = Ctl(Of EditText)(frm, "Ucl420107M30P01V01_Value_041", "txtTodoke_kokyaku_key_cd")
            code.Text = "N001"
            Using answerer As New DialogAnswerer()
                answerer.Keep(frm)
                LeaveField(code)
                Assert.StartsWith("エラー:", answerer.Seen.Single())
            End Using
        End Using
        Assert.Equal(0, TestDb.Query("SELECT * FROM T070CliMst").Rows.Count)
    End Sub

    <Fact>
    Public Sub Editor4CustomerCodeTakenAsAPhoneNumberFillsFromTheCustomerOfThatNumber()
        TestDb.Reset()
        TestDb.Execute("UPDATE T070SysControl SET field5 = '1'")
        TestDb.Execute("UPDATE T070MemberDic SET tel_dic_use_kbn = '1'")
        AddCustomer("C002", "1", "電話の客", "(03)1234-5678")
        Using frm = Open(Of Frm420107M30P01V01_4)(EDITOR_4)
            Dim code As EditText = Ctl(Of EditText)(frm, "Ucl420107M30P01V01_Value_041", "txtTodoke_kokyaku_key_cd")
            code.Text = "03-1234-5678"
            LeaveField(code)
            Assert.Equal("電話の客", Recipient(frm, "txtTodoke_kokyaku1_nm"))
            Assert.Equal("東京都千代田区", Recipient(frm, "txtTodoke_kokyaku_adr1"))
            Assert.Equal("丸の内1-1", Recipient(frm, "txtTodoke_kokyaku_adr2"))
            Assert.Equal("100-0005", Recipient(frm, "txtTodoke_kokyaku_zip"))
        End Using
    End Sub

    Private Shared Sub AddProduct(code As String, name As String, Optional setKbn As String = "0")
        TestDb.Execute("INSERT INTO T070PdtMst (com_member_id, com_pc_id, login_group_id, login_user_id, shohin_cd, shohin_nm, shohin_suryo," &
                       " shohin_tanka, shohin_jyuryo, setshohin_kbn, del_kbn) VALUES ('0000000001', '001', 'G001', 'user01', :p0, :p1, 2, 150, 1.5, :p2, '0')",
                       code, name, setKbn)
    End Sub

    ''' <summary>Presses the button; the answerer takes the dialog it opens with OK (the first row of a list).</summary>
    Private Shared Function Pick(frm As Form, ParamArray path() As String) As List(Of String)
        Using answerer As New DialogAnswerer()
            answerer.Keep(frm)
            Ctl(Of Button)(frm, path).PerformClick()
            Return answerer.Seen
        End Using
    End Function

    <Fact>
    Public Sub Editor4ProductPickerAndProductNameFillTheProduct()
        TestDb.Reset()
        AddProduct("P01", "りんご")
        AddProduct("P02", "りんごジュース")
        AddProduct("P03", "みかん")
        Using frm = Open(Of Frm420107M30P01V01_4)(EDITOR_4)
            Dim product = Ctl(Of ucl420107M30P01V01_Value_07_03)(frm, "Ucl420107M30P01V01_Value_07_031")
            Dim name As Control = Ctl(Of Control)(product, "txtShohin_nm")
            Assert.StartsWith("商品選択:", Pick(frm, "Ucl420107M30P01V01_Value_07_031", "btnShohin_nm").Single())
            Assert.Equal("P01", product.shohin_cd)
            Assert.Equal("300", product.shohin_kingaku)
            ' A name that begins one product only fills it; one that begins several asks which.
            name.Text = "みか"
            LeaveField(name)
            Assert.Equal("P03", product.shohin_cd)
            name.Text = "りんご"
            product.shohin_cd = String.Empty
            Using answerer As New DialogAnswerer()
                answerer.Keep(frm)
                LeaveField(name)
                Assert.StartsWith("商品選択:商品名|りんご|", answerer.Seen.Single())
            End Using
            Assert.Equal("P01", product.shohin_cd)
        End Using
    End Sub

    <Fact>
    Public Sub Editor4SetProductPickerAndCodeFillTheSetProduct()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T070GrpPdtMst (com_member_id, com_pc_id, setshohin_cd, setshohin_nm, meisai_no, shohin_cd, del_kbn)" &
                       " VALUES ('0000000001', '001', 'S01', '贈答セット', 1, 'P01', '0'), ('0000000001', '001', 'S01', '贈答セット', 2, 'P02', '0')," &
                       " ('0000000001', '001', 'S02', '果物セット', 1, 'P03', '0')")
        Using frm = Open(Of Frm420107M30P01V01_4)(EDITOR_4)
            Dim code As Control = Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_151", "txtSetshohin_cd")
            Dim name As Control = Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_151", "lblSetshohin_nm")
            Assert.StartsWith("セット商品選択:", Pick(frm, "Ucl420107M30P01V01_Value_151", "btnSetshohin_cd").Single())
            Assert.Equal("S01", code.Text)
            Assert.Equal("贈答セット", name.Text)
            code.Text = "S02"
            LeaveField(code)
            Assert.Equal("果物セット", name.Text)
            code.Text = "S09"
            Using answerer As New DialogAnswerer()
                answerer.Keep(frm)
                LeaveField(code)
                Assert.StartsWith("エラー:", answerer.Seen.Single())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Editor4GroupPickerAndCodeFillTheDeliveryGroup()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T070GrpDlivryPlcMst (com_member_id, com_pc_id, login_group_id, login_user_id, todoke_group_cd, todoke_group_nm," &
                       " kokyaku_long_cd, del_kbn) VALUES ('0000000001', '001', ' ', 'user01', 'G1', '得意先', '1', '0')," &
                       " ('0000000001', '001', ' ', 'user01', 'G1', '得意先', '2', '0'), ('0000000001', '001', ' ', 'user02', 'G2', '他人のグループ', '1', '0')")
        Using frm = Open(Of Frm420107M30P01V01_4)(EDITOR_4)
            Dim code As Control = Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_141", "txtTodoke_group_cd")
            Dim name As Control = Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_141", "lblTodoke_group_nm")
            Assert.DoesNotContain("他人のグループ", Pick(frm, "Ucl420107M30P01V01_Value_141", "btnTodoke_group_cd").Single())
            Assert.Equal("G1", code.Text)
            Assert.Equal("得意先", name.Text)
            ' A chosen group takes the place of the recipient fields.
            Assert.False(Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_041", "txtTodoke_kokyaku1_nm").Enabled)
            code.Text = "G2"
            Using answerer As New DialogAnswerer()
                answerer.Keep(frm)
                LeaveField(code)
                Application.DoEvents()
                Assert.NotEmpty(answerer.Seen)
                Assert.All(answerer.Seen, Sub(text) Assert.StartsWith("エラー:", text))
            End Using
            Assert.Equal("", name.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Editor4ArticleAndDatePickersFillTheirFields()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T070AtcMst (com_member_id, com_pc_id, login_group_id, login_user_id, kiji_cd, kiji_nm, del_kbn, toroku_ymd)" &
                       " VALUES ('0000000001', '001', ' ', 'user01', 'K1', 'ワレモノ注意', '0', '2024-01-01'), ('0000000001', '001', ' ', 'user01', 'K0', '捨てた記事', '1', '2023-01-01')")
        Using frm = Open(Of Frm420107M30P01V01_4)(EDITOR_4)
            Assert.StartsWith("記事選択:", Pick(frm, "Ucl420107M30P01V01_Value_061", "btnKiji1_nm").Single())
            Assert.Equal("ワレモノ注意", Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_061", "txtKiji1_nm").Text)
            Assert.StartsWith("日付選択:", Pick(frm, "Ucl420107M30P01V01_Value_01_021", "btnHaisoyoteidd_ymd").Single())
            Assert.Equal(Date.Today.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture),
                         Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_01_021", "txtHaisoyoteidd_ymd").Text)
        End Using
    End Sub

    Private Shared Sub SetRecipient(frm As Form, field As String, text As String)
        Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_041", field).Text = text
    End Sub

    <Fact>
    Public Sub Editor4ZipGivesTheAddressAndTheAddressGivesTheZip()
        TestDb.Reset()
        Using frm = Open(Of Frm420107M30P01V01_4)(EDITOR_4)
            SetRecipient(frm, "txtTodoke_kokyaku_zip", "1000005")
            Ctl(Of Button)(frm, "Ucl420107M30P01V01_Value_041", "btnZipToAdr").PerformClick()
            Assert.Equal("東京都千代田区", Recipient(frm, "txtTodoke_kokyaku_adr1"))
            Assert.Equal("丸の内", Recipient(frm, "txtTodoke_kokyaku_adr2"))
            ' Leaving a full zip fills an empty address too.
            SetRecipient(frm, "txtTodoke_kokyaku_adr1", "")
            SetRecipient(frm, "txtTodoke_kokyaku_adr2", "")
            SetRecipient(frm, "txtTodoke_kokyaku_zip", "5300001")
            LeaveField(Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_041", "txtTodoke_kokyaku_zip"))
            Assert.Equal("大阪府大阪市北区", Recipient(frm, "txtTodoke_kokyaku_adr1"))
            Assert.Equal("梅田", Recipient(frm, "txtTodoke_kokyaku_adr2"))

            SetRecipient(frm, "txtTodoke_kokyaku_zip", "")
            SetRecipient(frm, "txtTodoke_kokyaku_adr1", "東京都千代田区")
            SetRecipient(frm, "txtTodoke_kokyaku_adr2", "千代田1-1")
            Ctl(Of Button)(frm, "Ucl420107M30P01V01_Value_041", "btnAdrToZip").PerformClick()
            Assert.Equal("100-0001", Recipient(frm, "txtTodoke_kokyaku_zip"))
        End Using
    End Sub

    <Fact>
    Public Sub Editor4AddressSearchFillsTheChosenAddress()
        TestDb.Reset()
        Using frm = Open(Of Frm420107M30P01V01_4)(EDITOR_4)
            SetRecipient(frm, "txtTodoke_kokyaku_adr1", "千代田")
            Assert.StartsWith("住所検索:住所|千代田|", Pick(frm, "Ucl420107M30P01V01_Value_041", "btnTodoke_kokyaku_adr").Single())
            Assert.Equal("100-0001", Recipient(frm, "txtTodoke_kokyaku_zip"))
            Assert.Equal("東京都千代田区", Recipient(frm, "txtTodoke_kokyaku_adr1"))
            Assert.Equal("千代田", Recipient(frm, "txtTodoke_kokyaku_adr2"))
        End Using
    End Sub

    <Fact>
    Public Sub AddressToZipTakesTheLongestMatchingAddressAndKeepsTheRestApart()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T021PostalCodeList (PslNum, AllPfcNme, D20CtyDivWadTwnVlgNme, LclAdrNme, D62AzaChoumeNme, LrgLotCliNme) VALUES" &
                       " ('1000002', '東京都', '千代田区', '千代田', '一丁目', ''), ('1008999', '東京都', '千代田区', '千代田', '一丁目', '大口事業所')")
        Dim postal = jp.pelrora.LabelPrintClient.Z01I01V01.Utility.JISUtility.ConvertJisToZip("東京都千代田区", "千代田一丁目", "5番")
        Assert.Equal("1000002", postal.PslNum)
        Assert.Equal("東京都千代田区", postal.Kokyaku_adr1)
        Assert.Equal("千代田一丁目", postal.Kokyaku_adr2)
        Assert.Equal("5番", postal.Kokyaku_adr3)
        Assert.Equal("", jp.pelrora.LabelPrintClient.Z01I01V01.Utility.JISUtility.ConvertJisToZip("千代田区", "千代田", "").PslNum)
    End Sub

    <Fact>
    Public Sub Editor6PostOfficeSearchForHoldAtOfficeFillsTheOfficeAndItsSortNumber()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T021Office (OBsCod, OBsNme, OBsAdr, OBsPslNum) VALUES ('001', '丸の内郵便局', '東京都千代田区丸の内2-7-2', '1000005')," &
                       " ('002', '梅田郵便局', '大阪府大阪市北区梅田1-1', '5300001')")
        TestDb.Execute("INSERT INTO T021SortNo (PslNum, JISCD, DlvOBsCod, OfficeName, SrtNumTmnNum, SrtNumDlvStoNum, SrtNumDlvStoSrt)" &
                       " VALUES ('1000005', '13101', '001', '丸の内郵便局', '12', '34', '56')")
        Using frm = Open(Of Frm420107M30P01V01_6)(EDITOR_6)
            Ctl(Of CheckBox)(frm, "Ucl420107M30P01V01_Value_041", "chkTodoke_kyokudome_kbn").Checked = True
            Dim office As Control = Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_041", "txtTodoke_kyokudome_zip")
            office.Text = "丸の内"
            Assert.StartsWith("郵便局検索:局名・住所|丸の内|", Pick(frm, "Ucl420107M30P01V01_Value_041", "btnSearch").Single())
            Assert.Equal("丸の内郵便局", office.Text)
            Assert.Equal("(東京都千代田区丸の内2-7-2)", Recipient(frm, "lblTodoke_kyokudome"))
            Assert.Equal("12-34-56", Recipient(frm, "lblShiwake_no_barcode"))
            Assert.Equal("丸の内郵便局", Recipient(frm, "lblHaitatsuten_nm"))
            ' A typed office name or postal number is looked up when the field is left.
            Dim control04 = Ctl(Of ucl420107M30P01V01_Value_04)(frm, "Ucl420107M30P01V01_Value_041")
            control04.ClearkyokudomeData()
            office.Text = "530-0001"
            LeaveField(office)
            Assert.Equal("5300001", control04.todoke_kyokudome_zip)
            Assert.Equal("大阪府大阪市北区梅田1-1", control04.todoke_kyokudome_adr)
        End Using
    End Sub

    <Fact>
    Public Sub Editor6HistoryFillsTheRecipientOfTheChosenShipment()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T070DpcPlnTrxHer_1 (com_member_id, com_pc_id, kanri_no, todoke_kokyaku1_nm, todoke_kokyaku_zip, todoke_kokyaku_adr1," &
                       " todoke_kokyaku_tel, todoke_kyokudome_kbn) VALUES ('0000000001', '001', '1', '古い送り先', '1000001', '東京都千代田区', '03-0000-0001', '0')," &
                       " ('0000000001', '001', '2', '新しい送り先', '5300001', '大阪府大阪市北区', '06-0000-0002', '0')")
        Using frm = Open(Of Frm420107M30P01V01_6)(EDITOR_6)
            Assert.StartsWith("お届け先履歴:", Pick(frm, "Ucl420107M30P01V01_Value_041", "btnRireki").Single())
            Assert.Equal("新しい送り先", Recipient(frm, "txtTodoke_kokyaku1_nm"))
            Assert.Equal("530-0001", Recipient(frm, "txtTodoke_kokyaku_zip"))
            Assert.Equal("06-0000-0002", Recipient(frm, "txtTodoke_kokyaku_tel"))
        End Using
    End Sub

    <Fact>
    Public Sub Editor4OffersTheAddServiceOnlyWhenTheMemberTakesCashOnDelivery()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T070MemberTuisekiNoWaku VALUES ('0000000001', '001', '2', '105', 5)")
        For Each sokin As String In {"0", "1"}
            TestDb.Execute("UPDATE T070PodStg SET daibiki_sokin_kbn = :p0", sokin)
            Using frm = Open(Of Frm420107M30P01V01_4)(EDITOR_4)
                Ctl(Of RadioButton)(frm, "Ucl420107M30P01V01_Value_02_031", "rdoYubin_sbt9").Checked = True
                Assert.Equal(sokin = "1", Ctl(Of Control)(frm, "Ucl420107M30P01V01_Value_08_021", "CmbAddService").Enabled)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub CashOnDeliveryKindFollowsTheSettingsTheLedgerAndTheLinkedShops()
        TestDb.Reset()
        Dim data As New Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData
        data.Head.com_member_id = "0000000001"
        data.Head.com_pc_id = "001"
        data.Head.login_user_id = "user01"
        Dim row As DataRow = Nothing, table As DataTable = Nothing, shops As DataTable = Nothing, linkage As DataTable = Nothing
        Dim kbn As String = ""
        Dim Standard = Function() BizCommon.GetDaibikiKbnStandard(data, row, table, kbn, BizCommon.GETKIND.Normal)
        ' The seeded settings send no cash on delivery.
        Assert.False(Standard())
        TestDb.Execute("UPDATE T070PodStg SET daibiki_sokin_kbn = '1', matome_use = '0'")
        Assert.True(Standard())
        Assert.Equal("1", kbn)
        ' Bundling needs both the setting and the fare calculation of the ledger.
        TestDb.Execute("UPDATE T070PodStg SET matome_use = '1'")
        Assert.True(BizCommon.GetDaibikiKbnSyukka(data, row, table, kbn, BizCommon.GETKIND.INPUT))
        Assert.Equal("2", kbn)
        TestDb.Execute("UPDATE T070MemberFarDic SET FarClcPbyFlg = '0'")
        Assert.True(Standard())
        Assert.Equal("1", kbn)
        ' Branch linkage needs the user's linked shop; nationwide linkage the branch pickup linkage.
        Assert.False(BizCommon.GetDaibikiKbnShitenCyokusetsu(data, row, table, shops, kbn, BizCommon.GETKIND.JITTAKBN))
        Assert.False(BizCommon.GetDaibikiKbnZenkoku(data, row, table, shops, linkage, kbn, BizCommon.GETKIND.JITTAKBN))
        TestDb.Execute("UPDATE T070MemberLinDic SET siten_ren_kahi_kbn = '1', lin_shop_cop_cd = '01', lin_shop_cd = '001'")
        TestDb.Execute("INSERT INTO T070MemberBchShpLnkageDic (com_member_id, com_pc_id, login_user_id, lin_shop_cop_cd, lin_shop_cd)" &
                       " VALUES ('0000000001', '001', 'user01', '01', '001')")
        Assert.True(BizCommon.GetDaibikiKbnShitenCyokusetsu(data, row, table, shops, kbn, BizCommon.GETKIND.JITTAKBN))
        Assert.Equal("001", shops.Rows(0)("lin_shop_cd"))
        Assert.True(BizCommon.GetDaibikiKbnZenkoku(data, row, table, shops, linkage, kbn, BizCommon.GETKIND.JITTAKBN))
        Assert.Equal(1, linkage.Rows.Count)
        ' Freight paid by the recipient with cash on delivery follows the ledger's application (parcels).
        data.Head.input_kbn = "1"
        Assert.False(ServiceBase.CheckUnchinKahi(data))
        TestDb.Execute("UPDATE T070MemberFarDic SET fpd_shinnsei098 = '1'")
        Assert.True(ServiceBase.CheckUnchinKahi(data))
    End Sub

    <Fact>
    Public Sub Editor3AirportFillsTheRecipientAddressAndSizesComeFromTheSizeMaster()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T021Airport (AirPrtCod, AirPrtNme, AirPrtPslNum, AirPrtLggAcePleNme, sort_no) VALUES ('HND', '羽田空港', '1440041', '国内線カウンター', 1)")
        TestDb.Execute("INSERT INTO T021PostalCodeList (PslNum, AllPfcNme, D20CtyDivWadTwnVlgNme, LclAdrNme, D62AzaChoumeNme) VALUES ('1440041', '東京都', '大田区', '羽田空港', '')")
        Using frm = Open(Of Frm420107M30P01V01_3)("空港")
            Dim airport As DropDown = Ctl(Of DropDown)(frm, "Ucl420107M30P01V01_Value_131", "cmbKuko_delvrydaynumutlmapIds")
            Assert.Equal("羽田空港", airport.GetItemText(airport.Items(1)))
            airport.SelectedIndex = 1
            Assert.Equal("144-0041", Recipient(frm, "txtTodoke_kokyaku_zip"))
            Assert.Equal("東京都大田区羽田空港　国内線カウンター", Recipient(frm, "txtTodoke_kokyaku_adr1"))
            ' The size list of a normal parcel (a blank choice first).
            Dim sizes As ComboBox = Ctl(Of ComboBox)(frm, "Ucl420107M30P01V01_Value_07_021", "cmbSize_kbn")
            Assert.Equal({"", "060", "080", "100", "120", "140", "160", "170"}, sizes.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("VALUE"))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub Editor5UnknownProductNumberIsRegisteredThroughTheProductScreen()
        TestDb.Reset()
        TestDb.Execute("UPDATE T070SysControl SET field16 = '1'")
        Using frm = Open(Of Frm420107M30P01V01_5)("明細")
            Dim grid As FlexGridEx = Ctl(Of FlexGridEx)(frm, "Ucl420107M30P01V01_Value_171", "frgGrid")
            Dim rows As DataTable = DirectCast(grid.DataSource, DataTable)
            Dim row As DataRow = rows.NewRow()
            row("Sel") = 0
            row("shohin_cd") = "Z99"
            row("shohin_nm") = "新商品"
            row("shohin_suryo") = 4
            rows.Rows.Add(row)
            Dim col As Integer = Enumerable.Range(0, grid.Cols.Count).First(Function(c) grid.Cols(c).Name = "shohin_cd")
            Using answerer As New DialogAnswerer()
                answerer.Keep(frm)
                ' The user has typed the number into the cell and leaves it.
                GetType(C1.Win.C1FlexGrid.C1FlexGrid).GetMethod("OnCellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                    Invoke(grid, {New DataGridViewCellEventArgs(col - 1, 1 - grid.Rows.Fixed)})
                Assert.StartsWith("商品マスタ登録:", answerer.Seen.Last())
            End Using
            Assert.Equal("Z99", grid(1, "shohin_cd"))
        End Using
        Dim product As DataRow = TestDb.Query("SELECT * FROM T070PdtMst WHERE shohin_cd = 'Z99'").Rows.Cast(Of DataRow).Single()
        Assert.Equal("新商品", product("shohin_nm"))
        Assert.Equal(4L, Convert.ToInt64(product("shohin_suryo")))
        Assert.Equal("0", product("setshohin_kbn"))
        Assert.NotNull(jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070PdtMst.FindByPrimaryKeyNotSetShohin("Z99", Nothing))
    End Sub

End Class
