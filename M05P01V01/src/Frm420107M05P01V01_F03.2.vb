' Holds the setup and grid validation for a dialog that edits one import or export filter
' definition. The constructor stores the mode, filter type and I/O kind, and checks whether the
' Excel interop assembly can be loaded. Initialize then sets the labels, visible controls and
' combo item lists from those values and binds the record. InitializeForm builds and fills the
' grid, and only afterwards attaches the format-type change handler. isInitialized is True only
' while these setup steps run. CheckGridItem validates individual cells of the grid's data rows.
Imports System.Windows.Forms
Imports C1.Win.C1FlexGrid
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports Priralor.Connection
Imports System.Data.SqlClient
Imports System.Text

Partial Public Class Frm420107M05P01V01_F03
    Inherits BaseSubForm

    ''' <summary>
    ''' Shown, together with cmbOutputMeisai, only for output (_ioKbn other than "1") with filter
    ''' type "1" or "2"; hidden in every other case.
    ''' </summary>
    Public WithEvents lblOutputMeisai As System.Windows.Forms.Label

#Region "メンバー"

#End Region

#Region "定数宣言"

#End Region

#Region "変数"
    ''' <summary>フィルタ種別</summary>
    Private _filterType As String = String.Empty
    ''' <summary>モード</summary>
    Private _mode As String = String.Empty
    ''' <summary>入出力区分</summary>
    Private _ioKbn As String = String.Empty

    ''' <summary>
    ''' Set to False in the constructor when the Excel interop type cannot be resolved by name.
    ''' </summary>
    Public IsExcelInstall As Boolean = True
    Public m_FormatSbtEvent As Boolean = False
    ''' <summary>
    ''' Set to True in Initialize when the selected format type code is "11" or "12"; nothing here
    ''' sets it back to False.
    ''' </summary>
    Public m_Yupa2_Hanbestu As Boolean = False
    Public RakutenRow As Integer = 0

