Imports System.Reflection
Imports System.Windows.Forms
Imports C1.Win.C1FlexGrid
Imports jp.pelrora.LabelPrintClient.H02P01V01
Imports jp.pelrora.LabelPrintClient.M12P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>
''' Shipment entry (H02P01V01, ゆうパック新規 / 郵便商品新規) as the delivery-group list M12P01V01 opens it, its
''' enclosed-items grid, and the label-instruction screen (H02P01V02) it opens for the shipments it
''' registered. The groups are those of M12Tests: G1 (customers C1, C2), G2 (C3).
''' </summary>
Public Class ShipmentEntryTests

    ''' <summary>
    ''' The enclosed-items grid, found by its control name on the entry form.
    ''' </summary>
    Private Shared Function Items(frm As Control) As FlexGridEx
        Return Find(Of FlexGridEx)(frm, "frgGrid")
    End Function

    ''' <summary>Types a value into a cell as the user does (typing on the new-row line adds a row).</summary>
    Private Shared Sub TypeCell(grid As FlexGridEx, row As Integer, col As String, value As String)
        ' ColOf gives the grid's column index for the field name.
        Dim c As Integer = ColOf(grid, col)
        ' The event arguments are zero-based, while the grid's indexes count its fixed row and
        ' column, so one is taken off each.
        Dim args As New DataGridViewCellValueEventArgs(c - 1, row - 1) With {.Value = value}
        ' OnCellValuePushed is non-public and declared on C1FlexGrid, so it is reached through
        ' reflection on that type and invoked on the FlexGridEx.
        GetType(C1FlexGrid).GetMethod("OnCellValuePushed", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {args})
    End Sub

    ''' <summary>An item typed on the new-row line: code, quantity, unit price and tax-rate code.</summary>
    Private Shared Sub AddItem(frm As Control, code As String, quantity As String, price As String, taxRate As String)
        Dim grid As FlexGridEx = Items(frm)
        ' The last row is the new-row line. Typing the code there adds a row, and the other three
        ' values go into the same index, which is now the item row.
        Dim row As Integer = grid.Rows.Count - 1
        TypeCell(grid, row, "shohin_cd", code)
        TypeCell(grid, row, "shohin_suryo", quantity)
        TypeCell(grid, row, "shohin_tanka", price)
        TypeCell(grid, row, "tax_rate_kbn", taxRate)
    End Sub

    ''' <summary>The entry screen of entry type <paramref name="entryType"/> for group <paramref name="group"/>, shown.</summary>
    Private Shared Function OpenEntry(group As String, entryType As String) As MainForm
        ' The list of one dictionary carries only the group code, which is how the tests open the
        ' screen without the list.
        Dim frm As New MainForm("3", New List(Of Dictionary(Of String, String)) From {New Dictionary(Of String, String) From {{"todoke_group_cd", group}}}, entryType)
        frm.Show()
        Return frm
    End Function

    Private Shared Function Column(sql As String) As String()
        ' Convert.ToString turns DBNull into an empty string, so null results compare as "".
        Return TestDb.Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r(0))).ToArray()
    End Function

    ''' <summary>The list M12P01V01 with the groups of the given rows ticked.</summary>
    Private Shared Function OpenList(ParamArray ticked As Integer()) As Frm420107M12P01V01
        Dim list As New Frm420107M12P01V01()
        list.Show()
        For Each row In ticked
            ' Row 1 is G1 and row 2 is G2 in the order M12Tests.Seed gives the list.
            Find(Of FlexGridEx)(list, "frgGrid")(row, "選択") = True
        Next
        Return list
    End Function

    <Fact>
    Public Sub NewYupackWithDataLinkageRegistersOneShipmentPerDestinationWithTheItems()
        M12Tests.Seed()
        ' With this flag on, the list opens the form class MainForm_1 with the data-linkage title
        ' checked below.
        TestDb.Execute("UPDATE T070MemberDic SET ReservLnkageUtlPbyFlg = '1'")
        Dim opened As String = Nothing
        Using answerer As New DialogAnswerer(), list As Frm420107M12P01V01 = OpenList(1)
            ' The answerer gets a handler for the entry form the list opens, then OK for the two
            ' boxes that follow.
            answerer.Add(New Action(Of Form)(
                Sub(entry)
                    ' Records the form's class name, its title and the destination grid's
                    ' Rows.Count, which includes any fixed rows.
                    opened = entry.GetType().Name & ":" & entry.Text & ":" & Find(Of FlexGridEx)(entry, "frgTodoke").Rows.Count
                    Find(Of RadioButtonEx)(entry, "rdoChaku_sbt").Checked = True
                    Find(Of EditText)(entry, "txtKiji1_nm").Text = "取扱注意"
                    ' Fields the template editors keep under other columns: weight kind, order date, discount.
                    Find(Of RadioButtonEx)(entry, "rdo_Jyuryo_sbt1").Checked = True
                    Find(Of EditDate)(entry, "txtOrderYmd").Text = "2024/06/30"
                    Find(Of RadioButtonEx)(entry, "rdoYupack_fukusuwari_kbn").Checked = True
                    ' 午後 and 不在留置期間 as M30P01V01 writes them: "02" and the list's text.
                    Find(Of RadioButtonEx)(entry, "rdoHaisoyoteitime_kbn2").Checked = True
                    Find(Of DropDown)(entry, "cmbTomeoki_kikan").SelectedValue = "2"
                    ' 2 × 500 is stored as 1000 and 1 × 300 as 300, as the detail assertion below
                    ' shows.
                    AddItem(entry, "A01", "2", "500", "8")
                    AddItem(entry, "B02", "1", "300", "10")
                    Find(Of FunctionButton)(entry, "btnSubmit").PerformClick()
                    ' Closing the entry form lets NewYupack return to the test.
                    entry.Close()
                End Sub), DialogResult.OK, DialogResult.OK)
            list.NewYupack()
            Assert.Equal("MainForm_1:データ連携付ゆうパック新規:3", opened)
            Assert.Contains("発送予定データを登録しました。", answerer.Seen.Last())
        End Using
        ' Both destinations of G1 get one shipment each with the same header fields. Weight kind
        ' goes to field_yobi05, the order date is stored as eight digits in field_yobi07, and
        ' 不在留置期間 value "2" is stored as its text.
        Assert.Equal({"C1:顧客1:G1:01:1:user01:取扱注意:1:1:20240630:0:1:02:10日", "C2:顧客2:G1:01:1:user01:取扱注意:1:1:20240630:0:1:02:10日"},
                     Column("SELECT todoke_kokyaku_key_cd || ':' || todoke_kokyaku1_nm || ':' || todoke_group_cd || ':' || entry_type || ':' ||" &
                            " motochaku_sbt || ':' || moto_login_user_id || ':' || kiji1_nm || ':' || input_kbn || ':' || field_yobi05 || ':' ||" &
                            " field_yobi07 || ':' || yupack_doitsuwari_kbn || ':' || yupack_fukusuwari_kbn || ':' || haisoyoteitime_kbn || ':' || tomeoki_kikan FROM T070DpcPlnTrxHer_1" &
                            " JOIN T070DpcPlnTrxHer_2 USING (kanri_no) JOIN T070DpcPlnTrxHer_3 USING (kanri_no) ORDER BY kanri_no"))
        ' kanri_no is numbered per shipment. Each shipment gets both items as meisai 1 and 2, with
        ' the amount worked out as quantity times price.
        Assert.Equal({"0000000001:1:A01:1000:8", "0000000001:2:B02:300:10", "0000000002:1:A01:1000:8", "0000000002:2:B02:300:10"},
                     Column("SELECT kanri_no || ':' || meisai_no || ':' || shohin_cd || ':' || shohin_kingaku || ':' || tax_rate_kbn FROM T070DpcPlnTrxBDw ORDER BY kanri_no, meisai_no"))
    End Sub

    <Fact>
    Public Sub NewYubinRegistersTheShipmentOfTheGroupsOnlyDestination()
        M12Tests.Seed()
        Dim opened As String = Nothing
        Using answerer As New DialogAnswerer(), list As Frm420107M12P01V01 = OpenList(2)
            answerer.Add(New Action(Of Form)(
                Sub(entry)
                    ' The title for the postal entry comes from entry type "02", and no
                    ' data-linkage flag is set here.
                    opened = entry.GetType().Name & ":" & entry.Text
                    Find(Of RadioButtonEx)(entry, "rdoYubin_sbt2").Checked = True
                    Find(Of EditText)(entry, "txtShohin_nm").Text = "書籍"
                    ' Fields the template editors keep under other columns: thickness, out-of-spec box, delivery place.
                    Find(Of DropDown)(entry, "cmbAtsusa_kbn").SelectedValue = "2"
                    Find(Of CheckBoxEx)(entry, "chkTeikeigaiKikakugai_Flg").Checked = True
                    Find(Of CheckBoxEx)(entry, "chkShiteibasyo_Flg").Checked = True
                    Find(Of DropDown)(entry, "cmbShiteibasyo_Kibou1").SelectedValue = "02"
                    Find(Of DropDown)(entry, "cmbShiteibasyo_Chime").SelectedValue = "1"
                    AddItem(entry, "C03", "3", "100", "10")
                    Find(Of FunctionButton)(entry, "btnSubmit").PerformClick()
                    entry.Close()
                End Sub), DialogResult.OK, DialogResult.OK)
            list.NewYubin()
        End Using
        Assert.Equal("MainForm:郵便商品新規", opened)
        ' Thickness "2" is stored as size_kbn, the out-of-spec box as field_yobi03 '1', and the
        ' delivery place as cvs_hanbetsu_cd '6', with the two drop-down values in cvs_gyosya_cd
        ' and cvs_tenpo_cd.
        Assert.Equal({"C3:G2:02:2:2:1:6:02:1"}, Column("SELECT todoke_kokyaku_key_cd || ':' || todoke_group_cd || ':' || entry_type || ':' || yubin_sbt || ':' ||" &
                                                       " size_kbn || ':' || field_yobi03 || ':' || cvs_hanbetsu_cd || ':' || cvs_gyosya_cd || ':' || cvs_tenpo_cd" &
                                                       " FROM T070DpcPlnTrxHer_1 JOIN T070DpcPlnTrxHer_2 USING (kanri_no) JOIN T070DpcPlnTrxHer_3 USING (kanri_no)"))
        ' The typed item name becomes detail row 1 with no code or quantity, and the grid item
        ' follows as row 2 at 3 × 100 = 300. IFNULL shows the nulls as empty.
        Assert.Equal({"1::書籍::", "2:C03::3:300"}, Column("SELECT meisai_no || ':' || IFNULL(shohin_cd, '') || ':' || IFNULL(shohin_nm, '') || ':' ||" &
                                                           " IFNULL(shohin_suryo, '') || ':' || IFNULL(shohin_kingaku, '') FROM T070DpcPlnTrxBDw ORDER BY meisai_no"))
    End Sub

    <Fact>
    Public Sub NewShipmentIsRefusedWithNoGroupOrTwoGroupsTicked()
        M12Tests.Seed()
        Using answerer As New DialogAnswerer(), list As Frm420107M12P01V01 = OpenList()
            ' With no group ticked, NewYupack stops at a box and opens no entry form.
            list.NewYupack()
            Assert.Contains("お届けグループデータを選択してください。", answerer.Seen.Last())
            Find(Of FlexGridEx)(list, "frgGrid")(1, "選択") = True
            Find(Of FlexGridEx)(list, "frgGrid")(2, "選択") = True
            list.NewYubin()
            Assert.Contains("お届けグループデータは1件だけ選択してください。", answerer.Seen.Last())
            ' Exactly two boxes: one for each refused attempt, with no entry form between them.
            Assert.Equal(2, answerer.Seen.Count)
        End Using
        ' No shipment was registered by either attempt.
        Assert.Empty(Column("SELECT kanri_no FROM T070DpcPlnTrxHer_1"))
    End Sub

    <Fact>
    Public Sub ItemsGridAddsDeletesAndTotalsRowsWithTheIncludedTax()
        M12Tests.Seed()
        Using frm As MainForm = OpenEntry("G1", "03")
            AddItem(frm, "A01", "2", "500", "8")
            AddItem(frm, "B02", "3", "500", "10")
            AddItem(frm, "C03", "1", "100", "10")
            ' Row 1 is A01, with 2 × 500 = 1000.
            Assert.Equal(1000D, Convert.ToDecimal(Items(frm)(1, "shohin_kingaku")))
            ' 8%: 1,000 includes 74; 10%: 1,600 includes 145 (both cut down, the seeded user's way).
            Assert.Equal("2,600", Find(Of Label)(frm, "lblSeikyu_kingaku").Text)
            Assert.Equal("219", Find(Of Label)(frm, "lblSeikyu_amn").Text)

            ' Ticking Sel on row 2 marks B02 for deletion.
            Items(frm)(2, "Sel") = 1
            Find(Of FunctionButton)(frm, "btnDeleteRow").PerformClick()
            ' GetFormData returns the rows as they would be saved: A01 and C03 keep their amounts
            ' and rate codes after B02 is removed.
            Dim data = frm.GetFormData()
            Assert.Equal({"A01:1000:8", "C03:100:10"}, data.Detail.Cast(Of jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DpcPlnTrxBDw)() _
                         .Select(Function(d) d.m_Detail.shohin_cd & ":" & d.m_Detail.shohin_kingaku & ":" & d.m_Detail.tax_rate_kbn))
        End Using
    End Sub

    <Fact>
    Public Sub IncludedTaxIsWorkedOutPerRateWithTheUsersRoundingForEach()
        M12Tests.Seed()
        ' Standard rate rounded up, reduced rate rounded off.
        TestDb.Execute("UPDATE T070UsrLinMst SET seikyu_tax_calc_kbn = '2', reduced_tax_calc_kbn = '0'")
        Using frm As MainForm = OpenEntry("G1", "01")
            ' Each rate has one item here, so each included tax is rounded on its own before the
            ' two are added.
            AddItem(frm, "A01", "1", "1200", "8")
            AddItem(frm, "B02", "1", "1500", "10")
            ' 1,200 at 8% includes 88.9 (89); 1,500 at 10% includes 136.4 (137).
            Assert.Equal("226", Find(Of Label)(frm, "lblSeikyu_amn").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LabelInstructionScreenWritesTheCheckedFieldsToTheRegisteredShipments()
        M12Tests.Seed()
        Using answerer As New DialogAnswerer(), frm As MainForm = OpenEntry("G1", "01")
            ' Submit registers G1's shipments first, since the label-instruction screen works on
            ' the shipments just registered.
            Find(Of FunctionButton)(frm, "btnSubmit").PerformClick()
            ' The handler answers the label screen, and three OKs cover the boxes that follow.
            answerer.Add(New Action(Of Form)(
                Sub(label)
                    Find(Of CheckBoxEx)(label, "chkEtc").Checked = True
                    Find(Of CheckBoxEx)(label, "chkJuryo").Checked = True
                    ' The first update has weight ticked with no weight entered, so it is refused
                    ' with the weight box checked below.
                    Find(Of FunctionButton)(label, "btnUpdate").PerformClick()
                    ' Unticking weight lets the second update pass with the postal fields set.
                    Find(Of CheckBoxEx)(label, "chkJuryo").Checked = False
                    Find(Of CheckBoxEx)(label, "chkPrintNo").Checked = True
                    Find(Of DropDown)(label, "cmbYubinSbt").SelectedValue = "2"
                    Find(Of DropDown)(label, "cmbPrintNo").SelectedValue = "YP0002"
                    Find(Of CheckBoxEx)(label, "chkHassoYoteiYMD").Checked = True
                    Find(Of EditDate)(label, "txtHassoYoteiYMD").Text = "2024/07/01"
                    Find(Of CheckBoxEx)(label, "chkSizeKbn").Checked = True
                    Find(Of CheckBoxEx)(label, "chkThickness").Checked = True
                    Find(Of DropDown)(label, "cmbThickness").SelectedValue = "2"
                    Find(Of CheckBoxEx)(label, "chkHaitatsuShiteiYMD2").Checked = True
                    Find(Of EditDate)(label, "txtHaitatsuShiteiYMD2").Text = "2024/07/03"
                    Find(Of DropDown)(label, "cmbHaitatsuShiteiZonKbn2").SelectedValue = "51"
                    Find(Of FunctionButton)(label, "btnUpdate").PerformClick()
                End Sub), DialogResult.OK, DialogResult.OK, DialogResult.OK)
            Find(Of FunctionButton)(frm, "btnLabel").PerformClick()
            ' Seen(3) is the fourth box shown, the refusal from the first update.
            Assert.Contains("重量を入力してください。", answerer.Seen(3))
            Assert.Contains("ラベル指示情報を登録しました。", answerer.Seen.Last())
        End Using
        ' Now postal items, both shipments take the thickness and the postal delivery date.
        Assert.Equal({"2:YP0002:20240701:2:20240703:51:user01", "2:YP0002:20240701:2:20240703:51:user01"},
                     Column("SELECT yubin_sbt || ':' || print_no || ':' || haisoyoteidd_ymd || ':' || size_kbn || ':' || haitatsushitei_ymd || ':' ||" &
                            " haitatsushitei_zon_kbn || ':' || koshin_login_user_id FROM T070DpcPlnTrxHer_1" &
                            " JOIN T070DpcPlnTrxHer_2 USING (kanri_no) JOIN T070DpcPlnTrxHer_3 USING (kanri_no) ORDER BY kanri_no"))
    End Sub

End Class
