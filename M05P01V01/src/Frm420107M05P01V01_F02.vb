' Provides a dialog for creating or editing one import or output filter definition. Its header
' settings cover the name, file path, CSV or Excel format, header row, separator and enclosure,
' and a detail user control is picked by filter type and docked below them. The constructor only
' stores the mode, filter type, import/output flag and filter name; Initialize must then build the
' detail control, and InitializeForm resets the fields and calls BindData to load the saved header
' row and conversion-code table. Selecting a sample file fills lstColumn and filterList with its
' first-row column names, which preview and drag-and-drop use. Update validates, asks for
' confirmation, builds all tables through GetFormData and writes them in one transaction.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports Priralor.Connection
''' <summary>
''' Overrides the BaseSubForm hooks Initialize, InitializeForm and CheckItem, and uses the inherited
''' m_Controls list and CheckGroup when saving.
''' </summary>
Public Class Frm420107M05P01V01_F02
    Inherits BaseSubForm

#Region " FormLogic Generated - 2015/03/05 21:37:59 "

    ''' <summary>
    ''' Copied into m_FormID during Initialize.
    ''' </summary>
    Public Const FORM_ID As String = "420107M05P01V01"
    ''' <summary>
    ''' Used as the window caption, the program-name label and m_ProgramName, whatever the filter
    ''' type or import/output flag.
    ''' </summary>
    Public Const FORM_NM As String = "取込出力フィルタ編集"

    Private Const UC_FREE_ITEM_AREA As String = "ucFreeItemArea"

    ''' <summary>
    ''' 新規モード 定数
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MODE_NEW As String = "new"
    ''' <summary>
    ''' 更新モード 定数
    ''' </summary>
    ''' <remarks></remarks>
    Public Const MODE_MODIFY As String = "modify"

    ''' <summary>
    ''' 坦々メドキーヘッダ　定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const DATAKEY_HEARD As String = "heard"
    ''' <summary>
    ''' 坦々メドキー定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const DATAKEY_DETAIL As String = "detail"
    ''' <summary>
    ''' 坦々メドキー定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const DATAKEY_DETAIL_FIX As String = "detail_fix"


    ''' <summary>
    ''' Starts True and is set False in Initialize when the Excel interop type cannot be loaded. The
    ''' update, file selection, preview and file reference handlers check it only while rdoExcel is
    ''' checked, so CSV work goes on without Excel.
    ''' </summary>
    Public IsExcelInstall As Boolean = True

    ''' <summary>
    ''' Name of the saved filter to load in BindData. It defaults to an empty string, which is what
    ''' a new filter passes, and then the lookup normally finds no header row.
    ''' </summary>
    Private _dataNm As String = Nothing
    ''' <summary>
    ''' Filter type "1" to "5" picks the detail control in Initialize, and any other value falls
    ''' through to the Group control. Types "1" and "2" also get the output detail-number combo when
    ''' the filter is an output filter.
    ''' </summary>
    Private _filterType As String = String.Empty
    ''' <summary>
    ''' Only compared with MODE_NEW, so any other value, including an empty one, follows the modify
    ''' path.
    ''' </summary>
    Private _mode As String = String.Empty
    ''' <summary>
    ''' "1" is treated as import everywhere in this form. Titles treat every other value as output,
    ''' but the file reference dialog, BindData and GetFormData test for "2" explicitly before doing
    ''' output-only work.
    ''' </summary>
    Private _ioKbn As String = String.Empty
    ''' <summary>
    ''' Nothing until Initialize assigns one of the detail controls. BindData, GetFormData, update,
    ''' preview and CheckItem all dereference it, so Initialize must run before any of them.
    ''' </summary>
    Private ucMastDetail As UC420107M05P01V01_Base = Nothing
#Region "member form info"
    ''' <summary>
    ''' Compared with String.Empty in Initialize. VB string equality treats Nothing as empty, so an
    ''' unset value makes the label fall back to the SystemContext member ID; m_GroupID and m_UserID
    ''' work the same way for their labels.
    ''' </summary>
    Private m_Member As String

    Private m_UserID As String

    Private m_GroupID As String

    ''' <summary>
    ''' Set to the form name in Initialize, together with m_FormID.
    ''' </summary>
    Private m_ProgramName As String

    Private m_FormID As String
