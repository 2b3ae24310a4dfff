' Serves as a shared base for label-template entry screens. It walks WinForms control trees to
' show and restore per-group template state, fills print-number drop-downs, saves, updates and
' deletes template records, and works out the unchin kind used for daibiki grouping. Per-group
' state sits in a one-row DataTable whose grp_ columns each hold a string of flag characters.
' SetLabels reads character 0 into TemplateLabelEx controls and SetButtons reads character 1 into
' ToggleButton controls; GetTemplateEnable, GetTemplateKeep and GetIsPlus produce those
' characters, with "0" meaning enabled, kept or open. The walkers recognise group controls by
' exact type through lists the constructor fills, and each save method runs its table writes in
' one transaction on the shared DataAccess instance.
Imports System.Text
Imports System.Windows.Forms
Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Biz
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Entity_420107M30P01V01 = jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DTplpcPlnTrxHer
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports C1.Win.C1FlexGrid
Imports System.Data
Imports System.Drawing


''' <summary>
''' Instances keep state between calls: PrintNoData from the last print-number fill, the lazily
''' loaded print label configuration cache, and the convenience filter switch.
''' </summary>
Public Class ServiceBase

    ''' <summary>
    ''' Snapshot of the session's member, PC, group and user values, taken once in the constructor,
    ''' so later changes to SystemContext are not reflected here. login_group_id and login_user_id
    ''' receive LoginGroupNM and LoginUserNM, while the database writes below stamp LoginGroupID and
    ''' LoginUserID instead.
    ''' </summary>
    Protected Structure Head
        Public com_member_id As String
        Public com_pc_id As String
        Public login_group_id As String
        Public login_user_id As String
    End Structure

