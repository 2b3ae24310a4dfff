' Edits one delivery destination in a collapsible group box: customer key, phone, postal code,
' three address lines, two name lines, honorific, mail address and the post-office hold option.
' Several sources fill the same boxes: a product row, a history dialog, postal-code and address
' lookups, and an address search dialog. Each of them writes only to boxes that are enabled, so a
' section turned off through SetControls stays blank. The hold option depends on the checkbox,
' which enables or clears the hold controls through CheckKyokudome. The search button stores the
' chosen office's postal number and address in the two public fields, then passes that postal
' number to updateShiwakeInformation, which hands the looked-up JIS code to OwnerService. The
' constructor sets OwnerService to Nothing, so the owner must assign it before the search button
' is used.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection.DBHelper

Public Class ucl420107M30P01V01_Value_04_01
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    ''' <summary>
    ''' Postal number of the chosen hold office. SetkyokudomeData sets it and ClearkyokudomeData
    ''' empties it. The search handler reads it after a search, and it is passed back into the
    ''' office dialog as the seed for the next search.
    ''' </summary>
    Public todoke_kyokudome_zip As String
    ''' <summary>
    ''' Address of the chosen hold office, kept beside the postal number. The search shows it in
    ''' parentheses on lblTodoke_kyokudome and feeds it back into the next office search.
    ''' </summary>
    Public todoke_kyokudome_adr As String

    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()


        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
        OwnerService = Nothing

    End Sub

    ''' <summary>
    ''' updateShiwakeInformation calls setTodokeJisCd on this, so it has to hold a live service by
    ''' then.
    ''' </summary>
    Friend Property OwnerService() As ServiceBase


    ''' <summary>
    ''' ロード時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub otodoke_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The setup runs only at run time, so the designer neither fills the honorific list nor
        ' builds the control lists.
        If Not Me.DesignMode Then
            Me.cmbTodoke_keisho_kbn.SetItems(True)
            ' Index 1 is chosen only when at least two items exist. With zero or one item, the
            ' selection stays wherever SetItems left it.
            If Me.cmbTodoke_keisho_kbn.Items.Count > 1 Then
                Me.cmbTodoke_keisho_kbn.SelectedIndex = 1
            End If
            ' Each caption label gets the controls it governs. The postal-code label also takes
            ' both conversion buttons, the address label takes the address search button, and the
            ' hold label takes the link label.
            Me.lblTodoke_kokyaku_key_cd.CommandControls.Add(txtTodoke_kokyaku_key_cd)
            Me.lblTodoke_kokyaku_tel.CommandControls.Add(txtTodoke_kokyaku_tel)
            Me.lblTodoke_kokyaku_zip.CommandControls.Add(txtTodoke_kokyaku_zip)
            Me.lblTodoke_kokyaku_zip.CommandControls.Add(btnZipToAdr)
            Me.lblTodoke_kokyaku_zip.CommandControls.Add(btnAdrToZip)
            Me.lblTodoke_kokyaku_adr.CommandControls.Add(txtTodoke_kokyaku_adr1)
            Me.lblTodoke_kokyaku_adr.CommandControls.Add(txtTodoke_kokyaku_adr2)
            Me.lblTodoke_kokyaku_adr.CommandControls.Add(txtTodoke_kokyaku_adr3)
            Me.lblTodoke_kokyaku_adr.CommandControls.Add(btnTodoke_kokyaku_adr)
            Me.lblTodoke_kokyaku_nm.CommandControls.Add(txtTodoke_kokyaku1_nm)
            Me.lblTodoke_kokyaku_nm.CommandControls.Add(txtTodoke_kokyaku2_nm)
            Me.lblTodoke_kokyaku_nm.CommandControls.Add(cmbTodoke_keisho_kbn)
            Me.lblTodoke_mail1_adr.CommandControls.Add(txtTodoke_mail1_adr)
            Me.lblTodoke_kyokudome_kbn.CommandControls.Add(chkTodoke_kyokudome_kbn)
            Me.lblTodoke_kyokudome_zip.CommandControls.Add(txtTodoke_kyokudome_zip)
            Me.lblTodoke_kyokudome_zip.CommandControls.Add(LinkLabel1)
            ' Only the data-entry controls go into the inherited m_Controls list; buttons and the
            ' link label are left out.
            Me.m_Controls.Add(txtTodoke_kokyaku_key_cd)
            Me.m_Controls.Add(txtTodoke_kokyaku_tel)
            Me.m_Controls.Add(txtTodoke_kokyaku_zip)
            Me.m_Controls.Add(txtTodoke_kokyaku_adr1)
            Me.m_Controls.Add(txtTodoke_kokyaku_adr2)
            Me.m_Controls.Add(txtTodoke_kokyaku_adr3)
            Me.m_Controls.Add(txtTodoke_kokyaku1_nm)
            Me.m_Controls.Add(txtTodoke_kokyaku2_nm)
            Me.m_Controls.Add(cmbTodoke_keisho_kbn)
            Me.m_Controls.Add(txtTodoke_mail1_adr)
            Me.m_Controls.Add(chkTodoke_kyokudome_kbn)
            Me.m_Controls.Add(txtTodoke_kyokudome_zip)
        End If
    End Sub

    ''' <summary>
    ''' お届け先情報設定
    ''' </summary>
    ''' <param name="ProductRow"></param>
    ''' <remarks></remarks>
    Public Sub SetKokyakuData(ByVal ProductRow As jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070CliMst.ProductRow)
        ' Every field is copied only when its box is enabled, so a product row never writes into a
        ' disabled section. The hold office name box is not touched here.
        If Me.txtTodoke_kokyaku_key_cd.Enabled Then
            Me.txtTodoke_kokyaku_key_cd.Text = ProductRow.kokyaku_key_cd
        End If
        If Me.txtTodoke_kokyaku_tel.Enabled Then
            Me.txtTodoke_kokyaku_tel.Text = ProductRow.kokyaku_tel
        End If
        If Me.txtTodoke_kokyaku_zip.Enabled Then
            Me.txtTodoke_kokyaku_zip.Text = ProductRow.kokyaku_zip
        End If
        If Me.txtTodoke_kokyaku_adr1.Enabled Then
            Me.txtTodoke_kokyaku_adr1.Text = ProductRow.kokyaku_adr1
        End If
        If Me.txtTodoke_kokyaku_adr2.Enabled Then
            Me.txtTodoke_kokyaku_adr2.Text = ProductRow.kokyaku_adr2
        End If
        If Me.txtTodoke_kokyaku_adr3.Enabled Then
            Me.txtTodoke_kokyaku_adr3.Text = ProductRow.kokyaku_adr3
        End If
        If Me.txtTodoke_kokyaku1_nm.Enabled Then
            Me.txtTodoke_kokyaku1_nm.Text = ProductRow.kokyaku1_nm
        End If
        If Me.txtTodoke_kokyaku2_nm.Enabled Then
            Me.txtTodoke_kokyaku2_nm.Text = ProductRow.kokyaku2_nm
        End If
        ' An empty honorific code from the row keeps the current selection instead of clearing it,
        ' for example the default set at load.
        If (Me.cmbTodoke_keisho_kbn.Enabled = True) And (Not (GetString(ProductRow.keisho_kbn) = "")) Then
            Me.cmbTodoke_keisho_kbn.SelectedValue = ProductRow.keisho_kbn
        End If
        If Me.txtTodoke_mail1_adr.Enabled Then
            Me.txtTodoke_mail1_adr.Text = ProductRow.mail1_adr
        End If
        ' Only "1" checks the box; any other value, including an empty one, unchecks it. A change
        ' of state raises CheckedChanged, which runs CheckKyokudome and may clear the hold office.
        If Me.chkTodoke_kyokudome_kbn.Enabled Then
            If ProductRow.kyokudome_kbn = "1" Then
                Me.chkTodoke_kyokudome_kbn.Checked = True
            Else
                Me.chkTodoke_kyokudome_kbn.Checked = False
            End If
        End If
    End Sub

    Private Sub btnZipToAdr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZipToAdr.Click
        ' Hyphens and underscores are stripped, so "123-4567" becomes "1234567". A value made only
        ' of those characters ends up empty and takes the error branch.
        Dim Zip As String = Me.txtTodoke_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", "")
        Dim F As New jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T021PostalCodeList.PostalRow
        If Zip = String.Empty Then
            MessageBox.Show(MessageManger.GetMessage("I0742010206"), "エラー", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.txtTodoke_kokyaku_zip.Focus()
            Return
        End If

        ' The lookup receives the same stripped string built above.
        F = JISUtility.ConvertZipToJis(Me.txtTodoke_kokyaku_zip.Value.ToString().Replace("-", "").Replace("_", ""))

        ' A blank prefecture name counts as not found, and the handler leaves every box unchanged
        ' without a message.
        If GetString(F.AllPfcNme).Trim = String.Empty Then
            Exit Sub

        End If

        ' The box receives the postal number as the lookup returns it, in place of what the user
        ' typed.
        If Not F.PslNum = String.Empty Then
            Me.txtTodoke_kokyaku_zip.Text = F.PslNum
        End If
        If Me.txtTodoke_kokyaku_adr1.Enabled Then
            Me.txtTodoke_kokyaku_adr1.Text = F.AllPfcNme & F.D20CtyDivWadTwnVlgNme
        End If
        If Me.txtTodoke_kokyaku_adr2.Enabled Then
            Me.txtTodoke_kokyaku_adr2.Text = F.LclAdrNme
        End If
        If Me.txtTodoke_kokyaku_adr3.Enabled Then
            Me.txtTodoke_kokyaku_adr3.Text = F.D62AzaChoumeNme
        End If

        If GetString(F.LrgLotCliNme).Trim <> String.Empty Then
            If Me.txtTodoke_kokyaku1_nm.Enabled Then
                Me.txtTodoke_kokyaku1_nm.Text = F.LrgLotCliNme
            End If
            If Me.txtTodoke_kokyaku2_nm.Enabled Then
                Me.txtTodoke_kokyaku2_nm.Text = String.Empty
            End If
        End If

        ' The cursor is placed only when the system control row exists. It goes to the end of the
        ' last filled box in the order name 2, name 1, address 3, address 2, address 1. For
        ' example, with both names blank, address 3 blank and address 2 filled, it lands at the
        ' end of address 2.
        Dim SysRow As DataRow = T070SysControl.FindByPrimaryKey()
        If Not SysRow Is Nothing Then
            If (Me.txtTodoke_kokyaku1_nm.Text <> "") Or (Me.txtTodoke_kokyaku2_nm.Text <> "") Then
                If Me.txtTodoke_kokyaku2_nm.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtTodoke_kokyaku2_nm, ServiceBase.eCursorPosition.Eol)
                Else
                    ServiceBase.SetCursor(Me.txtTodoke_kokyaku1_nm, ServiceBase.eCursorPosition.Eol)
                End If
            Else
                If Me.txtTodoke_kokyaku_adr3.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtTodoke_kokyaku_adr3, ServiceBase.eCursorPosition.Eol)
                ElseIf Me.txtTodoke_kokyaku_adr2.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtTodoke_kokyaku_adr2, ServiceBase.eCursorPosition.Eol)
                Else
                    ServiceBase.SetCursor(Me.txtTodoke_kokyaku_adr1, ServiceBase.eCursorPosition.Eol)
                End If
            End If
        End If
    End Sub

    Private Sub btnAdrToZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdrToZip.Click
        Dim adr As String = Me.txtTodoke_kokyaku_adr1.Text.Trim & Me.txtTodoke_kokyaku_adr2.Text.Trim & Me.txtTodoke_kokyaku_adr3.Text.Trim
        Dim F As New jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T021PostalCodeList.PostalRow
        Dim Postal_No As String = String.Empty

        ' The bridge gets the phone number and the three trimmed address lines. Postal_No is read
        ' back afterwards, and a non-blank value means a number was found.
        SearchJisBridge.ShrJIS_GetZip(Me.txtTodoke_kokyaku_tel.Text.Trim, Me.txtTodoke_kokyaku_adr1.Text.Trim, Me.txtTodoke_kokyaku_adr2.Text.Trim, Me.txtTodoke_kokyaku_adr3.Text.Trim, Postal_No)

        ' On a bridge hit, the postal-code box is set even if it is disabled, the address lines
        ' are left as typed, and the cursor rule matches the code-to-address handler without the
        ' system-row check. The local JIS lookup below is then skipped.
        If Not Postal_No.Trim = String.Empty Then
            Me.txtTodoke_kokyaku_zip.Text = Postal_No
            If (Me.txtTodoke_kokyaku1_nm.Text <> "") Or (Me.txtTodoke_kokyaku2_nm.Text <> "") Then
                If Me.txtTodoke_kokyaku2_nm.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtTodoke_kokyaku2_nm, ServiceBase.eCursorPosition.Eol)
                Else
                    ServiceBase.SetCursor(Me.txtTodoke_kokyaku1_nm, ServiceBase.eCursorPosition.Eol)
                End If
            Else
                If Me.txtTodoke_kokyaku_adr3.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtTodoke_kokyaku_adr3, ServiceBase.eCursorPosition.Eol)
                ElseIf Me.txtTodoke_kokyaku_adr2.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtTodoke_kokyaku_adr2, ServiceBase.eCursorPosition.Eol)
                Else
                    ServiceBase.SetCursor(Me.txtTodoke_kokyaku_adr1, ServiceBase.eCursorPosition.Eol)
                End If
            End If
            Return
        End If

        ' The box is emptied before the fallback lookup, so if that lookup also finds nothing, the
        ' postal code ends up blank.
        Me.txtTodoke_kokyaku_zip.Text = String.Empty
        F = JISUtility.ConvertJisToZip(Me.txtTodoke_kokyaku_adr1.Text.Trim, Me.txtTodoke_kokyaku_adr2.Text.Trim, Me.txtTodoke_kokyaku_adr3.Text.Trim)
        If Me.txtTodoke_kokyaku_zip.Enabled Then
            If Not GetString(F.PslNum) = "" Then
                Me.txtTodoke_kokyaku_zip.Text = F.PslNum
                Me.txtTodoke_kokyaku_adr1.Text = F.AllPfcNme.Trim
                Me.txtTodoke_kokyaku_adr2.Text = F.D20CtyDivWadTwnVlgNme.Trim
                Me.txtTodoke_kokyaku_adr3.Text = F.LclAdrNme.Trim & F.D62AzaChoumeNme.Trim
            End If
        End If

        Dim KokyakuAdrFlg As Boolean = False
        If Not GetString(F.Kokyaku_adr1) & GetString(F.Kokyaku_adr2) & GetString(F.Kokyaku_adr3) = String.Empty Then
            KokyakuAdrFlg = True
        End If
        If Me.txtTodoke_kokyaku_adr1.Enabled Then
            If KokyakuAdrFlg Then Me.txtTodoke_kokyaku_adr1.Text = GetString(F.Kokyaku_adr1)
        End If
        If Me.txtTodoke_kokyaku_adr2.Enabled Then
            If KokyakuAdrFlg Then Me.txtTodoke_kokyaku_adr2.Text = GetString(F.Kokyaku_adr2)
        End If
        If Me.txtTodoke_kokyaku_adr3.Enabled Then
            If KokyakuAdrFlg Then Me.txtTodoke_kokyaku_adr3.Text = GetString(F.Kokyaku_adr3)
        End If


        If GetString(F.LrgLotCliNme).Trim <> String.Empty Then
            If Me.txtTodoke_kokyaku1_nm.Enabled Then
                Me.txtTodoke_kokyaku1_nm.Text = F.LrgLotCliNme
            End If
            If Me.txtTodoke_kokyaku2_nm.Enabled Then
                Me.txtTodoke_kokyaku2_nm.Text = String.Empty
            End If
        End If

    End Sub

    Private Sub btnTodoke_kokyaku_adr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTodoke_kokyaku_adr.Click
        Dim F As New jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T021PostalCodeList.PostalRow
        ' The search dialog opens in JIS mode, seeded with the phone number and the current
        ' address lines. Its result is used only on OK.
        Dim Subjyusyo As New SubJyusyoForm(SubJyusyoForm.SEARCH_TYPE.Jis, Me.txtTodoke_kokyaku_tel.Text, Me.txtTodoke_kokyaku_adr1.Text, Me.txtTodoke_kokyaku_adr2.Text, Me.txtTodoke_kokyaku_adr3.Text)
        If Subjyusyo.ShowDialog = Windows.Forms.DialogResult.OK Then
            F = Subjyusyo.JISData
            ' The dialog's address is applied only when the four name parts together are
            ' non-empty. Within that branch, the postal code is copied even when PslNum is blank.
            If F.AllPfcNme & F.D20CtyDivWadTwnVlgNme & F.LclAdrNme & F.D62AzaChoumeNme <> String.Empty Then
                If Me.txtTodoke_kokyaku_zip.Enabled Then
                    Me.txtTodoke_kokyaku_zip.Text = F.PslNum
                End If
                If Me.txtTodoke_kokyaku_adr1.Enabled Then
                    Me.txtTodoke_kokyaku_adr1.Text = F.AllPfcNme & F.D20CtyDivWadTwnVlgNme
                End If
                If Me.txtTodoke_kokyaku_adr2.Enabled Then
                    Me.txtTodoke_kokyaku_adr2.Text = F.LclAdrNme
                End If
                If Me.txtTodoke_kokyaku_adr3.Enabled Then
                    Me.txtTodoke_kokyaku_adr3.Text = F.D62AzaChoumeNme
                End If
            End If

            If GetString(F.LrgLotCliNme).Trim <> String.Empty Then
                If Me.txtTodoke_kokyaku1_nm.Enabled Then
                    Me.txtTodoke_kokyaku1_nm.Text = F.LrgLotCliNme
                End If
                If Me.txtTodoke_kokyaku2_nm.Enabled Then
                    Me.txtTodoke_kokyaku2_nm.Text = String.Empty
                End If
            End If
        End If
        ' The form is disposed whether the dialog was accepted or cancelled.
        Subjyusyo.Dispose()
    End Sub

    Private Sub btnTodoke_kokyaku_tel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim InTel As New jp.pelrora.LabelPrintClient.Z01I01V01.TelCodeUtility.IN_REC_TYPE_AXS_STR
        Dim OutTel As New jp.pelrora.LabelPrintClient.Z01I01V01.TelCodeUtility.OUT_REC_TYPE_AXS_STR
        InTel.Telno = Me.txtTodoke_kokyaku_tel.Text
        InTel.Tel_Eda = "0"
        jp.pelrora.LabelPrintClient.Z01I01V01.TelCodeUtility.TELCDCALL(InTel, OutTel)
        If Me.txtTodoke_kokyaku_zip.Enabled Then
            Me.txtTodoke_kokyaku_zip.Text = OutTel.Post_No
        End If
        If Me.txtTodoke_kokyaku1_nm.Enabled Then
            Me.txtTodoke_kokyaku1_nm.Text = OutTel.Name_Kj
        End If
        If Me.txtTodoke_kokyaku_adr1.Enabled Then
            Me.txtTodoke_kokyaku_adr1.Text = OutTel.Adrs1_Kj
        End If
        If Me.txtTodoke_kokyaku_adr2.Enabled Then
            Me.txtTodoke_kokyaku_adr2.Text = OutTel.Adrs2_Kj
        End If
    End Sub

    ''' <summary>
    ''' Only the postal number and address are kept in the fields. The office name lives solely in
    ''' txtTodoke_kyokudome_zip.
    ''' </summary>
    Public Sub SetkyokudomeData(ByVal OfficeRow As T021Office.OfficeRow)
        todoke_kyokudome_zip = OfficeRow.OBsPslNum
        todoke_kyokudome_adr = OfficeRow.OBsAdr
    End Sub

    ''' <summary>
    ''' 局留め情報をクリア
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearkyokudomeData()
        todoke_kyokudome_zip = ""
        todoke_kyokudome_adr = ""
    End Sub

    ''' <summary>
    ''' 「検索」ボタンクリック時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' The search runs first so that the field holds the new choice. After a cancel the field
        ' is empty, and an empty postal code is what gets passed on.
        SearchKyokudomeShitenData(True)
        updateShiwakeInformation(todoke_kyokudome_zip)

    End Sub

    ''' <summary>
    ''' 局留め支局情報検索結果
    ''' </summary>
    ''' <param name="search">過去の検索結果を取得するためのフラグ（True:検索し直し,False:検索し直しをしない）</param>
    ''' <returns>True:情報を取得したかどうか</returns>
    ''' <remarks></remarks>
    Friend Function SearchKyokudomeShitenData(ByVal search As Boolean) As Boolean
        ' Returns True only when the dialog closes with OK.
        Dim result As Boolean = False

        ' The office row is seeded with the typed office name and the stored postal number and
        ' address. The dialog receives it together with the search flag, and its contents are read
        ' back afterwards as the chosen office.
        Dim office_data As New Entity.T021Office.OfficeRow
        office_data.OBsNme = Me.txtTodoke_kyokudome_zip.Text
        office_data.OBsAdr = todoke_kyokudome_adr
        office_data.OBsPslNum = todoke_kyokudome_zip

        Dim dr As DialogResult = SubYubingyoForm.ShowSearchDialog(Me.txtTodoke_kyokudome_zip.Text.Trim, search, office_data)

        If dr = Windows.Forms.DialogResult.OK Then
            result = True
            Me.txtTodoke_kyokudome_zip.Text = office_data.OBsNme
            ' A Nothing or whitespace-only address clears the label. Any other address is shown
            ' wrapped in parentheses.
            If (Not office_data.OBsAdr Is Nothing) AndAlso (Not String.IsNullOrEmpty(office_data.OBsAdr.Trim)) Then
                Me.lblTodoke_kyokudome.Text = String.Format("({0})", office_data.OBsAdr)
            Else
                Me.lblTodoke_kyokudome.Text = String.Empty
            End If

        Else
            Me.txtTodoke_kyokudome_zip.Text = String.Empty
            Me.lblTodoke_kyokudome.Text = String.Empty
            office_data.OBsPslNum = String.Empty
            office_data.OBsAdr = String.Empty
        End If
        ' The stored office zip and address are taken from office_data whether the dialog returned
        ' OK or not. On cancel they are emptied, matching the cleared name box and address label.
        SetkyokudomeData(office_data)
        Return result
    End Function

    ''' <summary>
    ''' 仕分け情報を更新します。
    ''' </summary>
    ''' <param name="postalcode">郵便番号</param>
    ''' <remarks></remarks>
    Friend Sub updateShiwakeInformation(ByVal postalcode As String)

        ' Nothing is turned into an empty string before the lookup.
        If String.IsNullOrEmpty(postalcode) Then
            postalcode = String.Empty
        End If

        ' All four outputs start empty. Only the JIS code is used afterwards, and it is forwarded
        ' to the owner service even if the lookup leaves it empty.
        Dim s1Nme As String = String.Empty
        Dim s3Nme As String = String.Empty
        Dim jiscd As String = String.Empty
        Dim op_cls_the_dy As String = String.Empty

        ServiceBase.selectShiwakeInformation(postalcode, op_cls_the_dy, s1Nme, s3Nme, jiscd)

        OwnerService.setTodokeJisCd(jiscd)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The first row of the code list under this key supplies the code_nm text, which
        ' Process.Start opens through the shell. With no rows, the click does nothing.
        Dim dt As DataTable = Entity.T070CodMst.GetCodeList("郵便局名URL")
        If dt.Rows.Count > 0 Then
            Dim url As String = GetString(dt.Rows(0)("code_nm"))
            System.Diagnostics.Process.Start(url)
        End If

    End Sub

    Private Sub btnRireki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRireki.Click
        Dim F As New SubTodokesakiForm
        Dim Rec As New jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070DpcPlnTrxHer.HeadRow
        ' Only enabled boxes are overwritten, and only after OK. Unlike SetKokyakuData, the
        ' honorific is set even when the stored code is empty, and the stored hold postal number
        ' and address fields are not updated.
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            Rec = F.RirekiData
            If Me.txtTodoke_kokyaku_key_cd.Enabled Then
                Me.txtTodoke_kokyaku_key_cd.Text = Rec.todoke_kokyaku_key_cd
            End If
            If Me.txtTodoke_kokyaku_tel.Enabled Then
                Me.txtTodoke_kokyaku_tel.Text = Rec.todoke_kokyaku_tel
            End If
            If Me.txtTodoke_kokyaku_zip.Enabled Then
                Me.txtTodoke_kokyaku_zip.Text = Rec.todoke_kokyaku_zip
            End If
            If Me.txtTodoke_kokyaku_adr1.Enabled Then
                Me.txtTodoke_kokyaku_adr1.Text = Rec.todoke_kokyaku_adr1
            End If
            If Me.txtTodoke_kokyaku_adr2.Enabled Then
                Me.txtTodoke_kokyaku_adr2.Text = Rec.todoke_kokyaku_adr2
            End If
            If Me.txtTodoke_kokyaku_adr3.Enabled Then
                Me.txtTodoke_kokyaku_adr3.Text = Rec.todoke_kokyaku_adr3
            End If
            If Me.txtTodoke_kokyaku1_nm.Enabled Then
                Me.txtTodoke_kokyaku1_nm.Text = Rec.todoke_kokyaku1_nm
            End If
            If Me.txtTodoke_kokyaku2_nm.Enabled Then
                Me.txtTodoke_kokyaku2_nm.Text = Rec.todoke_kokyaku2_nm
            End If
            If Me.cmbTodoke_keisho_kbn.Enabled Then
                Me.cmbTodoke_keisho_kbn.SelectedValue = Rec.todoke_keisho_kbn
            End If
            If Me.txtTodoke_mail1_adr.Enabled Then
                Me.txtTodoke_mail1_adr.Text = Rec.todoke_mail1_adr
            End If
            ' The checkbox is set before the office name. When the state changes, CheckedChanged
            ' runs CheckKyokudome first, enabling the hold name box for "1" or disabling and
            ' clearing it otherwise. That decides whether the office name below is written.
            If Me.chkTodoke_kyokudome_kbn.Enabled Then
                If Rec.todoke_kyokudome_kbn = "1" Then
                    Me.chkTodoke_kyokudome_kbn.Checked = True
                Else
                    Me.chkTodoke_kyokudome_kbn.Checked = False
                End If
            End If
            If Me.txtTodoke_kyokudome_zip.Enabled Then
                Me.txtTodoke_kyokudome_zip.Text = Rec.todoke_kyokudome_shiten_nm
            End If
        End If
        F.Dispose()
    End Sub


    ''' <summary>
    ''' Every change of the hold checkbox is routed through CheckKyokudome, whichever code or user
    ''' action caused it.
    ''' </summary>
    Private Sub chkTodoke_kyokudome_kbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTodoke_kyokudome_kbn.CheckedChanged
        CheckKyokudome()
    End Sub

    ''' <summary>
    '''コントロールの有効・無効を切り換える
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Public Sub SetControls(ByVal isEnabled As Boolean)
        Dim row As DataRow = Entity.T070UsrLinMst.FindByPrimaryKey
        With Me
            ' All captions, the editable flag and Enabled follow isEnabled for every customer
            ' input and for the conversion, search and history buttons.
            Me.lblTodoke_kokyaku_key_cd.Enabled = isEnabled
            Me.lblTodoke_kokyaku_tel.Enabled = isEnabled
            Me.lblTodoke_kokyaku_zip.Enabled = isEnabled
            Me.lblTodoke_kokyaku_adr.Enabled = isEnabled
            Me.lblTodoke_kokyaku_nm.Enabled = isEnabled
            Me.lblTodoke_mail1_adr.Enabled = isEnabled
            Me.lblTodoke_kyokudome_kbn.Enabled = isEnabled
            Me.txtTodoke_kokyaku_key_cd.CanCustomilze = isEnabled
            Me.txtTodoke_kokyaku_tel.CanCustomilze = isEnabled
            Me.txtTodoke_kokyaku_zip.CanCustomilze = isEnabled
            Me.txtTodoke_kokyaku1_nm.CanCustomilze = isEnabled
            Me.txtTodoke_kokyaku2_nm.CanCustomilze = isEnabled
            Me.cmbTodoke_keisho_kbn.CanCustomilze = isEnabled
            Me.txtTodoke_kokyaku_adr1.CanCustomilze = isEnabled
            Me.txtTodoke_kokyaku_adr2.CanCustomilze = isEnabled
            Me.txtTodoke_kokyaku_adr3.CanCustomilze = isEnabled
            Me.txtTodoke_mail1_adr.CanCustomilze = isEnabled
            Me.chkTodoke_kyokudome_kbn.CanCustomilze = isEnabled
            Me.txtTodoke_kokyaku_key_cd.Enabled = isEnabled
            Me.txtTodoke_kokyaku_tel.Enabled = isEnabled
            Me.txtTodoke_kokyaku_zip.Enabled = isEnabled
            Me.txtTodoke_kokyaku_adr1.Enabled = isEnabled
            Me.txtTodoke_kokyaku_adr2.Enabled = isEnabled
            Me.txtTodoke_kokyaku_adr3.Enabled = isEnabled
            Me.txtTodoke_kokyaku1_nm.Enabled = isEnabled
            Me.txtTodoke_kokyaku2_nm.Enabled = isEnabled
            Me.cmbTodoke_keisho_kbn.Enabled = isEnabled
            Me.txtTodoke_mail1_adr.Enabled = isEnabled
            Me.chkTodoke_kyokudome_kbn.Enabled = isEnabled

            .btnTodoke_kokyaku.Enabled = isEnabled

            Me.btnZipToAdr.Enabled = isEnabled
            Me.btnZipToAdr.CanCustomilze = isEnabled
            Me.btnAdrToZip.Enabled = isEnabled
            Me.btnAdrToZip.CanCustomilze = isEnabled
            Me.btnTodoke_kokyaku_adr.Enabled = isEnabled
            Me.btnTodoke_kokyaku_adr.CanCustomilze = isEnabled

            Me.btnRireki.Enabled = isEnabled
            Me.btnRireki.CanCustomilze = isEnabled

            ' When enabling, the hold office controls follow the checkbox state instead of
            ' isEnabled.
            If isEnabled Then
                If Me.chkTodoke_kyokudome_kbn.Checked = True Then
                    Me.txtTodoke_kyokudome_zip.Enabled = True
                    Me.txtTodoke_kyokudome_zip.CanCustomilze = True
                    Me.lblTodoke_kyokudome_zip.Enabled = True
                    Me.btnSearch.Enabled = True
                    Me.btnSearch.CanCustomilze = True
                    Me.LinkLabel1.Enabled = True
                    Me.lblTodoke_kyokudome.Enabled = True
                Else
                    Me.txtTodoke_kyokudome_zip.Enabled = False
                    Me.txtTodoke_kyokudome_zip.CanCustomilze = False
                    Me.lblTodoke_kyokudome_zip.Enabled = False
                    Me.btnSearch.Enabled = False
                    Me.btnSearch.CanCustomilze = False
                    Me.LinkLabel1.Enabled = False
                    Me.lblTodoke_kyokudome.Enabled = False
                End If
            End If
            ' Disabling also empties every box, removes the honorific selection and clears the
            ' stored hold office. If the checkbox was checked, unchecking it also runs
            ' CheckKyokudome, which disables the hold controls.
            If isEnabled = False Then
                .txtTodoke_kokyaku_key_cd.Text = String.Empty
                .txtTodoke_kokyaku_tel.Text = String.Empty
                .txtTodoke_kokyaku_zip.Text = String.Empty
                .txtTodoke_kokyaku_adr1.Text = String.Empty
                .txtTodoke_kokyaku_adr2.Text = String.Empty
                .txtTodoke_kokyaku_adr3.Text = String.Empty
                .cmbTodoke_keisho_kbn.SelectedIndex = -1
                .txtTodoke_kokyaku1_nm.Text = String.Empty
                .txtTodoke_kokyaku2_nm.Text = String.Empty
                .txtTodoke_mail1_adr.Text = String.Empty
                .chkTodoke_kyokudome_kbn.Checked = False
                .txtTodoke_kyokudome_zip.Text = String.Empty
                ClearkyokudomeData()

            End If

        End With
    End Sub

    Public Sub CheckKyokudome()
        ' Checking enables the hold office controls. Unlike SetControls, this method never changes
        ' their editable flag.
        If Me.chkTodoke_kyokudome_kbn.Checked = True Then
            Me.txtTodoke_kyokudome_zip.Enabled = True
            Me.lblTodoke_kyokudome_zip.Enabled = True
            Me.btnSearch.Enabled = True
            Me.LinkLabel1.Enabled = True
            Me.lblTodoke_kyokudome.Enabled = True
        Else
            ' Unchecking disables the hold controls, empties the stored office postal number and
            ' address, and blanks the office name box, so a later check starts with no office
            ' chosen. IsTemplateEnable is written only on this branch.
            Me.lblTodoke_kyokudome_zip.IsTemplateEnable = False
            Me.txtTodoke_kyokudome_zip.Enabled = False
            Me.lblTodoke_kyokudome_zip.Enabled = False
            Me.btnSearch.Enabled = False
            Me.LinkLabel1.Enabled = False
            Me.lblTodoke_kyokudome.Enabled = False
            ClearkyokudomeData()
            Me.txtTodoke_kyokudome_zip.Text = String.Empty
        End If
    End Sub


End Class
