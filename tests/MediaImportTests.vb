Imports System.IO
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.C07P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Public Class MediaImportTests

    ''' <summary>
    ''' Joins the columns of each response row, so every data line in a medium is tab-separated.
    ''' </summary>
    Private Const TAB As String = vbTab

    ''' <summary>A medium (folder) with the center's responses for three shipments, one frame and one remittance.</summary>
    Private Shared Function FullMedium() As String
        ' Each response text is a version stamp line, then a header line, then tab-separated rows.
        ' The rows are chosen so that shipment 123… is picked up (status 1), 223… is cancelled
        ' with JikoKbn 0, and 323… is cancelled with JikoKbn 1. Of the two remittances, only 223…
        ' has NyukinStatus 1. The VersionInfo row leads to the "program updated" message.
        Return Medium(
            "PCHanbetsuCDNewReq", "",
            "MasterReq", "20240601000000",
            "TsuisekiInfoStatusNewReq", "20240601100000" & vbLf & String.Join(TAB, "TsuisekiNo", "ShukkaStatusKbn", "JikoKbn", "HikiukeSagyoYmd") & vbLf &
                String.Join(TAB, "123456789012", "1", "0", "2024-06-01 10:00:00") & vbLf & String.Join(TAB, "223456789012", "2", "0", "2024-06-01 11:00:00") & vbLf &
                String.Join(TAB, "323456789012", "2", "1", "2024-06-01 11:00:00"),
            "TsuisekiNoNewReq", "20240601110000" & vbLf &
                String.Join(TAB, "TsuisekiNoShikibetsuCD", "KamotsuShohinCD", "TsuisekiNoSbt", "TsuisekiNoFrom", "TsuisekiNoTo", "LoopKbn", "ConpYmd") & vbLf &
                String.Join(TAB, "A001", "105", "1", "30000000000", "30000000999", "0", "20240601"),
            "CollectSeisanInfoNewReq", "20240601120000" & vbLf & String.Join(TAB, "TsuisekiNo", "NyukinStatus", "SokinSagyoYmd", "SokinAmn", "SokinKingaku") & vbLf &
                String.Join(TAB, "223456789012", "1", "2024-06-02 09:00:00", "260", "5000") & vbLf & String.Join(TAB, "123456789012", "0", "2024-06-02 09:00:00", "130", "900"),
            "VersionInfoNewReq", "20240601130000" & vbLf & String.Join(TAB, "VersionInfoCategory", "VersionKanriTekiyoTaishoID", "NewMasterUpdate", "NewVersionClientNo") & vbLf &
                String.Join(TAB, "06", "CLIENT", "", "1.0.1"))
    End Function

    Private Shared Function Medium(ParamArray namesAndTexts As String()) As String
        ' The "N" GUID format gives a fresh 32-hex-digit folder name, so runs never share files.
        ' The folders are left in the temp path afterwards.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "medium-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        ' The arguments are read as name/text pairs and each is written to name.txt in UTF-8. An
        ' odd count makes namesAndTexts(i + 1) throw on the last name.
        For i As Integer = 0 To namesAndTexts.Length - 1 Step 2
            File.WriteAllText(Path.Combine(dir, namesAndTexts(i) & ".txt"), namesAndTexts(i + 1), Text.Encoding.UTF8)
        Next
        Return dir
    End Function

    ''' <summary>Three shipments with the tracking numbers of the medium, and a prepaid fare row.</summary>
    Private Shared Sub SeedShipments()
        ' Reset comes first, so each test starts from the same three shipments. Each shipment gets
        ' one row in _1 (carrying its tracking number) and one live row in _3 (del_kbn '0'),
        ' linked by kanri_no K0001 to K0003.
        TestDb.Reset()
        For Each s In {({"K0001", "123456789012"}), ({"K0002", "223456789012"}), ({"K0003", "323456789012"})}
            TestDb.Execute("INSERT INTO T070DpcPlnTrxHer_1 (com_member_id, com_pc_id, kanri_no, tsuiseki_no) VALUES ('0000000001', '001', :p0, :p1)", s(0), s(1))
            TestDb.Execute("INSERT INTO T070DpcPlnTrxHer_3 (com_member_id, com_pc_id, kanri_no, del_kbn) VALUES ('0000000001', '001', :p0, '0')", s(0))
        Next
        ' Only the motochaku_sbt '0' fare row for goods code 105 is seeded.
        ' OkMakesTheMissingCollectFareRows expects the import to add the '1' row.
        TestDb.Execute("INSERT INTO T070MemberFarPdtDic (com_member_id, com_pc_id, kamotsushohin_cd, motochaku_sbt, far_ptn_num) VALUES ('0000000001', '001', '105', '0', 'P1')")
    End Sub

    ''' <summary>Opens FrmUSB, picks the medium's folder as the drive and presses OK; the messages shown.</summary>
    Private Shared Function RunOk(dir As String) As List(Of String)
        ' DialogAnswerer records the text of each message shown while the form runs, and RunOk
        ' returns that record.
        Using frm As New FrmUSB(), answerer As New DialogAnswerer()
            frm.Show()
            Dim cmbUSB = Find(Of DropDown)(frm, "cmbUSB")
            ' Items.Add returns the new index, so the medium's folder becomes the selected drive.
            cmbUSB.SelectedIndex = cmbUSB.Items.Add(dir)
            Find(Of FunctionButton)(frm, "btnOK").PerformClick()
            ' A successful OK is expected to close and dispose the form itself.
            Assert.True(frm.IsDisposed)
            Return answerer.Seen
        End Using
    End Function

    <Fact>
    Public Sub OkStoresTheShipmentStatusesAndTheirVersion()
        SeedShipments()
        Dim seen = RunOk(FullMedium())

        Assert.Contains(seen, Function(s) s.Contains("プログラムが更新されています。"))
        Dim rows = TestDb.Query("SELECT h1.kanri_no, h1.tsuiseki_no, h3.khikiuke_sagyo_ymd FROM T070DpcPlnTrxHer_1 h1" &
                                " JOIN T070DpcPlnTrxHer_3 h3 ON h3.kanri_no = h1.kanri_no ORDER BY h1.kanri_no")
        ' The rows are ordered by kanri_no, so row 0 is K0001 (123…, status 1), which gets its
        ' pickup time stored.
        Assert.Equal("2024-06-01 10:00:00", Convert.ToDateTime(rows.Rows(0)("khikiuke_sagyo_ymd")).ToString("yyyy-MM-dd HH:mm:ss"))
        ' Of the cancelled ones, only the one with JikoKbn "1" loses its number.
        Assert.Equal("223456789012", rows.Rows(1)("tsuiseki_no"))
        ' K0003 (323…) has status 2 with JikoKbn 1, so its tracking number is cleared.
        Assert.True(IsDBNull(rows.Rows(2)("tsuiseki_no")))
        Assert.True(IsDBNull(rows.Rows(1)("khikiuke_sagyo_ymd")))
        ' Version kind AA gets the stamp on the first line of TsuisekiInfoStatusNewReq.txt.
        Assert.Equal("20240601100000", TestDb.Query("SELECT update_ver FROM T070VerInf WHERE ver_sbt = 'AA'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub OkStoresTheTrackingNumberFrame()
        SeedShipments()
        RunOk(FullMedium())

        Dim frames = TestDb.Query("SELECT tsuisekinoshikibetsucd, kamotsushohincD, tsuisekinofrom, tsuisekinoto, tsuiseki_no_now, com_member_id FROM T070TsuisekiNo")
        Assert.Equal(1, frames.Rows.Count)
        ' ItemArray follows the SELECT column order. tsuiseki_no_now starts at TsuisekiNoFrom, and
        ' com_member_id comes from the seeded member '0000000001'.
        Assert.Equal({"A001", "105", "30000000000", "30000000999", "30000000000", "0000000001"}, frames.Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub OkStoresTheRemittanceOfPaidItemsOnly()
        SeedShipments()
        RunOk(FullMedium())

        Dim rows = TestDb.Query("SELECT kanri_no, daibiki_shinasokin_amn, daibiki_shinasokin_kingaku, daibikisokin_sagyo_ymd FROM T070DpcPlnTrxHer_3 ORDER BY kanri_no")
        ' K0001 (123…) has NyukinStatus 0, so its 900 is not stored.
        Assert.True(IsDBNull(rows.Rows(0)("daibiki_shinasokin_kingaku")))
        Assert.Equal(260D, Convert.ToDecimal(rows.Rows(1)("daibiki_shinasokin_amn")))
        Assert.Equal(5000D, Convert.ToDecimal(rows.Rows(1)("daibiki_shinasokin_kingaku")))
        Assert.Equal("2024-06-02", Convert.ToDateTime(rows.Rows(1)("daibikisokin_sagyo_ymd")).ToString("yyyy-MM-dd"))
        ' Version kind AB gets the first-line stamp of CollectSeisanInfoNewReq.txt.
        Assert.Equal("20240601120000", TestDb.Query("SELECT update_ver FROM T070VerInf WHERE ver_sbt = 'AB'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub OkMakesTheMissingCollectFareRows()
        SeedShipments()
        RunOk(FullMedium())

        Dim rows = TestDb.Query("SELECT motochaku_sbt, far_ptn_num FROM T070MemberFarPdtDic WHERE kamotsushohin_cd = '105' ORDER BY motochaku_sbt")
        ' After import both the '0' and '1' kinds exist for code 105. Row 1 is the new '1' row and
        ' carries the seeded pattern P1.
        Assert.Equal({"0", "1"}, rows.Rows.Cast(Of DataRow).Select(Function(r) r("motochaku_sbt").ToString()).ToArray())
        Assert.Equal("P1", rows.Rows(1)("far_ptn_num"))
    End Sub

    <Fact>
    Public Sub AMediumWithoutTheResponseFilesReportsTheRequestsError()
        SeedShipments()
        ' Only MasterReq.txt is present, so the first expected response file,
        ' PCHanbetsuCDNewReq.txt, is missing.
        Dim seen = RunOk(Medium("MasterReq", "20240601000000"))

        Assert.Contains(seen, Function(s) s.StartsWith("エラー:") AndAlso s.Contains("PCHanbetsuCDNewReq.txt"))
        Assert.DoesNotContain(seen, Function(s) s.Contains("プログラムが更新されています。"))
        ' AA still holds 19700101090000, so no stamp from the medium was written after the error.
        Assert.Equal("19700101090000", TestDb.Query("SELECT update_ver FROM T070VerInf WHERE ver_sbt = 'AA'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub CancelCloses()
        TestDb.Reset()
        Using frm As New FrmUSB()
            frm.Show()
            ' The button's name is btnConcel, exactly as written. Pressing it must dispose the
            ' form without a medium being chosen.
            Find(Of FunctionButton)(frm, "btnConcel").PerformClick()
            Assert.True(frm.IsDisposed)
        End Using
    End Sub

End Class