#End Region

    Public Sub New(ByVal argFormMode As String, ByVal argFilterType As String, _
                   ByVal argioKbn As String, Optional ByVal argDataNm As String = "")
        Me.InitializeComponent()

        ' If context initialization fails, the constructor returns early, so _mode, _filterType
        ' and _ioKbn stay empty strings.
        If Not SystemContext.Initialize() Then
            Return
        End If

        Me._dataNm = argDataNm
        _filterType = argFilterType
        _mode = argFormMode
        _ioKbn = argioKbn

        ' The Excel type is Nothing when Excel's interop assembly is not there (Mono has no
        ' GetTypeFromProgID), which marks Excel as not installed.
        If Type.GetType("Microsoft.Office.Interop.Excel.ApplicationClass, Microsoft.Office.Interop.Excel") Is Nothing Then
            IsExcelInstall = False
        End If

        ' The flag is cleared after construction; Initialize and InitializeForm set it to True
        ' only for the length of their setup.
        isInitialized = False
    End Sub

    Protected Overrides Sub Initialize()
        MyBase.Initialize()

        isInitialized = True

        Dim row As DataRow
        ' If no code row matches, filterSbt stays empty, and cboFilterSbt is later given empty
        ' text.
        row = T070CodMst.FindByPrimaryKey("フィルタ種別 ", _filterType)
        Dim filterSbt As String = String.Empty
        If (Not row Is Nothing) Then
            filterSbt = row("code_nm").ToString()
        End If

        Me.m_ProgramName = FORM_NM
        Me.Text = FORM_NM
        Me.m_FormID = FORM_ID

        lblPGNM.Text = FORM_NM
        ' Shows m_Member when it is set, otherwise the logged-in member ID.
        lblMemberID.Text = "会員ID：" & IIf(m_Member = String.Empty, SystemContext.ComMemberID, m_Member).ToString

        If String.IsNullOrEmpty(SystemContext.LoginGroupID.Trim()) Then
            lblGroup.Text = ""
            ' With no group, the group label is blanked and the user label moves up 25 pixels to
            ' fill its place.
            lblUserNM.Location = New Point(lblUserNM.Location.X, lblUserNM.Location.Y - 25)
        Else
            lblGroup.Text = "グループ：" & SystemContext.LoginGroupNM
        End If

        lblUserNM.Text = "ユーザー：" & SystemContext.LoginUserNM

        ' "1" is input; any other value is handled as output.
        If (_ioKbn = "1") Then
            lblIONM.Text = "入力"
            lblFilePath.Text = "取込ファイルパス"
            btnConditionSetting.Visible = True
            ' The format type controls are visible only for filter types "1" and "2", in both
            ' input and output.
            If (Not _filterType.Equals("1") And Not _filterType.Equals("2")) Then
                lblFormatSbt.Visible = False
                cboFormatSbt.Visible = False
            End If
            lblOutputMeisai.Visible = False
            Me.cmbOutputMeisai.Visible = False
        Else
            lblIONM.Text = "出力"
            lblFilePath.Text = "出力ファイルパス"
            btnConditionSetting.Visible = False
            条件設定ToolStripMenuItem.Visible = False
            条件設定ToolStripMenuItem.Enabled = False
            If (Not _filterType.Equals("1") And Not _filterType.Equals("2")) Then
                lblFormatSbt.Visible = False
                cboFormatSbt.Visible = False
            End If
            If _filterType.Equals("1") Or _filterType.Equals("2") Then
                lblOutputMeisai.Visible = True
                Me.cmbOutputMeisai.Visible = True
                cmbOutputMeisai.SetItems()

            Else
                lblOutputMeisai.Visible = False
                Me.cmbOutputMeisai.Visible = False
            End If
        End If

        '一覧画面の項目挿入用
        m_Controls.Add(txtDataNm)
        m_Controls.Add(cboFilterSbt)
        m_Controls.Add(cboFormatSbt)
        m_Controls.Add(cboDataForm)
        m_Controls.Add(cboHeaderUmu)
        m_Controls.Add(txtColheaderLineCnt)
        m_Controls.Add(cboKaigyoKbn)
        m_Controls.Add(cboKugiriKbn)
        m_Controls.Add(txtKugiriKbn)
        m_Controls.Add(cboKakomiKbn)
        m_Controls.Add(chkNumberDoxedKbn)
        m_Controls.Add(txtFilePath)
        m_Controls.Add(cboCharSet)
        m_Controls.Add(cboSheetNm)
        m_Controls.Add(cboWeightUnit)
        m_Controls.Add(cboDataType)
        m_Controls.Add(txtRecLen)
        m_Controls.Add(txtKoteiPos)
        m_Controls.Add(txtKoteiLen)
        m_Controls.Add(txtKoteiReccnt)
        m_Controls.Add(txtKoteiItemcnt)
        m_Controls.Add(txtRechPos)
        m_Controls.Add(txtRechSize)
        m_Controls.Add(txtRechKbn)
        m_Controls.Add(txtRecbKbn)
        m_Controls.Add(frgGrid)

        cboFilterSbt.SetItems(True)

        '入出力区分を念のため再設定
        '取込の場合、フォーマット種別を取込フィルタフォーマット種別へ置き換える
        If (_ioKbn.Equals("1")) Then
            ' KBN_NAME must be set before SetItems further down, so the list is loaded from the
            ' input or output category.
            cboFormatSbt.KBN_NAME = "取込フィルタフォーマット種別"
        Else
            cboFormatSbt.KBN_NAME = "出力フィルタフォーマット種別"
        End If

        Dim cnd As String = String.Empty

        ' Each condition appends a clause to the filter passed to SetItems: code 08 is dropped
        ' when mlt_add_mode_kbn is "0", and code 09 when FixLnkageUtlPbyFlg is "0".
        If SystemContext.MemberDic.mlt_add_mode_kbn = "0" Then
            cnd = cnd + "and code_no <> '08'"
        End If

        If SystemContext.MemberDic.FixLnkageUtlPbyFlg = "0" Then
            cnd = cnd + "and code_no <> '09'"
        End If

        cboFormatSbt.SetItems(False, cnd)
        cboFormatSbt.SelectedIndex = 0

        cboDataForm.SetItems(True)
        cboHeaderUmu.SetItems(True)
        cboKaigyoKbn.SetItems(True)
        cboKugiriKbn.SetItems(True)
        cboKakomiKbn.SetItems(True)
        cboCharSet.SetItems(True)
        cboDataType.SetItems(False)
        cboWeightUnit.SetItems(GetComboItem("24", False))
        ' Index 1 is selected by default, and tmpunit is kept in step with it as "1".
        cboWeightUnit.SelectedIndex = 1
        tmpunit = "1"


        ' All fixed-length position and record fields start out disabled, whatever the format.
        txtKoteiPos.Enabled = False
        txtKoteiLen.Enabled = False
        txtKoteiReccnt.Enabled = False
        txtKoteiItemcnt.Enabled = False
        txtRechPos.Enabled = False
        txtRechSize.Enabled = False
        txtRechKbn.Enabled = False
        txtRecbKbn.Enabled = False

        ' New records keep the name and filter type editable. Existing ones lock both, preset the
        ' name from _dataNm and give the grid the first tab stop before binding.
        If (_mode = MODE_NEW) Then

            BindFormData()
        Else
            txtDataNm.Enabled = False
            cboFilterSbt.Enabled = False
            frgGrid.TabIndex = 0
            txtDataNm.Value = _dataNm
            BindFormData()

        End If

        ' For output, the header line count and lblKeta are hidden and chkNumberDoxedKbn is shown;
        ' for input it is the other way round.
        Dim flag As Boolean = _ioKbn = "2"
        txtColheaderLineCnt.Visible = Not flag
        lblKeta.Visible = Not flag
        chkNumberDoxedKbn.Visible = flag

        ' The filter type shows the looked-up name and is locked in every mode.
        cboFilterSbt.Text = filterSbt
        cboFilterSbt.Enabled = False

        isInitialized = False

        ' Codes "11" and "12" both mark m_Yupa2_Hanbestu; SelectedValue must be non-null here.
        If (cboFormatSbt.SelectedValue.ToString().Trim().Equals("11")) Then
            m_Yupa2_Hanbestu = True
        End If

        If (cboFormatSbt.SelectedValue.ToString().Trim().Equals("12")) Then
            m_Yupa2_Hanbestu = True
        End If

    End Sub

    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()

        isInitialized = True

        ' The grid is built before SetGridData fills it.
        InitializeGrid()

        SetGridData()

        isInitialized = False
        ''2020/08/17 lỗi 1881 START
        If (_ioKbn = "1") Then
            If _mode <> MODE_NEW Then
                ' For an existing record whose format code maps to a non-empty value, the change
                ' handler is called directly with Nothing arguments to apply that format's layout.
                ' The handler is only attached afterwards, so setting values during binding does
                ' not fire it. Both I/O branches do the same thing.
                If Not CodeToFormatSbt(cboFormatSbt.SelectedValue.ToString()).Equals(String.Empty) Then
                    cboFormatSbt_SelectedIndexChanged(Nothing, Nothing)
                End If
            End If

            AddHandler cboFormatSbt.SelectedIndexChanged, AddressOf cboFormatSbt_SelectedIndexChanged 'V1.01 ADD
        Else
            If _mode <> MODE_NEW Then
                If Not CodeToFormatSbt(cboFormatSbt.SelectedValue.ToString()).Equals(String.Empty) Then
                    cboFormatSbt_SelectedIndexChanged(Nothing, Nothing)
                End If
            End If
            AddHandler cboFormatSbt.SelectedIndexChanged, AddressOf cboFormatSbt_SelectedIndexChanged 'V1.01 ADD

        End If

        ''2020/08/17 lỗi 1881 END
    End Sub

    ''' <summary>
    ''' Returns False after showing an error when a required cell is empty; the header row and
    ''' unlisted columns always pass.
    ''' </summary>
    Protected Overrides Function CheckGridItem(ByVal argGrid As Object, ByVal argRow As Integer, ByVal argCol As Integer) As Boolean

        Dim ret As Boolean = True
        Dim frg As FlexGridEx = argGrid

        Select Case argRow
            Case 0
                'ヘッダー行は何もしない
                Return True

            Case Else
                Select Case frg.Cols(argCol).Name
                    Case "hd_kbn"
                        ' Division is required only when the data type is "3" and item_pos is
                        ' filled. Example: data type "3", item_pos "5", hd_kbn empty gives message
                        ' E0742019030 with "区分" and returns False.
                        If (DBHelper.GetString(cboDataType.Value).Trim.Equals("3")) Then
                            If (Not DBHelper.GetString(frg(argRow, "item_pos")) = String.Empty AndAlso _
                                DBHelper.GetString(frg(argRow, "hd_kbn")) = String.Empty) Then
                                Dim msgID As String = "E0742019030"
                                MessageBox.Show(MessageManger.GetMessage(msgID, "区分"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Return False
                            End If
                        End If
                    Case "item_len"
                        ' Size depends on cboDataForm, not cboDataType. With data form "3",
                        ' item_pos "1" and item_len empty, the "サイズ" error is shown and False is
                        ' returned.
                        If (DBHelper.GetString(cboDataForm.Value).Trim.Equals("3")) Then
                            If (Not DBHelper.GetString(frg(argRow, "item_pos")) = String.Empty AndAlso _
                                DBHelper.GetString(frg(argRow, "item_len")) = String.Empty) Then
                                Dim msgID As String = "E0742019030"
                                MessageBox.Show(MessageManger.GetMessage(msgID, "サイズ"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Return False
                            End If
                        End If
                End Select

        End Select

        ' Reached for any column or case not rejected above; ret is never changed from True.
        Return ret

    End Function

End Class
