Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M26P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Public Class TrackingNumberListTests

    ''' <summary>
    ''' The parameters are the identification code, the goods code, the first and last numbers, the
    ''' current number and the yyyymmdd date. loop_kbn '0' is shown as しない.
    ''' </summary>
    Private Const INSERT_RANGE As String =
        "INSERT INTO T070TsuisekiNo (com_member_id, com_pc_id, tsuisekinoshikibetsucd, kamotsushohincD, tsuisekino_sbt," &
        " tsuisekinofrom, tsuisekinoto, tsuiseki_no_now, loop_kbn, conp_ymd, canter_delete_flg)" &
        " VALUES ('0000000001', '001', :p0, :p1, '1', :p2, :p3, :p4, '0', :p5, '0')"

    <Fact>
    Public Sub ListShowsRangesWithTheCountLeftAndDropsUsedUpOnes()
        TestDb.Reset()
        ' The range runs from ...0000 to ...1000 and the current number is ...0991, so 1000 - 991
        ' + 1 = 10 numbers are left.
        TestDb.Execute(INSERT_RANGE, "A001", "105", "10000000000", "10000001000", "10000000991", "20240115")
        ' The current number 100 is already past the last number 99, so this range is used up and
        ' not listed.
        TestDb.Execute(INSERT_RANGE, "A002", "104", "20000000000", "20000000099", "20000000100", "20240116")

        Using frm As New Frm420107M26P01V01()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGridData")
            ' The count is the header row plus the one range still in use.
            Assert.Equal(2, grid.Rows.Count)
            Assert.Equal("ゆうパック", grid(1, "kamotsushohinNM"))
            Assert.Equal("2024/01/15", grid(1, "conp_ymd"))
            Assert.Equal(10D, grid(1, "zan_tsuisekino"))
            Assert.Equal("しない", grid(1, "loop_kbn"))
            Assert.Equal("0000000001", Find(Of Label)(frm, "Member").Text)
            Assert.Equal("出荷グループ", Find(Of Label)(frm, "GroupName").Text)
            Assert.Equal("出荷担当者", Find(Of Label)(frm, "UserID").Text)

            Find(Of FunctionButton)(frm, "btnExit").PerformClick()
            Assert.True(frm.IsDisposed OrElse Not frm.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutALoginGroupTheGroupRowIsHiddenAndTheUserRowMovesUp()
        TestDb.Reset()
        TestDb.Execute("UPDATE T070UsrLinMst SET login_group_id = ' '")

        Using frm As New Frm420107M26P01V01()
            frm.Show()
            Assert.False(Find(Of Label)(frm, "GroupName").Visible)
            Assert.False(Find(Of Label)(frm, "lblGroup").Visible)
            ' With the group row hidden, the user label and its value both take top 79.
            Assert.Equal(79, Find(Of Label)(frm, "lblUserNM").Top)
            Assert.Equal(79, Find(Of Label)(frm, "UserID").Top)
            ' No ranges: the grid keeps only its header row.
            Assert.Equal(1, Find(Of FlexGridEx)(frm, "frgGridData").Rows.Count)
        End Using
    End Sub

End Class
