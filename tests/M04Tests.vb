Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M04P01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>Part M04P01V01, 記事データ一覧 (ArticleListForm, 420107M04P01V01), opened as the client start opens it: the jobs of its function-key bar.</summary>
Public Class M04Tests

    ' The logged-in member, PC and user of the seed rows; with common_kiji_kbn 0 an article is the user's own (group ' ').
    Private Const INSERT_ARTICLE As String =
        "INSERT INTO T070AtcMst (com_member_id, com_pc_id, login_group_id, login_user_id, kiji_cd, kiji_nm, bunrui_kbn, del_kbn, toroku_ymd, koshin_ymd)" &
        " VALUES ('0000000001', '001', ' ', :p0, :p1, :p2, :p3, :p4, :p5, :p5)"

    ''' <summary>
    ''' Resets the database, then inserts three articles of the logged-in user and one, K09, of
    ''' another user. K03 is seeded with del_kbn "1", so the normal view should list only K01 and
    ''' K02. :p5 fills both toroku_ymd and koshin_ymd with the same date.
    ''' </summary>
    Private Shared Sub Seed()
        TestDb.Reset()
        Dim user As String = jp.pelrora.LabelPrintClient.Z01I01V01.Configuration.SystemContext.LoginUserID
        TestDb.Execute(INSERT_ARTICLE, user, "K01", "ワレモノ注意", "02", "0", New Date(2024, 1, 10, 9, 0, 0))
        TestDb.Execute(INSERT_ARTICLE, user, "K02", "天地無用", "02", "0", New Date(2024, 1, 11, 9, 0, 0))
        TestDb.Execute(INSERT_ARTICLE, user, "K03", "お中元", "01", "1", New Date(2024, 1, 12, 9, 0, 0))
        TestDb.Execute(INSERT_ARTICLE, "other", "K09", "他の人の記事", "01", "0", New Date(2024, 1, 9, 9, 0, 0))
    End Sub

    ''' <summary>The screen as the client start makes it for the form ID.</summary>
    Private Shared Function Open() As ArticleListForm
        ' The screen is built through the client's screen list by form ID rather than with New, so
        ' any setup that list applies is included. The cast fails if that entry creates another
        ' type.
        Return DirectCast(jp.pelrora.LabelPrintClient.Client.ScreenList.Find(ArticleListForm.FORM_ID).Create(), ArticleListForm)
    End Function

    ''' <summary>Presses the button, answering its message boxes; returns what they said.</summary>
    Private Shared Function PressAnswered(frm As Form, method As String, ParamArray answers As Object()) As List(Of String)
        ' Seen is read before the Using block disposes the answerer, so the list returned holds
        ' every box shown while the button ran.
        Using answerer As New DialogAnswerer(answers)
            Press(frm, method)
            Return answerer.Seen
        End Using
    End Function

    ''' <summary>
    ''' Row 0 is skipped as the header. A grid of 3 rows gives the codes of rows 1 and 2, and a grid
    ''' holding only the header gives an empty array.
    ''' </summary>
    Private Shared Function GridCodes(grid As FlexGridEx) As String()
        Return Enumerable.Range(1, grid.Rows.Count - 1).Select(Function(r) CStr(grid(r, "kiji_cd"))).ToArray()
    End Function

    Private Shared Sub Tick(grid As FlexGridEx, code As String)
        ' Grid rows sit one past the array index because of the header. A code not in the grid
        ' makes IndexOf return -1, so the write lands on row 0.
        grid(Array.IndexOf(GridCodes(grid), code) + 1, "選択") = True
    End Sub

    ''' <summary>
    ''' Shows the form, ticks the trash box and searches. The grid returned then lists the deleted
    ''' articles.
    ''' </summary>
    Private Shared Function ShowTrash(frm As ArticleListForm) As FlexGridEx
        frm.Show()
        Find(Of CheckBoxEx)(frm, "chkGomi").Checked = True
        Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
        Return Find(Of FlexGridEx)(frm, "frgGrid")
    End Function

    ''' <summary>
    ''' Returns Nothing when no row has the code. That lets a purged article be told apart from one
    ''' still in the trash ("1") or restored ("0").
    ''' </summary>
    Private Shared Function DelKbn(code As String) As String
        Dim dt As DataTable = TestDb.Query("SELECT del_kbn FROM T070AtcMst WHERE kiji_cd = :p0", code)
        Return If(dt.Rows.Count = 0, Nothing, CStr(dt.Rows(0)(0)))
    End Function

    <Fact>
    Public Sub SearchListsTheUsersArticlesByConditionAndTheTrashView()
        Seed()
        Using frm = Open()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            ' The column is also checked by index: column 6 of row 1 must hold the first code.
            Assert.Equal({"K01", "K02"}, GridCodes(grid))
            Assert.Equal("K01", grid(1, 6))

            ' A name fragment narrows the search, and only 天地無用 contains 無用.
            Find(Of EditText)(frm, "txtKiji_nm").Text = "無用"
            Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
            Assert.Equal({"K02"}, GridCodes(grid))

            Find(Of FunctionButton)(frm, "btnClear").PerformClick()
            ' The division drop-down offers an empty choice and the two seeded values.
            Dim bunrui = Find(Of DropDown)(frm, "chkBunrui_kbn")
            Assert.Equal({"", "01", "02"}, bunrui.Items.Cast(Of DropDownItem)().Select(Function(i) CStr(i.Value)))
            bunrui.Value = "01"
            ' Only K03, which is in the trash, and the other user's K09 carry "01". The search
            ' therefore shows one "none found" message and leaves the grid empty.
            Using answerer As New DialogAnswerer()
                Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
                Assert.Contains("該当する記事データはありません。", answerer.Seen.Single())
            End Using
            Assert.Empty(GridCodes(grid))

            ' Trash view: the deleted article, read-only but for the ticks, restore and purge on the bar.
            bunrui.Value = ""
            Find(Of CheckBoxEx)(frm, "chkGomi").Checked = True
            Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
            Assert.Equal({"K03"}, GridCodes(grid))
            Assert.False(grid.Cols("kiji_nm").AllowEditing)
            ' Buttons are keyed by method name. In the trash view Insert and UpdateDB are off,
            ' Recover is on, and the Delete key reads 削除.
            Dim buttons = Bar(frm).ToDictionary(Function(b) b.Method)
            Assert.False(buttons("Insert").Enabled)
            Assert.False(buttons("UpdateDB").Enabled)
            Assert.True(buttons("Recover").Enabled)
            Assert.Equal("F3 削除", buttons("Delete").Text)

            ' Clear unticks the trash box: the next search is back in the normal view.
            Find(Of FunctionButton)(frm, "btnClear").PerformClick()
            Find(Of FunctionButton)(frm, "btnSearch").PerformClick()
            Assert.Equal({"K01", "K02"}, GridCodes(grid))
            ' Back in the normal view, names are editable, Recover is off and the Delete key reads
            ' ゴミ箱へ again.
            Assert.True(grid.Cols("kiji_nm").AllowEditing)
            Assert.False(buttons("Recover").Enabled)
            Assert.Equal("F3 ゴミ箱へ", buttons("Delete").Text)
        End Using
    End Sub

    <Fact>
    Public Sub NewAndEditedRowsAreRegistered()
        Seed()
        Using frm = Open()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            Press(frm, "Insert")
            ' The new row follows the two listed articles and becomes the current row.
            Assert.Equal(3, grid.Row)
            EditCell(grid, 3, "kiji_cd", "K04")
            EditCell(grid, 3, "kiji_nm", "なまもの")
            grid(3, "bunrui_kbn") = "01"
            ' An existing row is edited too, so one save has to register both a new row and a
            ' changed one.
            EditCell(grid, 1, "kiji_nm", "ワレモノ")
            Press(frm, "Insert")   ' a row left blank is not registered

            ' UpdateDB is expected to show exactly one box, the registration notice.
            Assert.Contains("記事データを登録しました。", PressAnswered(frm, "UpdateDB").Single())

            ' K09 is excluded. K01's registration date stays that of the seed even though its name
            ' changed, and K03 stays in the trash with del_kbn "1".
            Dim db = TestDb.Query("SELECT kiji_cd, kiji_nm, bunrui_kbn, del_kbn, toroku_ymd FROM T070AtcMst WHERE login_user_id <> 'other' ORDER BY kiji_cd")
            Assert.Equal({"K01|ワレモノ|02|0", "K02|天地無用|02|0", "K03|お中元|01|1", "K04|なまもの|01|0"},
                         db.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r(0), r(1), r(2), r(3))))
            Assert.Equal(New Date(2024, 1, 10, 9, 0, 0), CDate(db.Rows(0)("toroku_ymd")))
            ' After the save, grid rows 1 to 4 all hold update_kbn "0", and row 1's gen_kiji_nm
            ' carries the name just saved.
            Assert.Equal({"0", "0", "0", "0"}, Enumerable.Range(1, 4).Select(Function(r) CStr(grid(r, "update_kbn"))))
            Assert.Equal("ワレモノ", grid(1, "gen_kiji_nm"))
        End Using
    End Sub

    <Fact>
    Public Sub ACodeAndNameAlreadyRegisteredOrTwiceInTheGridIsRefused()
        Seed()
        Using frm = Open()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            ' K03 お中元 lies in the trash: still taken.
            Press(frm, "Insert")
            ' A code and name equal to those of trashed K03 count as taken.
            EditCell(grid, 3, "kiji_cd", "K03")
            EditCell(grid, 3, "kiji_nm", "お中元")
            Assert.Contains("同じデータが既に登録されています。記事コードと名称データ", PressAnswered(frm, "UpdateDB").Single())
            ' After the refusal the cursor is left on row 3, column 6.
            Assert.Equal({3, 6}, {grid.Row, grid.Col})

            ' Twice among the new rows.
            EditCell(grid, 3, "kiji_cd", "K05")
            Press(frm, "Insert")
            EditCell(grid, 4, "kiji_cd", "K05")
            EditCell(grid, 4, "kiji_nm", "お中元")
            Assert.Contains("同じデータが既に登録されています。", PressAnswered(frm, "UpdateDB").Single())
            ' A refused save writes nothing: the table still holds only the four seeded rows.
            Assert.Equal(4, TestDb.Query("SELECT * FROM T070AtcMst").Rows.Count)

            ' Only the code of K01 ワレモノ注意 changed, to that of K06 ワレモノ注意 in the trash.
            TestDb.Execute(INSERT_ARTICLE, jp.pelrora.LabelPrintClient.Z01I01V01.Configuration.SystemContext.LoginUserID, "K06", "ワレモノ注意", "02", "1", New Date(2024, 1, 13, 9, 0, 0))
            ' Row 4 first gets a free code, so only row 1's change can conflict.
            EditCell(grid, 4, "kiji_cd", "K04")
            EditCell(grid, 1, "kiji_cd", "K06")
            Assert.Contains("同じデータが既に登録されています。記事コードと名称データ", PressAnswered(frm, "UpdateDB").Single())
            ' After the refusal, K01 is still in the normal view and K03 is still in the trash.
            Assert.Equal("0", DelKbn("K01"))
            Assert.Equal("1", DelKbn("K03"))
        End Using
    End Sub

    <Fact>
    Public Sub TickedArticlesGoToTheTrash()
        Seed()
        Using frm = Open()
            frm.Show()
            Dim grid = Find(Of FlexGridEx)(frm, "frgGrid")
            Tick(grid, "K02")
            ' OK answers the confirmation. The first box is that confirmation and the second is
            ' the registration notice.
            Dim seen = PressAnswered(frm, "Delete", DialogResult.OK)
            Assert.Contains("記事データを削除します。よろしいですか？", seen(0))
            Assert.Contains("記事データを登録しました。", seen(1))
            Assert.Equal("1", DelKbn("K02"))
            ' K02 is marked "1" and drops out of the list, leaving K01.
            Assert.Equal({"K01"}, GridCodes(grid))
        End Using
    End Sub

    <Fact>
    Public Sub TickedArticlesInTheTrashAreRestored()
        Seed()
        Using frm = Open()
            Dim grid = ShowTrash(frm)
            Tick(grid, "K03")
            ' No answers are given for Recover. K03 returns to del_kbn "0" and leaves the trash
            ' view, which then lists nothing.
            PressAnswered(frm, "Recover")
            Assert.Equal("0", DelKbn("K03"))
            Assert.Empty(GridCodes(grid))
        End Using
    End Sub

    <Fact>
    Public Sub TickedArticlesInTheTrashArePurgedAndACancelKeepsThem()
        Seed()
        Using frm = Open()
            Dim grid = ShowTrash(frm)
            Tick(grid, "K03")
            ' Cancel on the purge confirmation leaves K03 in the trash.
            Assert.Contains("選択したデータを完全に削除します。よろしいですか？", PressAnswered(frm, "Delete", DialogResult.Cancel).Single())
            Assert.Equal("1", DelKbn("K03"))

            ' OK removes the row itself, so only the three other seeded rows remain.
            PressAnswered(frm, "Delete", DialogResult.OK)
            Assert.Null(DelKbn("K03"))
            Assert.Equal(3, TestDb.Query("SELECT * FROM T070AtcMst").Rows.Count)
            Assert.Empty(GridCodes(grid))
        End Using
    End Sub

    <Fact>
    Public Sub FunctionKeyBarLiesBelowTheScaledHeaderLabels()
        TestDb.Reset()
        Using frm = Open()
            frm.Show()
            ' The user label is looked for among the controls that share a parent with the first
            ' bar button. Each button must start below that label's bottom edge.
            Dim user As Label = Bar(frm)(0).Parent.Controls.OfType(Of Label)().Single(Function(l) l.Text.StartsWith("ユーザー："))
            Assert.All(Bar(frm), Sub(b) Assert.True(b.Top > user.Bottom, b.Text))
        End Using
    End Sub

End Class
