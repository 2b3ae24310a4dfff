Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DpcPlnTrxHer
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.H02P01V02

''' <summary>
''' ゆうパック新規・郵便商品新規（発送予定データの入力）。入力種別の項目欄（入力テンプレートの編集画面と同じ M30P01V01 の
''' Value 欄）と同梱物の明細を入力し、登録でお届け先グループのお届け先ごとに発送予定データを 1 件ずつ作る。
''' ご依頼主の会員はログイン中の会員・操作者。登録した発送予定にはラベル指示で送り状などを付け直せる。
''' </summary>
Public Class MainForm
    Implements IEntryForm

    ' 入力テンプレートの編集画面にある欄から、お届け先・ご依頼主・出荷元会員・出荷先・集荷先・お届け先グループ・
    ' 明細の欄を除いたもの（お届け先はグループ、ご依頼主はログイン、明細は同梱物の明細）
    Private Shared ReadOnly YUPACK_KANYI As Type() = {GetType(ucl420107M30P01V01_Value_01), GetType(ucl420107M30P01V01_Value_02),
        GetType(ucl420107M30P01V01_Value_03), GetType(ucl420107M30P01V01_Value_06), GetType(ucl420107M30P01V01_Value_07),
        GetType(ucl420107M30P01V01_Value_08), GetType(ucl420107M30P01V01_Value_09)}
    ''' <summary>
    ''' Postal-product counterpart of YUPACK_KANYI, used only for entry type "02": it swaps in the
    ''' _02_01, _07_01, _08_01 and _09_01 panels and drops _06. The constructor adds panels in array
    ''' order.
    ''' </summary>
    Private Shared ReadOnly YUBIAN_KANYI As Type() = {GetType(ucl420107M30P01V01_Value_01), GetType(ucl420107M30P01V01_Value_02_01),
        GetType(ucl420107M30P01V01_Value_03), GetType(ucl420107M30P01V01_Value_07_01), GetType(ucl420107M30P01V01_Value_08_01),
        GetType(ucl420107M30P01V01_Value_09_01)}
    ''' <summary>
    ''' Shared by entry types "03", "05" and "07" in FieldPanels, so all three show the same ten
    ''' panels and differ only in the entry_type and input_kbn values written by ReadFields.
    ''' </summary>
    Private Shared ReadOnly YUPACK_SYOSEI As Type() = {GetType(ucl420107M30P01V01_Value_01_01), GetType(ucl420107M30P01V01_Value_02_02),
        GetType(ucl420107M30P01V01_Value_03), GetType(ucl420107M30P01V01_Value_13), GetType(ucl420107M30P01V01_Value_06),
        GetType(ucl420107M30P01V01_Value_15), GetType(ucl420107M30P01V01_Value_07_02), GetType(ucl420107M30P01V01_Value_08),
        GetType(ucl420107M30P01V01_Value_09), GetType(ucl420107M30P01V01_Value_16)}
    ''' <summary>
    ''' Shared by entry types "04" and "06". The constructor's title check tests for this array, or
    ''' YUBIAN_KANYI, by reference.
    ''' </summary>
    Private Shared ReadOnly YUBIAN_SYOSEI As Type() = {GetType(ucl420107M30P01V01_Value_01_02), GetType(ucl420107M30P01V01_Value_02_03),
        GetType(ucl420107M30P01V01_Value_03), GetType(ucl420107M30P01V01_Value_06), GetType(ucl420107M30P01V01_Value_15),
        GetType(ucl420107M30P01V01_Value_07_03), GetType(ucl420107M30P01V01_Value_08_02), GetType(ucl420107M30P01V01_Value_09_01),
        GetType(ucl420107M30P01V01_Value_16)}

    ''' <summary>入力種別（entry_type "01"〜"07"）の項目欄</summary>
    Private Shared ReadOnly FieldPanels As New Dictionary(Of String, Type()) From {
        {"01", YUPACK_KANYI}, {"02", YUBIAN_KANYI}, {"03", YUPACK_SYOSEI}, {"04", YUBIAN_SYOSEI},
        {"05", YUPACK_SYOSEI}, {"06", YUBIAN_SYOSEI}, {"07", YUPACK_SYOSEI}}

    ''' <summary>
    ''' 名前が列名でない部品の列：入力テンプレートのサービスの GetData がその部品を書く列
    ''' （Svc420107M30P01V01_2・_4、SvcYupackBase。どれも編集画面の欄を直に読み、対応を外に出していない）
    ''' </summary>
    Private Shared ReadOnly ColumnOf As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"Atsusa_kbn", "size_kbn"}, {"TeikeigaiKikakugai_Flg", "field_yobi03"}, {"OrderYmd", "field_yobi07"}, {"Jyuryo_sbt", "field_yobi05"},
        {"Shiteibasyo_Flg", "cvs_hanbetsu_cd"}, {"Shiteibasyo_Kibou1", "cvs_gyosya_cd"}, {"Shiteibasyo_Kibou2", "cvs_cvs_cd"}, {"Shiteibasyo_Chime", "cvs_tenpo_cd"}}

    ''' <summary>
    ''' Fixed at construction. It chooses the panel set and is written to entry_type and, in numeric
    ''' form, to input_kbn.
    ''' </summary>
    Private ReadOnly m_EntryType As String
    ''' <summary>
    ''' Group codes are taken from the constructor argument and are only used by InitializeForm to
    ''' load the destination customers.
    ''' </summary>
    Private ReadOnly m_TodokeGroupCd As New List(Of String)
    ''' <summary>
    ''' Only these panels are walked by ReadFields for column values. Other pnlBody children are not
    ''' read, apart from the cmbTomeoki_kikan lookup.
    ''' </summary>
    Private ReadOnly m_Panels As New List(Of Control)
    Private ReadOnly m_Service As New Svc420107H02P01V01
    ''' <summary>お届け先（お届け先グループのお届け先の顧客）</summary>
    Private m_Todokesaki As DataTable
    ''' <summary>最後に登録した発送予定の管理番号</summary>
    Private m_KanriNo As New List(Of String)

    ''' <summary>単独で起動したとき：設定のゆうパックの入力種別で、お届け先なしに開く</summary>
    Public Sub New()
        ' InitializeContext runs as an argument before the chained constructor, so SystemContext
        ' is ready before any panel is created. The empty group list leaves m_Todokesaki with no
        ' rows, so registering is refused until destinations exist.
        Me.New("3", New List(Of Dictionary(Of String, String)), InitializeContext())
    End Sub

    ''' <param name="argMode">起動モード（"3": お届け先グループのお届け先ごとに入力）</param>
    ''' <param name="argTodokeGroup">お届け先グループ（todoke_group_cd）</param>
    ''' <param name="argEntryType">入力種別 "01"〜"07"</param>
    Public Sub New(ByVal argMode As String, ByVal argTodokeGroup As List(Of Dictionary(Of String, String)), ByVal argEntryType As String)
        InitializeComponent()
        m_EntryType = argEntryType
        For Each group As Dictionary(Of String, String) In argTodokeGroup
            m_TodokeGroupCd.Add(group("todoke_group_cd"))
        Next
        ' 欄はここで置く：画面の Load より先に欄の Load が一覧を作り、InitializeForm が送り状種別を選び直す
        For Each panelType As Type In FieldPanels(argEntryType)
            ' Each panel type needs a public parameterless constructor for
            ' Activator.CreateInstance.
            Dim panel As Control = DirectCast(Activator.CreateInstance(panelType), Control)
            pnlBody.Controls.Add(panel)
            ' After Add the panel is last; moving it to Count-2 keeps the control that was last in
            ' pnlBody still last. Successive panels therefore sit before it in array order, e.g.
            ' [P1, L] then [P1, P2, L].
            pnlBody.Controls.SetChildIndex(panel, pnlBody.Controls.Count - 2)
            m_Panels.Add(panel)
        Next
        ' Types "02", "04" and "06" map to the postal arrays and get the postal-product title;
        ' every other type gets the Yu-Pack title.
        Me.Text = If(FieldPanels(argEntryType) Is YUBIAN_KANYI OrElse FieldPanels(argEntryType) Is YUBIAN_SYOSEI, "郵便商品新規", "ゆうパック新規")
    End Sub

    ''' <summary>SystemContext を初期化し、設定のゆうパックの入力種別（無ければ "01"）を返す</summary>
    Private Shared Function InitializeContext() As String
        SystemContext.Initialize()
        ' A null or empty setting falls back to "01".
        Return If(String.IsNullOrEmpty(SystemContext.SysInfo.EntryType_Yupack), "01", SystemContext.SysInfo.EntryType_Yupack)
    End Function

    Protected Overrides Sub InitializeForm()
        lblSender.Text = "ご依頼主：" & SystemContext.LoginGroupNM & "　" & SystemContext.LoginUserNM
        ' The same table feeds the grid and later btnSubmit_Click, so the shown count (e.g. 3 rows
        ' gives "お届け先（3件）") is the number of records registered.
        m_Todokesaki = m_Service.GetTodokesaki(m_TodokeGroupCd)
        frgTodoke.DataSource = m_Todokesaki
        grpTodoke.Text = "お届け先（" & m_Todokesaki.Rows.Count & "件）"
        ' Binds an empty detail table; ToFormData later casts this DataSource back to DataTable to
        ' read the rows the user entered.
        Ucl420107H02P01V01_Value_171.frgGrid.DataSource = New EntT070DTplpcPlnTrxHer().SelectDetailNoData()
        ' Find searches recursively, so every print-number dropdown in any panel is filled. Each
        ' fill calls GetFormData, which reads the field values as they stand at this moment.
        For Each printNo As Control In pnlBody.Controls.Find("cmbPrint_no", True)
            SetPrintNo(DirectCast(printNo, DropDown))
        Next
    End Sub

    ''' <summary>送り状種別の一覧（データ連携の送り状は除く）</summary>
    Protected Overridable Sub SetPrintNo(ByVal argPrintNo As DropDown)
        Call New ServiceBase().SetPrintNoControl_Ittai(GetFormData(), argPrintNo)
    End Sub

    ''' <summary>
    ''' 入力を列名ごとの値にする。項目欄の部品は名前が列を表す：txt/cmb/chk + 列名、rdo + 列名 + 値
    ''' （rdoHorei_sbt1 → horei_sbt = "1"、値の無い rdoDaibiki_sbt は "1"）。名前が列名でない部品は ColumnOf の列へ。
    ''' 日付の "/"、数値の "," は除く。元払・着払は rdoChaku_sbt が選ばれていれば着払。割引は選んだ方の列が "1"
    ''' （割引なし rdoWari_kbn0 は両方 "0"）、指定場所ありは判別コード "6"。
    ''' </summary>
    Private Function ReadFields() As Dictionary(Of String, String)
        ' Case-insensitive keys let a control-derived key such as "Horei_sbt" match a column or
        ' HeadRow field "horei_sbt".
        Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        values("com_member_id") = SystemContext.ComMemberID
        values("com_pc_id") = SystemContext.ComPcID
        values("login_group_id") = SystemContext.LoginGroupID
        values("login_user_id") = SystemContext.LoginUserID
        values("koshin_login_group_id") = SystemContext.LoginGroupID
        values("koshin_login_user_id") = SystemContext.LoginUserID
        ' ご依頼主の会員
        values("moto_commember_id") = SystemContext.ComMemberID
        values("moto_pc_id") = SystemContext.ComPcID
        values("moto_login_group_id") = SystemContext.LoginGroupID
        values("moto_login_group_nm") = SystemContext.LoginGroupNM
        values("moto_login_user_id") = SystemContext.LoginUserID
        values("moto_login_user_nm") = SystemContext.LoginUserNM
        ' input_kbn is the entry type without its leading zero, e.g. "03" becomes "3". A
        ' non-numeric type makes CInt throw.
        values("entry_type") = m_EntryType
        values("input_kbn") = CInt(m_EntryType).ToString
        ' These defaults come before the panels are read, so a panel control with the same column
        ' overwrites them; a checked rdoDaibiki_sbt, for example, turns daibiki_sbt into "1".
        values("del_kbn") = "0"
        values("yubin_sbt") = "0"
        values("motochaku_sbt") = "0"
        values("daibiki_sbt") = "0"
        values("yupack_doitsuwari_kbn") = "0"
        values("yupack_fukusuwari_kbn") = "0"
        ' Panels are read in array order, so if two panels write the same column the later one
        ' wins.
        For Each panel As Control In m_Panels
            ReadFields(panel, values)
        Next
        ' Radio buttons only write when checked, so the key exists only if rdoChaku_sbt was
        ' selected. In that case the shipment becomes cash on delivery; otherwise it stays prepaid
        ' ("0").
        If values.ContainsKey("chaku_sbt") Then values("motochaku_sbt") = "1"
        ' Copies each mapped value into its column and leaves the original key in place, so
        ' HeadRow can still pick up either name.
        For Each name As KeyValuePair(Of String, String) In ColumnOf
            If values.ContainsKey(name.Key) Then values(name.Value) = values(name.Key)
        Next
        ' Shiteibasyo_Flg "1" becomes code "6"; any other value becomes empty.
        values("cvs_hanbetsu_cd") = If(values("cvs_hanbetsu_cd") = "1", "6", "")
        ' M30P01V01 の編集画面が書くように：午前・午後は "01"・"02"、不在留置期間は一覧の表示
        If values.ContainsKey("haisoyoteitime_kbn") Then values("haisoyoteitime_kbn") = "0" & values("haisoyoteitime_kbn")
        ' Overwrites the Value already read by the DropDown branch, because Substring(3) yields
        ' the same key in any case. The displayed text is stored instead, and the last match wins.
        For Each tomeoki As Control In pnlBody.Controls.Find("cmbTomeoki_kikan", True)
            values("tomeoki_kikan") = tomeoki.Text
        Next
        Return values
    End Function

    ''' <summary>
    ''' Type checks run from specific to general. Any control that matches none of them is treated
    ''' as a container and walked recursively, so fields nested in group boxes are still found.
    ''' </summary>
    Private Shared Sub ReadFields(ByVal argParent As Control, ByVal values As Dictionary(Of String, String))
        For Each ctl As Control In argParent.Controls
            If TypeOf ctl Is RadioButtonEx Then
                If DirectCast(ctl, RadioButton).Checked Then
                    ' The lazy name group and greedy trailing digits split "rdoHorei_sbt1" into
                    ' "Horei_sbt" and "1", and "rdoWari_kbn0" into "Wari_kbn" and "0". A column
                    ' whose own name ends in digits would therefore lose those digits to the
                    ' value.
                    Dim name As Match = Regex.Match(ctl.Name, "^rdo_?(.+?)(\d*)$")
                    values(name.Groups(1).Value) = If(name.Groups(2).Value = String.Empty, "1", name.Groups(2).Value)
                End If
            ElseIf TypeOf ctl Is CheckBoxEx Then
                ' Drops the three-letter prefix, so "chkXxx" writes key "Xxx". Unchecked boxes
                ' write "0", unlike radios, which write nothing.
                values(ctl.Name.Substring(3)) = If(DirectCast(ctl, CheckBox).Checked, "1", "0")
            ElseIf TypeOf ctl Is DropDown Then
                values(ctl.Name.Substring(3)) = DBHelper.GetString(DirectCast(ctl, DropDown).Value)
            ElseIf TypeOf ctl Is EditDate Then
                ' A date shown as "2024/01/05"-style text is stored as digits only, e.g.
                ' "20240105".
                values(ctl.Name.Substring(3)) = ctl.Text.Replace("/", "")
            ElseIf TypeOf ctl Is EditNumber Then
                values(ctl.Name.Substring(3)) = ctl.Text.Replace(",", "")
            ElseIf TypeOf ctl Is EditBase Then
                values(ctl.Name.Substring(3)) = ctl.Text
            Else
                ReadFields(ctl, values)
            End If
        Next
    End Sub

    ''' <summary>画面の発送予定データ：ヘッダーは入力の値、明細は商品情報の品名と同梱物の明細の行</summary>
    Public Function GetFormData() As T070DpcPlnTrxData Implements IEntryForm.GetFormData
        ' Reads the controls afresh on every call, so callers always get the current screen state.
        Return ToFormData(ReadFields())
    End Function

    Private Function ToFormData(ByVal values As Dictionary(Of String, String)) As T070DpcPlnTrxData
        Dim data As New T070DpcPlnTrxData
        ' Keeping the row in an Object variable means the SetValue calls all write into the one
        ' instance that is cast back below, even if HeadRow is a structure.
        Dim head As Object = New HeadRow
        ' Only public fields whose names match a key in any case are set; keys with no matching
        ' field are ignored. Every value is a string.
        For Each field As FieldInfo In GetType(HeadRow).GetFields()
            If values.ContainsKey(field.Name) Then field.SetValue(head, values(field.Name))
        Next
        data.Head = DirectCast(head, HeadRow)
        data.Detail = New ArrayList
        ' 商品情報の品名（かんたん入力・郵便の欄にある）は最初の明細
        If values.ContainsKey("shohin_nm") AndAlso values("shohin_nm") <> String.Empty Then
            Dim item As New T070DpcPlnTrxBDw
            item.m_Detail.shohin_nm = values("shohin_nm")
            data.Detail.Add(item)
        End If
        For Each row As DataRow In CType(Ucl420107H02P01V01_Value_171.frgGrid.DataSource, DataTable).Rows
            ' Rows the user deleted stay in the table as Deleted until changes are accepted, so
            ' they are skipped here.
            If row.RowState = DataRowState.Deleted Then Continue For
            Dim dtl As New T070DpcPlnTrxBDw
            dtl.m_Detail.shohin_cd = DBHelper.GetString(row("shohin_cd"))
            dtl.m_Detail.shohin_nm = DBHelper.GetString(row("shohin_nm"))
            ' Thousands separators are stripped so the numbers are plain digits, e.g. "1,200"
            ' becomes "1200".
            dtl.m_Detail.shohin_suryo = DBHelper.GetString(row("shohin_suryo")).Replace(",", "")
            dtl.m_Detail.shohin_jyuryo = DBHelper.GetString(row("shohin_jyuryo")).Replace(",", "")
            dtl.m_Detail.shohin_tanka = DBHelper.GetString(row("shohin_tanka")).Replace(",", "")
            dtl.m_Detail.tax_rate_kbn = DBHelper.GetString(row("tax_rate_kbn")).Trim
            dtl.m_Detail.shohin_kingaku = DBHelper.GetString(row("shohin_kingaku")).Replace(",", "")
            data.Detail.Add(dtl)
        Next
        Return data
    End Function

    Public Function CreateUnchinParameter(ByVal data As T070DpcPlnTrxData) As IUnchinParameter Implements IEntryForm.CreateUnchinParameter
        ' Wraps the data unchanged; the caller computes the fare from it.
        Return New UnchinParameter(data)
    End Function

    ''' <summary>運賃を計算する発送予定データ</summary>
    Private Class UnchinParameter
        Implements IUnchinParameter

        Public ReadOnly Data As T070DpcPlnTrxData

        Public Sub New(ByVal argData As T070DpcPlnTrxData)
            Data = argData
        End Sub
    End Class

    ''' <summary>登録：お届け先ごとに発送予定データを登録する</summary>
    Private Sub btnSubmit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSubmit.Click
        ' Catches the standalone start, where no group was passed, and an empty group.
        If m_Todokesaki.Rows.Count = 0 Then
            MessageBox.Show(MessageManger.GetMessage("E0742019037", "お届け先"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' The confirmation appears only when the setting allows it; Cancel aborts before anything
        ' is read.
        If SystemContext.AllowConfirmMsg AndAlso MessageBox.Show(MessageManger.GetMessage("I0742010009", "発送予定データ"), "確認",
                                                                  MessageBoxButtons.OKCancel, MessageBoxIcon.Question) <> DialogResult.OK Then
            Return
        End If
        ' Values are read once and used for both the header and the detail, so the two parts
        ' cannot diverge between reads.
        Dim values As Dictionary(Of String, String) = ReadFields()
        Try
            ' One record is inserted per destination row. The returned management numbers replace
            ' the previous ones only on success; after a failure m_KanriNo keeps the last
            ' successful set.
            m_KanriNo = m_Service.InsertData(values, m_Todokesaki, ToFormData(values).Detail)
        Catch ex As Exception
            MessageBox.Show(MessageManger.GetMessage("E0742019013", "発送予定データ"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        MessageBox.Show(MessageManger.GetMessage("I0742010013", "発送予定データ"), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The label button becomes usable only after the first successful registration and stays
        ' enabled afterwards.
        btnLabel.Enabled = True
    End Sub

    ''' <summary>ラベル指示：登録した発送予定のラベル指示情報</summary>
    Private Sub btnLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLabel.Click
        Using frm As New Frm420107H02P01V02()
            ' Passes the numbers from the latest successful registration.
            frm.KanriNo = m_KanriNo
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