#Region "定数"
    ''' <summary>
    ''' Two-character codes kept as strings, so any comparison against them must use the zero-padded
    ''' text form, for example "01" rather than 1.
    ''' </summary>
    Public Const YUPACK_KANYI As String = "01"
    Public Const YUBIAN_KANYI As String = "02"
    Public Const YUPACK_SYOSEI As String = "03"
    Public Const YUBIAN_SYOSEI As String = "04"
    Public Const YUPACK_SYUKASAKI_SYOSEI As String = "05"
    Public Const YUBIAN_SYUKASAKI_SYOSEI As String = "06"
    Public Const YUPACK_SHITEN_SYOSEI As String = "07"

    ''' <summary>SetCursor の位置（1 以外は末尾）</summary>
    Public Enum eCursorPosition
        ''' <summary>
        ''' Only Eol is declared. SetCursor takes a plain Integer and sends every value other than
        ''' 1, including Eol = 2, to its end-of-field branch.
        ''' </summary>
        Eol = 2
    End Enum
#End Region


    ''' <summary>
    ''' Keyed by the exact label name text, full-width characters included, so a lookup must match
    ''' the stored string character for character. The constructor fills it once.
    ''' </summary>
    Public DicSetPrintNo As Dictionary(Of String, Boolean)
    ''' <summary>
    ''' Builds the 30-entry name-to-flag map. Dictionary.Add throws ArgumentException on a repeated
    ''' key, so adding a name that is already present makes the constructor fail.
    ''' </summary>
    Private Function InitDicSetPrintNo() As Dictionary(Of String, Boolean)
        Dim Dic As New Dictionary(Of String, Boolean)
        Dic.Add("ＪＰＥＸコレクト", False)
        Dic.Add("セキュリティラベル（書留）", True)
        Dic.Add("シート式・汎用伝票（CIFORe21用）", False)
        Dic.Add("シート式・汎用伝票（ｅ発行用）", False)
        Dic.Add("シート式・汎用伝票（Ａ５）", False)
        Dic.Add("コレクトサービス伝票シート（A４）", False)
        Dic.Add("コレクトサービス伝票シート（A５）", False)
        Dic.Add("ポスパケット用あて名シール", False)
        Dic.Add("新・ゆうパックラベル（普通用Ｂ－２）（東京・信越用）", True)
        Dic.Add("ゆうパック共用サーマルラベル", False)
        Dic.Add("ゆうパック元払サーマルラベル", False)
        Dic.Add("新・ゆうパックラベル（普通用Ｂ）（東京・信越用）", True)
        Dic.Add("ゆうパ伝票シート（控あり・ハガキなし）", False)
        Dic.Add("ゆうパ伝票シート（控なし・ハガキなし）", False)
        Dic.Add("ゆうパ伝票シート（控あり・ハガキあり）", True)
        Dic.Add("元払Aラベル（東京・信越用）", False)
        Dic.Add("元払Bラベル（東京・信越用）", False)
        Dic.Add("代引ラベル（簡易・普通）（電信払込み用）", False)
        Dic.Add("代金引換ラベル（書留用）（電信払込み用）", False)
        Dic.Add("代引ラベル（簡易・普通）（通常払込み用）", False)
        Dic.Add("代金引換ラベル（書留用）（通常払込み用）", False)
        Dic.Add("新・代金引換ゆうパックラベル（通常払込み用）", False)
        Dic.Add("新・代金引換ゆうパックラベル（電信払込み用）", False)
        Dic.Add("新・ゆうパックラベル（普通用着払）", True)
        Dic.Add("市販タック", False)
        Dic.Add("代金引換伝票シート", False)
        Dic.Add("翌朝１０時郵便用ラベル（書留用連続帳票）", False)
        Dic.Add("翌朝１０時郵便用ラベル（普通用連続帳票）", False)
        Dic.Add("ゴルフ・スキー・空港ラベル（片道）", False)
        Dic.Add("ゴルフ・スキー・空港ラベル（往復）", False)

        Return Dic
    End Function

    ''' <summary>
    ''' Loaded once in the constructor from the code list for category "68" and not refreshed
    ''' afterwards by this class.
    ''' </summary>
    Public m_YuMailMatomePrintNo As DataTable = Nothing
    Public m_YuMailMatomeMode As Boolean = False

    'ゆうメール取りまとめ時のラベルNOを取得
    Public m_PrtLblCnfMstData As DataTable = Nothing

    ''' <summary>
    ''' Holds the full, unfiltered result of the last SetPrintNoControl or SetPrintNoControl_Ittai
    ''' call, including rows the convenience and linkage filters kept out of the drop-down.
    ''' </summary>
    Public PrintNoData As DataTable
    ''' <summary>
    ''' When True, the print-number fills list only rows whose convenience_uketori_kbn is '1'; when
    ''' False, only rows where it is not '1'. Set it before calling the fill methods, because they
    ''' read it once at the start.
    ''' </summary>
    Public m_Conveni As Boolean = False
    Protected Heads As New Head

    ''' <summary>
    ''' Order matters: uclValue and uclKeep must be filled before any tree walker runs, and Ent must
    ''' exist before ClearView, the template ID request or the save, update and delete methods use
    ''' it.
    ''' </summary>
    Public Sub New()
        Heads.com_member_id = SystemContext.ComMemberID
        Heads.com_pc_id = SystemContext.ComPcID
        Heads.login_group_id = SystemContext.LoginGroupNM
        Heads.login_user_id = SystemContext.LoginUserNM
        m_YuMailMatomePrintNo = Entity.T070SigStgMst.GetCodeList("68")
        Ent = New EntT070DTplpcPlnTrxHer
        uclValue = InitLstValueType()
        uclKeep = InitLstKeepType()
        DicSetPrintNo = InitDicSetPrintNo()
    End Sub

#Region "まとめUCL"
    ''' <summary>
    ''' Exact runtime types of the value group controls. The walkers test membership with Contains
    ''' on GetType, so a subclass of a listed type is not recognised.
    ''' </summary>
    Private uclValue As List(Of Type) = Nothing
    ''' <summary>
    ''' Exact runtime types of the keep group controls, matched the same way by SetButtons,
    ''' ClearTemplateView and SetUclKeepControlEnable.
    ''' </summary>
    Private uclKeep As List(Of Type) = Nothing

    ''' <summary>
    ''' Entity helper used by ClearView for the empty grid source and by the save, update and delete
    ''' methods for every SQL step.
    ''' </summary>
    Protected Ent As EntT070DTplpcPlnTrxHer

    ''' <summary>
    ''' Lists 33 value control types. The keep list below mirrors it suffix for suffix, so a new
    ''' group needs an entry in both lists.
    ''' </summary>
    Private Function InitLstValueType() As List(Of Type)
        Dim list As New List(Of Type)
        list.Add(GetType(ucl420107M30P01V01_Value_01))
        list.Add(GetType(ucl420107M30P01V01_Value_01_01))
        list.Add(GetType(ucl420107M30P01V01_Value_01_02))
        list.Add(GetType(ucl420107M30P01V01_Value_02))
        list.Add(GetType(ucl420107M30P01V01_Value_02_01))
        list.Add(GetType(ucl420107M30P01V01_Value_02_02))
        list.Add(GetType(ucl420107M30P01V01_Value_02_03))
        list.Add(GetType(ucl420107M30P01V01_Value_03))
        list.Add(GetType(ucl420107M30P01V01_Value_04))
        list.Add(GetType(ucl420107M30P01V01_Value_04_01))
        list.Add(GetType(ucl420107M30P01V01_Value_05))
        list.Add(GetType(ucl420107M30P01V01_Value_05_01))
        list.Add(GetType(ucl420107M30P01V01_Value_05_02))
        list.Add(GetType(ucl420107M30P01V01_Value_05_03))
        list.Add(GetType(ucl420107M30P01V01_Value_06))
        list.Add(GetType(ucl420107M30P01V01_Value_07))
        list.Add(GetType(ucl420107M30P01V01_Value_07_01))
        list.Add(GetType(ucl420107M30P01V01_Value_07_02))
        list.Add(GetType(ucl420107M30P01V01_Value_07_03))
        list.Add(GetType(ucl420107M30P01V01_Value_08))
        list.Add(GetType(ucl420107M30P01V01_Value_08_01))
        list.Add(GetType(ucl420107M30P01V01_Value_08_02))
        list.Add(GetType(ucl420107M30P01V01_Value_09))
        list.Add(GetType(ucl420107M30P01V01_Value_09_01))
        list.Add(GetType(ucl420107M30P01V01_Value_10))
        list.Add(GetType(ucl420107M30P01V01_Value_11))
        list.Add(GetType(ucl420107M30P01V01_Value_11_01))
        list.Add(GetType(ucl420107M30P01V01_Value_12))
        list.Add(GetType(ucl420107M30P01V01_Value_13))
        list.Add(GetType(ucl420107M30P01V01_Value_14))
        list.Add(GetType(ucl420107M30P01V01_Value_15))
        list.Add(GetType(ucl420107M30P01V01_Value_16))
        list.Add(GetType(ucl420107M30P01V01_Value_17))
        Return list
    End Function

    Private Function InitLstKeepType() As List(Of Type)
        Dim list As New List(Of Type)
        list.Add(GetType(ucl420107M30P01V01_Keep_01))
        list.Add(GetType(ucl420107M30P01V01_Keep_01_01))
        list.Add(GetType(ucl420107M30P01V01_Keep_01_02))
        list.Add(GetType(ucl420107M30P01V01_Keep_02))
        list.Add(GetType(ucl420107M30P01V01_Keep_02_01))
        list.Add(GetType(ucl420107M30P01V01_Keep_02_02))
        list.Add(GetType(ucl420107M30P01V01_Keep_02_03))
        list.Add(GetType(ucl420107M30P01V01_Keep_03))
        list.Add(GetType(ucl420107M30P01V01_Keep_04))
        list.Add(GetType(ucl420107M30P01V01_Keep_04_01))
        list.Add(GetType(ucl420107M30P01V01_Keep_05))
        list.Add(GetType(ucl420107M30P01V01_Keep_05_01))
        list.Add(GetType(ucl420107M30P01V01_Keep_05_02))
        list.Add(GetType(ucl420107M30P01V01_Keep_05_03))
        list.Add(GetType(ucl420107M30P01V01_Keep_06))
        list.Add(GetType(ucl420107M30P01V01_Keep_07))
        list.Add(GetType(ucl420107M30P01V01_Keep_07_01))
        list.Add(GetType(ucl420107M30P01V01_Keep_07_02))
        list.Add(GetType(ucl420107M30P01V01_Keep_07_03))
        list.Add(GetType(ucl420107M30P01V01_Keep_08))
        list.Add(GetType(ucl420107M30P01V01_Keep_08_01))
        list.Add(GetType(ucl420107M30P01V01_Keep_08_02))
        list.Add(GetType(ucl420107M30P01V01_Keep_09))
        list.Add(GetType(ucl420107M30P01V01_Keep_09_01))
        list.Add(GetType(ucl420107M30P01V01_Keep_10))
        list.Add(GetType(ucl420107M30P01V01_Keep_11))
        list.Add(GetType(ucl420107M30P01V01_Keep_11_01))
        list.Add(GetType(ucl420107M30P01V01_Keep_12))
        list.Add(GetType(ucl420107M30P01V01_Keep_13))
        list.Add(GetType(ucl420107M30P01V01_Keep_14))
        list.Add(GetType(ucl420107M30P01V01_Keep_15))
        list.Add(GetType(ucl420107M30P01V01_Keep_16))
        list.Add(GetType(ucl420107M30P01V01_Keep_17))
        Return list
    End Function

    ''' <summary>
    ''' Copies the 17 grp_ columns from the first row of dt into a new one-row table and drops every
    ''' other column and row. Columns added by name alone are String typed, so non-null values are
    ''' stored as text. dt must have at least one row, or Rows(0) throws, and must contain every
    ''' grp_ column, or the Item lookup throws.
    ''' </summary>
    Protected Function InitGroupPlusTable(dt As DataTable) As DataTable
        Dim dbTemplateGrp As DataTable
        Dim dtRow As DataRow
        Dim dtRowValue As DataRow
        dbTemplateGrp = New DataTable
        'datatableの定義
        dbTemplateGrp.Columns.Add("grp_moto_member")
        dbTemplateGrp.Columns.Add("grp_saki_renkei")
        dbTemplateGrp.Columns.Add("grp_syuka")
        dbTemplateGrp.Columns.Add("grp_kanri")
        dbTemplateGrp.Columns.Add("grp_yubin_sbt")
        dbTemplateGrp.Columns.Add("grp_daibiki")
        dbTemplateGrp.Columns.Add("grp_leisure")
        dbTemplateGrp.Columns.Add("grp_todoke_group")
        dbTemplateGrp.Columns.Add("grp_todoke")
        dbTemplateGrp.Columns.Add("grp_goirai")
        dbTemplateGrp.Columns.Add("grp_kiji")
        dbTemplateGrp.Columns.Add("grp_set_shohin")
        dbTemplateGrp.Columns.Add("grp_shohin")
        dbTemplateGrp.Columns.Add("grp_body")
        dbTemplateGrp.Columns.Add("grp_haitatsushitei")
        dbTemplateGrp.Columns.Add("grp_unchin")
        dbTemplateGrp.Columns.Add("grp_free")

        ' Only the first row is read; any later rows of dt are ignored.
        dtRowValue = dt.Rows(0)

        dtRow = dbTemplateGrp.NewRow()
        dtRow.Item("grp_moto_member") = dtRowValue.Item("grp_moto_member")
        dtRow.Item("grp_saki_renkei") = dtRowValue.Item("grp_saki_renkei")
        dtRow.Item("grp_syuka") = dtRowValue.Item("grp_syuka")
        dtRow.Item("grp_kanri") = dtRowValue.Item("grp_kanri")
        dtRow.Item("grp_yubin_sbt") = dtRowValue.Item("grp_yubin_sbt")
        dtRow.Item("grp_daibiki") = dtRowValue.Item("grp_daibiki")
        dtRow.Item("grp_leisure") = dtRowValue.Item("grp_leisure")
        dtRow.Item("grp_todoke_group") = dtRowValue.Item("grp_todoke_group")
        dtRow.Item("grp_todoke") = dtRowValue.Item("grp_todoke")
        dtRow.Item("grp_goirai") = dtRowValue.Item("grp_goirai")
        dtRow.Item("grp_kiji") = dtRowValue.Item("grp_kiji")
        dtRow.Item("grp_set_shohin") = dtRowValue.Item("grp_set_shohin")
        dtRow.Item("grp_shohin") = dtRowValue.Item("grp_shohin")
        dtRow.Item("grp_body") = dtRowValue.Item("grp_body")
        dtRow.Item("grp_haitatsushitei") = dtRowValue.Item("grp_haitatsushitei")
        dtRow.Item("grp_unchin") = dtRowValue.Item("grp_unchin")
        dtRow.Item("grp_free") = dtRowValue.Item("grp_free")
        dbTemplateGrp.Rows.Add(dtRow)
        Return dbTemplateGrp
    End Function


    ''' <summary>
    ''' Descends into value group controls and CollapsePanels and sets each TemplateLabelEx whose
    ''' Tag matches a column name, compared in lower case, from the first character of that column
    ''' in row 0. Example: the value "01" gives '0', so the label is enabled; "1", an empty value or
    ''' a null value gives another character, so it is disabled.
    ''' </summary>
    Protected Sub SetLabels(ByVal argControl As Control.ControlCollection, dt As DataTable)
        For Each pControl As Control In argControl

            If uclValue.Contains(pControl.GetType) Or pControl.GetType.Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel)) Then
                SetLabels(pControl.Controls, dt)
            End If

            If pControl.GetType.Equals(GetType(TemplateLabelEx)) Then
                For pi As Integer = 0 To dt.Columns.Count - 1
                    ' A label without a Tag is never changed. The check sits inside the column
                    ' loop, so the loop ends on its first pass.
                    If pControl.Tag Is Nothing Then
                        Exit For
                    End If

                    Dim pName As String = dt.Columns(pi).ColumnName.ToLower()
                    ' Tag is typed Object, so this ToLower call is late-bound and needs Option
                    ' Strict Off. A Tag that is not a string fails here at run time.
                    Dim pTag As Object = pControl.Tag.ToLower()
                    If pName = pTag Then
                        ' PadRight(10) guarantees enough characters for Substring even when the
                        ' value is empty or null; a blank value yields a space, which counts as
                        ' not enabled.
                        Dim pValue As String = DBHelper.GetString(dt.Rows(0).Item(pi)).PadRight(10).Substring(0, 1)
                        If pValue = "0" Then
                            DirectCast(pControl, TemplateLabelEx).IsTemplateEnable = True
                        Else
                            DirectCast(pControl, TemplateLabelEx).IsTemplateEnable = False
                        End If
                        ' The first matching column settles the label, so the remaining columns
                        ' are not checked.
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub


    ''' <summary>
    ''' Same walk as SetLabels, but over keep group controls. Each tagged ToggleButton is set from
    ''' the second character of its column: '0' turns it ON and anything else turns it OFF. Example:
    ''' "01" gives '1', so the button is OFF. Buttons without a Tag or tagged "all" keep their
    ''' current state.
    ''' </summary>
    Protected Sub SetButtons(ByVal argControl As Control.ControlCollection, dt As DataTable)
        For Each pControl As Control In argControl

            If uclKeep.Contains(pControl.GetType) Or pControl.GetType.Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel)) Then
                SetButtons(pControl.Controls, dt)
            End If

            If pControl.GetType.Equals(GetType(ToggleButton)) Then
                For pi As Integer = 0 To dt.Columns.Count - 1
                    If pControl.Tag Is Nothing Or DBHelper.GetString(pControl.Tag) = "all" Then
                        Exit For
                    End If

                    Dim pName As String = dt.Columns(pi).ColumnName.ToLower()
                    Dim pTag As Object = pControl.Tag.ToLower()
                    If pName = pTag Then
                        ' Index 1 is the keep character, while SetLabels reads index 0 of the same
                        ' value, so one string carries both states.
                        Dim pValue As String = DBHelper.GetString(dt.Rows(0).Item(pi)).PadRight(10).Substring(1, 1)
                        'キープ
                        If pValue = "0" Then
                            DirectCast(pControl, ToggleButton).ToggleState = ToggleState.ON
                        Else
                            '保留解除
                            DirectCast(pControl, ToggleButton).ToggleState = ToggleState.OFF
                        End If
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Resets the value side of a screen. It expands every value group box, disables every
    ''' TemplateLabelEx and gives every FlexGridEx the empty detail source from Ent. It descends
    ''' only into value group controls, plain Panels and CollapsePanels, so controls inside any
    ''' other container are not reset.
    ''' </summary>
    Protected Sub ClearView(ByVal argControl As Control.ControlCollection)
        For Each pControl As Control In argControl
            ' And evaluates both sides, so BaseType is read for every control. Only value group
            ' controls that derive directly from CollapseGroupBox are expanded.
            If uclValue.Contains(pControl.GetType) And pControl.GetType.BaseType.Equals(GetType(CollapseGroupBox)) Then
                DirectCast(pControl, CollapseGroupBox).Maxmize()
            End If

            If uclValue.Contains(pControl.GetType) Or pControl.GetType.Equals(GetType(Panel)) Or pControl.GetType.Equals(GetType(CollapsePanel)) Then
                ClearView(pControl.Controls)
            End If

            If pControl.GetType.Equals(GetType(TemplateLabelEx)) Then
                DirectCast(pControl, TemplateLabelEx).IsTemplateEnable = False
            End If
            ' The grid is rebound to a fresh empty source from Ent rather than cleared row by row.
            If pControl.GetType.Equals(GetType(FlexGridEx)) Then
                DirectCast(pControl, FlexGridEx).DataSource = Ent.SelectDetailNoData
            End If
        Next
    End Sub

    ''' <summary>
    ''' Keep-side counterpart of ClearView. It expands keep group boxes and turns every ToggleButton
    ''' OFF, which GetTemplateKeep later reads back as "1".
    ''' </summary>
    Protected Sub ClearTemplateView(ByVal argControl As Control.ControlCollection)
        For Each pControl As Control In argControl
            If uclKeep.Contains(pControl.GetType) And pControl.GetType.BaseType.Equals(GetType(CollapseGroupBox)) Then
                DirectCast(pControl, CollapseGroupBox).Maxmize()
            End If

            If uclKeep.Contains(pControl.GetType) Or pControl.GetType.Equals(GetType(Panel)) Or pControl.GetType.Equals(GetType(CollapsePanel)) Then
                ClearTemplateView(pControl.Controls)
            End If

            If pControl.GetType.Equals(GetType(ToggleButton)) Then
                DirectCast(pControl, ToggleButton).ToggleState = ToggleState.OFF
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens or closes value group boxes from the first character of their column: '0' calls
    ''' Minimize and any other character calls Maxmize. It descends only into CollapsePanels, so
    ''' group boxes nested in other containers are not reached.
    ''' </summary>
    Protected Sub SetGroupPlus(ByVal argControl As Control.ControlCollection, dt As DataTable)
        For Each pControl As Control In argControl

            If pControl.GetType.Equals(GetType(jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel)) Then
                SetGroupPlus(pControl.Controls, dt)
            End If

            If uclValue.Contains(pControl.GetType) Then
                For pi As Integer = 0 To dt.Columns.Count - 1
                    If pControl.Tag Is Nothing Then
                        Exit For
                    End If

                    Dim pName As String = dt.Columns(pi).ColumnName.ToLower()
                    Dim pTag As Object = pControl.Tag.ToLower()
                    ' A value group control that does not derive directly from CollapseGroupBox
                    ' reaches the Else branch on the first column and is left as it is.
                    If pControl.GetType.BaseType.Equals(GetType(CollapseGroupBox)) Then
                        If pName = pTag Then
                            Dim pValue As String = DBHelper.GetString(dt.Rows(0).Item(pi)).PadRight(10).Substring(0, 1)
                            '開（0）が選択状態
                            If pValue = "0" Then
                                '最小化
                                DirectCast(pControl, CollapseGroupBox).Minimize()
                            Else
                                '閉（1）が選択状態
                                '最大化
                                DirectCast(pControl, CollapseGroupBox).Maxmize()
                            End If
                            Exit For
                        End If
                    Else
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enables or disables value group controls whose direct base type is PanelEx or
    ''' CollapseGroupBox, reaching them through CollapsePanels. Disabling a container also disables
    ''' its children in WinForms, so no deeper walk is needed.
    ''' </summary>
    Protected Sub SetUclValueControlEnable(ByVal argControl As Control.ControlCollection, ByVal argEnable As Boolean)
        For Each pControl As Control In argControl

            If pControl.GetType.Equals(GetType(CollapsePanel)) Then
                SetUclValueControlEnable(pControl.Controls, argEnable)
            End If

            If uclValue.Contains(pControl.GetType) Then
                If pControl.GetType.BaseType.Equals(GetType(PanelEx)) Then
                    pControl.Enabled = argEnable
                End If
                If pControl.GetType.BaseType.Equals(GetType(CollapseGroupBox)) Then
                    pControl.Enabled = argEnable
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Keep-side counterpart, which matches uclKeepPanelBase and uclKeepGroupBoxBase as direct base
    ''' types.
    ''' </summary>
    Protected Sub SetUclKeepControlEnable(ByVal argControl As Control.ControlCollection, ByVal argEnable As Boolean)
        For Each pControl As Control In argControl

            If pControl.GetType.Equals(GetType(CollapsePanel)) Then
                SetUclKeepControlEnable(pControl.Controls, argEnable)
            End If

            If uclKeep.Contains(pControl.GetType) Then
                If pControl.GetType.BaseType.Equals(GetType(uclKeepPanelBase)) Then
                    pControl.Enabled = argEnable
                End If
                If pControl.GetType.BaseType.Equals(GetType(uclKeepGroupBoxBase)) Then
                    pControl.Enabled = argEnable
                End If
            End If
        Next
    End Sub
#End Region

    ''' <summary>
    ''' 空港便用（利用便、区間、日付指定）の初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InitLeisure(ByVal uclTodoke As ucl420107M30P01V01_Value_04, uclLeisure As ucl420107M30P01V01_Value_13, ByVal argFlg As Integer)
        ' argFlg 0 resets and locks the airport fields and unlocks the delivery-address controls.
        ' argFlg 1 unlocks the airport fields and locks and clears the delivery-address controls,
        ' so the two sides are not editable together. Any other value changes nothing.
        Select Case argFlg
            Case 0
                With uclLeisure
                    ' An existing choice is kept; only an empty combo is moved to its first entry.
                    If .cmbLeisure_kbn.SelectedIndex = -1 Then
                        .cmbLeisure_kbn.SelectedIndex = 0
                    End If
                    .cmbKuko_delvrydaynumutlmapIds.SelectedIndex = -1
                    .cmbKuko_delvrydaynumutlmapIds.CanCustomilze = False
                    .cmbKuko_delvrydaynumutlmapIds.Enabled = False
                    .txtRiyobin_nm.Text = String.Empty
                    .txtRiyobin_nm.CanCustomilze = False
                    .txtRiyobin_nm.Enabled = False
                    .lblKuko_delvrydaynumutlmapIds.Enabled = False
                    .lblRiyobin_nm.Enabled = False
                End With

                Call SetUclTodokeControls(uclTodoke, True)

            Case 1 ' 00.を選択
                With uclLeisure
                    ' Unlike case 0, this forces the first entry even when another one was
                    ' selected.
                    .cmbLeisure_kbn.SelectedIndex = 0
                    '20120229
                    .cmbKuko_delvrydaynumutlmapIds.CanCustomilze = True
                    .cmbKuko_delvrydaynumutlmapIds.Enabled = True
                    .txtRiyobin_nm.CanCustomilze = True
                    .txtRiyobin_nm.Enabled = True
                    .lblKuko_delvrydaynumutlmapIds.Enabled = True
                    .lblRiyobin_nm.Enabled = True
                End With
                ' Passing False also clears the delivery-address values, so switching to this mode
                ' discards anything typed there.
                Call SetUclTodokeControls(uclTodoke, False)
        End Select
    End Sub

    ''' <summary>
    ''' 空港便用時の出荷先届先情報のコントロールを使用不可に設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetUclTodokeControls(ByVal uclTodoke As ucl420107M30P01V01_Value_04, ByVal isEnabled As Boolean)
        ' Every control gets Enabled and CanCustomilze set from the same flag, so the two settings
        ' stay consistent.
        With uclTodoke
            .lblTodoke_kokyaku_key_cd.Enabled = isEnabled
            .lblTodoke_kokyaku_tel.Enabled = isEnabled
            .lblTodoke_kokyaku_zip.Enabled = isEnabled
            .lblTodoke_kokyaku_adr.Enabled = isEnabled
            .lblTodoke_mail1_adr.Enabled = isEnabled
            .lblTodoke_kyokudome_kbn.Enabled = isEnabled
            .lblTodoke_kyokudome_zip.Enabled = isEnabled
            .lblTodoke_kyokudomemail_kbn.Enabled = isEnabled
            .lblTodoke_haitatsumail_kbn.Enabled = isEnabled
            .lblTodoke_saihaitatsumail_kbn.Enabled = isEnabled

            .txtTodoke_kokyaku_key_cd.CanCustomilze = isEnabled
            .txtTodoke_kokyaku_tel.CanCustomilze = isEnabled
            .txtTodoke_kokyaku_zip.CanCustomilze = isEnabled
            .txtTodoke_kokyaku_adr1.CanCustomilze = isEnabled
            .txtTodoke_kokyaku_adr2.CanCustomilze = isEnabled
            .txtTodoke_kokyaku_adr3.CanCustomilze = isEnabled
            .txtTodoke_mail1_adr.CanCustomilze = isEnabled
            .chkTodoke_kyokudome_kbn.CanCustomilze = isEnabled
            .txtTodoke_kyokudome_zip.CanCustomilze = isEnabled
            .rdoTodoke_kyokudomemail_kbn0.CanCustomilze = isEnabled
            .rdoTodoke_kyokudomemail_kbn1.CanCustomilze = isEnabled
            .rdoTodoke_haitatsumail_kbn0.CanCustomilze = isEnabled
            .rdoTodoke_haitatsumail_kbn1.CanCustomilze = isEnabled
            .rdoTodoke_saihaitatsumail_kbn0.CanCustomilze = isEnabled
            .rdoTodoke_saihaitatsumail_kbn1.CanCustomilze = isEnabled

            .txtTodoke_kokyaku_key_cd.Enabled = isEnabled
            .txtTodoke_kokyaku_tel.Enabled = isEnabled
            .txtTodoke_kokyaku_zip.Enabled = isEnabled
            .txtTodoke_kokyaku_adr1.Enabled = isEnabled
            .txtTodoke_kokyaku_adr2.Enabled = isEnabled
            .txtTodoke_kokyaku_adr3.Enabled = isEnabled
            .txtTodoke_mail1_adr.Enabled = isEnabled
            .chkTodoke_kyokudome_kbn.Enabled = isEnabled
            .txtTodoke_kyokudome_zip.Enabled = isEnabled
            .rdoTodoke_kyokudomemail_kbn0.Enabled = isEnabled
            .rdoTodoke_kyokudomemail_kbn1.Enabled = isEnabled
            .rdoTodoke_haitatsumail_kbn0.Enabled = isEnabled
            .rdoTodoke_haitatsumail_kbn1.Enabled = isEnabled
            .rdoTodoke_saihaitatsumail_kbn0.Enabled = isEnabled
            .rdoTodoke_saihaitatsumail_kbn1.Enabled = isEnabled

            .btnTodoke_kokyaku.Enabled = isEnabled
            .btnTodoke_kokyaku.CanCustomilze = isEnabled
            .btnZipToAdr.Enabled = isEnabled
            .btnZipToAdr.CanCustomilze = isEnabled
            .btnAdrToZip.Enabled = isEnabled
            .btnAdrToZip.CanCustomilze = isEnabled
            .btnTodoke_kokyaku_adr.Enabled = isEnabled
            .btnTodoke_kokyaku_adr.CanCustomilze = isEnabled
            .btnRireki.Enabled = isEnabled
            .btnRireki.CanCustomilze = isEnabled
            .btnSearch.Enabled = isEnabled
            .btnSearch.CanCustomilze = isEnabled
            .LinkLabel1.Enabled = isEnabled
            .lblTodoke_kyokudome.Enabled = isEnabled
            ' Values are cleared only when locking, and each radio pair is reset to its kbn0
            ' option. Unlocking later leaves the fields empty rather than restoring earlier input.
            If Not isEnabled Then
                .txtTodoke_kokyaku_key_cd.Text = String.Empty
                .txtTodoke_kokyaku_tel.Text = String.Empty
                .txtTodoke_kokyaku_zip.Text = String.Empty
                .txtTodoke_kokyaku_adr1.Text = String.Empty
                .txtTodoke_kokyaku_adr2.Text = String.Empty
                .txtTodoke_kokyaku_adr3.Text = String.Empty
                .txtTodoke_mail1_adr.Text = String.Empty
                .chkTodoke_kyokudome_kbn.Checked = False
                .txtTodoke_kyokudome_zip.Text = String.Empty
                .rdoTodoke_kyokudomemail_kbn0.Checked = True
                .rdoTodoke_haitatsumail_kbn0.Checked = True
                .rdoTodoke_saihaitatsumail_kbn0.Checked = True

            End If
        End With
    End Sub

#Region "○日機能追加"
    ''' <summary>
    ''' 表示―値の取得（通常可否）
    ''' </summary>
    ''' <param name="isTemplateEnable"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetTemplateEnable(ByVal isTemplateEnable As Boolean) As String
        ' Inverse of the decoding in SetLabels: an enabled label gives "0" and a disabled one
        ' gives "1".
        If isTemplateEnable = False Then
            Return "1"
        Else
            Return "0"
        End If
    End Function

    ''' <summary>
    ''' 表示－値の取得（キープ状態）
    ''' </summary>
    ''' <param name="status">ON時キープ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetTemplateKeep(ByVal status As ToggleState) As String
        ' OFF gives "1" and every other state gives "0", which matches SetButtons turning '0' into
        ' ON.
        If status = ToggleState.OFF Then
            Return "1"
        Else
            Return "0"
        End If
    End Function

    ''' <summary>
    ''' 表示－値の取得（開閉状態）
    ''' </summary>
    ''' <param name="IsPlus">true:開（0）／false:閉（1）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetIsPlus(ByVal IsPlus As Boolean) As String
        ' SetGroupPlus reacts to a stored '0' by calling Minimize on the group box.
        If IsPlus Then
            Return "0"
        Else
            Return "1"
        End If
    End Function
#End Region

    ''' <summary>
    ''' 印字No.コントロールへのセット
    ''' </summary>
    ''' <param name="argData">対象データ</param>
    ''' <param name="cmbPrintNo">印字Noコントロール</param>
    ''' <remarks></remarks>
    Public Sub SetPrintNoControl(ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData, ByVal cmbPrintNo As DropDown)
        ' Loads every print-number candidate for the data. The filters below decide which
        ' candidates are shown.
        Dim dt As DataTable = Entity.T070PrtLblCnfMst.SelectPrintNoDropDownItems(argData)
        PrintNoData = dt
        Dim cmbItems As New DropDownItems
        ' The blank first entry, keyed by Nothing, lets the user choose no print number and moves
        ' every real entry to index 1 or later.
        cmbItems.Add(Nothing, String.Empty)

        Dim where As String = "convenience_uketori_kbn <> '1'"
        If m_Conveni Then
            where = "convenience_uketori_kbn = '1'"
        End If

        Dim funcArray As DataRow() = dt.Select(where)

        ' The flag read into kanryoSiji sets YoyakuFlg, which gates rows with ittai_picking_kbn
        ' '1'. The flag read into yoyakuSakusei sets KanryoFlg, which gates rows with
        ' ittai_paid_kbn '1'. Equals is called on both values, so neither may be Nothing.
        Dim kanryoSiji As String = SystemContext.MemberDic.ReservLnkageUtlPbyFlg
        Dim yoyakuSakusei As String = SystemContext.MemberDic.FixLnkageUtlPbyFlg

        Dim YoyakuFlg As Boolean = False
        Dim KanryoFlg As Boolean = False

        If kanryoSiji.Equals("1") Then
            YoyakuFlg = True
        End If
        If yoyakuSakusei.Equals("1") Then
            KanryoFlg = True
        End If

        For Each pRow As DataRow In funcArray
            ' Only the key is trimmed; the display name keeps its spacing.
            Dim reportno As String = Utility.Core.ReplaceNullValueAsString(pRow("comprint_no"), String.Empty).Trim
            Dim reportname As String = Utility.Core.ReplaceNullValueAsString(pRow("report_type_nm"), String.Empty)
            Dim ittaiPickingKbn As String = Utility.Core.ReplaceNullValueAsString(pRow("ittai_picking_kbn"), String.Empty)
            Dim ittaiPaidKbn As String = Utility.Core.ReplaceNullValueAsString(pRow("ittai_paid_kbn"), String.Empty)

            ' A row with both kbn values '1' needs both flags. A row with neither is listed
            ' whenever it passes the convenience filter.
            If ittaiPickingKbn = "1" Then
                If Not YoyakuFlg Then
                    Continue For
                End If
            End If

            If ittaiPaidKbn = "1" Then
                If Not KanryoFlg Then
                    Continue For
                End If
            End If

            cmbItems.Add(reportno, reportname)
        Next
        cmbPrintNo.SetItems(cmbItems)

        ' Two items means the blank entry plus exactly one candidate, which is then selected
        ' automatically. Example: three matching rows give four items, and nothing is preselected.
        If cmbPrintNo.Items.Count = 2 Then
            cmbPrintNo.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Same fill as SetPrintNoControl, except that rows marked '1' in ittai_picking_kbn or
    ''' ittai_paid_kbn are always left out, whatever the member flags say.
    ''' </summary>
    Public Sub SetPrintNoControl_Ittai(ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData, ByVal cmbPrintNo As DropDown)
        Dim dt As DataTable = Entity.T070PrtLblCnfMst.SelectPrintNoDropDownItems(argData)
        PrintNoData = dt
        Dim cmbItems As New DropDownItems
        cmbItems.Add(Nothing, String.Empty)

        Dim where As String = "convenience_uketori_kbn <> '1'"
        If m_Conveni Then
            where = "convenience_uketori_kbn = '1'"
        End If

        Dim funcArray As DataRow() = dt.Select(where)

        For Each pRow As DataRow In funcArray
            Dim reportno As String = Utility.Core.ReplaceNullValueAsString(pRow("comprint_no"), String.Empty).Trim
            Dim reportname As String = Utility.Core.ReplaceNullValueAsString(pRow("report_type_nm"), String.Empty)
            Dim ittaiPickingKbn As String = Utility.Core.ReplaceNullValueAsString(pRow("ittai_picking_kbn"), String.Empty)
            Dim ittaiPaidKbn As String = Utility.Core.ReplaceNullValueAsString(pRow("ittai_paid_kbn"), String.Empty)

            If ittaiPickingKbn = "1" Then
                Continue For
            End If

            If ittaiPaidKbn = "1" Then
                Continue For
            End If

            cmbItems.Add(reportno, reportname)
        Next
        cmbPrintNo.SetItems(cmbItems)

        If cmbPrintNo.Items.Count = 2 Then
            cmbPrintNo.SelectedIndex = 1
        End If
    End Sub
    ''' <summary>
    ''' データの保存処理
    ''' </summary>
    ''' <param name="templateHead"></param>
    ''' <param name="setting"></param>
    ''' <param name="sbt"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function InsertData(templateHead As Entity_420107M30P01V01.HeadRow, setting As Entity.T070TplDpcPlnTrxCnf.SettingRow, sbt As String) As Boolean
        ' Returns True only after Commit succeeds. Any exception in the steps shows an error
        ' message, rolls back and returns False without rethrowing.
        Dim isRet As Boolean = False
        Dim da As DataAccess = DataAccess.GetInstance
        Try
            da.BeginTransaction()
            'templateID発行
            templateHead.tpl_id = Ent.GetTemplateID(da, SystemContext.ComMemberID, SystemContext.ComPcID)
            templateHead.entry_type = sbt
            templateHead.com_member_id = SystemContext.ComMemberID
            templateHead.com_pc_id = SystemContext.ComPcID
            templateHead.koshin_login_group_id = SystemContext.LoginGroupID
            templateHead.koshin_login_user_id = SystemContext.LoginUserID
            templateHead.del_kbn = "0"
            ' ToLongDateString gives date text that depends on the culture and has no time part,
            ' so the stored stamp depends on the machine's regional settings.
            templateHead.toroku_ymd = DateTime.Now.ToLongDateString
            templateHead.koshin_ymd = DateTime.Now.ToLongDateString
            ' Each detail copies the head's ID and name and the session stamps, which ties the
            ' detail rows to this head.
            For Each detail As Entity.T070TplDpcPlnTrxBDw In templateHead.Detail
                detail.m_Detail.tpl_id = templateHead.tpl_id
                detail.m_Detail.tpl_nm = templateHead.tpl_nm
                detail.m_Detail.entry_type = sbt
                detail.m_Detail.com_member_id = SystemContext.ComMemberID
                detail.m_Detail.com_pc_id = SystemContext.ComPcID
                detail.m_Detail.koshin_login_group_id = SystemContext.LoginGroupID
                detail.m_Detail.koshin_login_user_id = SystemContext.LoginUserID
                detail.m_Detail.toroku_ymd = DateTime.Now.ToLongDateString
                detail.m_Detail.koshin_ymd = DateTime.Now.ToLongDateString
            Next
            setting.tpl_id = templateHead.tpl_id
            setting.tpl_nm = templateHead.tpl_nm
            setting.entry_type = sbt
            setting.com_member_id = SystemContext.ComMemberID
            setting.com_pc_id = SystemContext.ComPcID
            setting.koshin_login_group_id = SystemContext.LoginGroupID
            setting.koshin_login_user_id = SystemContext.LoginUserID
            setting.del_kbn = "0"
            setting.toroku_ymd = DateTime.Now.ToLongDateString
            setting.koshin_ymd = DateTime.Now.ToLongDateString

            ' Head parts are written first, then details, then settings. All go through da, so
            ' Commit or Rollback treats them as one unit.
            Ent.InsertHeadData_1(da, templateHead)
            Ent.InsertHeadData_2(da, templateHead)
            Ent.InsertHeadData_3(da, templateHead)

            Ent.InsertDetailData(da, templateHead.Detail)

            Ent.InsertSettingData_1(da, setting)
            Ent.InsertSettingData_2(da, setting)


            da.Commit()
            'メッセージ明細：登録用有
            MessageBox.Show(MessageManger.GetMessage("I0742010013", New String() {"入力テンプレートデータ"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
            isRet = True
        Catch ex As Exception
            'メッセージ明細：保存用有
            MessageBox.Show(MessageManger.GetMessage("E0742019013", New String() {"入力テンプレートデータ"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The error dialog is modal, so Rollback runs only after the user closes it. If
            ' Rollback itself throws, that exception leaves the method.
            da.Rollback()
            isRet = False
        End Try

        Return isRet
    End Function
    ''' <summary>
    ''' データの更新処理
    ''' </summary>
    ''' <param name="templateHead"></param>
    ''' <param name="setting"></param>
    ''' <param name="tpl_id"></param>
    ''' <param name="sbt"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function UpdateData(templateHead As Entity_420107M30P01V01.HeadRow, setting As Entity.T070TplDpcPlnTrxCnf.SettingRow, tpl_id As String, sbt As String) As Boolean
        ' Same shape as InsertData, but it reuses the given tpl_id. Head and setting keep their
        ' original toroku_ymd because only koshin_ymd is set, while the details are deleted and
        ' inserted again with fresh stamps.
        Dim isRet As Boolean = False
        Dim da As DataAccess = DataAccess.GetInstance
        Try
            da.BeginTransaction()

            templateHead.tpl_id = tpl_id
            templateHead.entry_type = sbt
            templateHead.com_member_id = SystemContext.ComMemberID
            templateHead.com_pc_id = SystemContext.ComPcID
            templateHead.koshin_login_group_id = SystemContext.LoginGroupID
            templateHead.koshin_login_user_id = SystemContext.LoginUserID
            templateHead.del_kbn = "0"
            templateHead.koshin_ymd = DateTime.Now.ToLongDateString
            For Each detail As Entity.T070TplDpcPlnTrxBDw In templateHead.Detail
                detail.m_Detail.tpl_id = tpl_id
                detail.m_Detail.tpl_nm = templateHead.tpl_nm
                detail.m_Detail.entry_type = sbt
                detail.m_Detail.com_member_id = SystemContext.ComMemberID
                detail.m_Detail.com_pc_id = SystemContext.ComPcID
                detail.m_Detail.koshin_login_group_id = SystemContext.LoginGroupID
                detail.m_Detail.koshin_login_user_id = SystemContext.LoginUserID
                detail.m_Detail.toroku_ymd = DateTime.Now.ToLongDateString
                detail.m_Detail.koshin_ymd = DateTime.Now.ToLongDateString
            Next
            setting.tpl_id = tpl_id
            setting.tpl_nm = templateHead.tpl_nm
            setting.entry_type = sbt
            setting.com_member_id = SystemContext.ComMemberID
            setting.com_pc_id = SystemContext.ComPcID
            setting.koshin_login_group_id = SystemContext.LoginGroupID
            setting.koshin_login_user_id = SystemContext.LoginUserID
            setting.del_kbn = "0"
            setting.koshin_ymd = DateTime.Now.ToLongDateString

            Ent.UpdateHeadData_1(da, templateHead)
            Ent.UpdateHeadData_2(da, templateHead)
            Ent.UpdateHeadData_3(da, templateHead)

            ' Detail rows are replaced wholesale, so rows no longer in templateHead.Detail
            ' disappear from the table.
            Ent.DeleteTableData(da, tpl_id, "T070TplDpcPlnTrxBDw")
            Ent.InsertDetailData(da, templateHead.Detail)

            Ent.UpdateSettingData_1(da, setting)
            Ent.UpdateSettingData_2(da, setting)

            da.Commit()
            'メッセージ明細：登録用有
            MessageBox.Show(MessageManger.GetMessage("I0742010013", New String() {"入力テンプレートデータ"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
            isRet = True
        Catch ex As Exception
            'メッセージ明細：保存用有
            MessageBox.Show(MessageManger.GetMessage("E0742019013", New String() {"入力テンプレートデータ"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Error)
            da.Rollback()
            isRet = False
        End Try

        Return isRet


    End Function
    ''' <summary>
    ''' データの削除処理
    ''' </summary>
    ''' <param name="tpl_id"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function DeleteData(tpl_id As String) As Boolean
        ' Removes the template's rows from all six tables by tpl_id in one transaction, so a
        ' failure in any step rolls back all of them. The success message is the same one the save
        ' methods use.
        Dim isRet As Boolean = False
        Dim da As DataAccess = DataAccess.GetInstance
        Try
            da.BeginTransaction()

            Ent.DeleteTableData(da, tpl_id, "T070DTplpcPlnTrxHer_1")
            Ent.DeleteTableData(da, tpl_id, "T070DTplpcPlnTrxHer_2")
            Ent.DeleteTableData(da, tpl_id, "T070DTplpcPlnTrxHer_3")
            Ent.DeleteTableData(da, tpl_id, "T070TplDpcPlnTrxCnf_1")
            Ent.DeleteTableData(da, tpl_id, "T070TplDpcPlnTrxCnf_2")
            Ent.DeleteTableData(da, tpl_id, "T070TplDpcPlnTrxBDw")

            da.Commit()
            'メッセージ明細：登録用有
            MessageBox.Show(MessageManger.GetMessage("I0742010013", New String() {"入力テンプレートデータ"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
            isRet = True
        Catch ex As Exception
            'メッセージ明細：削除用有
            MessageBox.Show(MessageManger.GetMessage("E0742019013", New String() {"入力テンプレートデータ"}), "情報", MessageBoxButtons.OK, MessageBoxIcon.Error)
            da.Rollback()
            isRet = False
        End Try

        Return isRet

    End Function


    ''' <summary>
    ''' カーソルを設定する
    ''' </summary>
    ''' <param name="Control">対象のコントロール</param>
    ''' <param name="Location"></param>
    ''' <remarks>先頭(1)か、末尾(0以外)に設定可能</remarks>
    Public Shared Sub SetCursor(ByVal Control As Controls.EditBase, ByVal Location As Integer)
        ' Any Location other than 1 puts the caret at MaxLength, the field's length limit, not at
        ' the current text length.
        If Location = 1 Then
            '先頭(1)を指している場合、ハイライトを解除
            Control.HighLightText = False
            '先頭にカーソルを当てる
            Control.SelectionStart = 0
            'フォーカスは送れ状態
            Control.Focus()
        Else
            'ハイライトを解除
            Control.HighLightText = False
            '先頭以外(0以外)の場合、文字数[MaxLength]にカーソル
            Control.SelectionStart = Control.MaxLength
            'フォーカスは送れ状態
            Control.Focus()
        End If
    End Sub
    ''' <summary>
    ''' 仕訳先コード・区分／支店名／JIS編集を取得する
    ''' </summary>
    ''' <param name="postalcode"></param>
    ''' <param name="shiwakeNo"></param>
    ''' <param name="haitenCode"></param>
    ''' <param name="haitenName"></param>
    ''' <param name="jiscode"></param>
    ''' <remarks></remarks>
    Friend Shared Sub selectShiwakeInformation(ByVal postalcode As String, _
                                                ByRef shiwakeNo As String, _
                                                ByRef haitenCode As String, _
                                                ByRef haitenName As String, _
                                                ByRef jiscode As String _
                                               )
        ' The method works on locals and writes the ByRef arguments back only at the end, so an
        ' exception from the lookup leaves the caller's variables unchanged.
        Dim shiwakeNo_ As String = shiwakeNo
        Dim haitenCode_ As String = haitenCode
        Dim haitenName_ As String = haitenName
        Dim jiscode_ As String = jiscode
        ' Nothing is turned into an empty string, so the lookup always gets a string key.
        If String.IsNullOrEmpty(postalcode) Then
            postalcode = String.Empty
        End If

        ' Only the first row of the result is used.
        Dim dt As DataTable = Z01I01V01.T021SortNo.FindByPrimaryKey(postalcode)

        If dt.Rows.Count > 0 Then
            haitenName_ = dt.Rows(0)("OfficeName").ToString
            ' The sort number is the plain concatenation of three columns; for example, "12",
            ' "345" and "6" give "123456".
            shiwakeNo_ = dt.Rows(0)("SrtNumTmnNum").ToString _
                            & dt.Rows(0)("SrtNumDlvStoNum").ToString _
                            & dt.Rows(0)("SrtNumDlvStoSrt").ToString

            haitenCode_ = dt.Rows(0)("DlvOBsCod").ToString
            jiscode_ = dt.Rows(0)("JISCD").ToString

        Else
            ' With no match, all four outputs become empty strings rather than keeping their input
            ' values.
            haitenName_ = String.Empty
            shiwakeNo_ = String.Empty
            haitenCode_ = String.Empty
            jiscode_ = String.Empty
        End If
        shiwakeNo = shiwakeNo_
        haitenCode = haitenCode_
        haitenName = haitenName_
        jiscode = jiscode_
    End Sub
    ''' <summary>
    ''' 出荷先JISを設定する
    ''' </summary>
    ''' <param name="jiscd"></param>
    ''' <remarks></remarks>
    Public Overridable Sub setTodokeJisCd(ByVal jiscd As String)

    End Sub
    ''' <summary>
    ''' 標準テンプレート登録データチェック
    ''' </summary>
    ''' <param name="entryType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckDefaultTemplate(ByVal entryType As String, ByRef templateNo As String) As Boolean
        ' Returns True when T070DTplCnf has at least one row with the parsed template number.
        ' templateNo is ByRef but is never written back.
        Dim rtnFlg As Boolean = False
        Try
            Dim dt As DataTable = New DataTable()
            Dim cmdText As StringBuilder = New StringBuilder()
            Dim query As PreparedQuery = Nothing

            Dim templateNoValue As Long
            ' A non-numeric template number returns False without any query. Only the parsed
            ' Long is written into the SQL, so leading zeros are dropped: "007" queries
            ' template_no = 7. Any exception is passed on to the caller.
            If Not Long.TryParse(templateNo, templateNoValue) Then
                Return rtnFlg
            End If

            cmdText.AppendLine(" SELECT              ")
            cmdText.AppendLine(" *                   ")
            cmdText.AppendLine(" FROM                ")
            cmdText.AppendLine(" T070DTplCnf         ")
            ' The number is concatenated into the SQL text. Because only the parsed Long is used,
            ' that text can hold nothing but digits and an optional minus sign.
            cmdText.AppendLine(" WHERE template_no = " & templateNoValue.ToString())

            query = DataAccess.GetInstance().CreatePreparedQuery(cmdText.ToString())
            query.Fill(dt)

            If dt.Rows.Count > 0 Then
                rtnFlg = True
            End If
        Catch ex As Exception
            Throw
        End Try
        Return rtnFlg

    End Function
    ''' <summary>
    ''' 着払かチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function CheckUnchinKahi(ByVal data As T070DpcPlnTrxHer.T070DpcPlnTrxData) As Boolean
        ' Chooses the BizCommon lookup by input_kbn and, for "7", by syuka_renkei_kbn. Any other
        ' code leaves blnDaibiki False, so the result is False.
        Dim rtnRow As DataRow = Nothing
        Dim rtntbl As DataTable = Nothing
        Dim blnDaibiki As Boolean = False
        Dim isRet As Boolean = False
        Dim unchinKahiKbn As String = String.Empty

        Dim TenbetBumon As DataTable
        Dim shitensoukatu As DataTable


        Select Case data.Head.input_kbn
            Case "1", "2", "3", "4"
                blnDaibiki = BizCommon.GetDaibikiKbnStandard(data, rtnRow, rtntbl, unchinKahiKbn, BizCommon.GETKIND.JITTAKBN)
            Case "5"
                blnDaibiki = BizCommon.GetDaibikiKbnSyukka(data, rtnRow, rtntbl, unchinKahiKbn, BizCommon.GETKIND.JITTAKBN)
            Case "7"
                TenbetBumon = New DataTable
                Select Case data.Head.syuka_renkei_kbn
                    Case "1"
                        blnDaibiki = BizCommon.GetDaibikiKbnShitenCyokusetsu(data, rtnRow, rtntbl, TenbetBumon, unchinKahiKbn, BizCommon.GETKIND.JITTAKBN)
                    Case "2"
                        shitensoukatu = New DataTable
                        blnDaibiki = BizCommon.GetDaibikiKbnZenkoku(data, rtnRow, rtntbl, TenbetBumon, shitensoukatu, unchinKahiKbn, BizCommon.GETKIND.JITTAKBN)
                End Select
        End Select

        If blnDaibiki Then
            ' True only when the lookup succeeded and either the first row's fpd_shinnsei098 is
            ' "1" or input_kbn is "2" or "4". Row 0 is read whenever blnDaibiki is True, so the
            ' lookup must then fill rtntbl with at least one row. Example: input_kbn "4" with a
            ' successful lookup gives True whatever the column holds.
            If rtntbl.Rows(0)("fpd_shinnsei098").ToString = "1" OrElse data.Head.input_kbn = "2" OrElse data.Head.input_kbn = "4" Then
                isRet = True
            End If
        End If
        Return isRet

    End Function

    ''' <summary>
    ''' 一括取りまとめ種別の判定をつける
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function getDaibikiMatomeKbn(argData As Entity_420107M30P01V01.HeadRow) As String
        ' Returns "0" when daibiki_sbt is "0". It returns "1" when the daibiki lookup fails or the
        ' input kind is not handled. Otherwise it returns the kind the BizCommon lookup left in
        ' unchinKahiKbn, and the print label configuration can turn "2" into "1".
        Dim data As T070DpcPlnTrxHer.T070DpcPlnTrxData = Entity_420107M30P01V01.ConvertToDpcPlnTrxHer(argData)

        If data.Head.daibiki_sbt = "0" Then
            Return "0"
        End If
        ' Blank or null identifiers are filled from the session, so the lookups below receive a
        ' member, PC and user.
        If Utility.Core.ReplaceNullValueAsString(data.Head.com_member_id, "").Trim = "" Then
            data.Head.com_member_id = SystemContext.ComMemberID
        End If
        If Utility.Core.ReplaceNullValueAsString(data.Head.com_pc_id, "").Trim = "" Then
            data.Head.com_pc_id = SystemContext.ComPcID
        End If
        If Utility.Core.ReplaceNullValueAsString(data.Head.login_user_id, "").Trim = "" Then
            data.Head.login_user_id = SystemContext.LoginUserID
        End If

        '代引フラグ
        Dim blnDaibiki As Boolean = False

        '取得行
        Dim rtnRow As DataRow = Nothing

        '取得データ
        Dim rtntbl As DataTable = New DataTable
        Dim TenbetBumon As DataTable
        Dim shitensoukatu As DataTable

        '料金計算区分
        Dim unchinKahiKbn As String = String.Empty

        ' Both tables are created up front, so the case "7" lookups receive non-null tables.
        TenbetBumon = New DataTable
        shitensoukatu = New DataTable

        '（新２号より）　一括取りまとめ種別の判定をおこなう
        Select Case data.Head.input_kbn
            Case "1", "3", "2", "4"
                ' GETKIND.INPUT is passed here, whereas CheckUnchinKahi passes GETKIND.JITTAKBN to
                ' the same lookups.
                blnDaibiki = BizCommon.GetDaibikiKbnStandard(data, rtnRow, rtntbl, unchinKahiKbn, BizCommon.GETKIND.INPUT)
                If blnDaibiki = False Then
                    Return "1"
                End If
                ' The print label check runs only for kind "2" with a non-empty print_no. print_no
                ' must not be Nothing, because Equals is called on it.
                If unchinKahiKbn.Equals("2") Then
                    If Not data.Head.print_no.Equals(String.Empty) Then
                        ' m_PrtLblCnfMstData is loaded once with the first call's data, and later
                        ' calls and branches reuse it, so it reflects that first call.
                        If m_PrtLblCnfMstData Is Nothing Then
                            m_PrtLblCnfMstData = Entity.T070PrtLblCnfMst.GetPrintNoData(data, String.Empty)
                        End If
                        ' Single quotes are doubled for the DataTable.Select filter; for example,
                        ' print_no A'1 becomes comprint_no = 'A''1'.
                        Dim where As String = "comprint_no = '" & data.Head.print_no.Replace("'", "''") & "'"
                        Dim funcArray As DataRow() = m_PrtLblCnfMstData.Select(where)
                        If funcArray.Length > 0 Then
                            ' Only yobi9_kbn "1" changes the result, turning "2" into "1".
                            ' Example: unchinKahiKbn "2" with print_no "P01" whose cached row has
                            ' yobi9_kbn "1" returns "1"; with "0" or with no matching row, it
                            ' returns "2".
                            Select Case Utility.Core.ReplaceNullValueAsString(funcArray(0)("yobi9_kbn"), String.Empty).Trim
                                Case "1"
                                    unchinKahiKbn = "1"
                            End Select

                        End If
                    End If
                End If
                ' Any value other than "2" is returned exactly as the lookup left it.
                Return unchinKahiKbn
            ' Same handling as the branch above, using the GetDaibikiKbnSyukka lookup.
            Case "5"
                blnDaibiki = BizCommon.GetDaibikiKbnSyukka(data, rtnRow, rtntbl, unchinKahiKbn, BizCommon.GETKIND.INPUT)
                If blnDaibiki = False Then
                    Return "1"
                End If

                If unchinKahiKbn.Equals("2") Then
                    If Not data.Head.print_no.Equals(String.Empty) Then
                        If m_PrtLblCnfMstData Is Nothing Then
                            m_PrtLblCnfMstData = Entity.T070PrtLblCnfMst.GetPrintNoData(data, String.Empty)
                        End If
                        Dim where As String = "comprint_no = '" & data.Head.print_no.Replace("'", "''") & "'"
                        Dim funcArray As DataRow() = m_PrtLblCnfMstData.Select(where)
                        If funcArray.Length > 0 Then
                            Select Case Utility.Core.ReplaceNullValueAsString(funcArray(0)("yobi9_kbn"), String.Empty).Trim
                                Case "1"
                                    unchinKahiKbn = "1"
                            End Select
                        End If
                    End If
                End If
                Return unchinKahiKbn
            Case "7"
                '支店連携可否区分の取得
                Dim siten_seigyo_row As DataRow = Entity.T070MemberLinDic.GetMemberLinDic(data.Head.com_member_id, data.Head.com_pc_id, data.Head.login_user_id)
                Dim Ren_id_ryu As String
                If Not siten_seigyo_row Is Nothing Then
                    Ren_id_ryu = siten_seigyo_row.Item("siten_ren_kahi_kbn").ToString
                Else
                    ' A missing record is logged and treated as "1" instead of raising an error.
                    Utility.WriteTraceLog.WriteTraceLog("論理矛盾", "支店連携可否区分が取得できませんでした。")
                    Return "1"
                End If

                If Ren_id_ryu = "1" Then

                    ' Passes TenbetBumon but not shitensoukatu; only the "2" branch below uses
                    ' both tables.
                    blnDaibiki = BizCommon.GetDaibikiKbnShitenCyokusetsu(data, rtnRow, rtntbl, TenbetBumon, unchinKahiKbn, BizCommon.GETKIND.INPUT)

                    If blnDaibiki = False Then
                        Return "1"
                    End If

                    If unchinKahiKbn.Equals("2") Then
                        If Not data.Head.print_no.Equals(String.Empty) Then
                            If m_PrtLblCnfMstData Is Nothing Then
                                m_PrtLblCnfMstData = Entity.T070PrtLblCnfMst.GetPrintNoData(data, String.Empty)
                            End If
                            Dim where As String = "comprint_no = '" & data.Head.print_no.Replace("'", "''") & "'"
                            Dim funcArray As DataRow() = m_PrtLblCnfMstData.Select(where)
                            If funcArray.Length > 0 Then
                                Select Case Utility.Core.ReplaceNullValueAsString(funcArray(0)("yobi9_kbn"), String.Empty).Trim
                                    Case "1"
                                        unchinKahiKbn = "1"
                                End Select
                            End If
                        End If
                    End If
                    Return unchinKahiKbn

                ElseIf Ren_id_ryu = "2" Then
                    blnDaibiki = BizCommon.GetDaibikiKbnZenkoku(data, rtnRow, rtntbl, TenbetBumon, shitensoukatu, unchinKahiKbn, BizCommon.GETKIND.INPUT)
                    If blnDaibiki = False Then
                        Return "1"
                    End If

                    If unchinKahiKbn.Equals("2") Then
                        If Not data.Head.print_no.Equals(String.Empty) Then
                            If m_PrtLblCnfMstData Is Nothing Then
                                m_PrtLblCnfMstData = Entity.T070PrtLblCnfMst.GetPrintNoData(data, String.Empty)
                            End If
                            Dim where As String = "comprint_no = '" & data.Head.print_no.Replace("'", "''") & "'"
                            Dim funcArray As DataRow() = m_PrtLblCnfMstData.Select(where)
                            If funcArray.Length > 0 Then
                                Select Case Utility.Core.ReplaceNullValueAsString(funcArray(0)("yobi9_kbn"), String.Empty).Trim
                                    Case "1"
                                        unchinKahiKbn = "1"
                                End Select
                            End If
                        End If
                    End If
                    Return unchinKahiKbn

                Else
                    ' Any other siten_ren_kahi_kbn shows an error dialog and falls through to the
                    ' final Return "1".
                    MessageBox.Show(MessageManger.GetMessage("E0742019048", New String() {}), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            Case Else
                ' An unhandled input_kbn is logged and gives "1".
                Utility.WriteTraceLog.WriteTraceLog("論理矛盾", "argData.Head.input_kbn（画面の種別）が存在しません。")
                Return "1"
        End Select

        ' Reached only from the unmatched siten_ren_kahi_kbn path in case "7"; every other path
        ' returns earlier.
        Return "1"
    End Function


End Class
