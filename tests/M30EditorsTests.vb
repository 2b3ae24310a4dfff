Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M30P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>
''' Part M30P01V01, the editors 1 (かんたん ゆうパック), 2 (かんたん 郵便), 3 (詳細 ゆうパック), 5 (出荷先発行 ゆうパック)
''' and 7 (R-PS連携): a template is created with some fields and keep flags, registered, chosen again
''' and found as it was saved. The helpers are those of M30Tests.vb.
''' </summary>
Partial Public Class M30Tests

    ''' <summary>Types a name and presses 新規作成; the editor opens the body for the new template.</summary>
    Private Shared Sub NewTemplate(frm As Form, name As String)
        ' The name must be typed before 新規作成, because the new template takes it.
        TypeName(frm, name)
        Click(frm, "btnNewTemplate")
    End Sub

    ''' <summary>記事１ (shown, not kept) and 記事２ as every editor has them.</summary>
    Private Shared Sub FillKiji(frm As Form)
        ' This Find overload searches inside the named group control, because several groups hold
        ' controls with the same names.
        Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_061", "txtKiji1_nm").Text = "記事1"
        Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_061", "txtKiji2_nm").Text = "記事2"
        ' IsTemplateEnable on the label is the "shown" flag of 記事１.
        Find(Of TemplateLabelEx)(frm, "Ucl420107M30P01V01_Value_061", "lblKiji1_nm").IsTemplateEnable = True
        ' The keep buttons are on tab 1. The editor returns to tab 0 afterwards, so the body tab
        ' is current again for the next steps.
        Find(Of TabControl)(frm, "TabControlEx1").SelectedIndex = 1
        SetKeep(Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_061", "btnKiji1_nm"), ToggleState.Off)
        SetKeep(Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_061", "btnKiji2_nm"), ToggleState.On)
        Find(Of TabControl)(frm, "TabControlEx1").SelectedIndex = 0
    End Sub

    ''' <summary>Clicks the keep button if it is not in that state (the editors start them differently).</summary>
    Private Shared Sub SetKeep(btn As ToggleButton, state As ToggleState)
        ' PerformClick toggles the button, so it is clicked only when the state differs. Clicking
        ' unconditionally would undo a button that already starts in the wanted state.
        If btn.ToggleState <> state Then btn.PerformClick()
    End Sub

    Private Shared Sub AssertKijiReloaded(frm As Form)
        Assert.Equal("記事1", Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_061", "txtKiji1_nm").Text)
        Assert.Equal("記事2", Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_061", "txtKiji2_nm").Text)
        Assert.True(Find(Of TemplateLabelEx)(frm, "Ucl420107M30P01V01_Value_061", "lblKiji1_nm").IsTemplateEnable)
        Assert.Equal(ToggleState.Off, Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_061", "btnKiji1_nm").ToggleState)
        Assert.Equal(ToggleState.On, Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_061", "btnKiji2_nm").ToggleState)
    End Sub

    ''' <summary>The head row as saved, and the flags of 記事 (記事１ shown, not kept; 記事２ not shown, kept).</summary>
    Private Shared Function SavedHead(name As String, entryType As String) As DataRow
        ' The head of a template is split over three tables that share member, PC and template id.
        ' Single() requires exactly one template with that name.
        Dim head As DataRow = TestDb.Query("SELECT * FROM T070DTplpcPlnTrxHer_1 JOIN T070DTplpcPlnTrxHer_2 USING (com_member_id, com_pc_id, tpl_id)" &
                                           " JOIN T070DTplpcPlnTrxHer_3 USING (com_member_id, com_pc_id, tpl_id) WHERE tpl_nm = :p0", name).Rows.Cast(Of DataRow).Single()
        Assert.Equal(entryType, head("entry_type"))
        Dim setting As DataRow = TemplateRows("T070TplDpcPlnTrxCnf_1", name).Rows(0)
        ' The flags are two characters: the first is keep and the second is shown. 記事１ is shown
        ' and not kept, so it reads "01", and 記事２ is kept and not shown, so it reads "10".
        Assert.Equal("01", setting("kiji1_nm"))
        Assert.Equal("10", setting("kiji2_nm"))
        Return head
    End Function

    Private Shared Function Grid(frm As Form) As FlexGridEx
        Return Find(Of FlexGridEx)(frm, "Ucl420107M30P01V01_Value_171", "frgGrid")
    End Function

    ''' <summary>Two product rows typed into the detail grid (each edit on the new-row line adds a row).</summary>
    Private Shared Sub FillDetail(frm As Form)
        ' The rows are added to the DataTable bound to the grid instead of being typed into cells.
        ' Sel is 0, so neither row starts ticked.
        Dim rows As DataTable = DirectCast(Grid(frm).DataSource, DataTable)
        For Each item In {({"A01", "りんご", "2"}), ({"B02", "みかん", "3"})}
            Dim row As DataRow = rows.NewRow()
            row("Sel") = 0
            row("shohin_cd") = item(0)
            row("shohin_nm") = item(1)
            row("shohin_suryo") = item(2)
            row("tax_rate_kbn") = "8"
            rows.Rows.Add(row)
        Next
    End Sub

    Private Shared Sub AssertDetailSaved(name As String)
        ' The detail rows are found through the head's name. Ordering by meisai_no puts them in
        ' the order they were added.
        Dim details As DataTable = TestDb.Query("SELECT d.* FROM T070TplDpcPlnTrxBDw d JOIN T070DTplpcPlnTrxHer_1 h ON h.com_member_id = d.com_member_id" &
                                                " AND h.com_pc_id = d.com_pc_id AND h.tpl_id = d.tpl_id WHERE h.tpl_nm = :p0 ORDER BY d.meisai_no", name)
        Assert.Equal({"A01", "B02"}, details.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("shohin_cd"))).ToArray())
        ' meisai_no comes from the database as an integer type, so it is converted to Long before
        ' comparing. The rows were numbered 1 and 2 in the order FillDetail added them.
        Assert.Equal({1L, 2L}, details.Rows.Cast(Of DataRow).Select(Function(r) CLng(r("meisai_no"))).ToArray())
        Assert.Equal("みかん", details.Rows(1)("shohin_nm"))
        Assert.Equal("8", details.Rows(0)("tax_rate_kbn"))
    End Sub

    Private Shared Sub AssertDetailReloaded(frm As Form)
        Dim g As FlexGridEx = Grid(frm)
        ' Row 0 is the header, so rows 1 and 2 are the two products. The quantity "3" is compared
        ' as a Decimal, whatever type the cell holds.
        Assert.Equal("A01", g(1, "shohin_cd"))
        Assert.Equal("みかん", g(2, "shohin_nm"))
        Assert.Equal(3D, Convert.ToDecimal(g(2, "shohin_suryo")))
    End Sub

    ''' <summary>
    ''' 新規作成, the fields <paramref name="fill"/> sets, 記事 and the product rows where the editor has
    ''' them, 登録; then the template is chosen again and 記事 and the rows are checked.
    ''' </summary>
    Private Shared Sub RegisterAndChoose(frm As Form, name As String, fill As Action)
        ' Controls.Find with True searches all nested controls, so this detects whether the editor
        ' has a 記事 group at all. Editor 2 has none, so FillKiji and AssertKijiReloaded are skipped
        ' there.
        Dim hasKiji As Boolean = frm.Controls.Find("Ucl420107M30P01V01_Value_061", True).Any()
        Dim hasDetail As Boolean = frm.Controls.Find("Ucl420107M30P01V01_Value_171", True).Any()
        Using answerer As New DialogAnswerer()
            NewTemplate(frm, name)
            fill()
            If hasDetail Then FillDetail(frm)
            If hasKiji Then FillKiji(frm)
            Click(frm, "btnSubmit")
            ' The message of completion is expected to be the last dialog recorded during 登録.
            Assert.Contains("入力テンプレートデータを登録しました。", answerer.Seen.Last())

            Choose(frm, name)
            ' The template presets no designated place, so its keep button is not marked.
            Assert.All(frm.Controls.Find("btnShiteibasyo_flg", True), Sub(b) Assert.False(b.Font.Bold, b.Parent.Name))
            If hasKiji Then AssertKijiReloaded(frm)
            If hasDetail Then AssertDetailReloaded(frm)
        End Using
    End Sub

    <Fact>
    Public Sub Editor1RegistersAndReloadsATemplate()
        TestDb.Reset()
        ' Editor 1 has no detail grid, so only the fields, 記事 and the checks after choosing apply.
        Using frm As New Frm420107M30P01V01_1()
            frm.Show()
            RegisterAndChoose(frm, "かんたん",
                Sub()
                    Find(Of RadioButtonEx)(frm, "Ucl420107M30P01V01_Value_021", "rdoChaku_sbt").Checked = True
                    Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_041", "txtTodoke_kokyaku1_nm").Text = "山田"
                    Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_071", "txtShohin_nm").Text = "品物"
                    Find(Of CheckBoxEx)(frm, "Ucl420107M30P01V01_Value_071", "chkWaremono_Kbn").Checked = True
                End Sub)
            Assert.True(Find(Of RadioButtonEx)(frm, "Ucl420107M30P01V01_Value_021", "rdoChaku_sbt").Checked)
            Assert.Equal("山田", Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_041", "txtTodoke_kokyaku1_nm").Text)
            Assert.Equal("品物", Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_071", "txtShohin_nm").Text)
            Assert.True(Find(Of CheckBoxEx)(frm, "Ucl420107M30P01V01_Value_071", "chkWaremono_Kbn").Checked)
            ' Once a template has been chosen, its delete button is enabled.
            Assert.True(Find(Of FunctionButton)(frm, "btnDelete").Enabled)
        End Using
        Dim head As DataRow = SavedHead("かんたん", "01")
        ' Ticking rdoChaku_sbt is saved as motochaku_sbt "1".
        Assert.Equal("1", head("motochaku_sbt"))
        Assert.Equal("山田", head("todoke_kokyaku1_nm"))
        Assert.Equal("1", head("waremono_kbn"))
        ' The product name typed in the body is stored in the detail table, not in the head.
        Assert.Equal("品物", TemplateRows("T070TplDpcPlnTrxBDw", "かんたん").Rows(0)("shohin_nm"))
    End Sub

    ''' <summary>The groups keep their inputs inside (お届け先's mail rows, editor 3's 空港・ゴルフ・スキー keep toggles) and a fixed label a whole line (料金's 料金／運賃).</summary>
    <Fact>
    Public Sub Editor1sGroupsHoldTheirInputsAndEachFixedLabelALine()
        TestDb.Reset()
        Using frm As New Frm420107M30P01V01_1()
            frm.Show()
            Dim todoke = Find(Of Control)(frm, "Ucl420107M30P01V01_Value_041")
            ' Every child must end within its group's height, and its name is the assertion
            ' message.
            Assert.All(todoke.Controls.Cast(Of Control)(), Sub(c) Assert.True(c.Bottom <= todoke.Height, c.Name))
            Dim fee = Find(Of Control)(frm, "Ucl420107M30P01V01_Value_091")
            ' Only labels of fixed size are checked: each must be taller than one line of its
            ' font.
            Assert.All(fee.Controls.OfType(Of Label)().Where(Function(l) Not l.AutoSize), Sub(l) Assert.True(l.Height > l.Font.Height, l.Name))
        End Using
        Using frm As New Frm420107M30P01V01_3()
            frm.Show()
            Dim airport = Find(Of Control)(frm, "Ucl420107M30P01V01_Keep_131")
            Assert.All(airport.Controls.Cast(Of Control)(), Sub(c) Assert.True(c.Bottom <= airport.Height, c.Name))
        End Using
    End Sub

    <Fact>
    Public Sub Editor2RegistersAndReloadsATemplate()
        TestDb.Reset()
        Using frm As New Frm420107M30P01V01_2()
            frm.Show()
            ' This editor has no 記事: お届け先の名前 is shown and not kept instead.
            RegisterAndChoose(frm, "かんたん郵便",
                Sub()
                    Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_04_011", "txtTodoke_kokyaku1_nm").Text = "佐藤"
                    Find(Of TemplateLabelEx)(frm, "Ucl420107M30P01V01_Value_04_011", "lblTodoke_kokyaku_nm").IsTemplateEnable = True
                    Find(Of TabControl)(frm, "TabControlEx1").SelectedIndex = 1
                    SetKeep(Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_04_011", "btnTodoke_kokyaku_nm"), ToggleState.Off)
                End Sub)
            Assert.Equal("佐藤", Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_04_011", "txtTodoke_kokyaku1_nm").Text)
            Assert.True(Find(Of TemplateLabelEx)(frm, "Ucl420107M30P01V01_Value_04_011", "lblTodoke_kokyaku_nm").IsTemplateEnable)
            Assert.Equal(ToggleState.Off, Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_04_011", "btnTodoke_kokyaku_nm").ToggleState)
        End Using
        ' SavedHead is not used for editor 2, because it checks the 記事 flags this editor lacks.
        ' Only the first head table is read.
        Dim head As DataRow = TemplateRows("T070DTplpcPlnTrxHer_1", "かんたん郵便").Rows.Cast(Of DataRow).Single()
        Assert.Equal("02", head("entry_type"))
        Assert.Equal("佐藤", head("todoke_kokyaku1_nm"))
        ' Shown and not kept gives "01", the same coding as 記事１.
        Assert.Equal("01", TemplateRows("T070TplDpcPlnTrxCnf_1", "かんたん郵便").Rows(0)("todoke_kokyaku1_nm"))
    End Sub

    <Fact>
    Public Sub Editor3RegistersAndReloadsATemplateWithItsProductRows()
        TestDb.Reset()
        Using frm As New Frm420107M30P01V01_3()
            frm.Show()
            RegisterAndChoose(frm, "詳細",
                Sub()
                    ' Choosing rdoDaibiki_sbt is saved as daibiki_sbt "1".
                    Find(Of RadioButtonEx)(frm, "Ucl420107M30P01V01_Value_02_021", "rdoDaibiki_sbt").Checked = True
                    Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_01_011", "txtOkyakusama_kanri_no").Text = "K-3"
                    Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_161", "txtFree_biko01").Text = "メモ3"
                End Sub)
            Assert.True(Find(Of RadioButtonEx)(frm, "Ucl420107M30P01V01_Value_02_021", "rdoDaibiki_sbt").Checked)
            Assert.Equal("K-3", Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_01_011", "txtOkyakusama_kanri_no").Text)
            Assert.Equal("メモ3", Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_161", "txtFree_biko01").Text)
        End Using
        Dim head As DataRow = SavedHead("詳細", "03")
        Assert.Equal("1", head("daibiki_sbt"))
        Assert.Equal("K-3", head("okyakusama_kanri_no"))
        AssertDetailSaved("詳細")
    End Sub

    <Fact>
    Public Sub Editor5LocksTheSourceMemberAndRegistersAndReloadsATemplate()
        TestDb.Reset()
        ' This row links the source user to one destination. The destination dropdown's value is
        ' member, PC and user joined by commas.
        TestDb.Execute("INSERT INTO T070MemberHndlngPlcLnkageDic (com_member_id, com_pc_id, login_user_id, login_user_nm, saki_com_member_id, saki_com_pc_id, saki_login_user_id, saki_login_user_nm)" &
                       " VALUES ('0000000001', '001', 'user01', '本社', '0000000002', '001', 'user02', '倉庫')")
        Using frm As New Frm420107M30P01V01_5()
            frm.Show()
            Dim moto As DropDown = Find(Of DropDown)(frm, "Ucl420107M30P01V01_Value_101", "cmbMoto_commember_id")
            Dim saki As DropDown = Find(Of DropDown)(frm, "Ucl420107M30P01V01_Value_11_011", "cmbSaki_com_member_id")
            RegisterAndChoose(frm, "出荷先ゆうパック",
                Sub()
                    ' The source member is locked, and its keep button is in the Pressed state
                    ' rather than On or Off.
                    Assert.False(moto.Enabled)
                    Assert.Equal(ToggleState.Pressed, Find(Of ToggleButton)(frm, "Ucl420107M30P01V01_Keep_101", "btnMoto_commember_id").ToggleState)
                    saki.SelectedValue = "0000000002,001,user02"
                End Sub)
            Assert.Equal("0000000002,001,user02", saki.SelectedValue)
            Assert.False(moto.Enabled)
        End Using
        ' The head must carry entry_type "05", matching the editor's number, as "01" and "03" do
        ' for editors 1 and 3.
        Dim head As DataRow = SavedHead("出荷先ゆうパック", "05")
        Assert.Equal("0000000002", head("saki_com_member_id"))
        Assert.Equal("user02", head("saki_login_user_id"))
        AssertDetailSaved("出荷先ゆうパック")
    End Sub

    <Fact>
    Public Sub Editor5ProductPickedOnTheNewRowLineFillsANewRow()
        TestDb.Reset()
        AddProduct("P01", "りんご")
        Using frm = Open(Of Frm420107M30P01V01_5)("明細")
            Dim g As FlexGridEx = Grid(frm)
            ' Row 1 is the new-row line while the table is empty, and the cursor is put on its
            ' product code cell before the button is clicked.
            g.Select(1, ColOf(g, "shohin_cd"))
            Answered(Sub() ClickCellButton(g, 1, "shohin_cd"))
            Assert.Equal({"P01", "りんご"}, {g(1, "shohin_cd"), g(1, "shohin_nm")})
            ' Picking on the new-row line adds exactly one row to the bound table.
            Assert.Equal(1, DirectCast(g.DataSource, DataTable).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Editor7RegistersAndReloadsATemplate()
        TestDb.Reset()
        ' A branch link row is needed for editor 7.
        TestDb.Execute("INSERT INTO T070MemberBchShpLnkageDic (com_member_id, com_pc_id, login_user_id, lin_shop_cop_cd, lin_shop_cd, lin_shop_nm)" &
                       " VALUES ('0000000001', '001', 'user01', '01', '001', '本店')")
        Using frm As New Frm420107M30P01V01_7()
            frm.Show()
            RegisterAndChoose(frm, "R-PS", Sub() Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_161", "txtFree_biko01").Text = "メモ7")
            Assert.Equal("メモ7", Find(Of EditText)(frm, "Ucl420107M30P01V01_Value_161", "txtFree_biko01").Text)
            ' 本店 makes the pickup a branch choice: setting the enabled state again keeps its fields locked.
            Find(Of ucl420107M30P01V01_Value_12)(frm, "Ucl420107M30P01V01_Value_121").SetControlEnabled()
            Assert.False(Find(Of Control)(frm, "Ucl420107M30P01V01_Value_121", "txtSyuka_kokyaku_tel").Enabled)
        End Using
        ' The returned row is not needed, but the call still checks entry_type "07" and the 記事
        ' flags.
        SavedHead("R-PS", "07")
        AssertDetailSaved("R-PS")
    End Sub

    ''' <summary>
    ''' Registers a template with the first keep button of the group off and the others kept, and
    ''' chooses it in a new editor: each button shows its own field's flag.
    ''' </summary>
    Private Shared Sub AssertKeepFlagsReload(Of F As {Form, New})(group As String, offButton As String, ParamArray onButtons As String())
        ' The name includes the editor's type name, so the three calls made after a single reset
        ' register templates that do not clash.
        Dim name As String = "保持" & GetType(F).Name
        Using frm As New F()
            frm.Show()
            ' The first button of the group is set Off and the rest On, and the template is
            ' registered with those states.
            RegisterAndChoose(frm, name,
                Sub()
                    Find(Of TabControl)(frm, "TabControlEx1").SelectedIndex = 1
                    SetKeep(Find(Of ToggleButton)(frm, group, offButton), ToggleState.Off)
                    For Each button In onButtons
                        SetKeep(Find(Of ToggleButton)(frm, group, button), ToggleState.On)
                    Next
                    Find(Of TabControl)(frm, "TabControlEx1").SelectedIndex = 0
                End Sub)
        End Using
        ' A new editor is opened on the saved template, so the states come from the database and
        ' not from the first form.
        Using frm = Open(Of F)(name)
            Assert.Equal(ToggleState.Off, Find(Of ToggleButton)(frm, group, offButton).ToggleState)
            Assert.All(onButtons, Sub(button) Assert.Equal(ToggleState.On, Find(Of ToggleButton)(frm, group, button).ToggleState))
        End Using
    End Sub

    <Fact>
    Public Sub KeepButtonsOfPhoneSameAsPickupAndThicknessReloadTheirOwnFlags()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T070MemberBchShpLnkageDic (com_member_id, com_pc_id, login_user_id, lin_shop_cop_cd, lin_shop_cd, lin_shop_nm)" &
                       " VALUES ('0000000001', '001', 'user01', '01', '001', '本店')")
        ' The first button named is the one set Off, and the rest are set On.
        AssertKeepFlagsReload(Of Frm420107M30P01V01_7)("Ucl420107M30P01V01_Keep_05_021", "btnGoirai_kokyaku_key_cd", "btnGoirai_kokyaku_tel", "btnGoirai_syuka_doitsu_kbn")
        AssertKeepFlagsReload(Of Frm420107M30P01V01_2)("Ucl420107M30P01V01_Keep_07_011", "btnShohin_jyuryo_amn", "btnAtsusa_kbn")
        AssertKeepFlagsReload(Of Frm420107M30P01V01_4)("Ucl420107M30P01V01_Keep_07_031", "btnShohin_jyuryo_amn", "btnAtsusa_kbn")
    End Sub

    <Fact>
    Public Sub Editor6CancelledPostOfficeSearchDropsTheOfficeChosenBefore()
        TestDb.Reset()
        ' The office and its sort numbers are stored for postal code 1000005. The sort-number
        ' fields "12", "34" and "56" are shown joined as "12-34-56".
        TestDb.Execute("INSERT INTO T021Office (OBsCod, OBsNme, OBsAdr, OBsPslNum) VALUES ('001', '丸の内郵便局', '東京都千代田区丸の内2-7-2', '1000005')")
        TestDb.Execute("INSERT INTO T021SortNo (PslNum, JISCD, DlvOBsCod, OfficeName, SrtNumTmnNum, SrtNumDlvStoNum, SrtNumDlvStoSrt)" &
                       " VALUES ('1000005', '13101', '001', '丸の内郵便局', '12', '34', '56')")
        Using frm = Open(Of Frm420107M30P01V01_6)(STANDARD_6)
            Find(Of CheckBox)(frm, TODOKE, "chkTodoke_kyokudome_kbn").Checked = True
            Find(Of Control)(frm, TODOKE, "txtTodoke_kyokudome_zip").Text = "丸の内"
            Pick(frm, TODOKE, "btnSearch")
            Assert.Equal("12-34-56", Text(frm, TODOKE, "lblShiwake_no_barcode"))
            ' Cancel answers the second search dialog, which must then clear the office chosen by
            ' the first.
            Using answerer As New DialogAnswerer(DialogResult.Cancel)
                Find(Of Button)(frm, TODOKE, "btnSearch").PerformClick()
            End Using
            Dim recipient = Find(Of ucl420107M30P01V01_Value_04)(frm, TODOKE)
            ' The text box, the recipient control's zip and address values, and the barcode label
            ' must all be empty.
            Assert.Equal({"", "", "", ""}, {Text(frm, TODOKE, "txtTodoke_kyokudome_zip"), recipient.todoke_kyokudome_zip, recipient.todoke_kyokudome_adr, Text(frm, TODOKE, "lblShiwake_no_barcode")})
        End Using
    End Sub

    <Fact>
    Public Sub Editor7AddressToZipKeepsTheRequesterZipCopiedFromThePickup()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO T070MemberBchShpLnkageDic (com_member_id, com_pc_id, login_user_id, lin_shop_cop_cd, lin_shop_cd, lin_shop_nm)" &
                       " VALUES ('0000000001', '001', 'user01', '01', '001', '本店')")
        ' The requester group is named once, because every lookup below goes through it.
        Const GOIRAI As String = "Ucl420107M30P01V01_Value_05_021"
        Using frm = Open(Of Frm420107M30P01V01_7)("依頼主")
            ' The pickup postal code does not belong to the address typed with it, so a lookup
            ' from the address could only change the requester's postal code.
            Find(Of Control)(frm, "Ucl420107M30P01V01_Value_121", "txtSyuka_kokyaku_zip").Text = "100-0005"
            Find(Of Control)(frm, "Ucl420107M30P01V01_Value_121", "txtSyuka_kokyaku_adr1").Text = "北海道どこか"
            ' 集荷先と同一 copies the pickup into the requester and locks its fields.
            Find(Of CheckBox)(frm, GOIRAI, "chkGoirai_syuka_doitsu_kbn1").Checked = True
            Dim zip As String = Text(frm, GOIRAI, "txtGoirai_kokyaku_zip")
            Assert.Contains("100", zip)
            ' Looking up the postal code from the copied address must leave the copied postal code
            ' unchanged.
            Pick(frm, GOIRAI, "btnAdrToZip")
            Assert.Equal(zip, Text(frm, GOIRAI, "txtGoirai_kokyaku_zip"))
        End Using
    End Sub

    <Fact>
    Public Sub ClearingTheProductOfEditors2And4ClearsItsWeight()
        TestDb.Reset()
        AddProduct("P01", "りんご")
        ' Both editors are opened before the loop. Each is disposed by the Using inside it.
        For Each frm As Form In {Open(Of Frm420107M30P01V01_2)("重さ"), Open(Of Frm420107M30P01V01_4)(STANDARD_4)}
            Using frm
                ' The product group has a different name in each editor.
                Dim product As Control = Find(Of Control)(frm, If(TypeOf frm Is Frm420107M30P01V01_2, "Ucl420107M30P01V01_Value_07_011", "Ucl420107M30P01V01_Value_07_031"))
                Pick(frm, product.Name, "btnShohin_nm")
                Assert.Equal("りんご", Text(frm, product.Name, "txtShohin_nm"))
                Assert.NotEqual("", Text(frm, product.Name, "txtShohin_jyuryo_amn"))
                ' A click on the name label clears the product.
                FormActions.Invoke(product, "lblShohin_nm_Click", product, EventArgs.Empty)
                Assert.Equal({"", ""}, {Text(frm, product.Name, "txtShohin_nm"), Text(frm, product.Name, "txtShohin_jyuryo_amn")})
            End Using
        Next
    End Sub

    <Fact>
    Public Sub KeepTabOpensOnlyOnceATemplateIsAcceptedAndAltASelectsAllProductRows()
        TestDb.Reset()
        Using frm As New Frm420107M30P01V01_3()
            frm.Show()
            Dim tabs As TabControl = Find(Of TabControl)(frm, "TabControlEx1")
            ' Before any template is accepted, a change to tab 1 does not take, and the index
            ' stays at 0.
            tabs.SelectedIndex = 1
            Assert.Equal(0, tabs.SelectedIndex)
            Using answerer As New DialogAnswerer()
                NewTemplate(frm, "タブ")
            End Using
            tabs.SelectedIndex = 1
            ' After 新規作成 is accepted, the keep tab can be selected.
            Assert.Equal(1, tabs.SelectedIndex)
            tabs.SelectedIndex = 0

            FillDetail(frm)
            ' OnKeyDown is protected, so Alt+A reaches the form through reflection.
            frm.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, {New KeyEventArgs(Keys.A Or Keys.Alt)})
            Assert.True(Find(Of CheckBoxEx)(frm, "Ucl420107M30P01V01_Value_171", "chkSelectAll").Checked)
            ' Sel is converted to Int64 before comparing, so every row must read 1 whatever
            ' integer type the table stores.
            Assert.All(DirectCast(Grid(frm).DataSource, DataTable).Rows.Cast(Of DataRow), Sub(r) Assert.Equal(1L, Convert.ToInt64(r("Sel"))))
        End Using
    End Sub

End Class