#End Region

    ''' <summary>
    ''' MasterDetail タイプで生成する
    ''' </summary>
    ''' <param name="argFilterType">処理モード</param>
    ''' <param name="argioKbn">取込出力区分</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal argFormMode As String, ByVal argFilterType As String, ByVal argioKbn As String, Optional ByVal argDataNm As String = "")
        ' Designer controls must exist before anything below or in Initialize touches them.
        Me.InitializeComponent()

        ' When SystemContext.Initialize returns False, the constructor returns before storing the
        ' arguments. The fields then keep their defaults: an empty filter type makes Initialize
        ' pick the Group control, and an empty mode follows the modify path.
        If SystemContext.Initialize = False Then
            Exit Sub
        End If

        ' The arguments are only stored here. They are read later by Initialize, InitializeForm,
        ' BindData and the event handlers.
        _dataNm = argDataNm
        _filterType = argFilterType
        _mode = argFormMode
        _ioKbn = argioKbn

    End Sub

    ''' <summary>
    ''' Holds the column names read from the first line or row of the file chosen in
    ''' btnSelectFilter_Click, in column order. It is replaced on each successful read and stays
    ''' Nothing until then, so a preview before any file is chosen passes Nothing to the detail
    ''' control.
    ''' </summary>
    Private filterList As List(Of String)
    ''' <summary>
    ''' フォームの初期化処理を行う。
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' Base initialisation runs first so the inherited members this method fills, such as
        ' m_Controls, are ready.
        MyBase.Initialize()

        Dim rowFilterType As DataRow = T070CodMst.FindByPrimaryKey("フィルタ種別 ", _filterType)
        Dim strFilterName As String = String.Empty
        If rowFilterType IsNot Nothing Then
            strFilterName = rowFilterType.Item("code_nm").ToString()
        End If

        Dim strTitle As String
        Dim strKbn As String = ""
        ' Import hides the output detail-number combo. For output, the combo is shown, and its
        ' items are loaded, only for filter types "1" and "2"; BindData and GetFormData use the
        ' same condition.
        If _ioKbn = "1" Then
            strKbn = "取込"
            Me.lblOutputMeisai.Visible = False
            Me.cmbOutputMeisai.Visible = False
        Else
            strKbn = "出力"
            '明細番号追加　2015/09/24
            If (_filterType.Equals("1") Or _filterType.Equals("2")) Then
                Me.lblOutputMeisai.Visible = True
                Me.cmbOutputMeisai.Visible = True
                Me.cmbOutputMeisai.SetItems()
            Else
                Me.lblOutputMeisai.Visible = False
                Me.cmbOutputMeisai.Visible = False
            End If
        End If
        ' The Excel type is Nothing when Excel's interop assembly is not there (Mono has no
        ' GetTypeFromProgID). Excel actions are then refused before they start.
        If Type.GetType("Microsoft.Office.Interop.Excel.ApplicationClass, Microsoft.Office.Interop.Excel") Is Nothing Then
            Me.IsExcelInstall = False
        End If

        ' The title is the fixed form name and does not depend on the import/output flag or the
        ' filter type.
        strTitle = FORM_NM

        m_ProgramName = strTitle

        Me.Text = strTitle
        m_FormID = FORM_ID
        Me.lblPGNM.Text = strTitle
        ' IIf evaluates both branches and returns Object, so ToString turns the chosen value into
        ' the label text.
        Me.lblMemberID.Text = "会員ID：" + IIf(m_Member = String.Empty, SystemContext.ComMemberID, m_Member).ToString()

        ' With no login group, the group label is blanked and the user label moves up 25 pixels to
        ' take its place; otherwise the group label shows the group ID.
        If String.IsNullOrEmpty(SystemContext.LoginGroupID.Trim) Then
            Me.lblGroup.Text = ""
            Me.lblUserNM.Location = New System.Drawing.Point(Me.lblUserNM.Location.X, Me.lblUserNM.Location.Y - 25)
        Else
            Me.lblGroup.Text = "グループ：" + IIf(m_GroupID = String.Empty, SystemContext.LoginGroupID, m_GroupID).ToString()
        End If

        Me.lblUserNM.Text = "ユーザー：" + IIf(m_UserID = String.Empty, SystemContext.LoginUserID, m_UserID).ToString()
        ' Prefixes both captions with 取込 for import or 出力 for output, the same word picked above
        ' from the import/output flag.
        Me.lblFilterName.Text = strKbn + "フィルタ名："
        Me.lblFilterPath.Text = strKbn + "ファイルパス："
        'コンボボックスに値を設定する。
        Me.cmbColumn.SetItems()
        ' Combo items must be loaded here because InitializeForm and BindData later set
        ' SelectedIndex and SelectedValue on these combos.
        Me.cmbSeparate.SetItems()
        Me.cmbEnclose.SetItems()

        ' Default heading of the detail columns. Filter types "1" and "2" overwrite it with
        ' spacing that fits their own detail control, and the other types keep it.
        lblMeisaiTitle.Text = "　　　項番　　　　　　    　　　　　　　　　　　　　　変換対象１　　　　　 変換対象２　　  　　　変換対象３　    　　　変換対象４  　　　固定値"

        ' Types "1" and "2" run the same code apart from the heading text: import builds the
        ' HassoIn control and anything else builds HassoOut.
        If _filterType.Equals("1") Then
            If _ioKbn.Equals("1") Then
                lblMeisaiTitle.Text = "　　　　項番　　　　    　　　　　　　　　　　　　　　　　　　変換対象１　　　　 変換対象２　　  　　変換対象３　    　変換対象４  　　固定値"
                ucMastDetail = New UC420107M05P01V01_HassoIn
                ucMastDetail.Dock = DockStyle.Fill

                ' For import, the tracking-number fields appear only when the member flag is "1"
                ' and a user-line master row exists whose tsuiseki_no_torikomi_flg is also "1".
                ' For example, member flag "1" with no row found leaves them hidden.
                Dim ComMemberInfo As DataRow = T070MemberDic.GetCurrentComMemberInfo
                Dim NumWthYuhMalUtlPbyFlg As String = DBHelper.GetString(ComMemberInfo.Item("NumWthYuhMalUtlPbyFlg"))

                Dim isShowTsuiseki As Boolean = NumWthYuhMalUtlPbyFlg.Equals("1")
                If isShowTsuiseki Then
                    ' The flag is reset before the lookup so that a missing row, or a row whose
                    ' flag is not "1", hides the fields.
                    isShowTsuiseki = False
                    Dim UsrLinMst As DataRow = T070UsrLinMst.FindByPrimaryKey()
                    If UsrLinMst IsNot Nothing Then
                        Dim tsuiseki_no_torikomi_flg As String = DBHelper.GetString(UsrLinMst.Item("tsuiseki_no_torikomi_flg"))
                        isShowTsuiseki = tsuiseki_no_torikomi_flg.Equals("1")
                    End If
                End If

                ' One value drives all eight tracking-number labels and text boxes, so they are
                ' shown or hidden together.
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).lblDaihyoTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx32.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTsuisekiNoFix.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).lblTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtDaihyoTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx40.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtDaihyoTsuisekiNoFix.Visible = isShowTsuiseki
                If _ioKbn = "1" Then
                    ' In this import branch, the second and third phone parts, the second postal
                    ' part and the labels between them are made visible.
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuTel_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuTel_3.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuzip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuTel_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuTel_3.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuZip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuTel_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuTel_3.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuZip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKyokudomeZip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx71.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx85.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx86.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx98.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx115.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx128.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx131.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx161.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx176.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx177.Visible = True
                Else
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuTel_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuTel_3.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuzip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuTel_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuTel_3.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuZip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuTel_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuTel_3.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuZip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKyokudomeZip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx71.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx85.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx86.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx98.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx115.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx128.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx131.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx161.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx176.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx177.Visible = False
                End If
            Else
                lblMeisaiTitle.Text = "　　　項番　　　　　    　　　　　　　　　　　　　　　　　　　　　　変換対象１　　　変換対象２　　　変換対象３　　　変換対象４  　固定値"
                ucMastDetail = New UC420107M05P01V01_HassoOut
                ucMastDetail.Dock = DockStyle.Fill
                ' For output, the tracking-number fields are always shown; the member flag read
                ' here does not change that.
                Dim ComMemberInfo As DataRow = T070MemberDic.GetCurrentComMemberInfo
                Dim NumWthYuhMalUtlPbyFlg As String = DBHelper.GetString(ComMemberInfo.Item("NumWthYuhMalUtlPbyFlg"))
                Dim isShowTsuiseki As Boolean = True

                CType(ucMastDetail, UC420107M05P01V01_HassoOut).lblDaihyoTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx32.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtTsuisekiNoFix.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).lblTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtDaihyoTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx40.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtDaihyoTsuisekiNoFix.Visible = isShowTsuiseki
                ' This sits inside the output branch, so the flag is not "1" here and the second
                ' and third phone and postal parts and their labels end up hidden.
                If _ioKbn = "1" Then
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoTel_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoTel_3.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoZip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuTel_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuTel_3.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuzip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx73.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx23.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx24.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx161.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx176.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx177.Visible = True
                Else
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoTel_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoTel_3.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoZip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuTel_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuTel_3.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuzip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx73.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx23.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx24.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx161.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx176.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx177.Visible = False
                End If
            End If
        ElseIf _filterType.Equals("2") Then
            If _ioKbn.Equals("1") Then
                lblMeisaiTitle.Text = "　　　項番　　　　　    　　　　　　　　　　　　　　　　　　　　　　変換対象１　　　変換対象２　　　変換対象３　　　変換対象４  　　　固定値"
                ucMastDetail = New UC420107M05P01V01_HassoIn
                ucMastDetail.Dock = DockStyle.Fill
                Dim ComMemberInfo As DataRow = T070MemberDic.GetCurrentComMemberInfo
                Dim NumWthYuhMalUtlPbyFlg As String = DBHelper.GetString(ComMemberInfo.Item("NumWthYuhMalUtlPbyFlg"))
                Dim isShowTsuiseki As Boolean = NumWthYuhMalUtlPbyFlg.Equals("1")
                If isShowTsuiseki Then
                    isShowTsuiseki = False
                    Dim UsrLinMst As DataRow = T070UsrLinMst.FindByPrimaryKey()
                    If UsrLinMst IsNot Nothing Then
                        Dim tsuiseki_no_torikomi_flg As String = DBHelper.GetString(UsrLinMst.Item("tsuiseki_no_torikomi_flg"))
                        isShowTsuiseki = tsuiseki_no_torikomi_flg.Equals("1")
                    End If
                End If

                CType(ucMastDetail, UC420107M05P01V01_HassoIn).lblDaihyoTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx32.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTsuisekiNoFix.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).lblTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtDaihyoTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx40.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtDaihyoTsuisekiNoFix.Visible = isShowTsuiseki
                If _ioKbn = "1" Then
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuTel_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuTel_3.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuzip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuTel_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuTel_3.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuZip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuTel_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuTel_3.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuZip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKyokudomeZip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx71.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx85.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx86.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx98.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx115.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx128.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx131.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx161.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx176.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx177.Visible = True
                Else
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuTel_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuTel_3.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtSyukaKokyakuzip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuTel_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuTel_3.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKokyakuZip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuTel_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuTel_3.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtGoiraiKokyakuZip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtTodokeKyokudomeZip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx71.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx85.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx86.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx98.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx115.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx128.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx131.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx161.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx176.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).LabelEx177.Visible = False
                End If
            Else
                lblMeisaiTitle.Text = "　　　項番　　　　　    　　　　　　　　　　　　　　　　　　　　　　変換対象１　　　変換対象２　　　変換対象３　　　変換対象４  　　固定値　"
                ucMastDetail = New UC420107M05P01V01_HassoOut
                ucMastDetail.Dock = DockStyle.Fill
                Dim ComMemberInfo As DataRow = T070MemberDic.GetCurrentComMemberInfo
                Dim NumWthYuhMalUtlPbyFlg As String = DBHelper.GetString(ComMemberInfo.Item("NumWthYuhMalUtlPbyFlg"))
                Dim isShowTsuiseki As Boolean = True

                CType(ucMastDetail, UC420107M05P01V01_HassoOut).lblDaihyoTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx32.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtTsuisekiNoFix.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).lblTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtDaihyoTsuisekiNo.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx40.Visible = isShowTsuiseki
                CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtDaihyoTsuisekiNoFix.Visible = isShowTsuiseki
                If _ioKbn = "1" Then
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoTel_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoTel_3.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoZip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuTel_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuTel_3.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuzip_2.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx73.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx23.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx24.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx161.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx176.Visible = True
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx177.Visible = True
                Else
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoTel_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoTel_3.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtMotoZip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuTel_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuTel_3.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtSyukaKokyakuzip_2.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx73.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx23.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx24.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx161.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx176.Visible = False
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).LabelEx177.Visible = False
                End If
            End If
        ElseIf _filterType.Equals("3") Then
            ' Type "3" has no tracking fields. Only the split fax, phone and postal parts and
            ' their labels are toggled, shown for import and hidden otherwise.
            ucMastDetail = New UC420107M05P01V01_Kokyaku
            ucMastDetail.Dock = DockStyle.Fill
            If _ioKbn = "1" Then
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).txtKokyakuFax_2.Visible = True
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).txtKokyakuFax_3.Visible = True
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).txtKokyakuZip_2.Visible = True
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).txtKokyakuTel_2.Visible = True
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).txtKokyakuTel_3.Visible = True
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).LabelEx24.Visible = True
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).LabelEx25.Visible = True
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).LabelEx28.Visible = True
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).LabelEx31.Visible = True
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).LabelEx34.Visible = True
            Else
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).txtKokyakuFax_2.Visible = False
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).txtKokyakuFax_3.Visible = False
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).txtKokyakuZip_2.Visible = False
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).txtKokyakuTel_2.Visible = False
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).txtKokyakuTel_3.Visible = False
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).LabelEx24.Visible = False
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).LabelEx25.Visible = False
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).LabelEx28.Visible = False
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).LabelEx31.Visible = False
                CType(ucMastDetail, UC420107M05P01V01_Kokyaku).LabelEx34.Visible = False
            End If
        ElseIf _filterType.Equals("4") Then
            ' Types "4" and "5" need no visibility changes and are simply docked.
            ucMastDetail = New UC420107M05P01V01_Shohin
            ucMastDetail.Dock = DockStyle.Fill
        ElseIf _filterType.Equals("5") Then
            ucMastDetail = New UC420107M05P01V01_Kiji
            ucMastDetail.Dock = DockStyle.Fill
        Else
            ' Any filter type other than "1" to "5" ends here, including an empty one.
            ucMastDetail = New UC420107M05P01V01_Group
            ucMastDetail.Dock = DockStyle.Fill
        End If
        ' Dock Fill makes the detail control take up the whole Pic_Detail area.
        Pic_Detail.Controls.Add(ucMastDetail)
        ' The header controls go into the inherited m_Controls list before the detail control's
        ' own list, so they come first. CheckItem below matches on the Ids of these controls.
        m_Controls.Add(Me.txtFilterName)
        m_Controls.Add(Me.txtFilterPath)
        m_Controls.Add(Me.cmbColumn)
        m_Controls.Add(Me.txtColumn)
        m_Controls.Add(Me.rdoCSV)
        m_Controls.Add(Me.cmbSeparate)
        m_Controls.Add(Me.txtSeparate)
        m_Controls.Add(Me.cmbEnclose)
        m_Controls.Add(Me.rdoExcel)

        ' AddRange appends the detail control's controls so this form handles them along with its
        ' own.
        m_Controls.AddRange(ucMastDetail.m_Controls)
    End Sub

    Protected Overrides Sub InitializeForm()


        ' The base form is prepared first; then the values are cleared and defaults chosen before
        ' BindData applies any saved row.
        MyBase.InitializeForm()

        ' Clearing first means no value from an earlier state stays behind when the saved row does
        ' not set that field.
        Me.ClearControlsValue()
        Me.cmbColumn.SelectedIndex = 0
        Me.cmbSeparate.SelectedIndex = 0
        Me.cmbEnclose.SelectedIndex = 0
        ' In new mode the filter name can be edited and gets focus. In modify mode the name, which
        ' is the lookup key for every table, is locked and focus goes to the file path. Both paths
        ' then load data through BindData.
        If _mode = MODE_NEW Then
            Me.txtFilterName.Enabled = True
            Me.txtFilterName.SetFocus()
            BindData()
        Else
            Me.txtFilterName.Enabled = False
            Me.txtFilterPath.SetFocus()
            BindData()
        End If
    End Sub

    ''' <summary>
    ''' Returns a control's value as text, choosing the branch by exact runtime type. A subclass of
    ''' any listed type therefore falls to the final "" branch. A DropDown with no selection gives
    ''' "", and a CheckBoxEx gives "1" when checked and "0" when not.
    ''' </summary>
    Private Function ControlComGetter(ByVal control As IControlEx) As String
        If control.GetType.Equals(GetType(EditText)) Then
            Return CType(control, EditText).Text
        ElseIf control.GetType.Equals(GetType(EditNumber)) Then
            Return CType(control, EditNumber).Text
        ElseIf control.GetType.Equals(GetType(EditDate)) Then
            Return CType(control, EditDate).Text
        ElseIf control.GetType.Equals(GetType(DropDown)) Then
            If CType(control, DropDown).SelectedValue Is Nothing Then
                Return ""
            End If
            Return CType(control, DropDown).SelectedValue.ToString
        ElseIf control.GetType.Equals(GetType(CheckBoxEx)) Then
            If CType(control, CheckBoxEx).Checked Then
                Return "1"
            Else
                Return "0"
            End If
        Else
            Return ""
        End If
    End Function

    Private Sub Frm420107M28P01V01_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.A AndAlso (e.KeyData And Keys.Control) = Keys.Control Then

        End If
    End Sub

    ''' <summary>
    ''' Validates one control at a time by Id. It returns False after showing the message for a
    ''' failed rule; otherwise it returns whatever the base check gives.
    ''' </summary>
    Protected Overrides Function CheckItem(ByVal argControl As IControlEx) As Boolean
        Select Case argControl.Id
            Case CType(Me.txtFilterName, EditBase).Id
                ' Whitespace-only names count as empty because the text is trimmed before the
                ' comparison.
                If Me.txtFilterName.Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019001", "取り込みフィルタ名"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            Case CType(Me.txtColumn, EditBase).Id
                ' The header-row number is checked only while it is enabled and visible, which
                ' cmbColumn_SelectedValueChanged limits to import with a header. Then an empty
                ' value or 0 is rejected, so "header on, row 0" fails.
                If Me.txtColumn.Enabled And Me.txtColumn.Visible Then
                    If Me.txtColumn.Value.ToString() = String.Empty OrElse Me.txtColumn.Value = 0 Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", "列見出し行"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case Me.cmbSeparate.Id
                ' A disabled or hidden separator combo is not checked, so Excel filters pass
                ' without one.
                If Me.cmbSeparate.Enabled And Me.cmbSeparate.Visible Then
                    If Me.cmbSeparate.Text.ToString() = String.Empty Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", "区切り文字"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case CType(Me.txtSeparate, EditBase).Id
                ' Checked only while enabled, which happens for CSV with the separator kind set to
                ' "9" (custom).
                If Me.txtSeparate.Enabled Then
                    If Me.txtSeparate.Value.ToString() = String.Empty Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", "区切り文字"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            Case Me.cmbEnclose.Id
                If Me.cmbEnclose.Enabled And Me.cmbEnclose.Visible Then
                    If Me.cmbEnclose.Text.ToString() = String.Empty Then
                        MessageBox.Show(MessageManger.GetMessage("E0742019030", "囲み文字"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Return False
                    End If
                End If
            ' Matches this Id by literal string and trims the fixed value in place before the base
            ' check. It casts to HassoIn for import and to HassoOut otherwise, which are the
            ' controls Initialize creates for filter types "1" and "2".
            Case "txtOkyakusamaKanriNoFix"
                Dim strTemp As String
                If _ioKbn.Equals("1") Then
                    strTemp = CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtOkyakusamaKanriNoFix.Text
                    CType(ucMastDetail, UC420107M05P01V01_HassoIn).txtOkyakusamaKanriNoFix.Text = strTemp.Trim
                Else
                    strTemp = CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtOkyakusamaKanriNoFix.Text
                    CType(ucMastDetail, UC420107M05P01V01_HassoOut).txtOkyakusamaKanriNoFix.Text = strTemp.Trim
                End If

        End Select
        ' Every case that does not fail above also goes through the base validation.
        Return MyBase.CheckItem(argControl)
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' [更新]ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        ' Saving an Excel filter is refused when Excel is not installed; CSV filters are saved
        ' either way.
        If IsExcelInstall = False Then
            If rdoExcel.Checked = True Then
                MsgBox("Excelがインストールされていません。", MsgBoxStyle.Critical, "警告")
                Exit Sub
            End If
        End If
        ' CheckGroup is inherited; when it fails, nothing is saved.
        If Not Me.CheckGroup Then
            Return
        End If

        ' And does not short-circuit, so the lookup runs in both modes, but only new mode rejects
        ' a name that already has a header row. For example, creating "A" when "A" exists stops
        ' here.
        If _mode = MODE_NEW And _
            T070MstStgInpOupHer.GetMstStgInpOupHerDataByKey(txtFilterName.Value.ToString).Rows.Count > 0 Then
            MessageBox.Show(MessageManger.GetMessage("E0742019022", txtFilterName.Value.ToString), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Cancel leaves the database untouched; only OK goes on to build and save the data.
        Dim dr As DialogResult = MessageBox.Show(MessageManger.GetMessage("I0742010009", txtFilterName.Value.ToString), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        If dr <> DialogResult.OK Then
            Return
        End If
        ' The form data, including the next display sequence, is read and built before the
        ' transaction opens.
        Dim dataMaster As Hashtable = GetFormData()
        Dim da As DataAccess = DataAccess.GetInstance
        Try
            ' All four tables are written on one DataAccess transaction, so they are saved
            ' together or not at all.
            da.BeginTransaction()
            ' Header first, then the auxiliary detail and fixed detail tables, then the conversion
            ' codes. Each of the last three also receives the filter name.
            T070MstStgInpOupHer.UpdateData(da, dataMaster.Item(DATAKEY_HEARD))
            T070MstStgAuxInpOupBDw.UpdateData(da, dataMaster.Item(DATAKEY_DETAIL), txtFilterName.Value.ToString)
            T070MstStgInpOupBDw.UpdateData(da, dataMaster.Item(DATAKEY_DETAIL_FIX), _ioKbn, txtFilterName.Value.ToString)
            ' Blank filter_nm values in the conversion-code table are filled before it is saved.
            ' That table was loaded in BindData with the name as it was then, which is empty for a
            ' new filter.
            CheckDataTable(ucMastDetail.conditionData.Item("ConvrnCod"))
            T070MstConvrnCod.UpdateData(da, ucMastDetail.conditionData.Item("ConvrnCod"), txtFilterName.Value.ToString)
            ' The success message is shown only after commit.
            da.Commit()
            MessageBox.Show(MessageManger.GetMessage("I0742010013", txtFilterName.Value.ToString), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Catch ex As Exception
            ' Any failure rolls back every table written above and rethrows, so the error reaches
            ' the caller.
            da.Rollback()
            Throw ex
        Finally
            ' Finally runs after the Exit Sub above and after the rethrow, so the DataAccess
            ' instance is disposed on every path.
            If da Is Nothing = False Then
                da.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sets filter_nm to the current filter name on each row where it is DBNull or an empty string.
    ''' Rows that already carry a name are left unchanged.
    ''' </summary>
    Private Sub CheckDataTable(ByRef dt As DataTable)
        For Each dr As DataRow In dt.Rows
            If IsDBNull(dr.Item("filter_nm")) OrElse CType(dr.Item("filter_nm"), String) = String.Empty Then
                dr.Item("filter_nm") = txtFilterName.Value.ToString()
            End If
        Next
    End Sub

    ''' <summary>
    ''' [ファイル選択]ボタンを押す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSelectFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectFilter.Click
        ' Reads the column names from the first line of a CSV or the first row of an Excel sheet
        ' into lstColumn and filterList; any runtime error jumps to ErrHandler.
        Dim result As DialogResult = DialogResult.None
        Dim xlApp As Microsoft.Office.Interop.Excel.ApplicationClass = Nothing
        ' With On Error GoTo in force, any statement that fails stops the handler and shows the
        ' error message. This covers opening the file and starting Excel, so no error from this
        ' handler reaches the caller.
        On Error GoTo ErrHandler
        ' The Excel check comes after On Error is set, but it only shows a message and returns.
        If Me.IsExcelInstall = False Then
            If Me.rdoExcel.Checked = True Then
                MsgBox("Excelがインストールされていません。", MsgBoxStyle.Critical, "警告")
                Exit Sub
            End If
        End If

        ' An empty InitialDirectory lets the dialog choose its own starting folder.
        Dim InitDirectory As String = String.Empty
        With Me.cdlFileOpen
            .InitialDirectory = InitDirectory '初期フォルダをセット()
            .AddExtension = False 'ダイアログを閉じる前に拡張子を自動的に付加する()
            .Multiselect = False '複数選択は不可とする
            ' The file filter follows the format radio: CSV and text files for CSV, otherwise .xls
            ' and .xlsx.
            If Me.rdoCSV.Checked Then
                .DefaultExt = "csv"
                .Filter = "CSV形式(*.csv)|*.csv|テキストファイル(*.txt)|*.txt|All Files (*.*)|*.*" 'フィルタを設定する
            Else
                .DefaultExt = "xls" 'デフォルトの拡張子を設定
                .Filter = "EXCEL形式(*.xls,*.xlsx)|*.xls;*.xlsx" 'フィルタを設定する
            End If


            ' The dialog is modal and owned by this form.
            result = .ShowDialog(Me)
        End With
        Select Case result
            ' Yes is accepted along with OK, and anything else leaves the previous list as it was.
            Case DialogResult.OK, DialogResult.Yes
                ' cdlFileOpen is shared with btnReference_Click, which turns off CheckFileExists
                ' for output filters. This check therefore stops a name that does not exist, and
                ' the old list is kept.
                If Not System.IO.File.Exists(Me.cdlFileOpen.FileName) Then
                    Exit Sub
                End If
                ' The list and its backing names are reset only once a real file has been
                ' confirmed.
                filterList = New List(Of String)
                Me.lstColumn.Items.Clear()
                If Me.rdoCSV.Checked Then
                    Dim sr As System.IO.StreamReader
                    Dim ss As String

                    ' Encoding.Default reads the file in the system's default ANSI code page.
                    sr = New System.IO.StreamReader(Me.cdlFileOpen.FileName, System.Text.Encoding.Default)

                    ' ファイルの1行目を読み込む
                    Dim ary() As String
                    ss = sr.ReadLine
                    ' The first line is split on the selected separator (1 comma, 2 tab, 3
                    ' semicolon, 9 the user's own text), and any quotes stay part of each name. For
                    ' an empty file ReadLine gives Nothing, which Split turns into a single empty
                    ' column.
                    Dim separator As String = ","
                    Select Case DBHelper.GetString(Me.cmbSeparate.Value).Trim
                        Case "2" : separator = vbTab
                        Case "3" : separator = ";"
                        Case "9" : separator = Me.txtSeparate.Text
                    End Select
                    ' For example, with a comma separator, a first line of "a,b" gives the names
                    ' "a" and "b".
                    ary = Split(ss, separator)

                    For i As Integer = 0 To UBound(ary)
                        ' Shows the 1-based column number padded to three characters before the
                        ' name, so "a" becomes "1  ｶﾗﾑ目 a". filterList keeps the bare name at the
                        ' same index.
                        Me.lstColumn.Items.Add(((i + 1).ToString.PadRight(3) + "ｶﾗﾑ目" + " " + ary(i) + ""))
                        filterList.Add(ary(i))
                    Next
                    ' The reader is closed once the header line has been split.
                    sr.Close()
                Else
                    ' Excel runs hidden, and the workbook is opened with the third argument,
                    ' ReadOnly, set to True.
                    xlApp = New Microsoft.Office.Interop.Excel.ApplicationClass()
                    Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
                    ' Excelを起動する。
                    xlApp.Visible = False

                    Dim xlBook As Microsoft.Office.Interop.Excel.Workbook = xlApp.Workbooks.Open(cdlFileOpen.FileName, , True)
                    ' The loop exits on its first pass, so only the first sheet is used.
                    If (xlBook.Sheets.Count > 0) Then
                        For Each WorkSheet As Microsoft.Office.Interop.Excel.Worksheet In xlBook.Sheets
                            xlWorkSheet = WorkSheet
                            Exit For
                        Next
                    Else
                        ' A workbook without sheets ends the handler with the list left empty,
                        ' since it was cleared above.
                        Exit Sub
                    End If

                    ' 最大列数を求める
                    Dim col As Integer = xlWorkSheet.Cells(1, xlWorkSheet.Range("A1").EntireRow.Columns.Count).[End](1).Column
                    ' 1行目から、最大列数までを格納する
                    For i As Integer = 1 To col
                        ' Convert.ToString turns an empty cell into an empty string, so blank
                        ' header cells still get a numbered entry.
                        Me.lstColumn.Items.Add((i.ToString.PadRight(3) + "ｶﾗﾑ目 " + System.Convert.ToString(xlWorkSheet.Cells(1, i).Value) + ""))
                        filterList.Add(System.Convert.ToString(xlWorkSheet.Cells(1, i).Value))
                    Next
                    ' The book is closed and Excel quit, and xlApp is cleared so ErrHandler cannot
                    ' quit it a second time.
                    xlBook.Close()
                    xlApp.Quit()
                    xlApp = Nothing

                End If
        End Select

        ' Skips the handler on success.
        Exit Sub
ErrHandler:
        ' Excel is quit here too, so a failed read leaves no Excel process running.
        If xlApp IsNot Nothing Then xlApp.Quit()
        ' Err.Description carries the message of the runtime error that caused the jump.
        MessageBox.Show(Err.Description, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Lets the detail control build a preview table from the current column names and shows it
    ''' modally in a separate form.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        If IsExcelInstall = False Then
            If rdoExcel.Checked = True Then
                MsgBox("Excelがインストールされていません。", MsgBoxStyle.Critical, "警告")
                Exit Sub
            End If
        End If
        ' filterList is passed as it stands: the names from the last file read, or Nothing if no
        ' file has been read yet.
        Dim dtPreView As DataTable = ucMastDetail.CreatePreviewData(filterList)
        Dim frmPreview As New Frm420107M05P01V01_S04(dtPreView)
        frmPreview.ShowDialog()
    End Sub

    ''' <summary>
    ''' 選択した列項目をドラッグ開始する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstColumn_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstColumn.MouseDown
        ' Starts a copy drag only when an item is selected. The drag data is the list item's
        ' display string, such as "2  ｶﾗﾑ目 b", not the bare name.
        If Me.lstColumn.Items.Count > 0 AndAlso Me.lstColumn.SelectedIndex >= 0 Then
            CType(sender, ListBox).DoDragDrop(CType(sender, ListBox).Items(CType(sender, ListBox).SelectedIndex), DragDropEffects.Copy)
        End If
    End Sub

    ''' <summary>
    ''' Chooses the file path saved with the filter; unlike file selection, it reads nothing from
    ''' the file.
    ''' </summary>
    Private Sub btnReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReference.Click
        If IsExcelInstall = False Then
            If rdoExcel.Checked = True Then
                MsgBox("Excelがインストールされていません。", MsgBoxStyle.Critical, "警告")
                Exit Sub
            End If
        End If
        Dim result As DialogResult = DialogResult.None
        Dim defExtStr As String
        Dim filterStr As String

        If rdoCSV.Checked = True Then
            defExtStr = "csv"
            filterStr = "CSV形式(*.csv)|*.csv|テキストファイル(*.txt)|*.txt|All Files (*.*)|*.*"
        Else
            defExtStr = "xls"
            filterStr = "EXCEL形式(*.xls,*.xlsx)|*.xls;*.xlsx"
        End If

        With Me.cdlFileOpen
            .InitialDirectory = "" '初期フォルダをセット()
            .AddExtension = False 'ダイアログを閉じる前に拡張子を自動的に付加する()
            .DefaultExt = defExtStr 'デフォルトの拡張子を設定
            .Filter = filterStr 'フィルタを設定する
            ' For output ("2"), the chosen file may not exist yet, so the existence check is
            ' turned off. This setting stays on the shared dialog afterwards.
            If _ioKbn = "2" Then
                .CheckFileExists = False
            End If

            result = .ShowDialog(Me)
        End With
        Select Case result
            Case DialogResult.OK, DialogResult.Yes
                ' Only the path text changes; the column list is not touched.
                Me.txtFilterPath.Text = Me.cdlFileOpen.FileName
        End Select

    End Sub


    ''' <summary>
    ''' 「列見出し有無」が[有]のときだけ「列見出し行」を使用可とすする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbColumn_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbColumn.SelectedValueChanged
        ' For import, the header-row field is enabled only when cmbColumn's value is "1". For
        ' output, it stays disabled and is set to "1" when a header is chosen and emptied
        ' otherwise.
        If _ioKbn = "1" Then
            Me.txtColumn.Enabled = DBHelper.GetString(Me.cmbColumn.Value).Trim.Equals("1")
            If Not Me.txtColumn.Enabled Then
            End If
        Else
            Me.txtColumn.Enabled = False
            If DBHelper.GetString(Me.cmbColumn.Value).Trim.Equals("1") Then
                Me.txtColumn.Text = "1"
            Else
                Me.txtColumn.Text = String.Empty
            End If
        End If

    End Sub


    Private Sub cmbSeparate_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSeparate.SelectedValueChanged
        ' The custom separator box is enabled only for kind "9", and it is emptied otherwise. For
        ' example, switching from "9" back to "1" clears the custom text.
        Me.txtSeparate.Enabled = DBHelper.GetString(Me.cmbSeparate.Value).Trim.Equals("9")
        If Not Me.txtSeparate.Enabled Then
            Me.txtSeparate.Text = String.Empty
        End If
    End Sub

    Private Sub rdoCSV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCSV.CheckedChanged
        ' Separator and enclosure apply only to CSV. The custom separator is enabled only for CSV
        ' with kind "9", which keeps it in line with cmbSeparate_SelectedValueChanged.
        Dim csvChecked As Boolean = Me.rdoCSV.Checked
        Me.cmbSeparate.Enabled = csvChecked
        Me.txtSeparate.Enabled = IIf(csvChecked = False, csvChecked, DBHelper.GetString(Me.cmbSeparate.Value).Trim.Equals("9"))
        Me.cmbEnclose.Enabled = csvChecked
    End Sub

    Private Sub BindData()
        ' With an empty or unknown filter name the table has no rows. Only the default indexes
        ' below and the empty conversion-code load then take effect.
        Dim Data As DataTable = T070MstStgInpOupHer.GetMstStgInpOupHerDataByKey(_dataNm)
        ' Defaults set before the saved row is applied: header choice index 1 and the first
        ' separator kind.
        cmbColumn.SelectedIndex = 1
        cmbSeparate.SelectedIndex = 0
        If Data.Rows.Count > 0 Then
            Me.txtFilterName.Text = DBHelper.GetString(Data.Rows.Item(0).Item("data_nm"))
            ' data_form "1" checks CSV and "2" checks Excel, matching what GetFormData writes.
            Me.rdoCSV.Checked = DBHelper.GetString(Data.Rows.Item(0).Item("data_form")).Equals("1")
            Me.rdoExcel.Checked = DBHelper.GetString(Data.Rows.Item(0).Item("data_form")).Equals("2")
            Me.cmbColumn.SelectedValue = DBHelper.GetString(Data.Rows.Item(0).Item("header_umu"))
            ' Assigned after cmbColumn, whose change handler may overwrite this field for output,
            ' so the stored row count wins.
            Me.txtColumn.Text = DBHelper.GetString(Data.Rows.Item(0).Item("colheader_line_cnt"))
            Me.cmbSeparate.SelectedValue = DBHelper.GetString(Data.Rows.Item(0).Item("kugiri_kbn"))
            ' Likewise assigned after cmbSeparate, whose handler clears the custom separator when
            ' the kind is not "9".
            Me.txtSeparate.Text = DBHelper.GetString(Data.Rows.Item(0).Item("custom_separator"))
            Me.cmbEnclose.SelectedValue = DBHelper.GetString(Data.Rows.Item(0).Item("kakomi_kbn"))
            Me.txtFilterPath.Text = DBHelper.GetString(Data.Rows.Item(0).Item("file_path"))
            If _ioKbn = "2" Then
                If (_filterType.Equals("1") Or _filterType.Equals("2")) Then
                    ' The detail-number value is loaded under the same output and filter-type
                    ' "1"/"2" condition under which Initialize shows the combo.
                    Me.cmbOutputMeisai.SelectedValue = DBHelper.GetString(Data.Rows.Item(0).Item("output_meisai"))
                End If
            End If
            ' The detail control loads its own rows using the saved name and the import/output
            ' flag.
            ucMastDetail.BindFromData(DBHelper.GetString(Data.Rows.Item(0).Item("data_nm")), _ioKbn)
        End If

        ' Set from the name text even when no row was found, so a new filter fetches conversion
        ' codes for an empty name.
        ucMastDetail.m_FilterNm = Me.txtFilterName.Text
        ' 条件データの取得
        Dim conditionData As DataTable = T070MstConvrnCod.GetMstConvrnCodData(ucMastDetail.m_FilterNm, "")
        ' A fresh Hashtable replaces any earlier one. Its "ConvrnCod" key is what btnUpdate_Click
        ' reads when saving.
        ucMastDetail.conditionData = New Hashtable
        ucMastDetail.conditionData.Add("ConvrnCod", conditionData)
    End Sub

    Private Function GetFormData() As Hashtable
        Dim dataDetail As DataTable
        Dim dataFix As DataTable
        Dim responceReturn As New Hashtable
        ' The header is read again by the current name. An existing row is updated in place;
        ' otherwise a new row is filled and appended.
        Dim dataHead As DataTable = T070MstStgInpOupHer.GetMstStgInpOupHerDataByKey(Me.txtFilterName.Text)
        Dim row As DataRow = dataHead.NewRow
        If dataHead.Rows.Count > 0 Then
            row = dataHead.Rows(0)
        End If

        ' The login context columns are overwritten on every save with the current session values.
        row.Item("com_member_id") = SystemContext.ComMemberID
        row.Item("com_pc_id") = SystemContext.ComPcID
        row.Item("login_group_id") = SystemContext.LoginGroupID
        row.Item("login_user_id") = SystemContext.LoginUserID
        row.Item("data_nm") = Me.txtFilterName.Text
        row.Item("io_kbn") = _ioKbn
        ' Recomputed on every save as the current maximum plus one, so with a maximum of 4 the row
        ' gets 5, whether it is new or existing.
        row.Item("display_seq") = T070MstStgInpOupHer.GetMaxDisplaySeq() + 1
        row.Item("filter_sbt") = "1"
        row.Item("data_ptn") = _filterType
        ' Same "1" CSV / "2" Excel coding that BindData reads back.
        row.Item("data_form") = IIf(Me.rdoCSV.Checked, "1", "2")
        row.Item("header_umu") = Me.cmbColumn.Value
        ' An empty header-row value is stored as DBNull instead of an empty string.
        row.Item("colheader_line_cnt") = IIf(Me.txtColumn.Value.Equals(String.Empty), DBNull.Value, Me.txtColumn.Value)
        row.Item("kugiri_kbn") = Me.cmbSeparate.Value
        row.Item("custom_separator") = Me.txtSeparate.Value
        row.Item("kakomi_kbn") = Me.cmbEnclose.Value
        row.Item("file_path") = Me.txtFilterPath.Value
        row.Item("data_type") = "1"
        ' The insert time is set only in new mode; the update time is refreshed on every save.
        If _mode = MODE_NEW Then
            row.Item("ins_ymd") = System.DateTime.Now
        End If
        row.Item("upd_ymd") = System.DateTime.Now
        ' output_meisai is written only for output filters of type "1" or "2", the same condition
        ' under which the combo is shown and loaded.
        If _ioKbn = "2" Then
            If (_filterType.Equals("1") Or _filterType.Equals("2")) Then
                row.Item("output_meisai") = cmbOutputMeisai.Value
            End If
        End If
        ' Only a freshly created row needs adding; an existing row was changed in place.
        If dataHead.Rows.Count = 0 Then
            dataHead.Rows.Add(row)
        End If

        responceReturn.Add(DATAKEY_HEARD, dataHead)

        ' The detail control returns its tables under "AuxBDw" and "BDw". They are stored under
        ' this form's detail keys, which btnUpdate_Click passes to their own update calls.
        Dim dataMaster As Hashtable = ucMastDetail.GetFromData(Me.txtFilterName.Text, _ioKbn)
        dataDetail = dataMaster.Item("AuxBDw")
        responceReturn.Add(DATAKEY_DETAIL, dataDetail)

        dataFix = dataMaster.Item("BDw")
        responceReturn.Add(DATAKEY_DETAIL_FIX, dataFix)


        Return responceReturn
    End Function

    ''' <summary>
    ''' Each menu item calls the matching button handler, so the same Excel checks, validation and
    ''' confirmation apply.
    ''' </summary>
    Private Sub ファイル選択ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ファイル選択ToolStripMenuItem.Click
        btnSelectFilter_Click(sender, e)
    End Sub

    Private Sub プレビューToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles プレビューToolStripMenuItem.Click
        btnPreview_Click(sender, e)
    End Sub

    Private Sub 閉じるToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 閉じるToolStripMenuItem.Click
        btnClose_Click(sender, e)
    End Sub

    Private Sub 更新ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 更新ToolStripMenuItem.Click
        btnUpdate_Click(sender, e)
    End Sub

#End Region  'FormLogic Section

End Class
