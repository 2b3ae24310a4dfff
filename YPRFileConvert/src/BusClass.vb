Imports Microsoft.VisualBasic.FileIO

''' <summary>
''' The conversion behind the file convert tool (004's Form1). It reads an order file of one of the
''' sources Form1 lists and writes, beside it, a file that the client's import filter of the format
''' type of the same name reads. The layout comes from that type's preset
''' filterformat/FORMAT_&lt;kind&gt;.xml beside this assembly, the one 010's detailed filter editor
''' loads: the preset's columns in order, its character set, one header line of the fields' names,
''' every field in double quotes.
''' A source file with a header row is taken by its header names: a field's name as the client shows
''' it (e.g. お届け先 郵便番号) or its field name (todoke_kokyaku_zip). Spaces are ignored, and
''' full-width letters and digits count as their plain forms. A name that comes again fills the next
''' detail block. A file without a header row is taken in the preset's column order.
''' </summary>
Public Class BusClass

    ''' <summary>The names of the fields the presets map, as the client shows them (T070MstStgInpOupItm.field_janm).</summary>
    Private Shared ReadOnly FieldNames As New Dictionary(Of String, String) From {
        {"okyakusama_kanri_no", "お客様側管理番号"}, {"haisoyoteidd_ymd", "発送予定日"}, {"tsuiseki_no", "お問い合わせ番号"},
        {"yubin_sbt", "郵便種別"}, {"todoke_kokyaku_zip", "お届け先 郵便番号"}, {"todoke_kokyaku_adr1", "お届け先 住所1"},
        {"todoke_kokyaku_adr2", "お届け先 住所2"}, {"todoke_kokyaku_adr3", "お届け先 住所3"}, {"todoke_kokyaku1_nm", "お届け先 名称1"},
        {"todoke_kokyaku2_nm", "お届け先 名称2"}, {"todoke_kokyaku_tel", "お届け先 電話番号"},
        {"todoke_kyokudome_shiten_nm", "お届け先 局留め郵便局名"}, {"goirai_kokyaku_zip", "ご依頼主 郵便番号"},
        {"goirai_kokyaku_adr1", "ご依頼主 住所1"}, {"goirai_kokyaku_adr2", "ご依頼主 住所2"}, {"goirai_kokyaku_adr3", "ご依頼主 住所3"},
        {"goirai_kokyaku1_nm", "ご依頼主 名称1"}, {"goirai_kokyaku_tel", "ご依頼主 電話番号"}, {"field_yobi07", "注文日"},
        {"haitatsushitei_ymd", "配達希望日"}, {"haitatsushitei_zon_kbn", "配達時間帯区分"}, {"kiji1_nm", "記事名１"},
        {"kiji2_nm", "記事名２"}, {"daibiki_shinadai_kingaku", "代引金額"}, {"shohin_cd", "商品番号 (明細)"},
        {"shohin_nm", "品名 (明細)"}, {"shohin_suryo", "個数 (明細)"}, {"shohin_tanka", "単価 (明細)"}}

    ''' <summary>
    ''' Converts the file at path, of the source kind (a format type name such as YAHOO). header is
    ''' "1" when the file's first line holds column names. On success it returns "", with outPath set
    ''' to the written file and outKind to "yahoo", "楽天" or "標準". Otherwise it returns the error
    ''' text, with outPath set to "error".
    ''' </summary>
    Public Shared Function Main(ByVal path As String, ByVal kind As String, ByRef outPath As String, ByRef outKind As String, ByVal header As String) As String
        outPath = "error"
        If path = "" OrElse Not File.Exists(path) Then
            Return "ファイルが存在しません。" & ControlChars.NewLine & path
        End If
        Dim preset As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(BusClass).Assembly.Location), "filterformat", "FORMAT_" & kind & ".xml")
        If kind = "" OrElse Not File.Exists(preset) Then
            Return "ファイル種類「" & kind & "」のフォーマットがありません。" & ControlChars.NewLine & preset
        End If

        Dim rows As List(Of String())
        Try
            rows = ReadRows(path)
        Catch ex As Exception
            Return "ファイルを読み込めませんでした。" & ControlChars.NewLine & ex.Message
        End Try

        Dim layout As New DataSet
        layout.ReadXml(preset)
        Dim her As DataRow = layout.Tables("MstStgInpOupHerDt").Rows(0)
        Dim columns As List(Of String) = PresetColumns(layout, her)
        ' The source column of each written column; -1 leaves it empty.
        Dim source As Integer() = Enumerable.Range(0, columns.Count).ToArray()
        If header = "1" Then
            Dim names As String() = If(rows.Count > 0, rows(0), New String() {})
            If rows.Count > 0 Then rows.RemoveAt(0)
            source = Enumerable.Repeat(-1, columns.Count).ToArray()
            For j As Integer = 0 To names.Length - 1
                For i As Integer = 0 To columns.Count - 1
                    If source(i) = -1 AndAlso columns(i) <> "" AndAlso
                       (Plain(names(j)) = Plain(columns(i)) OrElse Plain(names(j)) = Plain(Caption(columns(i)))) Then
                        source(i) = j
                        Exit For
                    End If
                Next
            Next
            If source.All(Function(s) s = -1) Then
                Return "列見出しにファイル種類「" & kind & "」の項目がありません。"
            End If
        End If

        Dim written As String = IO.Path.Combine(IO.Path.GetDirectoryName(IO.Path.GetFullPath(path)),
                                                IO.Path.GetFileNameWithoutExtension(path) & "_" & kind & ".csv")
        Try
            Using w As New StreamWriter(written, False, If(her("charset").ToString() = "3", New UTF8Encoding(False), Encoding.GetEncoding("Shift_JIS")))
                w.NewLine = ControlChars.CrLf
                If her("header_umu").ToString() = "1" Then
                    w.WriteLine(CsvLine(columns.Select(AddressOf Caption)))
                End If
                For Each r As String() In rows
                    w.WriteLine(CsvLine(source.Select(Function(s) If(s >= 0 AndAlso s < r.Length, r(s), ""))))
                Next
            End Using
        Catch ex As Exception
            Return "ファイルを書き込めませんでした。" & ControlChars.NewLine & ex.Message
        End Try

        outPath = written
        Select Case kind
            Case "YAHOO", "YAHOO_V2_8"
                outKind = "yahoo"
            Case "RAKUTEN_TSUJO", "RAKUTEN_CONVENIENCE"
                outKind = "楽天"
            Case Else
                outKind = "標準"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' The field of each column the preset maps, "" where it maps none. The columns of a detail block
    ''' (from kotei_pos) repeat kotei_reccnt times, kotei_itemcnt columns apart.
    ''' </summary>
    Private Shared Function PresetColumns(ByVal layout As DataSet, ByVal her As DataRow) As List(Of String)
        Dim columns As New List(Of String)
        Dim pos As Integer = CInt(Val(her("kotei_pos").ToString()))
        For Each aux As DataRow In layout.Tables("MstStgAuxInpOupBDw").Rows
            Dim seq As Integer = CInt(aux("column_seq_no"))
            Dim blocks As Integer = If(pos > 0 AndAlso seq >= pos, CInt(Val(her("kotei_reccnt").ToString())), 1)
            For b As Integer = 0 To blocks - 1
                Dim col As Integer = seq + b * CInt(Val(her("kotei_itemcnt").ToString()))
                Do While columns.Count < col
                    columns.Add("")
                Loop
                columns(col - 1) = aux("field_nm").ToString()
            Next
        Next
        Return columns
    End Function

    ''' <summary>The rows of a comma-separated file (fields may be quoted), read as UTF-8 when it is, else as Shift_JIS.</summary>
    Private Shared Function ReadRows(ByVal path As String) As List(Of String())
        Dim bytes As Byte() = File.ReadAllBytes(path)
        Dim text As String
        Try
            text = New UTF8Encoding(False, True).GetString(bytes).TrimStart(ChrW(&HFEFF))
        Catch ex As DecoderFallbackException
            text = Encoding.GetEncoding("Shift_JIS").GetString(bytes)
        End Try
        Dim rows As New List(Of String())
        Using parser As New TextFieldParser(New StringReader(text))
            parser.SetDelimiters(",")
            parser.HasFieldsEnclosedInQuotes = True
            Do Until parser.EndOfData
                rows.Add(parser.ReadFields())
            Loop
        End Using
        Return rows
    End Function

    Private Shared Function Caption(ByVal field As String) As String
        Return If(FieldNames.ContainsKey(field), FieldNames(field), field)
    End Function

    ''' <summary>A column name as it is compared: without spaces, full-width letters and digits as plain ones, lower case.</summary>
    Private Shared Function Plain(ByVal name As String) As String
        Dim sb As New StringBuilder
        For Each c As Char In name
            If c >= ChrW(&HFF01) AndAlso c <= ChrW(&HFF5E) Then c = ChrW(AscW(c) - &HFEE0)
            If Not Char.IsWhiteSpace(c) Then sb.Append(Char.ToLowerInvariant(c))
        Next
        Return sb.ToString()
    End Function

    Private Shared Function CsvLine(ByVal values As IEnumerable(Of String)) As String
        Return String.Join(",", values.Select(Function(v) """" & v.Replace("""", """""") & """"))
    End Function

End Class
