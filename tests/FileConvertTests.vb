Imports System.IO
Imports System.Windows.Forms

''' <summary>
''' The file convert tool (004's Form1 with YPRFileConvert.BusClass): an order file converted into a
''' file beside it that the import filter of the same format type reads, by its preset in filterformat/.
''' </summary>
Public Class FileConvertTests

    Private Shared ReadOnly Sjis As Text.Encoding = Text.Encoding.GetEncoding("Shift_JIS")

    Private Shared Function TempFile(Optional name As String = "orders.csv") As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "conv-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return Path.Combine(dir, name)
    End Function

    Private Shared Function Quoted(ParamArray cells As String()) As String
        Return String.Join(",", cells.Select(Function(c) ControlChars.Quote & c & ControlChars.Quote))
    End Function

    ''' <summary>
    ''' Picks the file kind and the header choice by their texts on Form1, the file (typed, or through
    ''' 参照 when browse is set), presses コンバート and returns the message shown.
    ''' </summary>
    Private Shared Function Convert(kindText As String, headerText As String, file As String, Optional browse As Boolean = False) As String
        Using frm As New YPRFileConvert_Frm.Form1()
            frm.Show()
            Application.DoEvents()
            frm.ComboBox1.SelectedIndex = frm.ComboBox1.FindStringExact(kindText)
            frm.ComboBox2.SelectedIndex = frm.ComboBox2.FindStringExact(headerText)
            If browse Then
                ' Mono's dialog opens in its last folder, lists every file and hangs when it closes while
                ' drawing the pictures of a folder that holds images (as /tmp may): it opens in the file's own.
                GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig").GetMethod("SetValue").Invoke(Nothing, {"FileDialog", "LastFolder", Path.GetDirectoryName(file)})
                Using answerer As New DialogAnswerer(ChooseFile(file))
                    frm.Button1.PerformClick()
                End Using
            Else
                frm.TextBox1.Text = file
            End If
            Using answerer As New DialogAnswerer()
                frm.Button2.PerformClick()
                Return answerer.Seen.Single()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The lines of the file written for src in a format, read in the character set of the format's
    ''' preset; columns gets the preset's field of each column (from 1).
    ''' </summary>
    Private Shared Function Written(src As String, format As String, ByRef columns As Dictionary(Of String, Integer)) As String()
        Dim ds As New DataSet
        ds.ReadXml(Path.Combine("filterformat", "FORMAT_" & format & ".xml"))
        columns = ds.Tables("MstStgAuxInpOupBDw").Rows.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r("field_nm")), Function(r) CInt(r("column_seq_no")))
        Dim enc = If(CStr(ds.Tables("MstStgInpOupHerDt").Rows(0)("charset")) = "3", Text.Encoding.UTF8, Sjis)
        Return File.ReadAllLines(Path.Combine(Path.GetDirectoryName(src), Path.GetFileNameWithoutExtension(src) & "_" & format & ".csv"), enc)
    End Function

    ''' <summary>
    ''' Asserts that the file written for src in a format (one without detail blocks) holds a header
    ''' line of the preset's width and the given shipments, each given field's value in the field's
    ''' column of the preset, the other columns empty.
    ''' </summary>
    Private Shared Sub AssertWritten(src As String, format As String, ParamArray shipments As Dictionary(Of String, String)())
        Dim columns As Dictionary(Of String, Integer) = Nothing
        Dim lines As String() = Written(src, format, columns)
        Dim width As Integer = columns.Values.Max()
        Assert.Equal(width, lines(0).Split(","c).Length)
        Assert.Equal(shipments.Select(Function(v) Quoted(Enumerable.Range(1, width).Select(Function(c) If(v.FirstOrDefault(Function(f) columns(f.Key) = c).Value, "")).ToArray())), lines.Skip(1))
    End Sub

    <Fact>
    Public Sub StandardFileWithHeaderIsWrittenInThePresetsColumns()
        Dim src As String = TempFile()
        File.WriteAllLines(src, {Quoted("お届け先名称1", "お届け先 郵便番号", "お届け先　住所１", "お客様側管理番号", "記事名1", "備考"),
                                 Quoted("山田 太郎", "1000001", "東京都千代田区千代田1-1", "A0001", "衣類", "急ぎ")}, Sjis)

        Dim shown As String = Convert("標準フォーマットv1", "あり", src, browse:=True)

        Assert.Contains("変換完了しました。", shown)
        Assert.Contains("種類「標準」として処理しました。", shown)
        Assert.Contains(Path.Combine(Path.GetDirectoryName(src), "orders_YUPA_STANDARD.csv"), shown)
        AssertWritten(src, "YUPA_STANDARD", New Dictionary(Of String, String) From {
            {"okyakusama_kanri_no", "A0001"}, {"todoke_kokyaku_zip", "1000001"}, {"todoke_kokyaku_adr1", "東京都千代田区千代田1-1"},
            {"todoke_kokyaku1_nm", "山田 太郎"}, {"kiji1_nm", "衣類"}})
    End Sub

    <Fact>
    Public Sub MarketplaceFileIsTakenByItsHeaderNamesIntoItsFormat()
        Dim src As String = TempFile("yahoo.csv")
        ' UTF-8 with a byte-order mark; field names and shown names mixed, in an order of its own.
        File.WriteAllLines(src, {"注文日,todoke_kokyaku_zip,お届け先 住所1,お届け先 名称1,ご依頼主 名称1,商品合計",
                                 "2024/05/01,0600001,北海道札幌市中央区北一条西1-1,佐藤 花子,株式会社見本,1500",
                                 "2024/05/02,5300001,大阪府大阪市北区梅田1-1,""鈴木, 一郎"",株式会社見本,800"}, New Text.UTF8Encoding(True))

        Dim shown As String = Convert("YAHOO Ver2.8", "あり", src)

        Assert.Contains("種類「yahoo」として処理しました。", shown)
        AssertWritten(src, "YAHOO_V2_8",
            New Dictionary(Of String, String) From {{"field_yobi07", "2024/05/01"}, {"todoke_kokyaku_zip", "0600001"},
                {"todoke_kokyaku_adr1", "北海道札幌市中央区北一条西1-1"}, {"todoke_kokyaku1_nm", "佐藤 花子"}, {"goirai_kokyaku1_nm", "株式会社見本"}},
            New Dictionary(Of String, String) From {{"field_yobi07", "2024/05/02"}, {"todoke_kokyaku_zip", "5300001"},
                {"todoke_kokyaku_adr1", "大阪府大阪市北区梅田1-1"}, {"todoke_kokyaku1_nm", "鈴木, 一郎"}, {"goirai_kokyaku1_nm", "株式会社見本"}})
    End Sub

    <Fact>
    Public Sub FileWithoutHeaderIsTakenInThePresetsColumnOrderAndPadded()
        Dim src As String = TempFile()
        ' Standard v2: the 19 columns of v1, then two of its five detail blocks (品名, 個数).
        Dim cells As String() = Enumerable.Range(1, 19).Select(Function(i) "v" & i).Concat({"シャツ", "2", "靴下", "3"}).ToArray()
        File.WriteAllLines(src, {Quoted(cells)}, Sjis)

        Dim shown As String = Convert("標準フォーマットv2", "なし", src)

        Assert.Contains("種類「標準」として処理しました。", shown)
        Dim columns As Dictionary(Of String, Integer) = Nothing
        Dim lines As String() = Written(src, "YUPA_STANDARD2", columns)
        Assert.Equal(2, lines.Length)
        ' Five blocks of two columns from column 20.
        Assert.Equal(29, lines(0).Split(","c).Length)
        Assert.Equal(Quoted(cells.Concat(Enumerable.Repeat("", 6)).ToArray()), lines(1))
        Dim fields As String() = lines(1).Split(","c)
        Assert.Equal(Quoted("v7"), fields(columns("todoke_kokyaku1_nm") - 1))
        Assert.Equal(Quoted("シャツ"), fields(columns("shohin_nm") - 1))
        Assert.Equal(Quoted("靴下"), fields(columns("shohin_nm") + 1))
    End Sub

    <Fact>
    Public Sub MissingUnreadableOrUnmatchedFileGivesItsMessageAndWritesNothing()
        Dim src As String = TempFile()
        Assert.Contains("ファイルが存在しません。", Convert("楽天", "あり", src))

        File.WriteAllLines(src, {Quoted("お届け先 名称1"), Quoted("山田")}, Sjis)
        ' Held open without sharing, as a program that has it open does.
        Using held As New FileStream(src, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            Assert.Contains("ファイルを読み込めませんでした。", Convert("楽天", "あり", src))
        End Using
        File.WriteAllLines(src, {"""お届け先 名称1", """山田"}, Sjis)
        Assert.Contains("ファイルを読み込めませんでした。", Convert("楽天", "あり", src))
        File.WriteAllLines(src, {Quoted("氏名", "住所"), Quoted("山田", "東京")}, Sjis)
        Assert.Contains("列見出しにファイル種類「RAKUTEN_TSUJO」の項目がありません。", Convert("楽天", "あり", src))

        Assert.Equal({src}, Directory.GetFiles(Path.GetDirectoryName(src)))
    End Sub

    <Fact>
    Public Sub RakutenKindIsWrittenInItsPresetAsRakuten()
        Dim src As String = TempFile()
        File.WriteAllLines(src, {Quoted("A1", "1000001")}, Sjis)

        Assert.Contains("種類「楽天」として処理しました。", Convert("楽天", "なし", src))

        Dim lines As String() = Written(src, "RAKUTEN_TSUJO", Nothing)
        Assert.Equal(14, lines(0).Split(","c).Length)
        Assert.Contains("お届け先 名称1", lines(0))
        Assert.StartsWith(Quoted("A1", "1000001", ""), lines(1))
    End Sub

End Class
