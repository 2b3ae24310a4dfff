Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

''' <summary>
''' ゆうパックの入力テンプレート画面（Frm_1 かんたん、Frm_3 詳細、Frm_5 出荷先発行）のサービスが共に持つ処理。
''' 画面に置かれた項目欄（Value_nn / Keep_nn）を型で探し、画面にない欄は読み書きしない。
''' Frm_1 の管理・郵便種類・商品の欄（Value_01/02/07）は Frm_3/5 の欄（Value_01_01/02_02/07_02）と型は違うが
''' 部品の名前は同じなので、その部品は名前で拾って一度だけ書く。
''' 値の読み書きは Svc420107M30P01V01_7（R-PS連携）と同じ決まりに従う。
''' </summary>
Public MustInherit Class SvcYupackBase
    Inherits ServiceBase

    ''' <summary>
    ''' Root form for every Find call that has no parent given; it is assigned first in the
    ''' constructor because Find falls back to it.
    ''' </summary>
    Private ReadOnly m_Form As BaseTempForm
    ''' <summary>テンプレートの種別（entry_type）"01"/"03"/"05"</summary>
    Private ReadOnly m_Sbt As String

    ''' <summary>
    ''' These five parts are looked up by name on the whole form. Part throws if a name is absent,
    ''' so every form passed to this class must contain all of them.
    ''' </summary>
    Private ReadOnly cmbTemplate As DropDown
    Private ReadOnly TabPage1, TabPage2 As TabPage
    Private ReadOnly btnDelete, btnSubmit As FunctionButton

    ' 画面にある欄（ない欄は Nothing）
    Private ReadOnly v0101 As ucl420107M30P01V01_Value_01_01, k0101 As ucl420107M30P01V01_Keep_01_01
    ''' <summary>
    ''' Each Value/Keep pair is Nothing when the form lacks that group. v03, v04, v05, v06, v08 and
    ''' v09 (with their Keep partners) are used without a Nothing check in SetFormData, GetData and
    ''' GetFormSetting, so every form using this class must contain them.
    ''' </summary>
    Private ReadOnly v03 As ucl420107M30P01V01_Value_03, k03 As ucl420107M30P01V01_Keep_03
    Private ReadOnly v04 As ucl420107M30P01V01_Value_04, k04 As ucl420107M30P01V01_Keep_04
    Private ReadOnly v05 As ucl420107M30P01V01_Value_05, k05 As ucl420107M30P01V01_Keep_05
    Private ReadOnly v06 As ucl420107M30P01V01_Value_06, k06 As ucl420107M30P01V01_Keep_06
    Private ReadOnly v07 As ucl420107M30P01V01_Value_07, k07 As ucl420107M30P01V01_Keep_07
    ''' <summary>
    ''' v07 and v0702 are both looked up. A form holds one or the other, and grpShohin and the keep
    ''' group pick whichever exists.
    ''' </summary>
    Private ReadOnly v0702 As ucl420107M30P01V01_Value_07_02, k0702 As ucl420107M30P01V01_Keep_07_02
    Private ReadOnly v08 As ucl420107M30P01V01_Value_08, k08 As ucl420107M30P01V01_Keep_08
    Private ReadOnly v09 As ucl420107M30P01V01_Value_09, k09 As ucl420107M30P01V01_Keep_09
    Private ReadOnly v10 As ucl420107M30P01V01_Value_10, k10 As ucl420107M30P01V01_Keep_10
    Private ReadOnly v1101 As ucl420107M30P01V01_Value_11_01, k1101 As ucl420107M30P01V01_Keep_11_01
    Private ReadOnly v13 As ucl420107M30P01V01_Value_13, k13 As ucl420107M30P01V01_Keep_13
    Private ReadOnly v14 As ucl420107M30P01V01_Value_14, k14 As ucl420107M30P01V01_Keep_14
    Private ReadOnly v15 As ucl420107M30P01V01_Value_15, k15 As ucl420107M30P01V01_Keep_15
    Private ReadOnly v16 As ucl420107M30P01V01_Value_16, k16 As ucl420107M30P01V01_Keep_16
    Private ReadOnly v17 As ucl420107M30P01V01_Value_17, k17 As ucl420107M30P01V01_Keep_17

    ' 管理（Value_01 / Value_01_01）
    Private ReadOnly grpKanri As Control
    ''' <summary>
    ''' These parts sit inside grpKanri, so they come from whichever management group the form has.
    ''' That lets the rest of the class read and write them without checking which form it is on.
    ''' </summary>
    Private ReadOnly txtHaisoyoteidd_ymd As EditDate
    ''' <summary>
    ''' Button 1 stands for the value YUPACK_KANYI and button 2 for everything else. SetFormData and
    ''' GetData both keep this mapping.
    ''' </summary>
    Private ReadOnly rdoHaisoyoteitime_kbn1, rdoHaisoyoteitime_kbn2 As RadioButtonEx
    Private ReadOnly lblHaisoyoteidd_ymd As TemplateLabelEx
    Private ReadOnly btnHaisoyoteidd_ymd As ToggleButton
    ' 郵便種類選択（Value_02 / Value_02_02）
    Private ReadOnly grpYubin As Control
    ''' <summary>
    ''' Moto/chaku/daibiki together encode two columns: moto "0/0", chaku "1/0", daibiki "0/1". The
    ''' _Jyuryo_ pair maps to field_yobi05 "0"/"1".
    ''' </summary>
    Private ReadOnly rdoMoto_sbt, rdoChaku_sbt, rdoDaibiki_sbt, rdoKakitome_security_sbt0, rdoKakitome_security_sbt2, rdo_Jyuryo_sbt0, rdo_Jyuryo_sbt1 As RadioButtonEx
    Private ReadOnly cmbPrint_no As DropDown
    Private ReadOnly txtSongaiyosyo_amn As EditNumber
    Private ReadOnly lblMotochaku_sbt, lblKakitome_security_sbt, lblPrint_no, lblSongaiyosyo_amn, lbl_Jyuryo_sbt As TemplateLabelEx
    Private ReadOnly btnMotochaku_sbt, btnKakitome_security_sbt, btnPrint_no, btnSongaiyosyo_amn, btnJyuryo_sbt As ToggleButton
    ' 商品（Value_07 / Value_07_02）
    Private ReadOnly grpShohin As Control
    ''' <summary>
    ''' The three buttons stand for horei_sbt "0", "1" and "2". No button is ever cleared by this
    ''' class, so a value outside these three leaves the current choice.
    ''' </summary>
    Private ReadOnly rdoHorei_sbt0, rdoHorei_sbt1, rdoHorei_sbt2 As RadioButtonEx
    Private ReadOnly cmbSize_kbn As DropDown
    Private ReadOnly chkWaremono_kbn, chkBinrui_kbn, chkShitadumi_ng_kbn, chkNamamono_kbn, chkSakasama_ng_kbn, chkOver_25kg_kbn As CheckBoxEx
    Private ReadOnly txtOrderYmd As EditDate
    Private ReadOnly lblSize_kbn, lblHorei_sbt, lblOver_25kg_kbn, lblOrderYmd As TemplateLabelEx
    Private ReadOnly btnSize_kbn, btnHorei_sbt, btnOver_25kg_kbn, BtnOrderYmd As ToggleButton

    ''' <param name="argForm">テンプレート画面（部品ができた後）</param>
    ''' <param name="argSbt">テンプレートの種別 YUPACK_KANYI / YUPACK_SYOSEI / YUPACK_SYUKASAKI_SYOSEI</param>
    Protected Sub New(ByVal argForm As BaseTempForm, ByVal argSbt As String)
        ' m_Form must be set before any Find call below, because Find starts its search at m_Form
        ' when no parent is given.
        m_Form = argForm
        m_Sbt = argSbt

        ' These lookups search the whole form tree by name. They throw if the part is missing, so
        ' construction fails early instead of on first use.
        cmbTemplate = Part(Of DropDown)(argForm, "cmbTemplate")
        TabPage1 = Part(Of TabPage)(argForm, "TabPage1")
        TabPage2 = Part(Of TabPage)(argForm, "TabPage2")
        btnDelete = Part(Of FunctionButton)(argForm, "btnDelete")
        btnSubmit = Part(Of FunctionButton)(argForm, "btnSubmit")

        ' Find returns Nothing for groups the form does not have. Later code tests these fields to
        ' decide which sections to read and write.
        v0101 = Find(Of ucl420107M30P01V01_Value_01_01)() : k0101 = Find(Of ucl420107M30P01V01_Keep_01_01)()
        v03 = Find(Of ucl420107M30P01V01_Value_03)() : k03 = Find(Of ucl420107M30P01V01_Keep_03)()
        v04 = Find(Of ucl420107M30P01V01_Value_04)() : k04 = Find(Of ucl420107M30P01V01_Keep_04)()
        v05 = Find(Of ucl420107M30P01V01_Value_05)() : k05 = Find(Of ucl420107M30P01V01_Keep_05)()
        v06 = Find(Of ucl420107M30P01V01_Value_06)() : k06 = Find(Of ucl420107M30P01V01_Keep_06)()
        v07 = Find(Of ucl420107M30P01V01_Value_07)() : k07 = Find(Of ucl420107M30P01V01_Keep_07)()
        v0702 = Find(Of ucl420107M30P01V01_Value_07_02)() : k0702 = Find(Of ucl420107M30P01V01_Keep_07_02)()
        v08 = Find(Of ucl420107M30P01V01_Value_08)() : k08 = Find(Of ucl420107M30P01V01_Keep_08)()
        v09 = Find(Of ucl420107M30P01V01_Value_09)() : k09 = Find(Of ucl420107M30P01V01_Keep_09)()
        v10 = Find(Of ucl420107M30P01V01_Value_10)() : k10 = Find(Of ucl420107M30P01V01_Keep_10)()
        v1101 = Find(Of ucl420107M30P01V01_Value_11_01)() : k1101 = Find(Of ucl420107M30P01V01_Keep_11_01)()
        v13 = Find(Of ucl420107M30P01V01_Value_13)() : k13 = Find(Of ucl420107M30P01V01_Keep_13)()
        v14 = Find(Of ucl420107M30P01V01_Value_14)() : k14 = Find(Of ucl420107M30P01V01_Keep_14)()
        v15 = Find(Of ucl420107M30P01V01_Value_15)() : k15 = Find(Of ucl420107M30P01V01_Keep_15)()
        v16 = Find(Of ucl420107M30P01V01_Value_16)() : k16 = Find(Of ucl420107M30P01V01_Keep_16)()
        v17 = Find(Of ucl420107M30P01V01_Value_17)() : k17 = Find(Of ucl420107M30P01V01_Keep_17)()

        ' 管理
        Dim v01 As ucl420107M30P01V01_Value_01 = Find(Of ucl420107M30P01V01_Value_01)()
        ' The binary If returns v0101 when it exists, otherwise v01. On a form with only Value_01
        ' the group is v01, and the named parts below are found inside it.
        grpKanri = If(CType(v0101, Control), v01)
        ' The part names are the same in both group types, so one Part call serves both. Part
        ' throws if the chosen group lacks the name.
        txtHaisoyoteidd_ymd = Part(Of EditDate)(grpKanri, "txtHaisoyoteidd_ymd")
        rdoHaisoyoteitime_kbn1 = Part(Of RadioButtonEx)(grpKanri, "rdoHaisoyoteitime_kbn1")
        rdoHaisoyoteitime_kbn2 = Part(Of RadioButtonEx)(grpKanri, "rdoHaisoyoteitime_kbn2")
        ' The label is read through the typed property rather than by name, because its name
        ' differs between the two group types.
        lblHaisoyoteidd_ymd = If(v0101 IsNot Nothing, v0101.lblHaisoyoteidd_ymd, v01.lblHaisoyoteidate)
        ' The keep group is chosen the same way as the value group. Keep_01 is searched only when
        ' Keep_01_01 is absent, because If short-circuits.
        btnHaisoyoteidd_ymd = Part(Of ToggleButton)(If(CType(k0101, Control), Find(Of ucl420107M30P01V01_Keep_01)()), "btnHaisoyoteidd_ymd")

        ' 郵便種類選択
        grpYubin = If(CType(Find(Of ucl420107M30P01V01_Value_02_02)(), Control), Find(Of ucl420107M30P01V01_Value_02)())
        rdoMoto_sbt = Part(Of RadioButtonEx)(grpYubin, "rdoMoto_sbt")
        rdoChaku_sbt = Part(Of RadioButtonEx)(grpYubin, "rdoChaku_sbt")
        rdoDaibiki_sbt = Part(Of RadioButtonEx)(grpYubin, "rdoDaibiki_sbt")
        rdoKakitome_security_sbt0 = Part(Of RadioButtonEx)(grpYubin, "rdoKakitome_security_sbt0")
        rdoKakitome_security_sbt2 = Part(Of RadioButtonEx)(grpYubin, "rdoKakitome_security_sbt2")
        rdo_Jyuryo_sbt0 = Part(Of RadioButtonEx)(grpYubin, "rdo_Jyuryo_sbt0")
        rdo_Jyuryo_sbt1 = Part(Of RadioButtonEx)(grpYubin, "rdo_Jyuryo_sbt1")
        cmbPrint_no = Part(Of DropDown)(grpYubin, "cmbPrint_no")
        txtSongaiyosyo_amn = Part(Of EditNumber)(grpYubin, "txtSongaiyosyo_amn")
        lblMotochaku_sbt = Part(Of TemplateLabelEx)(grpYubin, "lblMotochaku_sbt")
        lblKakitome_security_sbt = Part(Of TemplateLabelEx)(grpYubin, "lblKakitome_security_sbt")
        lblPrint_no = Part(Of TemplateLabelEx)(grpYubin, "lblPrint_no")
        lblSongaiyosyo_amn = Part(Of TemplateLabelEx)(grpYubin, "lblSongaiyosyo_amn")
        lbl_Jyuryo_sbt = Part(Of TemplateLabelEx)(grpYubin, "lbl_Jyuryo_sbt")
        ' The keep group is a local because only the toggle buttons inside it are needed after
        ' construction.
        Dim keepYubin As Control = If(CType(Find(Of ucl420107M30P01V01_Keep_02_02)(), Control), Find(Of ucl420107M30P01V01_Keep_02)())
        btnMotochaku_sbt = Part(Of ToggleButton)(keepYubin, "btnMotochaku_sbt")
        btnKakitome_security_sbt = Part(Of ToggleButton)(keepYubin, "btnKakitome_security_sbt")
        btnPrint_no = Part(Of ToggleButton)(keepYubin, "btnPrint_no")
        btnSongaiyosyo_amn = Part(Of ToggleButton)(keepYubin, "btnSongaiyosyo_amn")
        btnJyuryo_sbt = Part(Of ToggleButton)(keepYubin, "btnJyuryo_sbt")

        ' 商品
        grpShohin = If(CType(v0702, Control), v07)
        rdoHorei_sbt0 = Part(Of RadioButtonEx)(grpShohin, "rdoHorei_sbt0")
        rdoHorei_sbt1 = Part(Of RadioButtonEx)(grpShohin, "rdoHorei_sbt1")
        rdoHorei_sbt2 = Part(Of RadioButtonEx)(grpShohin, "rdoHorei_sbt2")
        cmbSize_kbn = Part(Of DropDown)(grpShohin, "cmbSize_kbn")
        chkWaremono_kbn = Part(Of CheckBoxEx)(grpShohin, "chkWaremono_kbn")
        chkBinrui_kbn = Part(Of CheckBoxEx)(grpShohin, "chkBinrui_kbn")
        chkShitadumi_ng_kbn = Part(Of CheckBoxEx)(grpShohin, "chkShitadumi_ng_kbn")
        chkNamamono_kbn = Part(Of CheckBoxEx)(grpShohin, "chkNamamono_kbn")
        chkSakasama_ng_kbn = Part(Of CheckBoxEx)(grpShohin, "chkSakasama_ng_kbn")
        chkOver_25kg_kbn = Part(Of CheckBoxEx)(grpShohin, "chkOver_25kg_kbn")
        txtOrderYmd = Part(Of EditDate)(grpShohin, "txtOrderYmd")
        lblSize_kbn = Part(Of TemplateLabelEx)(grpShohin, "lblSize_kbn")
        lblHorei_sbt = Part(Of TemplateLabelEx)(grpShohin, "lblHorei_sbt")
        lblOver_25kg_kbn = Part(Of TemplateLabelEx)(grpShohin, "lblOver_25kg_kbn")
        lblOrderYmd = Part(Of TemplateLabelEx)(grpShohin, "lblOrderYmd")
        ' The keep side falls back the same way, k0702 first and then k07.
        Dim keepShohin As Control = If(CType(k0702, Control), k07)
        btnSize_kbn = Part(Of ToggleButton)(keepShohin, "btnSize_kbn")
        btnHorei_sbt = Part(Of ToggleButton)(keepShohin, "btnHorei_sbt")
        btnOver_25kg_kbn = Part(Of ToggleButton)(keepShohin, "btnOver_25kg_kbn")
        BtnOrderYmd = Part(Of ToggleButton)(keepShohin, "BtnOrderYmd")
    End Sub

#Region "部品を探す"
    ''' <summary>画面で最初に見つかる T 型の部品（ない場合 Nothing）</summary>
    Private Function Find(Of T As Control)(Optional ByVal argParent As Control = Nothing) As T
        ' The search is depth-first and in Controls order, starting at the form when no parent is
        ' given. A matching child is returned before its own children are searched, so the first
        ' match in that order wins.
        For Each child As Control In If(argParent, m_Form).Controls
            If TypeOf child Is T Then Return DirectCast(child, T)
            ' The recursion descends into every child, so a group nested inside tab pages or
            ' panels is still found.
            Dim found As T = Find(Of T)(child)
            If found IsNot Nothing Then Return found
        Next
        ' Nothing here means no control of type T is anywhere under the parent. Callers rely on
        ' this to treat the group as absent.
        Return Nothing
    End Function

    ''' <summary>argParent の中の argName という名前の部品（名前の大文字小文字は問わない）</summary>
    Private Shared Function Part(Of T As Control)(ByVal argParent As Control, ByVal argName As String) As T
        ' Controls.Find with searchAllChildren True returns every descendant whose name matches.
        ' Indexing (0) takes the first match and throws if there is none. DirectCast throws if
        ' that control is not a T.
        Return DirectCast(argParent.Controls.Find(argName, True)(0), T)
    End Function
#End Region

#Region "値の変換"
    Private Shared Function Str(ByVal dr As DataRow, ByVal argColumn As String) As String
        Return DBHelper.GetString(dr(argColumn))
    End Function

    ''' <summary>"1" のときだけ True（チェックボックス）</summary>
    Private Shared Function IsOn(ByVal dr As DataRow, ByVal argColumn As String) As Boolean
        ' Only the exact string "1" counts as on. Any other value, such as "0" or an empty string,
        ' leaves the box unchecked.
        Return Str(dr, argColumn) = "1"
    End Function

    ''' <summary>チェックボックスの値 "1"/"0"</summary>
    Private Shared Function OnOff(ByVal argCheck As CheckBox) As String
        ' This is the inverse of IsOn. A checked box writes "1" and an unchecked box writes "0",
        ' so a value loaded by SetFormData round-trips as "1" or "0".
        Return If(argCheck.Checked, "1", "0")
    End Function

    ''' <summary>3 つの列をつないだコンボの値（例 "M1,P2,U3"）。GetData の SplitIds が元に戻す。</summary>
    Private Shared Function JoinIds(ByVal dr As DataRow, ByVal col0 As String, ByVal col1 As String, ByVal col2 As String) As String
        ' Each part is trimmed before joining. For example, column values "A ", "B" and "C" give
        ' "A,B,C", which must match an item value in the combo for the selection to take.
        Return ReplaceNullValueAsString(dr(col0), "").Trim & "," & ReplaceNullValueAsString(dr(col1), "").Trim & "," & ReplaceNullValueAsString(dr(col2), "").Trim
    End Function

    ''' <summary>コンボの値 "a,b,c" を 3 つに分ける。選ばれていなければ 3 つとも Nothing。</summary>
    Private Shared Function SplitIds(ByVal argValue As Object) As String()
        Dim value As String = DBHelper.GetString(argValue)
        ' New String(2) {} is a three-element array of Nothing. Callers can therefore always index
        ' 0 to 2 when nothing is selected.
        If value = String.Empty Then Return New String(2) {}
        ' A selected value must hold exactly two commas, as JoinIds builds it. With only "a,b",
        ' the caller's index 2 would throw.
        Return value.Split(","c)
    End Function

    ''' <summary>項目の設定値：表示（ラベル）とキープ（ボタン）の 2 文字</summary>
    Private Function Flags(ByVal argLabel As TemplateLabelEx, ByVal argKeep As ToggleButton) As String
        ' The display part comes from the label's template-enable state and the keep part from the
        ' toggle state. The two are concatenated in that order.
        Return GetTemplateEnable(argLabel.IsTemplateEnable) + GetTemplateKeep(argKeep.ToggleState)
    End Function

    ''' <summary>欄の開閉の設定値（欄がない画面、開閉しない欄は Nothing）</summary>
    Private Function Plus(ByVal argBox As Control) As String
        ' Groups that are not CollapseGroupBox, or are Nothing, yield Nothing. On a form without a
        ' given group, that collapse column is left empty.
        Dim box As CollapseGroupBox = TryCast(argBox, CollapseGroupBox)
        If box Is Nothing Then Return Nothing
        ' The saved value comes from the inner collapse box's IsPlus state, converted by
        ' GetIsPlus.
        Return GetIsPlus(box.collapseBox.IsPlus)
    End Function
#End Region

    ''' <summary>
    ''' テンプレートのヘッダー行と明細を画面の各欄へ入れる。ラジオとチェックは GetData が書く値に合わせる。
    ''' </summary>
    Private Sub SetFormData(ByVal dtHead As DataTable, ByVal dtDetail As DataTable)
        ' Only the first head row is used. The caller must pass a table with at least one row;
        ' SetPageData checks this before calling.
        Dim dr As DataRow = dtHead.Rows(0)

        '依頼主会員
        If v10 IsNot Nothing Then
            ' The three member columns become one combo value like "M1,P2,U3". GetData splits it
            ' back with SplitIds.
            v10.cmbMoto_commember_id.SelectedValue = JoinIds(dr, "moto_commember_id", "moto_pc_id", "moto_login_user_id")
        End If

        '出荷先連携
        If v1101 IsNot Nothing Then
            With v1101
                .cmbSaki_com_member_id.SelectedValue = JoinIds(dr, "saki_com_member_id", "saki_com_pc_id", "saki_login_user_id")
                .chkSyuka_kibou_kbn.Checked = IsOn(dr, "syuka_kibou_kbn")
                .txtSyuka_ymd.Text = Str(dr, "syuka_ymd")
                ' Only the exact value YUPACK_KANYI selects button 1. Any other stored value,
                ' including empty, selects button 2, which GetData writes back as YUBIAN_KANYI.
                If Str(dr, "syuka_zon_kbn") = YUPACK_KANYI Then .rdoSyuka_zon_kbn1.Checked = True Else .rdoSyuka_zon_kbn2.Checked = True
            End With
        End If

        '管理
        txtHaisoyoteidd_ymd.Text = Str(dr, "haisoyoteidd_ymd")
        ' This follows the same rule as the shipping zone: YUPACK_KANYI selects the first button
        ' and every other value selects the second.
        If Str(dr, "haisoyoteitime_kbn") = YUPACK_KANYI Then rdoHaisoyoteitime_kbn1.Checked = True Else rdoHaisoyoteitime_kbn2.Checked = True
        If v0101 IsNot Nothing Then
            With v0101
                .txtSyukka_kigen_ymd.Text = Str(dr, "syukka_kigen_ymd")
                .txtTochaku_kigen_ymd.Text = Str(dr, "tochaku_kigen_ymd")
                .txtOkyakusama_kanri_no.Text = Str(dr, "okyakusama_kanri_no")
                .txtJyuchu_no.Text = Str(dr, "jyuchu_no")
                .txtTsuiseki_no.Text = Str(dr, "tsuiseki_no")
                .txtDaihyo_tsuiseki_no.Text = Str(dr, "daihyo_tsuiseki_no")
            End With
        End If

        '郵便種類選択（元払 0/0、着払 1/0、代引 0/1 のほかは選び直さない）
        Select Case Str(dr, "motochaku_sbt") & "/" & Str(dr, "daibiki_sbt")
            Case "0/0" : rdoMoto_sbt.Checked = True
            Case "1/0" : rdoChaku_sbt.Checked = True
            Case "0/1" : rdoDaibiki_sbt.Checked = True
        End Select
        ' Only "0" selects the first button. Any other value selects the "2" button, matching what
        ' GetData writes.
        If Str(dr, "kakitome_security_sbt") = "0" Then rdoKakitome_security_sbt0.Checked = True Else rdoKakitome_security_sbt2.Checked = True
        txtSongaiyosyo_amn.Text = Str(dr, "songaiyosyo_amn")
        ' field_yobi05 carries the weight kind. Values other than "0" and "1" leave both buttons
        ' as they were.
        Select Case Str(dr, "field_yobi05")
            Case "0" : rdo_Jyuryo_sbt0.Checked = True
            Case "1" : rdo_Jyuryo_sbt1.Checked = True
        End Select

        '代引合計金額
        v03.txtDaibiki_shinadai_kingaku.Text = Str(dr, "daibiki_shinadai_kingaku")
        v03.txtDaibiki_shinashohizei_kingaku.Text = Str(dr, "daibiki_shinashohizei_kingaku")

        'レジャー
        If v13 IsNot Nothing Then
            With v13
                ' "0" selects button 0 and anything else selects button 1. GetData writes "0" or
                ' "1" back.
                If Str(dr, "kukoriyo_kbn") = "0" Then .rdoKukoriyo_kbn0.Checked = True Else .rdoKukoriyo_kbn1.Checked = True
                ' The three columns are combined into one combo value the same way as the member
                ' combos, and split apart again in GetData.
                .cmbKuko_delvrydaynumutlmapIds.SelectedValue = JoinIds(dr, "kuko_delvrydaynumutlmapIds", "kuko_delvrydaynumpslnum", "kuko_delvrydaynumobscod")
                .txtRiyobin_nm.Text = Str(dr, "riyobin_nm")
                .cmbLeisure_kbn.SelectedValue = Str(dr, "leisure_kbn")
                .txtPlay_ymd.Text = Str(dr, "play_ymd")
                .cmbPlay_hh.SelectedValue = Str(dr, "play_hh")
                .txtClub_honsu.Text = Str(dr, "club_honsu")
                .txtFukurosyuka_ymd.Text = Str(dr, "fukurosyuka_ymd")
            End With
        End If

        '届け先グループ
        If v14 IsNot Nothing Then
            v14.txtTodoke_group_cd.Text = Str(dr, "todoke_group_cd")
            ' The group name is looked up from the code just written, so the label shows the
            ' master's name, not a stored one.
            v14.lblTodoke_group_nm.Text = T070GrpDlivryPlcMst.GetTodokeGroupNm(v14.txtTodoke_group_cd.Text)
        End If

        '届け先
        With v04
            .txtTodoke_kokyaku_zip.Text = Str(dr, "todoke_kokyaku_zip")
            .txtTodoke_kokyaku_adr1.Text = Str(dr, "todoke_kokyaku_adr1")
            .txtTodoke_kokyaku_adr2.Text = Str(dr, "todoke_kokyaku_adr2")
            .txtTodoke_kokyaku_adr3.Text = Str(dr, "todoke_kokyaku_adr3")
            .txtTodoke_kokyaku1_nm.Text = Str(dr, "todoke_kokyaku1_nm")
            .txtTodoke_kokyaku2_nm.Text = Str(dr, "todoke_kokyaku2_nm")
            .cmbTodoke_keisho_kbn.SelectedValue = Str(dr, "todoke_keisho_kbn")
            .txtTodoke_kokyaku_key_cd.Text = Str(dr, "todoke_kokyaku_key_cd")
            .txtTodoke_kokyaku_tel.Text = Str(dr, "todoke_kokyaku_tel")
            .txtTodoke_mail1_adr.Text = Str(dr, "todoke_mail1_adr")
            .chkTodoke_kyokudome_kbn.Checked = IsOn(dr, "todoke_kyokudome_kbn")
            ' The text box named for the zip actually shows the branch name. The zip and address
            ' are held in v04 properties, and GetData reads them back the same way.
            .txtTodoke_kyokudome_zip.Text = Str(dr, "todoke_kyokudome_shiten_nm")
            .todoke_kyokudome_adr = Str(dr, "todoke_kyokudome_adr")
            .todoke_kyokudome_zip = Str(dr, "todoke_kyokudome_zip")
            ' IsOn maps "1" to button 1 and anything else to button 0. GetData writes "0" for
            ' button 0 and "1" otherwise, so the value round-trips.
            If IsOn(dr, "todoke_kyokudomemail_kbn") Then .rdoTodoke_kyokudomemail_kbn1.Checked = True Else .rdoTodoke_kyokudomemail_kbn0.Checked = True
            If IsOn(dr, "todoke_haitatsumail_kbn") Then .rdoTodoke_haitatsumail_kbn1.Checked = True Else .rdoTodoke_haitatsumail_kbn0.Checked = True
            If IsOn(dr, "todoke_saihaitatsumail_kbn") Then .rdoTodoke_saihaitatsumail_kbn1.Checked = True Else .rdoTodoke_saihaitatsumail_kbn0.Checked = True
        End With

        '御依頼主
        With v05
            .chkGoirai_riyo_doitsu_kbn.Checked = IsOn(dr, "goirai_riyo_doitsu_kbn")
            .txtGoirai_kokyaku_zip.Text = Str(dr, "goirai_kokyaku_zip")
            .txtGoirai_kokyaku_adr1.Text = Str(dr, "goirai_kokyaku_adr1")
            .txtGoirai_kokyaku_adr2.Text = Str(dr, "goirai_kokyaku_adr2")
            .txtGoirai_kokyaku_adr3.Text = Str(dr, "goirai_kokyaku_adr3")
            .txtGoirai_kokyaku1_nm.Text = Str(dr, "goirai_kokyaku1_nm")
            .txtGoirai_kokyaku2_nm.Text = Str(dr, "goirai_kokyaku2_nm")
            .cmbGoirai_keisho_kbn.SelectedValue = Str(dr, "goirai_keisho_kbn")
            .txtGoirai_kokyaku_key_cd.Text = Str(dr, "goirai_kokyaku_key_cd")
            .txtGoirai_kokyaku_tel.Text = Str(dr, "goirai_kokyaku_tel")
            ' Only the first sender mail address is trimmed on load.
            .txtGoirai_mail1_adr.Text = Str(dr, "goirai_mail1_adr").Trim
            .txtGoirai_mail2_adr.Text = Str(dr, "goirai_mail2_adr")
            ' Only "0" selects button 0. Both of these pairs write "0" or "1" back in GetData.
            If Str(dr, "goirai_todokemail_kbn") = "0" Then .rdoGoirai_todokemail_kbn0.Checked = True Else .rdoGoirai_todokemail_kbn1.Checked = True
            If Str(dr, "goirai_todokehagaki_kbn") = "0" Then .rdoGoirai_todokehagaki_kbn0.Checked = True Else .rdoGoirai_todokehagaki_kbn1.Checked = True
        End With

        '記事
        v06.txtKiji1_nm.Text = Str(dr, "kiji1_nm")
        v06.txtKiji2_nm.Text = Str(dr, "kiji2_nm")

        'セット商品
        If v15 IsNot Nothing Then
            v15.txtSetshohin_cd.Text = Str(dr, "setshohin_cd")
            ' The set product name is looked up from the master by the code just set, the same way
            ' as the delivery group name.
            v15.lblSetshohin_nm.Text = T070GrpPdtMst.GetSetShohinNm(v15.txtSetshohin_cd.Text)
            v15.cmbSetshohin_kbn.SelectedValue = Str(dr, "setshohin_kbn")
        End If

        '商品（品名の明細はかんたん画面では 1 行）
        If v07 IsNot Nothing Then
            With v07
                ' With no detail rows the product properties keep their earlier values, so a
                ' previously loaded product can carry over into the next save.
                If dtDetail.Rows.Count > 0 Then
                    ' The hidden product fields are kept as properties of v07, so GetData can
                    ' write the whole detail row back even though only the name is shown.
                    .shohin_cd = Str(dtDetail.Rows(0), "shohin_cd")
                    .shohin_nm = Str(dtDetail.Rows(0), "shohin_nm")
                    .shohin_suryo = Str(dtDetail.Rows(0), "shohin_suryo")
                    .shohin_jyuryo = Str(dtDetail.Rows(0), "shohin_jyuryo")
                    .shohin_tanka = Str(dtDetail.Rows(0), "shohin_tanka")
                    .shohin_kingaku = Str(dtDetail.Rows(0), "shohin_kingaku")
                    .txtShohin_nm.Text = .shohin_nm
                End If
                .txtJyuchu_no.Text = Str(dr, "jyuchu_no")
                .txtNimotsu_amn.Text = Str(dr, "nimotsu_amn")
            End With
        End If
        ' These flags are written on every form, because the check boxes are found by name in
        ' whichever product group exists.
        chkWaremono_kbn.Checked = IsOn(dr, "waremono_kbn")
        chkBinrui_kbn.Checked = IsOn(dr, "binrui_kbn")
        chkShitadumi_ng_kbn.Checked = IsOn(dr, "shitadumi_ng_kbn")
        chkNamamono_kbn.Checked = IsOn(dr, "namamono_kbn")
        chkSakasama_ng_kbn.Checked = IsOn(dr, "sakasama_ng_kbn")
        cmbSize_kbn.SelectedValue = Str(dr, "size_kbn")
        chkOver_25kg_kbn.Checked = IsOn(dr, "over_25kg_kbn")
        ' Values other than "0" to "2" leave the current radio selection unchanged.
        Select Case Str(dr, "horei_sbt")
            Case "0" : rdoHorei_sbt0.Checked = True
            Case "1" : rdoHorei_sbt1.Checked = True
            Case "2" : rdoHorei_sbt2.Checked = True
        End Select
        ' field_yobi07 holds the order date shown in txtOrderYmd. GetData writes it back without
        ' slashes.
        txtOrderYmd.Text = Str(dr, "field_yobi07")
        If v0702 IsNot Nothing Then
            v0702.txtYuso_kosu.Text = Str(dr, "yuso_kosu")
            v0702.chkHikikaekin_syuyaku_kbn.Checked = IsOn(dr, "hikikaekin_syuyaku_kbn")
        End If

        '商品明細（グリッドはこの表をそのまま編集し、GetData がそこから読む）
        If v17 IsNot Nothing Then
            ' The grid is bound directly to the detail table, so edits in the grid land in this
            ' DataTable.
            v17.frgGrid.DataSource = dtDetail
        End If

        '配達指定
        v08.txtHaitatsushitei_ymd.Text = Str(dr, "haitatsushitei_ymd")
        v08.cmbHaitatsushitei_zon_kbn.SelectedValue = Str(dr, "haitatsushitei_zon_kbn")
        v08.cmbTomeoki_kikan.SelectedValue = Str(dr, "tomeoki_kikan")

        '運賃計算（同一割 1/0、複数割 0/1、なし 0/0）
        Select Case Str(dr, "yupack_doitsuwari_kbn") & "/" & Str(dr, "yupack_fukusuwari_kbn")
            Case "1/0" : v09.rdoYupack_doitsuwari_kbn.Checked = True
            Case "0/1" : v09.rdoYupack_fukusuwari_kbn.Checked = True
            Case "0/0" : v09.rdoWari_kbn0.Checked = True
        End Select

        '備考
        If v16 IsNot Nothing Then
            With v16
                .txtFree_biko01.Text = Str(dr, "free_biko01")
                .txtFree_biko02.Text = Str(dr, "free_biko02")
                .txtFree_biko03.Text = Str(dr, "free_biko03")
                .txtFree_biko04.Text = Str(dr, "free_biko04")
                .txtFree_biko05.Text = Str(dr, "free_biko05")
                .txtFree_biko06.Text = Str(dr, "free_biko06")
                .txtFree_biko07.Text = Str(dr, "free_biko07")
                .txtFree_biko08.Text = Str(dr, "free_biko08")
                .txtFree_biko09.Text = Str(dr, "free_biko09")
                .txtFree_biko10.Text = Str(dr, "free_biko10")
            End With
        End If

        'プリント番号（一覧は郵便種類などで決まるので最後に選ぶ）
        cmbPrint_no.SelectedValue = Str(dr, "print_no").Trim
    End Sub

    ''' <summary>
    ''' ログインユーザー名を表示する
    ''' </summary>
    Public Sub SetHeadData()
        ' The label is found by name anywhere under the form. The form must contain
        ' lblLogin_user_id, or Part throws.
        Part(Of Label)(m_Form, "lblLogin_user_id").Text = Heads.login_user_id
    End Sub

    ''' <summary>
    ''' 新しいテンプレートの初期値
    ''' </summary>
    Public Sub SetDefaultData()
        ' A new template defaults to the second time button, which GetData stores as YUBIAN_KANYI.
        rdoHaisoyoteitime_kbn2.Checked = True
        ' 出荷先は一覧の先頭の空行（画面は選ばれた値を "," で分けて読む）
        If v1101 IsNot Nothing AndAlso v1101.cmbSaki_com_member_id.Items.Count > 0 Then
            ' Index 0 is set only when the list has items. Setting SelectedIndex on an empty combo
            ' would throw.
            v1101.cmbSaki_com_member_id.SelectedIndex = 0
        End If
        ' 明細のグリッドには空の明細表をつなぐ（GetData は DataSource を DataTable として読む）
        If v17 IsNot Nothing Then
            ' The table returned for template id "-1" is bound so the grid has the detail columns
            ' that GetData reads, such as shohin_cd and tax_rate_kbn.
            v17.frgGrid.DataSource = Ent.SelectDetailData("-1")
        End If
    End Sub

    ''' <summary>
    ''' 値の欄とキープの欄の入力可否
    ''' </summary>
    Public Sub SetDefaultSetting(ByVal argEnabled As Boolean)
        ' Tab 1 holds the value groups and tab 2 the keep groups. One flag switches input on or
        ' off for both together.
        SetUclValueControlEnable(TabPage1.Controls, argEnabled)
        SetUclKeepControlEnable(TabPage2.Controls, argEnabled)
    End Sub

    ''' <summary>
    ''' 元払・着払・代引のどれも選ばれていなければ元払
    ''' </summary>
    Public Sub SetDefaultSetting()
        ' If none of the three is checked, moto is chosen. This makes GetData write motochaku_sbt
        ' "0" and daibiki_sbt "0" instead of leaving both unset.
        If Not rdoChaku_sbt.Checked AndAlso Not rdoMoto_sbt.Checked AndAlso Not rdoDaibiki_sbt.Checked Then
            rdoMoto_sbt.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' 画面上の入力項目をクリアする
    ''' </summary>
    Public Overloads Sub ClearView()
        ' The value tab and the template tab are cleared by different base routines. The groups
        ' below that hold extra state are then cleared by their own ClearView.
        ClearView(TabPage1.Controls)
        ClearTemplateView(TabPage2.Controls)
        If v07 IsNot Nothing Then v07.ClearView()
        If v14 IsNot Nothing Then v14.ClearView()
        If v15 IsNot Nothing Then v15.ClearView()
        ' The cash-on-delivery amount is reset separately, as a property of v03.
        v03.deDaibiki_shinadai_kingaku = 0
        ' The delete and submit buttons carry the loaded template's input_kbn. Emptying them means
        ' no template is loaded.
        btnDelete.Parameter = String.Empty
        btnSubmit.Parameter = String.Empty
        ' After clearing, input stays disabled until a template is loaded or another caller
        ' enables it.
        SetDefaultSetting(False)
    End Sub

    ''' <summary>
    ''' 選ばれたテンプレートを画面に読み込む
    ''' </summary>
    Public Sub SetPageData()
        ' SelectedValue must not be Nothing here. Calling ToString on Nothing throws, so a
        ' template has to be selected first.
        Dim tplId As String = cmbTemplate.SelectedValue.ToString
        Dim dtHead As DataTable = Ent.SelectHeadData(tplId)
        Dim dtDetail As DataTable = Ent.SelectDetailData(tplId)
        Dim dtSetting As DataTable = Ent.SelectSettingData(tplId)

        ' 表示・キープ・開閉は項目設定があるときだけ切り替える
        If dtSetting.Rows.Count > 0 Then
            SetLabels(TabPage1.Controls, dtSetting)
            SetButtons(TabPage2.Controls, dtSetting)
            ' Collapse states are restored from the same columns that GetFormSetting fills through
            ' Plus.
            SetGroupPlus(TabPage1.Controls, InitGroupPlusTable(dtSetting))
        End If

        ' When the template has no head row, nothing is loaded and the buttons keep their previous
        ' parameters.
        If dtHead.Rows.Count > 0 Then
            SetFormData(dtHead, dtDetail)

            ' 入力区分 "B" のテンプレートは入力できない。削除・登録ボタンは入力区分を持つ。
            Dim inputKbn As String = Str(dtHead.Rows(0), "input_kbn")
            ' For example, input_kbn "A" enables input and "B" disables it. Both buttons then
            ' carry the same input_kbn.
            SetDefaultSetting(inputKbn <> "B")
            btnDelete.Parameter = inputKbn
            btnSubmit.Parameter = inputKbn
        End If
    End Sub

    ''' <summary>
    ''' 画面の値をテンプレートのヘッダー行（明細つき）にする
    ''' </summary>
    Public Function GetData() As T070DTplpcPlnTrxHer.HeadRow
        ' Detail is an ArrayList of detail wrappers. The simple screen adds one row, and the grid
        ' adds one per table row.
        Dim head As New T070DTplpcPlnTrxHer.HeadRow
        head.Detail = New ArrayList
        ' 名前は入力された文字、更新・削除の鍵は SelectedValue
        head.tpl_nm = cmbTemplate.Text
        ' The postal kind is always "0" here. GetDataForPrintNo sets the same value.
        head.yubin_sbt = "0"

        ' The same array variable is reused for each combo. Each use overwrites all three
        ' elements.
        Dim ids() As String
        '依頼主会員
        If v10 IsNot Nothing Then
            ' When nothing is selected, all three ids are Nothing, so the member columns are saved
            ' empty.
            ids = SplitIds(v10.cmbMoto_commember_id.SelectedValue)
            head.moto_commember_id = ids(0)
            head.moto_pc_id = ids(1)
            head.moto_login_user_id = ids(2)
        End If

        '出荷先連携
        If v1101 IsNot Nothing Then
            With v1101
                ids = SplitIds(.cmbSaki_com_member_id.SelectedValue)
                head.saki_com_member_id = ids(0)
                head.saki_com_pc_id = ids(1)
                head.saki_login_user_id = ids(2)
                ' チェックなしは "2"
                head.syuka_kibou_kbn = If(.chkSyuka_kibou_kbn.Checked, "1", "2")
                ' Slashes are removed from the shown date, so yyyy/MM/dd is stored as yyyyMMdd.
                ' SetFormData puts the stored string back as it is.
                head.syuka_ymd = .txtSyuka_ymd.Text.Replace("/", "")
                head.syuka_zon_kbn = If(.rdoSyuka_zon_kbn1.Checked, YUPACK_KANYI, YUBIAN_KANYI)
            End With
        End If

        '管理
        head.haisoyoteidd_ymd = txtHaisoyoteidd_ymd.Text.Replace("/", "")
        ' The first button writes YUPACK_KANYI and the second YUBIAN_KANYI. This mirrors the check
        ' in SetFormData.
        head.haisoyoteitime_kbn = If(rdoHaisoyoteitime_kbn1.Checked, YUPACK_KANYI, YUBIAN_KANYI)
        If v0101 IsNot Nothing Then
            With v0101
                head.syukka_kigen_ymd = .txtSyukka_kigen_ymd.Text.Replace("/", "")
                head.tochaku_kigen_ymd = .txtTochaku_kigen_ymd.Text.Replace("/", "")
                head.okyakusama_kanri_no = .txtOkyakusama_kanri_no.Text
                head.jyuchu_no = .txtJyuchu_no.Text
                head.tsuiseki_no = .txtTsuiseki_no.Text
                head.daihyo_tsuiseki_no = .txtDaihyo_tsuiseki_no.Text
            End With
        End If

        '郵便種類選択
        If rdoMoto_sbt.Checked Then head.motochaku_sbt = "0" : head.daibiki_sbt = "0"
        If rdoChaku_sbt.Checked Then head.motochaku_sbt = "1" : head.daibiki_sbt = "0"
        If rdoDaibiki_sbt.Checked Then head.motochaku_sbt = "0" : head.daibiki_sbt = "1"
        ' Only two values are written here: "0" for button 0 and "2" otherwise.
        head.kakitome_security_sbt = If(rdoKakitome_security_sbt0.Checked, "0", "2")
        ' print_no comes from the combo's value, not its text. SetFormData selects it again by the
        ' same value.
        head.print_no = DBHelper.GetString(cmbPrint_no.SelectedValue)
        ' Thousands separators are dropped, so "1,200" is stored as "1200".
        head.songaiyosyo_amn = txtSongaiyosyo_amn.Text.Replace(",", "")
        ' 重量の区分（どちらも選ばれていなければ空）
        If rdo_Jyuryo_sbt0.Checked Then head.field_yobi05 = "0"
        If rdo_Jyuryo_sbt1.Checked Then head.field_yobi05 = "1"

        '代引合計金額
        head.daibiki_shinadai_kingaku = v03.txtDaibiki_shinadai_kingaku.Text.Replace(",", "")
        ' Both amounts are stored without commas, the same as the insurance amount.
        head.daibiki_shinashohizei_kingaku = v03.txtDaibiki_shinashohizei_kingaku.Text.Replace(",", "")

        'レジャー
        If v13 IsNot Nothing Then
            With v13
                ' Button 0 writes "0" and any other state writes "1", mirroring SetFormData.
                head.kukoriyo_kbn = If(.rdoKukoriyo_kbn0.Checked, "0", "1")
                ' This combo is split back into its three columns with SplitIds.
                ids = SplitIds(.cmbKuko_delvrydaynumutlmapIds.SelectedValue)
                head.kuko_delvrydaynumutlmapIds = ids(0)
                head.kuko_delvrydaynumpslnum = ids(1)
                head.kuko_delvrydaynumobscod = ids(2)
                head.riyobin_nm = .txtRiyobin_nm.Text
                head.leisure_kbn = DBHelper.GetString(.cmbLeisure_kbn.SelectedValue)
                head.play_ymd = .txtPlay_ymd.Text.Replace("/", "")
                head.play_hh = DBHelper.GetString(.cmbPlay_hh.SelectedValue)
                head.club_honsu = .txtClub_honsu.Text
                head.fukurosyuka_ymd = .txtFukurosyuka_ymd.Text.Replace("/", "")
            End With
        End If

        '届け先グループ
        If v14 IsNot Nothing Then
            head.todoke_group_cd = v14.txtTodoke_group_cd.Text
        End If

        '届け先
        With v04
            ' Both "_" and "-" are stripped, so "123-4567" becomes "1234567".
            head.todoke_kokyaku_zip = .txtTodoke_kokyaku_zip.Text.Replace("_", "").Replace("-", "")
            head.todoke_kokyaku_adr1 = .txtTodoke_kokyaku_adr1.Text
            head.todoke_kokyaku_adr2 = .txtTodoke_kokyaku_adr2.Text
            head.todoke_kokyaku_adr3 = .txtTodoke_kokyaku_adr3.Text
            head.todoke_kokyaku1_nm = .txtTodoke_kokyaku1_nm.Text
            head.todoke_kokyaku2_nm = .txtTodoke_kokyaku2_nm.Text
            head.todoke_keisho_kbn = DBHelper.GetString(.cmbTodoke_keisho_kbn.SelectedValue)
            head.todoke_kokyaku_key_cd = .txtTodoke_kokyaku_key_cd.Text
            head.todoke_kokyaku_tel = .txtTodoke_kokyaku_tel.Text
            head.todoke_mail1_adr = .txtTodoke_mail1_adr.Text
            head.todoke_kyokudome_kbn = OnOff(.chkTodoke_kyokudome_kbn)
            ' The zip and address come from v04 properties, while the branch name comes from the
            ' text box, matching how SetFormData filled them.
            head.todoke_kyokudome_zip = .todoke_kyokudome_zip
            head.todoke_kyokudome_shiten_nm = .txtTodoke_kyokudome_zip.Text
            head.todoke_kyokudome_adr = .todoke_kyokudome_adr
            ' Each mail choice writes "0" for button 0 and "1" otherwise. SetFormData maps "1"
            ' back to button 1.
            head.todoke_kyokudomemail_kbn = If(.rdoTodoke_kyokudomemail_kbn0.Checked, "0", "1")
            head.todoke_haitatsumail_kbn = If(.rdoTodoke_haitatsumail_kbn0.Checked, "0", "1")
            head.todoke_saihaitatsumail_kbn = If(.rdoTodoke_saihaitatsumail_kbn0.Checked, "0", "1")
        End With

        '御依頼主
        With v05
            head.goirai_riyo_doitsu_kbn = OnOff(.chkGoirai_riyo_doitsu_kbn)
            head.goirai_kokyaku_zip = .txtGoirai_kokyaku_zip.Text.Replace("_", "").Replace("-", "")
            head.goirai_kokyaku_adr1 = .txtGoirai_kokyaku_adr1.Text
            head.goirai_kokyaku_adr2 = .txtGoirai_kokyaku_adr2.Text
            head.goirai_kokyaku_adr3 = .txtGoirai_kokyaku_adr3.Text
            head.goirai_kokyaku1_nm = .txtGoirai_kokyaku1_nm.Text
            head.goirai_kokyaku2_nm = .txtGoirai_kokyaku2_nm.Text
            head.goirai_keisho_kbn = DBHelper.GetString(.cmbGoirai_keisho_kbn.SelectedValue)
            head.goirai_kokyaku_key_cd = .txtGoirai_kokyaku_key_cd.Text
            head.goirai_kokyaku_tel = .txtGoirai_kokyaku_tel.Text
            head.goirai_mail1_adr = .txtGoirai_mail1_adr.Text
            head.goirai_mail2_adr = .txtGoirai_mail2_adr.Text
            head.goirai_todokemail_kbn = If(.rdoGoirai_todokemail_kbn0.Checked, "0", "1")
            head.goirai_todokehagaki_kbn = If(.rdoGoirai_todokehagaki_kbn0.Checked, "0", "1")
        End With

        '記事
        head.kiji1_nm = v06.txtKiji1_nm.Text
        head.kiji2_nm = v06.txtKiji2_nm.Text

        'セット商品
        If v15 IsNot Nothing Then
            head.setshohin_cd = v15.txtSetshohin_cd.Text
            head.setshohin_kbn = DBHelper.GetString(v15.cmbSetshohin_kbn.SelectedValue)
        End If

        '商品
        If v07 IsNot Nothing Then
            With v07
                ' The typed name is copied into the property first, so the saved detail row uses
                ' what the user typed, not the name loaded earlier.
                .shohin_nm = .txtShohin_nm.Text
                Dim detail As New T070TplDpcPlnTrxBDw()
                ' The single simple-screen row is numbered "0". Grid rows are numbered from 1.
                detail.m_Detail.meisai_no = "0"
                detail.m_Detail.shohin_cd = .shohin_cd
                detail.m_Detail.shohin_nm = .shohin_nm
                detail.m_Detail.shohin_suryo = .shohin_suryo
                detail.m_Detail.shohin_jyuryo = .shohin_jyuryo
                detail.m_Detail.shohin_tanka = .shohin_tanka
                detail.m_Detail.shohin_kingaku = .shohin_kingaku
                head.Detail.Add(detail)
                head.jyuchu_no = .txtJyuchu_no.Text
                head.nimotsu_amn = .txtNimotsu_amn.Text.Replace(",", "")
            End With
        End If
        head.waremono_kbn = OnOff(chkWaremono_kbn)
        head.binrui_kbn = OnOff(chkBinrui_kbn)
        head.shitadumi_ng_kbn = OnOff(chkShitadumi_ng_kbn)
        head.namamono_kbn = OnOff(chkNamamono_kbn)
        head.sakasama_ng_kbn = OnOff(chkSakasama_ng_kbn)
        head.size_kbn = DBHelper.GetString(cmbSize_kbn.SelectedValue)
        head.over_25kg_kbn = OnOff(chkOver_25kg_kbn)
        ' If no horei button is checked, horei_sbt stays unset.
        If rdoHorei_sbt0.Checked Then head.horei_sbt = "0"
        If rdoHorei_sbt1.Checked Then head.horei_sbt = "1"
        If rdoHorei_sbt2.Checked Then head.horei_sbt = "2"
        head.field_yobi07 = txtOrderYmd.Text.Replace("/", "")
        If v0702 IsNot Nothing Then
            head.yuso_kosu = v0702.txtYuso_kosu.Text.Replace(",", "")
            head.hikikaekin_syuyaku_kbn = OnOff(v0702.chkHikikaekin_syuyaku_kbn)
        End If

        '商品明細（明細通番は 1 から）
        If v17 IsNot Nothing AndAlso v17.frgGrid.DataSource IsNot Nothing Then
            Dim meisaiNo As Integer = 1
            ' Rows are renumbered in table order, ignoring any stored meisai_no. Three rows are
            ' saved as 1, 2 and 3.
            For Each row As DataRow In CType(v17.frgGrid.DataSource, DataTable).Rows
                Dim detail As New T070TplDpcPlnTrxBDw
                detail.m_Detail.meisai_no = DBHelper.GetString(meisaiNo)
                detail.m_Detail.shohin_cd = DBHelper.GetString(row("shohin_cd"))
                detail.m_Detail.shohin_nm = DBHelper.GetString(row("shohin_nm"))
                ' Commas are removed from every numeric column, so "2,000" is saved as "2000". Tax
                ' rate is trimmed instead.
                detail.m_Detail.shohin_suryo = DBHelper.GetString(row("shohin_suryo")).Replace(",", "")
                detail.m_Detail.shohin_jyuryo = DBHelper.GetString(row("shohin_jyuryo")).Replace(",", "")
                detail.m_Detail.shohin_tanka = DBHelper.GetString(row("shohin_tanka")).Replace(",", "")
                detail.m_Detail.tax_rate_kbn = DBHelper.GetString(row("tax_rate_kbn")).Trim
                detail.m_Detail.shohin_kingaku = DBHelper.GetString(row("shohin_kingaku")).Replace(",", "")
                head.Detail.Add(detail)
                meisaiNo += 1
            Next
        End If

        '配達指定
        head.haitatsushitei_ymd = v08.txtHaitatsushitei_ymd.Text.Replace("/", "")
        head.haitatsushitei_zon_kbn = DBHelper.GetString(v08.cmbHaitatsushitei_zon_kbn.SelectedValue)
        ' The layover period is read from the combo's Text.
        head.tomeoki_kikan = DBHelper.GetString(v08.cmbTomeoki_kikan.Text)

        '運賃計算
        If v09.rdoYupack_doitsuwari_kbn.Checked Then head.yupack_doitsuwari_kbn = "1" : head.yupack_fukusuwari_kbn = "0"
        If v09.rdoYupack_fukusuwari_kbn.Checked Then head.yupack_doitsuwari_kbn = "0" : head.yupack_fukusuwari_kbn = "1"
        If v09.rdoWari_kbn0.Checked Then head.yupack_doitsuwari_kbn = "0" : head.yupack_fukusuwari_kbn = "0"

        '備考
        If v16 IsNot Nothing Then
            With v16
                head.free_biko01 = .txtFree_biko01.Text
                head.free_biko02 = .txtFree_biko02.Text
                head.free_biko03 = .txtFree_biko03.Text
                head.free_biko04 = .txtFree_biko04.Text
                head.free_biko05 = .txtFree_biko05.Text
                head.free_biko06 = .txtFree_biko06.Text
                head.free_biko07 = .txtFree_biko07.Text
                head.free_biko08 = .txtFree_biko08.Text
                head.free_biko09 = .txtFree_biko09.Text
                head.free_biko10 = .txtFree_biko10.Text
            End With
        End If

        Return head
    End Function

    ''' <summary>
    ''' 項目ごとの設定：表示（ラベル）とキープ（ボタン）。ひとつのラベル・ボタンで入力する列は同じ値になる。
    ''' 最後に欄ごとの開閉。
    ''' </summary>
    Public Function GetFormSetting() As T070TplDpcPlnTrxCnf.SettingRow
        ' Every column receives the two-character display+keep value of the label and button that
        ' control it. Columns entered through a shared control copy another column's value.
        Dim s As New T070TplDpcPlnTrxCnf.SettingRow

        If v10 IsNot Nothing Then
            ' The member id, pc id, user id and user name all take the flags of the one member
            ' combo.
            s.moto_commember_id = Flags(v10.lblMoto_commember_id, k10.btnMoto_commember_id)
            s.moto_pc_id = s.moto_commember_id
            s.moto_login_user_id = s.moto_commember_id
            s.moto_login_user_nm = s.moto_commember_id
        End If
        If v1101 IsNot Nothing Then
            s.saki_com_member_id = Flags(v1101.lblSaki_com_member_id, k1101.btnSaki_com_member_id)
            s.saki_com_pc_id = s.saki_com_member_id
            s.saki_login_user_id = s.saki_com_member_id
            s.saki_login_user_nm = s.saki_com_member_id
            s.syuka_kibou_kbn = Flags(v1101.lblSyuka_kibou_kbn, k1101.btnSyuka_kibou_kbn)
            s.syuka_ymd = Flags(v1101.lblSyuka_ymd, k1101.btnSyuka_ymd)
            ' The shipping zone follows the shipping date's label and button.
            s.syuka_zon_kbn = s.syuka_ymd
        End If

        '管理
        s.haisoyoteidd_ymd = Flags(lblHaisoyoteidd_ymd, btnHaisoyoteidd_ymd)
        ' The delivery time follows the delivery date's label and button.
        s.haisoyoteitime_kbn = s.haisoyoteidd_ymd
        If v0101 IsNot Nothing Then
            s.syukka_kigen_ymd = Flags(v0101.lblSyukka_kigen_ymd, k0101.btnSyukka_kigen_ymd)
            s.tochaku_kigen_ymd = Flags(v0101.lblTochaku_kigen_ymd, k0101.btnTochaku_kigen_ymd)
            s.okyakusama_kanri_no = Flags(v0101.lblOkyakusama_kanri_no, k0101.btnOkyakusama_kanri_no)
            s.jyuchu_no = Flags(v0101.lblJyuchu_no, k0101.btnJyuchu_no)
            s.tsuiseki_no = Flags(v0101.lblTsuiseki_no, k0101.btnTsuiseki_no)
            s.daihyo_tsuiseki_no = Flags(v0101.lblDaihyo_tsuiseki_no, k0101.btnDaihyo_tsuiseki_no)
        End If

        '郵便種類選択
        s.motochaku_sbt = Flags(lblMotochaku_sbt, btnMotochaku_sbt)
        ' daibiki_sbt shares the flags of the moto/chaku choice, because one radio group sets both
        ' columns.
        s.daibiki_sbt = s.motochaku_sbt
        s.kakitome_security_sbt = Flags(lblKakitome_security_sbt, btnKakitome_security_sbt)
        s.print_no = Flags(lblPrint_no, btnPrint_no)
        s.songaiyosyo_amn = Flags(lblSongaiyosyo_amn, btnSongaiyosyo_amn)
        ' field_yobi05 (weight kind) takes its flags from the weight label and button.
        s.field_yobi05 = Flags(lbl_Jyuryo_sbt, btnJyuryo_sbt)

        '代引合計金額
        s.daibiki_shinadai_kingaku = Flags(v03.lblDaibiki_shinadai_kingaku, k03.btnDaibiki_shinadai_kingaku)
        s.daibiki_shinashohizei_kingaku = Flags(v03.lblDaibiki_shinashohizei_kingaku, k03.btnDaibiki_shinashohizei_kingaku)

        'レジャー
        If v13 IsNot Nothing Then
            s.kukoriyo_kbn = Flags(v13.lblKukoriyo_kbn, k13.btnKukoriyo_kbn)
            s.kuko_delvrydaynumutlmapIds = Flags(v13.lblKuko_delvrydaynumutlmapIds, k13.btnKuko_delvrydaynumutlmapIds)
            s.kuko_delvrydaynumpslnum = s.kuko_delvrydaynumutlmapIds
            s.kuko_delvrydaynumobscod = s.kuko_delvrydaynumutlmapIds
            s.riyobin_nm = Flags(v13.lblRiyobin_nm, k13.btnRiyobin_nm)
            s.leisure_kbn = Flags(v13.lblLeisure_kbn, k13.btnLeisure_kbn)
            s.play_ymd = Flags(v13.lblPlay_ymd, k13.btnPlay_ymd)
            s.play_hh = Flags(v13.lblPlay_hh, k13.btnPlay_hh)
            s.club_honsu = Flags(v13.lblClub_honsu, k13.btnClub_honsu)
            s.fukurosyuka_ymd = Flags(v13.lblFukurosyuka_ymd, k13.btnFukurosyuka_ymd)
        End If

        '届け先グループ
        If v14 IsNot Nothing Then
            s.todoke_group_cd = Flags(v14.lblTodoke_group_cd, k14.btnTodoke_group_cd)
        End If

        '届け先（メール種別はメールアドレスに、営業所止めの支店名・住所は郵便番号に従う）
        s.todoke_kokyaku_zip = Flags(v04.lblTodoke_kokyaku_zip, k04.btnTodoke_kokyaku_zip)
        ' The three address lines share one label and one keep button.
        s.todoke_kokyaku_adr1 = Flags(v04.lblTodoke_kokyaku_adr, k04.btnTodoke_kokyaku_adr)
        s.todoke_kokyaku_adr2 = s.todoke_kokyaku_adr1
        s.todoke_kokyaku_adr3 = s.todoke_kokyaku_adr1
        s.todoke_kokyaku1_nm = Flags(v04.lblTodoke_kokyaku_nm, k04.btnTodoke_kokyaku_nm)
        s.todoke_kokyaku2_nm = s.todoke_kokyaku1_nm
        ' The honorific uses the name label for display but has its own keep button. The same
        ' holds for the sender's honorific.
        s.todoke_keisho_kbn = Flags(v04.lblTodoke_kokyaku_nm, k04.btnTodoke_keisho_kbn)
        s.todoke_kokyaku_key_cd = Flags(v04.lblTodoke_kokyaku_key_cd, k04.btnTodoke_kokyaku_key_cd)
        s.todoke_kokyaku_tel = Flags(v04.lblTodoke_kokyaku_tel, k04.btnTodoke_kokyaku_tel)
        s.todoke_mail1_adr = Flags(v04.lblTodoke_mail1_adr, k04.btnTodoke_mail1_adr)
        ' Mail kind has no control of its own and copies the address flags. The branch name and
        ' address copy the zip flags.
        s.todoke_mail1_sbt = s.todoke_mail1_adr
        s.todoke_kyokudome_kbn = Flags(v04.lblTodoke_kyokudome_kbn, k04.btnTodoke_kyokudome_kbn)
        s.todoke_kyokudome_zip = Flags(v04.lblTodoke_kyokudome_zip, k04.btnTodoke_kyokudome_zip)
        s.todoke_kyokudome_shiten_nm = s.todoke_kyokudome_zip
        s.todoke_kyokudome_adr = s.todoke_kyokudome_zip
        s.todoke_kyokudomemail_kbn = Flags(v04.lblTodoke_kyokudomemail_kbn, k04.btnTodoke_kyokudomemail_kbn)
        s.todoke_haitatsumail_kbn = Flags(v04.lblTodoke_haitatsumail_kbn, k04.btnTodoke_haitatsumail_kbn)
        s.todoke_saihaitatsumail_kbn = Flags(v04.lblTodoke_saihaitatsumail_kbn, k04.btnTodoke_saihaitatsumail_kbn)

        '御依頼主
        s.goirai_riyo_doitsu_kbn = Flags(v05.lblGoirai_riyo_doitsu_kbn, k05.btnGoirai_riyo_doitsu_kbn)
        s.goirai_kokyaku_zip = Flags(v05.lblGoirai_kokyaku_zip, k05.btnGoirai_kokyaku_zip)
        s.goirai_kokyaku_adr1 = Flags(v05.lblGoirai_kokyaku_adr, k05.btnGoirai_kokyaku_adr)
        s.goirai_kokyaku_adr2 = s.goirai_kokyaku_adr1
        s.goirai_kokyaku_adr3 = s.goirai_kokyaku_adr1
        s.goirai_kokyaku1_nm = Flags(v05.lblGoirai_kokyaku_nm, k05.btnGoirai_kokyaku_nm)
        s.goirai_kokyaku2_nm = s.goirai_kokyaku1_nm
        s.goirai_keisho_kbn = Flags(v05.lblGoirai_kokyaku_nm, k05.btngoirai_keisho_kbn)
        s.goirai_kokyaku_key_cd = Flags(v05.lblGoirai_kokyaku_key_cd, k05.btnGoirai_kokyaku_key_cd)
        s.goirai_kokyaku_tel = Flags(v05.lblGoirai_kokyaku_tel, k05.btnGoirai_kokyaku_tel)
        s.goirai_mail1_adr = Flags(v05.lblgoirai_mail1_adr, k05.btnGoirai_mail1_adr)
        s.goirai_mail1_sbt = s.goirai_mail1_adr
        s.goirai_mail2_adr = Flags(v05.lblgoirai_mail2_adr, k05.btnGoirai_mail2_adr)
        s.goirai_mail2_sbt = s.goirai_mail2_adr
        s.goirai_todokemail_kbn = Flags(v05.lblGoirai_todokemail_kbn, k05.btnGoirai_todokemail_kbn)
        s.goirai_todokehagaki_kbn = Flags(v05.lblGoirai_todokehagaki_kbn, k05.btnGoirai_todokehagaki_kbn)

        '記事
        s.kiji1_nm = Flags(v06.lblKiji1_nm, k06.btnKiji1_nm)
        s.kiji2_nm = Flags(v06.lblKiji2_nm, k06.btnKiji2_nm)

        'セット商品
        If v15 IsNot Nothing Then
            s.setshohin_cd = Flags(v15.lblSetshohin_cd, k15.btnSetshohin_cd)
            s.setshohin_kbn = Flags(v15.lblSetshohin_kbn, k15.btnSetshohin_kbn)
        End If

        '商品（かんたん画面は注意事項 5 つをひとつのラベル・ボタンで入力する）
        If v07 IsNot Nothing Then
            s.shohin_nm = Flags(v07.lblShohin_nm, k07.btnShohin_nm)
            s.jyuchu_no = Flags(v07.lblJyuchu_no, k07.btnJyuchu_no)
            s.nimotsu_amn = Flags(v07.lblNimotsu_amn, k07.btnNimotsu_amn)
            ' On the simple screen one notes label and button set all five handling flags. The
            ' else branch handles the detailed form.
            s.waremono_kbn = Flags(v07.lblTyuuijikou, k07.btnTyuuijikou)
            s.binrui_kbn = s.waremono_kbn
            s.shitadumi_ng_kbn = s.waremono_kbn
            s.namamono_kbn = s.waremono_kbn
            s.sakasama_ng_kbn = s.waremono_kbn
        Else
            ' This branch assumes v0702 and k0702 exist whenever v07 is absent.
            s.waremono_kbn = Flags(v0702.lblWaremono_kbn, k0702.btnWaremono_kbn)
            s.binrui_kbn = Flags(v0702.lblBinrui_kbn, k0702.btnBinrui_kbn)
            s.shitadumi_ng_kbn = Flags(v0702.lblShitadumi_ng_kbn, k0702.btnShitadumi_ng_kbn)
            s.namamono_kbn = Flags(v0702.lblNamamono_kbn, k0702.btnnamamono_kbn)
            s.sakasama_ng_kbn = Flags(v0702.lblSakasama_ng_kbn, k0702.btnSakasama_ng_kbn)
            s.yuso_kosu = Flags(v0702.lblYuso_kosu, k0702.btnYuso_kosu)
            s.hikikaekin_syuyaku_kbn = Flags(v0702.lblHikikaekin_syuyaku_kbn, k0702.btnHikikaekin_syuyaku_kbn)
        End If
        ' These four come from the parts found by name in the product group, so they are set on
        ' every form.
        s.size_kbn = Flags(lblSize_kbn, btnSize_kbn)
        s.over_25kg_kbn = Flags(lblOver_25kg_kbn, btnOver_25kg_kbn)
        s.horei_sbt = Flags(lblHorei_sbt, btnHorei_sbt)
        s.field_yobi07 = Flags(lblOrderYmd, BtnOrderYmd)

        '商品明細：表示は常に "1"、キープは明細のボタンひとつ
        If v17 IsNot Nothing Then
            Dim meisai As String = "1" + GetTemplateKeep(k17.btnSetshohin_cd.ToggleState)
            ' Every detail column, including the ten remarks columns, gets the same value. For
            ' example, "1" plus the keep part of k17's button.
            s.meisai_no = meisai : s.shohin_cd = meisai : s.shohin_nm = meisai
            s.shohin_suryo = meisai : s.shohin_jyuryo = meisai : s.shohin_tanka = meisai
            s.tax_rate_kbn = meisai : s.shohin_kingaku = meisai
            s.shohin_biko01 = meisai : s.shohin_biko02 = meisai : s.shohin_biko03 = meisai
            s.shohin_biko04 = meisai : s.shohin_biko05 = meisai : s.shohin_biko06 = meisai
            s.shohin_biko07 = meisai : s.shohin_biko08 = meisai : s.shohin_biko09 = meisai
            s.shohin_biko10 = meisai
        End If

        '配達指定
        s.haitatsushitei_ymd = Flags(v08.lblHaitatsushitei_ymd, k08.btnHaitatsushitei_ymd)
        s.haitatsushitei_zon_kbn = Flags(v08.lblHaitatsushitei_zon_kbn, k08.btnHaitatsushitei_zon_kbn)
        s.tomeoki_kikan = Flags(v08.lblTomeoki_kikan, k08.btnTomeoki_kikan)

        '運賃計算
        s.yupack_doitsuwari_kbn = Flags(v09.lblWari_kbn, k09.btnWari_kbn)
        s.yupack_fukusuwari_kbn = s.yupack_doitsuwari_kbn

        '備考
        If v16 IsNot Nothing Then
            s.free_biko01 = Flags(v16.lblFree_biko01, k16.btnFree_biko01)
            s.free_biko02 = Flags(v16.lblFree_biko02, k16.btnFree_biko02)
            s.free_biko03 = Flags(v16.lblFree_biko03, k16.btnFree_biko03)
            s.free_biko04 = Flags(v16.lblFree_biko04, k16.btnFree_biko04)
            s.free_biko05 = Flags(v16.lblFree_biko05, k16.btnFree_biko05)
            s.free_biko06 = Flags(v16.lblFree_biko06, k16.btnFree_biko06)
            s.free_biko07 = Flags(v16.lblFree_biko07, k16.btnFree_biko07)
            s.free_biko08 = Flags(v16.lblFree_biko08, k16.btnFree_biko08)
            s.free_biko09 = Flags(v16.lblFree_biko09, k16.btnFree_biko09)
            s.free_biko10 = Flags(v16.lblFree_biko10, k16.btnFree_biko10)
        End If

        '欄の開閉（SetPageData が InitGroupPlusTable で戻す）
        s.grp_moto_member = Plus(v10)
        s.grp_saki_renkei = Plus(v1101)
        ' For management, postal kind and product, the state is taken from whichever group variant
        ' the constructor picked.
        s.grp_kanri = Plus(grpKanri)
        s.grp_yubin_sbt = Plus(grpYubin)
        s.grp_daibiki = Plus(v03)
        s.grp_leisure = Plus(v13)
        s.grp_todoke_group = Plus(v14)
        s.grp_todoke = Plus(v04)
        s.grp_goirai = Plus(v05)
        s.grp_kiji = Plus(v06)
        s.grp_set_shohin = Plus(v15)
        s.grp_shohin = Plus(grpShohin)
        s.grp_body = Plus(v17)
        s.grp_haitatsushitei = Plus(v08)
        s.grp_unchin = Plus(v09)
        s.grp_free = Plus(v16)

        Return s
    End Function

    ''' <summary>
    ''' 記事マスタの記事を入れる。記事がすでにあれば置き換えてよいか尋ねる。
    ''' </summary>
    Public Sub SetKiji(ByVal MstKiji1 As String, ByVal MstKiji2 As String)
        With v06
            ' AndAlso binds tighter than OrElse. The condition is therefore "both empty" OrElse
            ' "user pressed OK", and the dialog appears only when at least one article is already
            ' filled.
            If .txtKiji1_nm.Text = "" AndAlso .txtKiji2_nm.Text = "" OrElse _
               MessageBox.Show(MessageManger.GetMessage("I0742010216"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = DialogResult.OK Then
                ' Both articles are replaced together, even if only one of them was filled before.
                .txtKiji1_nm.Text = MstKiji1
                .txtKiji2_nm.Text = MstKiji2
            End If
        End With
    End Sub

    ''' <summary>
    ''' 印字No. の候補を決める値
    ''' </summary>
    Public Function GetDataForPrintNo() As T070DpcPlnTrxHer.T070DpcPlnTrxData
        Dim data As New T070DpcPlnTrxHer.T070DpcPlnTrxData
        data.Head.yubin_sbt = "0"
        ' CInt drops leading zeros, so type "05" is sent as input_kbn "5" and "01" as "1".
        data.Head.input_kbn = CInt(m_Sbt).ToString
        ' The member, pc and user ids come from the current session, not from the template.
        data.Head.com_member_id = SystemContext.ComMemberID
        data.Head.com_pc_id = SystemContext.ComPcID
        data.Head.login_user_id = SystemContext.LoginUserID

        ' GetData reads the whole screen. It also copies txtShohin_nm into v07.shohin_nm as a side
        ' effect, before the fields needed for the print-number lookup are taken.
        Dim head As T070DTplpcPlnTrxHer.HeadRow = GetData()
        data.Head.motochaku_sbt = head.motochaku_sbt
        data.Head.daibiki_sbt = head.daibiki_sbt
        data.Head.kakitome_security_sbt = head.kakitome_security_sbt
        data.Head.goirai_todokehagaki_kbn = head.goirai_todokehagaki_kbn
        data.Head.horei_sbt = head.horei_sbt
        data.Head.haitatsushitei_zon_kbn = head.haitatsushitei_zon_kbn
        data.Head.kukoriyo_kbn = head.kukoriyo_kbn
        data.Head.leisure_kbn = head.leisure_kbn
        Return data
    End Function

    ''' <summary>
    ''' 商品マスタで選んだ商品のサイズと書留・セキュリティ（かんたん画面）
    ''' </summary>
    Public Sub InitShohinNm(ByVal productRow As T070PdtMst.ProductRow)
        ' 入力できないサイズはそのまま
        If cmbSize_kbn.Enabled Then
            ' A disabled size combo keeps its current selection. Otherwise the product's size is
            ' selected by value.
            cmbSize_kbn.SelectedValue = DBHelper.GetString(productRow.size_kbn)
        End If
        ' Only "0" or "2" changes the registered/security choice. Any other product value leaves
        ' it as it is.
        Select Case DBHelper.GetString(productRow.kakitome_security_sbt)
            Case "0" : rdoKakitome_security_sbt0.Checked = True
            Case "2" : rdoKakitome_security_sbt2.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' セット商品コードがマスタにあれば表示を切り替える
    ''' </summary>
    Public Sub SetSetShohin()
        With v15
            ' A blank or all-space code clears the name label and stops there. v15 must exist,
            ' since the With block reads it directly.
            If .txtSetshohin_cd.Text.Trim = String.Empty Then
                .lblSetshohin_nm.Text = String.Empty
                Exit Sub
            End If
            ' An unknown code leaves the view unchanged, including any name shown before.
            If T070GrpPdtMst.GetSetShohinNm(.txtSetshohin_cd.Text) = String.Empty Then
                Exit Sub
            End If
            ' SetView is called only for a code that the master resolves to a name.
            .SetView()
        End With
    End Sub

    ''' <summary>
    ''' 利用者の設定でメールを送れないときは、その選択を「しない」にして選べなくする
    ''' </summary>
    Public Sub SetMailEnable()
        ' Without the user's row, all mail choices keep their current enabled state and selection.
        Dim dr As DataRow = T070UsrLinMst.FindByPrimaryKey()
        If dr Is Nothing Then Return

        ' Each call ties one column of the user row to one label and radio pair. The fourth covers
        ' the sender's delivery-complete mail.
        MailEnable(dr, "kyokudome_mail_kbn", v04.lblTodoke_kyokudomemail_kbn, v04.rdoTodoke_kyokudomemail_kbn0, v04.rdoTodoke_kyokudomemail_kbn1)
        MailEnable(dr, "haitatsumail_kbn", v04.lblTodoke_haitatsumail_kbn, v04.rdoTodoke_haitatsumail_kbn0, v04.rdoTodoke_haitatsumail_kbn1)
        MailEnable(dr, "saihaitatsumail_kbn", v04.lblTodoke_saihaitatsumail_kbn, v04.rdoTodoke_saihaitatsumail_kbn0, v04.rdoTodoke_saihaitatsumail_kbn1)
        MailEnable(dr, "haitatsukanryo_mail_kbn", v05.lblGoirai_todokemail_kbn, v05.rdoGoirai_todokemail_kbn0, v05.rdoGoirai_todokemail_kbn1)
    End Sub

    ''' <summary>列 argColumn が "0" なら「しない」(argNo) に固定して選べなくする。ほかは選べるようにする。</summary>
    Private Shared Sub MailEnable(ByVal dr As DataRow, ByVal argColumn As String, ByVal argLabel As Control, ByVal argNo As RadioButton, ByVal argYes As RadioButton)
        ' Only "0" blocks a choice. Any other value, including empty, allows it.
        Dim allowed As Boolean = Str(dr, argColumn) <> "0"
        argLabel.Enabled = allowed
        argNo.Enabled = allowed
        argYes.Enabled = allowed
        ' When re-allowed, the current choice is kept. When blocked, "no" is forced, so a saved
        ' "1" cannot stay selected.
        If Not allowed Then argNo.Checked = True
    End Sub

    ''' <summary>
    ''' お届け先グループコードがあれば、届け先は入力しない
    ''' </summary>
    Public Sub SetTodokeGroup()
        ' SetControls(True) is passed when the group code is blank, so a code such as "G01" passes
        ' False and turns the delivery inputs off. v14 must exist.
        v04.SetControls(v14.txtTodoke_group_cd.Text.Trim = String.Empty)
    End Sub

    ''' <summary>
    ''' 印字No. と依頼主への配達完了メール。プリントの予備区分5 が "2" の帳票、または元払・書留なしで
    ''' ゆうパックの追跡番号枠（ID区分 "2"、商品 "207"）がないときは、メールを「しない」にして選べなくする。
    ''' そのほかは利用者の設定に従う（SetMailEnable）。
    ''' </summary>
    ''' <param name="argInit">テンプレートの読込み・届け先の入力再開のとき True（判定は同じ）</param>
    Public Sub SetPrintNoCheck(Optional ByVal argInit As Boolean = False)
        ' The flag starts True, so an empty print number falls through to the user's mail
        ' settings.
        Dim flg As Boolean = True
        Dim printNo As String = DBHelper.GetString(cmbPrint_no.SelectedValue).Trim()
        If printNo <> "" Then
            ' A layout whose reserve class 5 is "2" always blocks the mail, whatever the postal
            ' kind.
            If T070PrtLblCnfMst.GetYobi5Kbn(printNo).Trim() = "2" Then
                flg = False
            ElseIf Not rdoDaibiki_sbt.Checked AndAlso rdoKakitome_security_sbt0.Checked Then
                Dim waku As DataTable = T070MemberTuisekiNoWaku.SelectRecord("2", "207")
                ' flg stays True only if a frame row exists and its tsuiseki_no_kosu is above
                ' zero. A count of 0 or no row blocks the mail.
                flg = waku IsNot Nothing AndAlso waku.Rows.Count > 0 AndAlso _
                      ReplaceNullValueAsInteger(DBHelper.GetInt(waku.Rows(0).Item("tsuiseki_no_kosu")), 0) > 0
            End If
        End If

        If flg Then
            SetMailEnable()
        Else
            ' When blocked, only the sender's delivery-complete mail is locked to "no". The other
            ' mail choices keep their state.
            v05.lblGoirai_todokemail_kbn.Enabled = False
            v05.rdoGoirai_todokemail_kbn0.Enabled = False
            v05.rdoGoirai_todokemail_kbn1.Enabled = False
            v05.rdoGoirai_todokemail_kbn0.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' 指定場所はゆうパックでは使わないので、値とキープの欄から隠す
    ''' </summary>
    Public Sub ShiteibasyoCheck()
        ' All sixteen parts are hidden in both the value and keep groups of v08/k08, so both
        ' groups must exist.
        For Each ctl As Control In New Control() {v08.lblShiteibasyo_Flg, v08.lblShiteibasyo_Kibou1, v08.lblShiteibasyo_Kibou2, v08.lblShiteibasyo_chime, _
                                                 v08.chkShiteibasyo_Flg, v08.cmbShiteibasyo_Kibou1, v08.cmbShiteibasyo_Kibou2, v08.cmbShiteibasyo_Chime, _
                                                 k08.lblShiteibasyo_Flg, k08.lblShiteibasyo_Kibou1, k08.lblShiteibasyo_Kibou2, k08.lblShiteibasyo_Chime, _
                                                 k08.btnShiteibasyo_flg, k08.btnShiteibasyo_Kibou1, k08.btnShiteibasyo_Kibou2, k08.btnShiteibasyo_Chime}
            ctl.Visible = False
        Next
    End Sub

    ''' <summary>
    ''' 新しいテンプレートとして登録する
    ''' </summary>
    Public Overloads Function InsertData() As Boolean
        ' GetData and GetFormSetting are read at call time. m_Sbt is passed as the template type
        ' for the new record.
        Return InsertData(GetData(), GetFormSetting(), m_Sbt)
    End Function

    ''' <summary>
    ''' 選ばれたテンプレートを更新する
    ''' </summary>
    Public Overloads Function UpdateData() As Boolean
        ' The record key is the combo's SelectedValue, while the name saved in head comes from its
        ' Text. Renaming a template therefore keeps its key.
        Return UpdateData(GetData(), GetFormSetting(), DBHelper.GetString(cmbTemplate.SelectedValue), m_Sbt)
    End Function

    ''' <summary>
    ''' 選ばれたテンプレートを削除する
    ''' </summary>
    Public Overloads Function DeleteData() As Boolean
        ' Only the selected template's key is passed. When nothing is selected, an empty key is
        ' passed.
        Return DeleteData(DBHelper.GetString(cmbTemplate.SelectedValue))
    End Function

End Class
