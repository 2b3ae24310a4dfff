' Lets the user pick an input file, an input format and whether the file has a header row, then
' passes these to BusClass.Main for conversion. The constructor builds two DataTables and binds
' them to the combo boxes. ComboBox1 holds a format code as its value and a label as its text,
' while ComboBox2 holds only the labels なし and あり. Changing ComboBox2 keeps the YupaMidasi field
' in step, and the convert button reads TextBox1, ComboBox1's selected value and that field, then
' reports the result in a message box.
Imports YPRFileConvert
Public Class Form1
    ''' <summary>
    ''' Header flag sent to the converter: "1" when あり is selected and "0" otherwise. It starts at
    ''' "0" to match なし, the first row bound to ComboBox2.
    ''' </summary>
    Private YupaMidasi As String = "0"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Dim YPRFtype_DT As New DataTable
        Dim YPRftype_R As DataRow
        ' The value column holds the code passed to the converter, and the text column holds the
        ' label the user sees.
        YPRFtype_DT.Columns.Add("value", System.Type.GetType("System.String"))
        YPRFtype_DT.Columns.Add("text", System.Type.GetType("System.String"))
        '見出し有無
        Dim YupaMidasi_DT As New DataTable
        Dim YupaMidasiF_DT As DataRow
        YupaMidasi_DT.Columns.Add("text", System.Type.GetType("System.String"))

        YPRftype_R = YPRFtype_DT.NewRow
        YPRftype_R("value") = "RAKUTEN_TSUJO"
        YPRftype_R("text") = "楽天"
        YPRFtype_DT.Rows.Add(YPRftype_R)
        YPRftype_R = YPRFtype_DT.NewRow
        YPRftype_R("value") = "YAHOO"
        YPRftype_R("text") = "YAHOO"
        YPRFtype_DT.Rows.Add(YPRftype_R)
        YPRftype_R = YPRFtype_DT.NewRow
        YPRftype_R("value") = "YAHOO_V2_8"
        YPRftype_R("text") = "YAHOO Ver2.8"
        YPRFtype_DT.Rows.Add(YPRftype_R)
        YPRftype_R = YPRFtype_DT.NewRow
        YPRftype_R("value") = "BIDDERS"
        YPRftype_R("text") = "ビッダーズ"
        YPRFtype_DT.Rows.Add(YPRftype_R)
        YPRftype_R = YPRFtype_DT.NewRow
        YPRftype_R("value") = "EKESSAI"
        YPRftype_R("text") = "e-決済"
        YPRFtype_DT.Rows.Add(YPRftype_R)
        YPRftype_R = YPRFtype_DT.NewRow
        YPRftype_R("value") = "AMAZON"
        YPRftype_R("text") = "AMAZON"
        YPRFtype_DT.Rows.Add(YPRftype_R)
        YPRftype_R = YPRFtype_DT.NewRow
        YPRftype_R("value") = "RAKUTEN_CONVENIENCE"
        YPRftype_R("text") = "楽天(コンビニ受取対応)"
        YPRFtype_DT.Rows.Add(YPRftype_R)
        YPRftype_R = YPRFtype_DT.NewRow
        YPRftype_R("value") = "ITTAI_MT"
        YPRftype_R("text") = "一体型ラベル払込票つき"
        YPRFtype_DT.Rows.Add(YPRftype_R)
        YPRftype_R = YPRFtype_DT.NewRow
        YPRftype_R("value") = "YUPA_STANDARD"
        YPRftype_R("text") = "標準フォーマットv1"
        YPRFtype_DT.Rows.Add(YPRftype_R)
        '追加(2014)
        YPRftype_R = YPRFtype_DT.NewRow
        YPRftype_R("value") = "YUPA_STANDARD2"
        YPRftype_R("text") = "標準フォーマットv2"
        YPRFtype_DT.Rows.Add(YPRftype_R)
        YupaMidasiF_DT = YupaMidasi_DT.NewRow
        YupaMidasiF_DT("text") = "なし"
        YupaMidasi_DT.Rows.Add(YupaMidasiF_DT)
        YupaMidasiF_DT = YupaMidasi_DT.NewRow
        YupaMidasiF_DT("text") = "あり"
        YupaMidasi_DT.Rows.Add(YupaMidasiF_DT)


        '追加(2014)
        ComboBox2.DataSource = YupaMidasi_DT
        ComboBox2.DisplayMember = "Text"

        ' This row is added after ComboBox2 is bound but before ComboBox1 is bound, so it still
        ' shows as the last of the eleven formats.
        YPRFtype_R = YPRFtype_DT.NewRow
        YPRFtype_R("value") = "YUPA_STANDARD3"
        YPRFtype_R("text") = "標準フォーマットv3"
        YPRFtype_DT.Rows.Add(YPRFtype_R)

        'データバインド
        ComboBox1.DataSource = YPRFtype_DT
        ComboBox1.DisplayMember = "Text"
        ComboBox1.ValueMember = "Value"
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' This compares the displayed label, so renaming あり in the constructor would leave the
        ' flag stuck at "0".
        If ComboBox2.Text = "あり" Then
            YupaMidasi = "1"
        Else
            YupaMidasi = "0"
        End If
    End Sub
    '参照ボタン
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each new dialog starts with an empty FileName, so an empty result after ShowDialog means
        ' nothing was chosen and the previous path is put back.
        OpenFileDialog = New OpenFileDialog
        Dim BF As String = TextBox1.Text
        OpenFileDialog.ShowDialog()
        If OpenFileDialog.FileName = "" Then
            TextBox1.Text = BF
        Else
            TextBox1.Text = OpenFileDialog.FileName
        End If
    End Sub
    '変換ボタン
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim A1, A2, A3 As String
        A1 = "" '出力ファイルパス（エラーの場合は"error"という文字列）
        A2 = "" 'ファイル種類（「yahoo」又は「楽天」又は「標準」のどれかの文字列）
        A3 = ""
        '戻り値は、エラーの場合:エラー内容 正常の場合:""

        A3 = BusClass.Main(TextBox1.Text, CStr(ComboBox1.SelectedValue), A1, A2, YupaMidasi)
        If A3 = "" Then
            MsgBox("変換完了しました。" & ControlChars.NewLine & "種類「" & A2 & "」として処理しました。" & ControlChars.NewLine & ControlChars.NewLine & "出力ファイルパス：" & A1, MsgBoxStyle.Information, "情報")
        Else
            MsgBox(A3, MsgBoxStyle.Critical, "警告")
        End If
    End Sub
End Class
