Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M30P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Biz
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>
''' The field lookups of part 002's editors: the customer code (with the phone directory and the
''' customer registration screen), the product, set product, group, article and date pickers, zip and
''' address, post offices, the destination history, airports, sizes, the product registration screen
''' and the cash-on-delivery rules of Biz.BizCommon.
''' </summary>
Partial Public Class M30Tests

    ''' <summary>The recipient group (お届け先) of every editor tried here.</summary>
    Private Const TODOKE As String = "Ucl420107M30P01V01_Value_041"

    ''' <summary>
    ''' Opens the editor with the template of that name chosen (its standard one), or with a new one of
    ''' that name (typed, 新規作成), so its fields can be edited.
    ''' </summary>
    Private Shared Function Open(Of F As {Form, New})(template As String) As F
        ' The New constraint lets one helper build any of the editor forms, and the form is shown
        ' so it is live before its template list is searched.
        Dim frm As New F()
        frm.Show()
        ' FindStringExact gives -1 when no item matches exactly. A seeded name such as STANDARD_4
        ' is therefore chosen and loaded, while any other name, such as 空港 or 明細, becomes a new
        ' template of that name.
        If Find(Of DropDown)(frm, "cmbTemplate").FindStringExact(template) >= 0 Then
            Choose(frm, template)
        Else
            ' Only the new-template click runs through Answered, so a message it raises is
            ' answered instead of blocking the test.
            TypeName(frm, template)
            Answered(Sub() Click(frm, "btnNewTemplate"))
        End If
        Return frm
    End Function

    ''' <summary>Does what the user does; the messages and dialogs it opens are answered OK (a list with its first row): their captions and texts.</summary>
    Private Shared Function Answered(act As Action) As List(Of String)
        ' Each dialog raised while act runs is answered and recorded as its caption and text
        ' joined by a colon. This is why callers test prefixes such as 顧客選択: or エラー:.
        Using answerer As New DialogAnswerer()
            act()
            ' DoEvents runs the window messages that act left queued while the answerer is still
            ' in place, so dialogs they raise are answered and recorded too.
            Application.DoEvents()
            Return answerer.Seen
        End Using
    End Function

    ''' <summary>Types the text into the field at the path and leaves it (the editor checks it).</summary>
    Private Shared Function Type(frm As Form, text As String, ParamArray path() As String) As List(Of String)
        ' The text is set directly rather than typed, and the leave is raised by hand, since no
        ' focus moves in the test.
        Dim field As Control = Find(Of Control)(frm, path)
        field.Text = text
        ' OnLeave is protected, so it is reached by reflection. Invoke dispatches virtually, so an
        ' override in the field's own class runs and the editor's leave handling does its lookup
        ' and check.
        Return Answered(Sub() GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(field, {EventArgs.Empty}))
    End Function

    ''' <summary>Presses the button at the path.</summary>
    Private Shared Function Pick(frm As Form, ParamArray path() As String) As List(Of String)
        ' The click is wrapped in Answered, so the picker or message the button opens is answered
        ' with OK or its first row, and its caption and text are returned.
        Return Answered(Sub() Find(Of Button)(frm, path).PerformClick())
    End Function

    ''' <summary>
    ''' Reads what the field at the path shows; the path names the nested controls down from the
    ''' form.
    ''' </summary>
    Private Shared Function Text(frm As Form, ParamArray path() As String) As String
        Return Find(Of Control)(frm, path).Text
    End Function

    ''' <summary>The name, zip and first address line of the recipient.</summary>
    Private Shared Sub AssertRecipient(frm As Form, name As String, zip As String, adr1 As String)
        ' The three values are compared as one array, so a failure reports all of them together.
        Assert.Equal({name, zip, adr1}, {Text(frm, TODOKE, "txtTodoke_kokyaku1_nm"), Text(frm, TODOKE, "txtTodoke_kokyaku_zip"), Text(frm, TODOKE, "txtTodoke_kokyaku_adr1")})
    End Sub

    ''' <summary>
    ''' The kind sets the customer's role: "2" marks a recipient (otodoke_sbt '1'), "1" a requester
    ''' (goirai_sbt '1'), and anything else neither; syuka_sbt is always '0'. Every customer gets
    ''' zip 1000005 and the address 東京都千代田区 / 丸の内 / 1-1, and :p0 to :p4 take the code, the two
    ''' flags, the name and the phone in that order.
    ''' </summary>
    Private Shared Sub AddCustomer(code As String, kind As String, name As String, tel As String)
        TestDb.Execute("INSERT INTO T070CliMst (com_member_id, com_pc_id, login_group_id, login_user_id, kokyaku_long_seq, kokyaku_key_cd," &
                       " kokyaku_otodoke_sbt, kokyaku_goirai_sbt, kokyaku_syuka_sbt, kokyaku1_nm, kokyaku_zip, kokyaku_adr1, kokyaku_adr2," &
                       " kokyaku_adr3, kokyaku_tel, del_kbn) VALUES ('0000000001', '001', ' ', 'user01', '9', :p0, :p1, :p2, '0', :p3, '1000005'," &
                       " '東京都千代田区', '丸の内', '1-1', :p4, '0')", code, If(kind = "2", "1", "0"), If(kind = "1", "1", "0"), name, tel)
    End Sub

    <Fact>
    Public Sub Editor6CustomerCodeFillsTheRecipientFields()
        TestDb.Reset()
        ' A recipient customer, so entering its code is expected to fill the recipient group
        ' without any message.
        AddCustomer("C001", "2", "山田商店", "03-1111-2222")
        Using frm = Open(Of Frm420107M30P01V01_6)(STANDARD_6)
            Assert.Empty(Type(frm, "C001", TODOKE, "txtTodoke_kokyaku_key_cd"))
            ' The stored zip 1000005 is shown with its hyphen as 100-0005.
            AssertRecipient(frm, "山田商店", "100-0005", "東京都千代田区")
            Assert.Equal("03-1111-2222", Text(frm, TODOKE, "txtTodoke_kokyaku_tel"))
        End Using
    End Sub

    <Fact>
    Public Sub Editor4CustomerPickerFillsTheRecipientFields()
        TestDb.Reset()
        ' C001 is only a requester, and the picker is answered with its first row; C002 being
        ' filled shows the requester-only customer is not the first row offered.
        AddCustomer("C001", "1", "ご依頼主だけの客", "03-0000-0000")
        AddCustomer("C002", "2", "お届け先の客", "06-1111-2222")
        Using frm = Open(Of Frm420107M30P01V01_4)(STANDARD_4)
            ' Single also checks that the button opens exactly one dialog.
            Assert.StartsWith("顧客選択:", Pick(frm, TODOKE, "btnTodoke_kokyaku").Single())
            AssertRecipient(frm, "お届け先の客", "100-0005", "東京都千代田区")
            Assert.Equal("C002", Text(frm, TODOKE, "txtTodoke_kokyaku_key_cd"))
        End Using
    End Sub

    <Fact>
    Public Sub Editor6UnknownCustomerCodeIsRegisteredThroughTheCustomerScreen()
        TestDb.Reset()
        ' field13 = '1' is what separates this test from the next one, where the same unknown code
        ' is refused.
        TestDb.Execute("UPDATE T070SysControl SET field13 = '1'")
        Using frm = Open(Of Frm420107M30P01V01_6)(STANDARD_6)
            ' Name and address are put in without leaving the fields, so they are what the
            ' registration screen takes for the new customer.
            Find(Of Control)(frm, TODOKE, "txtTodoke_kokyaku1_nm").Text = "新規商会"
            Find(Of Control)(frm, TODOKE, "txtTodoke_kokyaku_adr1").Text = "大阪府大阪市北区"
            Dim seen As List(Of String) = Type(frm, "N001", TODOKE, "txtTodoke_kokyaku_key_cd")
            ' There are two dialogs: the second is the registration screen, and the first is
            ' counted but its text is not checked.
            Assert.Equal(2, seen.Count)
            Assert.StartsWith("顧客マスタ登録:", seen(1))
            Assert.Equal("N001", Text(frm, TODOKE, "txtTodoke_kokyaku_key_cd"))
            ' The zip was never given, so the field shows only its mask ___-____.
            AssertRecipient(frm, "新規商会", "___-____", "大阪府大阪市北区")
        End Using
        ' The new row is a recipient (otodoke '1', goirai '0') of user01, with the name and
        ' address put in above.
        Dim row As DataRow = TestDb.Query("SELECT * FROM T070CliMst WHERE kokyaku_key_cd = 'N001'").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"新規商会", "大阪府大阪市北区", "1", "0", "user01"},
                     {row("kokyaku1_nm"), row("kokyaku_adr1"), row("kokyaku_otodoke_sbt"), row("kokyaku_goirai_sbt"), row("login_user_id")})
    End Sub

    <Fact>
    Public Sub Editor6UnknownCustomerCodeWithoutRegistrationIsRefused()
        TestDb.Reset()
        Using frm = Open(Of Frm420107M30P01V01_6)(STANDARD_6)
            ' With the seeded settings, the unknown code gives exactly one error dialog.
            Assert.StartsWith("エラー:", Type(frm, "N001", TODOKE, "txtTodoke_kokyaku_key_cd").Single())
        End Using
        ' No customer was added in this test, so zero rows shows that the refusal wrote nothing.
        Assert.Equal(0, TestDb.Query("SELECT * FROM T070CliMst").Rows.Count)
    End Sub

    <Fact>
    Public Sub Editor4CustomerCodeTakenAsAPhoneNumberFillsFromTheCustomerOfThatNumber()
        TestDb.Reset()
        ' Both the system switch field5 and the member's phone-dictionary switch are set before
        ' the editor opens.
        TestDb.Execute("UPDATE T070SysControl SET field5 = '1'")
        TestDb.Execute("UPDATE T070MemberDic SET tel_dic_use_kbn = '1'")
        ' The phone is stored as (03)1234-5678 while 03-1234-5678 is typed, so the match ignores
        ' the different punctuation. The customer is only a requester, yet it fills the recipient.
        AddCustomer("C002", "1", "電話の客", "(03)1234-5678")
        Using frm = Open(Of Frm420107M30P01V01_4)(STANDARD_4)
            Type(frm, "03-1234-5678", TODOKE, "txtTodoke_kokyaku_key_cd")
            AssertRecipient(frm, "電話の客", "100-0005", "東京都千代田区")
            ' The second address line shows the stored adr2 and adr3 joined: 丸の内 and 1-1 give
            ' 丸の内1-1.
            Assert.Equal("丸の内1-1", Text(frm, TODOKE, "txtTodoke_kokyaku_adr2"))
        End Using
    End Sub

    ''' <summary>
    ''' Each product has quantity 2, unit price 150 and weight 1.5, belongs to group G001 and is not
    ''' a set (setshohin_kbn '0').
    ''' </summary>
    Private Shared Sub AddProduct(code As String, name As String)
        TestDb.Execute("INSERT INTO T070PdtMst (com_member_id, com_pc_id, login_group_id, login_user_id, shohin_cd, shohin_nm, shohin_suryo," &
                       " shohin_tanka, shohin_jyuryo, setshohin_kbn, del_kbn) VALUES ('0000000001', '001', 'G001', 'user01', :p0, :p1, 2, 150, 1.5, '0', '0')",
                       code, name)
    End Sub

    <Fact>
    Public Sub Editor4ProductPickerAndProductNameFillTheProduct()
        TestDb.Reset()
        AddProduct("P01", "りんご")
        AddProduct("P02", "りんごジュース")
        AddProduct("P03", "みかん")
        Using frm = Open(Of Frm420107M30P01V01_4)(STANDARD_4)
            Dim product = Find(Of ucl420107M30P01V01_Value_07_03)(frm, "Ucl420107M30P01V01_Value_07_031")
            Assert.StartsWith("商品選択:", Pick(frm, "Ucl420107M30P01V01_Value_07_031", "btnShohin_nm").Single())
            ' The amount is quantity times unit price, 2 × 150 = 300, and P01 is the picker's
            ' first row.
            Assert.Equal({"P01", "300"}, {product.shohin_cd, product.shohin_kingaku})
            ' A name that begins one product only fills it; one that begins several asks which.
            Assert.Empty(Type(frm, "みか", "Ucl420107M30P01V01_Value_07_031", "txtShohin_nm"))
            Assert.Equal("P03", product.shohin_cd)
            ' The code is cleared so the next lookup can be seen to fill it again.
            product.shohin_cd = String.Empty
            ' りんご begins both りんご and りんごジュース, so the picker opens with the caption 商品名|りんご| and
            ' its first row gives P01.
            Assert.StartsWith("商品選択:商品名|りんご|", Type(frm, "りんご", "Ucl420107M30P01V01_Value_07_031", "txtShohin_nm").Single())
            Assert.Equal("P01", product.shohin_cd)
        End Using
    End Sub

    <Fact>
    Public Sub Editor4SetProductPickerAndCodeFillTheSetProduct()
        TestDb.Reset()
        ' S01 has two detail rows and S02 one, and all of them are live (del_kbn '0').
        TestDb.Execute("INSERT INTO T070GrpPdtMst (com_member_id, com_pc_id, setshohin_cd, setshohin_nm, meisai_no, shohin_cd, del_kbn)" &
                       " VALUES ('0000000001', '001', 'S01', '贈答セット', 1, 'P01', '0'), ('0000000001', '001', 'S01', '贈答セット', 2, 'P02', '0')," &
                       " ('0000000001', '001', 'S02', '果物セット', 1, 'P03', '0')")
        Using frm = Open(Of Frm420107M30P01V01_4)(STANDARD_4)
            Const SET_SHOHIN As String = "Ucl420107M30P01V01_Value_151"
            Assert.StartsWith("セット商品選択:", Pick(frm, SET_SHOHIN, "btnSetshohin_cd").Single())
            ' The code box and the name label are both filled from the picker's first row, S01.
            Assert.Equal({"S01", "贈答セット"}, {Text(frm, SET_SHOHIN, "txtSetshohin_cd"), Text(frm, SET_SHOHIN, "lblSetshohin_nm")})
            Type(frm, "S02", SET_SHOHIN, "txtSetshohin_cd")
            Assert.Equal("果物セット", Text(frm, SET_SHOHIN, "lblSetshohin_nm"))
            ' S09 has no row, so leaving the code gives exactly one error.
            Assert.StartsWith("エラー:", Type(frm, "S09", SET_SHOHIN, "txtSetshohin_cd").Single())
        End Using
    End Sub

    <Fact>
    Public Sub Editor4GroupPickerAndCodeFillTheDeliveryGroup()
        TestDb.Reset()
        ' G1 belongs to user01 with two rows (kokyaku_long_cd 1 and 2), and G2 belongs to user02.
        TestDb.Execute("INSERT INTO T070GrpDlivryPlcMst (com_member_id, com_pc_id, login_group_id, login_user_id, todoke_group_cd, todoke_group_nm," &
                       " kokyaku_long_cd, del_kbn) VALUES ('0000000001', '001', ' ', 'user01', 'G1', '得意先', '1', '0')," &
                       " ('0000000001', '001', ' ', 'user01', 'G1', '得意先', '2', '0'), ('0000000001', '001', ' ', 'user02', 'G2', '他人のグループ', '1', '0')")
        Using frm = Open(Of Frm420107M30P01V01_4)(STANDARD_4)
            Const GROUP As String = "Ucl420107M30P01V01_Value_141"
            Assert.StartsWith("お届け先グループ選択:", Pick(frm, GROUP, "btnTodoke_group_cd").Single())
            ' The picker's first row is G1, with its name 得意先 in the label.
            Assert.Equal({"G1", "得意先"}, {Text(frm, GROUP, "txtTodoke_group_cd"), Text(frm, GROUP, "lblTodoke_group_nm")})
            ' A chosen group takes the place of the recipient fields.
            Assert.False(Find(Of Control)(frm, TODOKE, "txtTodoke_kokyaku1_nm").Enabled)
            ' Another user's group is not this user's (the editor checks the code twice on leaving).
            Dim seen As List(Of String) = Type(frm, "G2", GROUP, "txtTodoke_group_cd")
            ' Only that at least one message appears and that every message is an error is
            ' asserted, not how many appear.
            Assert.NotEmpty(seen)
            Assert.All(seen, Sub(message) Assert.StartsWith("エラー:", message))
            ' The refused code also leaves the group name label empty.
            Assert.Equal("", Text(frm, GROUP, "lblTodoke_group_nm"))
        End Using
    End Sub

    <Fact>
    Public Sub Editor4ArticleAndDatePickersFillTheirFields()
        TestDb.Reset()
        ' K1 is live, while K0 is marked deleted (del_kbn '1') and registered earlier.
        TestDb.Execute("INSERT INTO T070AtcMst (com_member_id, com_pc_id, login_group_id, login_user_id, kiji_cd, kiji_nm, del_kbn, toroku_ymd)" &
                       " VALUES ('0000000001', '001', ' ', 'user01', 'K1', 'ワレモノ注意', '0', '2024-01-01'), ('0000000001', '001', ' ', 'user01', 'K0', '捨てた記事', '1', '2023-01-01')")
        Using frm = Open(Of Frm420107M30P01V01_4)(STANDARD_4)
            Assert.StartsWith("記事選択:", Pick(frm, "Ucl420107M30P01V01_Value_061", "btnKiji1_nm").Single())
            ' The picker's first row fills the article name with ワレモノ注意, not the deleted K0.
            Assert.Equal("ワレモノ注意", Text(frm, "Ucl420107M30P01V01_Value_061", "txtKiji1_nm"))
            Assert.StartsWith("日付選択:", Pick(frm, "Ucl420107M30P01V01_Value_01_021", "btnHaisoyoteidd_ymd").Single())
            ' The date picker answered OK gives today. The invariant culture keeps the slash in
            ' yyyy/MM/dd whatever the machine's date separator.
            Assert.Equal(Date.Today.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture), Text(frm, "Ucl420107M30P01V01_Value_01_021", "txtHaisoyoteidd_ymd"))
        End Using
    End Sub

    <Fact>
    Public Sub Editor4ZipGivesTheAddressAndTheAddressGivesTheZip()
        TestDb.Reset()
        Using frm = Open(Of Frm420107M30P01V01_4)(STANDARD_4)
            ' The zip is set without leaving the field, so only the button does the lookup here.
            Find(Of Control)(frm, TODOKE, "txtTodoke_kokyaku_zip").Text = "1000005"
            Pick(frm, TODOKE, "btnZipToAdr")
            ' 1000005 gives 東京都千代田区 in the first address line and 丸の内 in the second.
            Assert.Equal({"東京都千代田区", "丸の内"}, {Text(frm, TODOKE, "txtTodoke_kokyaku_adr1"), Text(frm, TODOKE, "txtTodoke_kokyaku_adr2")})
            ' Leaving a full zip fills an empty address too.
            Find(Of Control)(frm, TODOKE, "txtTodoke_kokyaku_adr1").Text = ""
            Find(Of Control)(frm, TODOKE, "txtTodoke_kokyaku_adr2").Text = ""
            ' Leaving the zip 5300001 with both address lines empty fills the first line with
            ' 大阪府大阪市北区.
            Type(frm, "5300001", TODOKE, "txtTodoke_kokyaku_zip")
            Assert.Equal("大阪府大阪市北区", Text(frm, TODOKE, "txtTodoke_kokyaku_adr1"))

            Find(Of Control)(frm, TODOKE, "txtTodoke_kokyaku_adr1").Text = "東京都千代田区"
            ' The second line 千代田1-1 carries the town and the number, and the button derives the
            ' zip 100-0001 from both lines, shown with its hyphen.
            Find(Of Control)(frm, TODOKE, "txtTodoke_kokyaku_adr2").Text = "千代田1-1"
            Pick(frm, TODOKE, "btnAdrToZip")
            Assert.Equal("100-0001", Text(frm, TODOKE, "txtTodoke_kokyaku_zip"))
        End Using
    End Sub

    <Fact>
    Public Sub Editor4AddressSearchFillsTheChosenAddress()
        TestDb.Reset()
        Using frm = Open(Of Frm420107M30P01V01_4)(STANDARD_4)
            ' Only part of an address is given; the search shows it in its caption and its first
            ' row is taken.
            Find(Of Control)(frm, TODOKE, "txtTodoke_kokyaku_adr1").Text = "千代田"
            Assert.StartsWith("住所検索:住所|千代田|", Pick(frm, TODOKE, "btnTodoke_kokyaku_adr").Single())
            ' The name stays empty, and the chosen address gives zip 100-0001, 東京都千代田区 and, in the
            ' second line, 千代田.
            AssertRecipient(frm, "", "100-0001", "東京都千代田区")
            Assert.Equal("千代田", Text(frm, TODOKE, "txtTodoke_kokyaku_adr2"))
        End Using
    End Sub

    <Fact>
    Public Sub AddressToZipTakesTheLongestMatchingAddressAndKeepsTheRestApart()
        TestDb.Reset()
        ' Both rows share the address 東京都 千代田区 千代田 一丁目, but only 1008999 has a large-business name
        ' (LrgLotCliNme).
        TestDb.Execute("INSERT INTO T021PostalCodeList (PslNum, AllPfcNme, D20CtyDivWadTwnVlgNme, LclAdrNme, D62AzaChoumeNme, LrgLotCliNme) VALUES" &
                       " ('1000002', '東京都', '千代田区', '千代田', '一丁目', ''), ('1008999', '東京都', '千代田区', '千代田', '一丁目', '大口事業所')")
        Dim postal = Utility.JISUtility.ConvertJisToZip("東京都千代田区", "千代田一丁目", "5番")
        ' The row without a large-business name wins, giving 1000002. The town and block join as
        ' 千代田一丁目, and the unmatched 5番 stays in the third line.
        Assert.Equal({"1000002", "東京都千代田区", "千代田一丁目", "5番"}, {postal.PslNum, postal.Kokyaku_adr1, postal.Kokyaku_adr2, postal.Kokyaku_adr3})
        ' Without the prefecture 東京都 no row matches, and the zip comes back empty.
        Assert.Equal("", Utility.JISUtility.ConvertJisToZip("千代田区", "千代田", "").PslNum)
    End Sub

    <Fact>
    Public Sub Editor6PostOfficeSearchForHoldAtOfficeFillsTheOfficeAndItsSortNumber()
        TestDb.Reset()
        ' There are two offices, and only 1000005 (丸の内) has a sort-number row, with parts 12, 34
        ' and 56.
        TestDb.Execute("INSERT INTO T021Office (OBsCod, OBsNme, OBsAdr, OBsPslNum) VALUES ('001', '丸の内郵便局', '東京都千代田区丸の内2-7-2', '1000005')," &
                       " ('002', '梅田郵便局', '大阪府大阪市北区梅田1-1', '5300001')")
        TestDb.Execute("INSERT INTO T021SortNo (PslNum, JISCD, DlvOBsCod, OfficeName, SrtNumTmnNum, SrtNumDlvStoNum, SrtNumDlvStoSrt)" &
                       " VALUES ('1000005', '13101', '001', '丸の内郵便局', '12', '34', '56')")
        Using frm = Open(Of Frm420107M30P01V01_6)(STANDARD_6)
            ' Hold at office is checked before the office search is used.
            Find(Of CheckBox)(frm, TODOKE, "chkTodoke_kyokudome_kbn").Checked = True
            Find(Of Control)(frm, TODOKE, "txtTodoke_kyokudome_zip").Text = "丸の内"
            ' The zip field holds the search word here, and the caption shows the search kind
            ' 局名・住所 and the word.
            Assert.StartsWith("郵便局検索:局名・住所|丸の内|", Pick(frm, TODOKE, "btnSearch").Single())
            ' The zip field gets the office name, the label its address in parentheses, the sort
            ' number its three parts joined as 12-34-56, and the delivery office its name from the
            ' sort-number row.
            Assert.Equal({"丸の内郵便局", "(東京都千代田区丸の内2-7-2)", "12-34-56", "丸の内郵便局"},
                         {"txtTodoke_kyokudome_zip", "lblTodoke_kyokudome", "lblShiwake_no_barcode", "lblHaitatsuten_nm"}.Select(Function(name) Text(frm, TODOKE, name)).ToArray())
            ' A typed office name or postal number is looked up when the field is left.
            Dim recipient = Find(Of ucl420107M30P01V01_Value_04)(frm, TODOKE)
            ' The data of the first search is cleared, so the values checked below can only come
            ' from the typed lookup.
            recipient.ClearkyokudomeData()
            Type(frm, "530-0001", TODOKE, "txtTodoke_kyokudome_zip")
            ' The typed 530-0001 is kept without its hyphen as 5300001, together with the address
            ' of 梅田郵便局.
            Assert.Equal({"5300001", "大阪府大阪市北区梅田1-1"}, {recipient.todoke_kyokudome_zip, recipient.todoke_kyokudome_adr})
        End Using
    End Sub

    <Fact>
    Public Sub Editor6HistoryFillsTheRecipientOfTheChosenShipment()
        TestDb.Reset()
        ' Two past shipments, kanri_no 1 and 2, go to different recipients.
        TestDb.Execute("INSERT INTO T070DpcPlnTrxHer_1 (com_member_id, com_pc_id, kanri_no, todoke_kokyaku1_nm, todoke_kokyaku_zip, todoke_kokyaku_adr1," &
                       " todoke_kokyaku_tel, todoke_kyokudome_kbn) VALUES ('0000000001', '001', '1', '古い送り先', '1000001', '東京都千代田区', '03-0000-0001', '0')," &
                       " ('0000000001', '001', '2', '新しい送り先', '5300001', '大阪府大阪市北区', '06-0000-0002', '0')")
        Using frm = Open(Of Frm420107M30P01V01_6)(STANDARD_6)
            Assert.StartsWith("お届け先履歴:", Pick(frm, TODOKE, "btnRireki").Single())
            ' The first history row is the shipment with kanri_no 2, and its zip 5300001 shows as
            ' 530-0001.
            AssertRecipient(frm, "新しい送り先", "530-0001", "大阪府大阪市北区")
        End Using
    End Sub

    <Fact>
    Public Sub Editor3AirportFillsTheRecipientAddressAndSizesComeFromTheSizeMaster()
        TestDb.Reset()
        ' The airport's zip 1440041 has a matching postal row in the next statement, from which
        ' the address is built.
        TestDb.Execute("INSERT INTO T021Airport (AirPrtCod, AirPrtNme, AirPrtPslNum, AirPrtLggAcePleNme, sort_no) VALUES ('HND', '羽田空港', '1440041', '国内線カウンター', 1)")
        TestDb.Execute("INSERT INTO T021PostalCodeList (PslNum, AllPfcNme, D20CtyDivWadTwnVlgNme, LclAdrNme, D62AzaChoumeNme) VALUES ('1440041', '東京都', '大田区', '羽田空港', '')")
        ' 空港 is not a template name, so Open makes a new template with it.
        Using frm = Open(Of Frm420107M30P01V01_3)("空港")
            Dim airport As DropDown = Find(Of DropDown)(frm, "Ucl420107M30P01V01_Value_131", "cmbKuko_delvrydaynumutlmapIds")
            ' Item 1 is 羽田空港, the only airport row, and selecting it fills the recipient.
            Assert.Equal("羽田空港", airport.GetItemText(airport.Items(1)))
            airport.SelectedIndex = 1
            ' The first address line joins prefecture, city and town (東京都大田区羽田空港), a full-width
            ' space and the luggage counter name, while the name stays empty.
            AssertRecipient(frm, "", "144-0041", "東京都大田区羽田空港　国内線カウンター")
            ' The size list of a normal parcel (a blank choice first).
            Dim sizes As ComboBox = Find(Of ComboBox)(frm, "Ucl420107M30P01V01_Value_07_021", "cmbSize_kbn")
            Assert.Equal({"", "060", "080", "100", "120", "140", "160", "170"}, sizes.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("VALUE"))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub Editor5UnknownProductNumberIsRegisteredThroughTheProductScreen()
        TestDb.Reset()
        ' field16 = '1' is set before the editor opens, and the registration below happens under
        ' that setting.
        TestDb.Execute("UPDATE T070SysControl SET field16 = '1'")
        Using frm = Open(Of Frm420107M30P01V01_5)("明細")
            Dim grid As FlexGridEx = Find(Of FlexGridEx)(frm, "Ucl420107M30P01V01_Value_171", "frgGrid")
            Dim rows As DataTable = DirectCast(grid.DataSource, DataTable)
            ' A blank row is added to the grid's DataTable so that grid row 1 can take the values
            ' below.
            rows.Rows.Add(rows.NewRow())
            grid(1, "shohin_cd") = "Z99"
            grid(1, "shohin_nm") = "新商品"
            grid(1, "shohin_suryo") = 4
            Dim col As Integer = ColOf(grid, "shohin_cd")
            ' The user has typed the number into the cell and leaves it.
            Dim seen = Answered(Sub() GetType(C1.Win.C1FlexGrid.C1FlexGrid).GetMethod("OnCellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                    Invoke(grid, {New DataGridViewCellEventArgs(col - 1, 1 - grid.Rows.Fixed)}))
            ' Last is used because the registration screen is the final dialog of the edit.
            Assert.StartsWith("商品マスタ登録:", seen.Last())
            Assert.Equal("Z99", grid(1, "shohin_cd"))
        End Using
        Dim product As DataRow = TestDb.Query("SELECT * FROM T070PdtMst WHERE shohin_cd = 'Z99'").Rows.Cast(Of DataRow).Single()
        ' The stored row keeps the name 新商品 and the quantity 4, and it is not a set product.
        Assert.Equal({"新商品", "4", "0"}, {CStr(product("shohin_nm")), Convert.ToString(product("shohin_suryo")), CStr(product("setshohin_kbn"))})
        ' The entity lookup for non-set products finds the new number as well.
        Assert.NotNull(Entity.T070PdtMst.FindByPrimaryKeyNotSetShohin("Z99", Nothing))
    End Sub

    <Fact>
    Public Sub Editor4OffersTheAddServiceOnlyWhenTheMemberTakesCashOnDelivery()
        TestDb.Reset()
        ' A tracking-number range is added for the member, with its values given in the table's
        ' column order.
        TestDb.Execute("INSERT INTO T070MemberTuisekiNoWaku VALUES ('0000000001', '001', '2', '105', 5)")
        For Each sokin As String In {"0", "1"}
            ' The setting is changed before each editor is opened: one editor for '0' and one for
            ' '1'.
            TestDb.Execute("UPDATE T070PodStg SET daibiki_sokin_kbn = :p0", sokin)
            Using frm = Open(Of Frm420107M30P01V01_4)(STANDARD_4)
                ' Mail kind rdoYubin_sbt9 is chosen first, and the add-service box is then enabled
                ' only when daibiki_sokin_kbn is '1'.
                Find(Of RadioButton)(frm, "Ucl420107M30P01V01_Value_02_031", "rdoYubin_sbt9").Checked = True
                Assert.Equal(sokin = "1", Find(Of Control)(frm, "Ucl420107M30P01V01_Value_08_021", "CmbAddService").Enabled)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub CashOnDeliveryKindFollowsTheSettingsTheLedgerAndTheLinkedShops()
        TestDb.Reset()
        ' The lookups below get only a head with member, PC and user; the rest of the data stays
        ' empty.
        Dim data As New Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData
        data.Head.com_member_id = "0000000001"
        data.Head.com_pc_id = "001"
        data.Head.login_user_id = "user01"
        Dim row As DataRow = Nothing, table As DataTable = Nothing, shops As DataTable = Nothing, linkage As DataTable = Nothing
        Dim kbn As String = ""
        ' The lambda captures row, table and kbn, so what the call writes back into kbn is visible
        ' after each Standard() call.
        Dim Standard = Function() BizCommon.GetDaibikiKbnStandard(data, row, table, kbn, BizCommon.GETKIND.Normal)
        ' The seeded settings send no cash on delivery.
        Assert.False(Standard())
        ' Sending cash on delivery without bundling gives kind 1.
        TestDb.Execute("UPDATE T070PodStg SET daibiki_sokin_kbn = '1', matome_use = '0'")
        Assert.True(Standard())
        Assert.Equal("1", kbn)
        ' Bundling needs both the setting and the fare calculation of the ledger.
        TestDb.Execute("UPDATE T070PodStg SET matome_use = '1'")
        ' With bundling on, the shipping call with GETKIND.INPUT gives kind 2.
        Assert.True(BizCommon.GetDaibikiKbnSyukka(data, row, table, kbn, BizCommon.GETKIND.INPUT))
        Assert.Equal("2", kbn)
        TestDb.Execute("UPDATE T070MemberFarDic SET FarClcPbyFlg = '0'")
        ' With the ledger's fare calculation off, the standard call gives kind 1 again, although
        ' bundling stays on.
        Assert.True(Standard())
        Assert.Equal("1", kbn)
        ' Branch linkage needs the user's linked shop; nationwide linkage the branch pickup linkage.
        Assert.False(BizCommon.GetDaibikiKbnShitenCyokusetsu(data, row, table, shops, kbn, BizCommon.GETKIND.JITTAKBN))
        Assert.False(BizCommon.GetDaibikiKbnZenkoku(data, row, table, shops, linkage, kbn, BizCommon.GETKIND.JITTAKBN))
        TestDb.Execute("UPDATE T070MemberLinDic SET siten_ren_kahi_kbn = '1', lin_shop_cop_cd = '01', lin_shop_cd = '001'")
        TestDb.Execute("INSERT INTO T070MemberBchShpLnkageDic (com_member_id, com_pc_id, login_user_id, lin_shop_cop_cd, lin_shop_cd)" &
                       " VALUES ('0000000001', '001', 'user01', '01', '001')")
        ' With the linked shop and the linkage record in place, the branch call finds shop 001.
        Assert.True(BizCommon.GetDaibikiKbnShitenCyokusetsu(data, row, table, shops, kbn, BizCommon.GETKIND.JITTAKBN))
        Assert.Equal("001", shops.Rows(0)("lin_shop_cd"))
        ' The nationwide call then returns the single linkage row inserted above.
        Assert.True(BizCommon.GetDaibikiKbnZenkoku(data, row, table, shops, linkage, kbn, BizCommon.GETKIND.JITTAKBN))
        Assert.Equal(1, linkage.Rows.Count)
        ' Freight paid by the recipient with cash on delivery follows the ledger's application (parcels).
        data.Head.input_kbn = "1"
        ' With input_kbn "1" and the seeded ledger, CheckUnchinKahi gives False; setting
        ' fpd_shinnsei098 to '1' makes it True.
        Assert.False(ServiceBase.CheckUnchinKahi(data))
        TestDb.Execute("UPDATE T070MemberFarDic SET fpd_shinnsei098 = '1'")
        Assert.True(ServiceBase.CheckUnchinKahi(data))
    End Sub

End Class
