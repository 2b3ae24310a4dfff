' This user control is the entry block for the ご依頼主 (customer code, phone, postal code, three
' address lines, two name lines, honorific, two mail addresses and two notification choices). On
' load it fills the honorific list, ties each caption label to the inputs it governs through
' CommandControls, and registers the inputs in m_Controls. SetKokyakuData and the postal-code,
' address-select and phone handlers fill fields from a product row, the JIS lookups, a selection
' dialog or TelCodeUtility. Nearly every write first checks the target's Enabled flag, so
' SetControlEnableForSyuka decides which fields those calls may overwrite.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Value_05_02

#Region "宣言部"




#End Region

#Region "画面イベント"

    ''' <summary>
    ''' フォームの初期処理を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub goirai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setup runs only at run time, not while the control is hosted in the Visual Studio
        ' designer.
        If Not Me.DesignMode Then

            ' 敬称区分 
            Me.cmbGoirai_keisho_kbn.SetItems(True)
            ' Index 1 is chosen only when the list has at least two entries, so an empty or
            ' single-entry list keeps its default selection instead of throwing
            ' ArgumentOutOfRangeException.
            If Me.cmbGoirai_keisho_kbn.Items.Count > 1 Then
                Me.cmbGoirai_keisho_kbn.SelectedIndex = 1
            End If

            'ご依頼主
            lblGoirai_kokyaku_key_cd.CommandControls.Add(txtGoirai_kokyaku_key_cd)     'ご依頼主コード
            ' Each label gathers the controls it stands for: the postal-code label takes the text
            ' box plus both conversion buttons, the address label takes the three lines plus the
            ' select button, and the name label also takes the honorific combo.
            lblGoirai_riyo_doitsu_kbn.CommandControls.Add(chkGoirai_riyo_doitsu_kbn)   '利用者と同一
            lblGoirai_syuka_doitsu_kbn1.CommandControls.Add(chkGoirai_syuka_doitsu_kbn1)   '集荷先と同一
            lblGoirai_kokyaku_tel.CommandControls.Add(txtGoirai_kokyaku_tel)           '電話番号
            lblGoirai_kokyaku_zip.CommandControls.Add(txtGoirai_kokyaku_zip)           '郵便番号
            lblGoirai_kokyaku_zip.CommandControls.Add(btnZipToAdr)                      '〒→住所
            lblGoirai_kokyaku_zip.CommandControls.Add(btnAdrToZip)                      '住所→〒
            lblGoirai_kokyaku_adr.CommandControls.Add(txtGoirai_kokyaku_adr1)          '住所
            lblGoirai_kokyaku_adr.CommandControls.Add(txtGoirai_kokyaku_adr2)
            lblGoirai_kokyaku_adr.CommandControls.Add(txtGoirai_kokyaku_adr3)
            lblGoirai_kokyaku_adr.CommandControls.Add(btnGoirai_kokyaku_adr)
            lblGoirai_kokyaku_nm.CommandControls.Add(txtGoirai_kokyaku1_nm)            'ご依頼主名
            lblGoirai_kokyaku_nm.CommandControls.Add(txtGoirai_kokyaku2_nm)
            lblGoirai_kokyaku_nm.CommandControls.Add(cmbGoirai_keisho_kbn)
            lblgoirai_mail1_adr.CommandControls.Add(txtGoirai_mail1_adr)               'メールアドレス
            lblgoirai_mail2_adr.CommandControls.Add(txtGoirai_mail2_adr)               'メールアドレス２
            lblGoirai_todokemail_kbn.CommandControls.Add(rdoGoirai_todokemail_kbn0)    'お届け通知メール（不要）
            lblGoirai_todokemail_kbn.CommandControls.Add(rdoGoirai_todokemail_kbn1)    'お届け通知メール（必要）
            lblGoirai_todokehagaki_kbn.CommandControls.Add(rdoGoirai_todokehagaki_kbn0)    'お届け通知はがき（不要）
            lblGoirai_todokehagaki_kbn.CommandControls.Add(rdoGoirai_todokehagaki_kbn1)    'お届け通知はがき（必要）

            '展開パネル追加対応 グループ化対応

            m_Controls.Add(Me.txtGoirai_kokyaku_key_cd)      'ご依頼主コード
            ' Only inputs go into m_Controls, never buttons, and their order differs from the
            ' label grouping above: the 集荷先と同一 check box comes before the phone box and 利用者と同一
            ' after it, so keep this order in mind when adding a field.
            m_Controls.Add(Me.chkGoirai_syuka_doitsu_kbn1)   '集荷先と同一
            m_Controls.Add(Me.txtGoirai_kokyaku_tel)         '電話番号
            m_Controls.Add(Me.chkGoirai_riyo_doitsu_kbn)     '利用者と同一
            m_Controls.Add(Me.txtGoirai_kokyaku_zip)         '郵便番号
            m_Controls.Add(Me.txtGoirai_kokyaku_adr1)        '住所 
            m_Controls.Add(Me.txtGoirai_kokyaku_adr2)        '住所
            m_Controls.Add(Me.txtGoirai_kokyaku_adr3)        '住所 
            m_Controls.Add(Me.txtGoirai_kokyaku1_nm)         'ご依頼主名
            m_Controls.Add(Me.txtGoirai_kokyaku2_nm)         'ご依頼主名
            m_Controls.Add(Me.cmbGoirai_keisho_kbn)          '敬称
            m_Controls.Add(Me.txtGoirai_mail1_adr)           'メールアドレス
            m_Controls.Add(Me.txtGoirai_mail2_adr)           'メールアドレス２
            m_Controls.Add(Me.rdoGoirai_todokemail_kbn0)     'お届け通知メール（不要）
            m_Controls.Add(Me.rdoGoirai_todokemail_kbn1)     'お届け通知メール（必要）
            m_Controls.Add(Me.rdoGoirai_todokehagaki_kbn0)   'お届け通知はがき（不要）
            m_Controls.Add(Me.rdoGoirai_todokehagaki_kbn1)   'お届け通知はがき（必要）

        End If
    End Sub

    ''' <summary>
    ''' ご依頼主データ取得
    ''' </summary>
    ''' <param name="ProductRow"></param>
    ''' <remarks></remarks>
    Public Sub SetKokyakuData(ByVal ProductRow As T070CliMst.ProductRow)

        ' Each field is copied only while its control is enabled, so fields disabled by
        ' SetControlEnableForSyuka keep what the user or an earlier lookup put there.
        If Me.txtGoirai_kokyaku_key_cd.Enabled Then                                '依頼コード
            Me.txtGoirai_kokyaku_key_cd.Text = ProductRow.kokyaku_key_cd
        End If

        If Me.txtGoirai_kokyaku_tel.Enabled Then                                   '電話番号
            Me.txtGoirai_kokyaku_tel.Text = ProductRow.kokyaku_tel
        End If

        If Me.txtGoirai_kokyaku_zip.Enabled Then                                   '郵便番号
            Me.txtGoirai_kokyaku_zip.Text = ProductRow.kokyaku_zip
        End If

        If Me.txtGoirai_kokyaku_adr1.Enabled Then                                    '住所1
            Me.txtGoirai_kokyaku_adr1.Text = ProductRow.kokyaku_adr1
        End If

        If Me.txtGoirai_kokyaku_adr2.Enabled Then                                     '住所2
            Me.txtGoirai_kokyaku_adr2.Text = ProductRow.kokyaku_adr2
        End If

        If Me.txtGoirai_kokyaku_adr3.Enabled Then                                    '住所3
            Me.txtGoirai_kokyaku_adr3.Text = ProductRow.kokyaku_adr3
        End If

        If Me.txtGoirai_kokyaku1_nm.Enabled Then                                   'お客様1
            Me.txtGoirai_kokyaku1_nm.Text = ProductRow.kokyaku1_nm
        End If

        If Me.txtGoirai_kokyaku2_nm.Enabled Then                                   'お客様2
            Me.txtGoirai_kokyaku2_nm.Text = ProductRow.kokyaku2_nm
        End If

        ' An empty honorific code leaves the current selection alone, normally index 1 from Load.
        ' And (not AndAlso) means DBHelper.GetString is evaluated even when the combo is disabled.
        If Me.cmbGoirai_keisho_kbn.Enabled And DBHelper.GetString(ProductRow.keisho_kbn) <> "" Then

            Me.cmbGoirai_keisho_kbn.SelectedValue = ProductRow.keisho_kbn          '敬称区分
        End If

        If Me.txtGoirai_mail1_adr.Enabled Then                                    'メールアドレス
            Me.txtGoirai_mail1_adr.Text = ProductRow.mail1_adr
        End If

        If Me.txtGoirai_mail2_adr.Enabled Then                                     'メールアドレス２
            Me.txtGoirai_mail2_adr.Text = ProductRow.mail2_adr
        End If

        ' Only the 不要 button's Enabled flag is tested, but either button may be checked. The value
        ' "1" selects 必要 and any other value, for example "0" or "", selects 不要, which also clears
        ' the sibling in the same container.
        If Me.rdoGoirai_todokemail_kbn0.Enabled Then                                'お届け完了メール
            If ProductRow.todokemail_kbn = "1" Then
                Me.rdoGoirai_todokemail_kbn1.Checked = True
            Else
                Me.rdoGoirai_todokemail_kbn0.Checked = True
            End If
        End If

        ' Same rule as the mail pair: "1" checks 必要 and anything else checks 不要.
        If Me.rdoGoirai_todokehagaki_kbn0.Enabled Then                              'お届け通知ハガキ
            If ProductRow.todokehagaki_kbn = "1" Then
                Me.rdoGoirai_todokehagaki_kbn1.Checked = True
            Else
                Me.rdoGoirai_todokehagaki_kbn0.Checked = True
            End If
        End If

    End Sub

#End Region

#Region "郵便番号⇔住所変換 イベント"

    ''' <summary>
    ''' 郵便番号→住所変換
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnZipToAdr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZipToAdr.Click

        Dim sys As DataRow       ' システム制御情報
        Dim strParam1 As String  ' 郵便番号変換引数（ゼロ埋め、ハイフン除去、将来ブロック判定分）
        Dim jisData As New T021PostalCodeList.PostalRow

        ' Hyphens and underscores are stripped before the empty test, so "123-4567" becomes
        ' "1234567" and an unfilled "___-____" becomes empty and is rejected below.
        strParam1 = Me.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "") '郵便番号編集（ハイフン除去、将来ブロック判定分など）

        jisData = New T021PostalCodeList.PostalRow()                           'JIS住所

        ' With no digits the user gets the error message, focus returns to the postal-code box and
        ' nothing is looked up.
        If strParam1 = String.Empty Then                                       '郵便番号未設定であればエラー表示
            MessageBox.Show(MessageManger.GetMessage("I0742010206"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.txtGoirai_kokyaku_zip.Focus()
            Exit Sub
        End If

        ' The lookup argument is rebuilt with the same stripping as strParam1, so both hold the
        ' same string.
        jisData = JISUtility.ConvertZipToJis(Me.txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))

        ' An empty prefecture name counts as "not found": the handler stops silently and leaves
        ' every field unchanged.
        If DBHelper.GetString(jisData.AllPfcNme).Trim() = String.Empty Then
            Exit Sub
        End If


        ' VB string comparison treats Nothing as "", so a missing PslNum also keeps the typed
        ' postal code.
        If jisData.PslNum <> String.Empty Then                                 '郵便番号
            ' Unlike the address lines, the postal code is written without an Enabled check.
            Me.txtGoirai_kokyaku_zip.Text = jisData.PslNum
        End If
        If Me.txtGoirai_kokyaku_adr1.Enabled Then
            Me.txtGoirai_kokyaku_adr1.Text = jisData.AllPfcNme + jisData.D20CtyDivWadTwnVlgNme   '住所１
        End If
        If Me.txtGoirai_kokyaku_adr2.Enabled Then
            Me.txtGoirai_kokyaku_adr2.Text = jisData.LclAdrNme                                   '住所２
        End If
        If Me.txtGoirai_kokyaku_adr3.Enabled Then
            Me.txtGoirai_kokyaku_adr3.Text = jisData.D62AzaChoumeNme                             '住所３

        End If

        '大口事業所個別指定の名称があった場合、大口事業所個別指定名称を設定する
        '大口事業所個別指定名称取得時はお客様1に優先設定する
        If DBHelper.GetString(jisData.LrgLotCliNme).Trim() <> String.Empty Then

            ' A large-lot business name takes priority: it goes into name 1 and name 2 is cleared,
            ' each only if enabled.
            If Me.txtGoirai_kokyaku1_nm.Enabled Then                                      'お客様1
                Me.txtGoirai_kokyaku1_nm.Text = jisData.LrgLotCliNme
            End If
            If Me.txtGoirai_kokyaku2_nm.Enabled Then                                      'お客様2
                Me.txtGoirai_kokyaku2_nm.Text = String.Empty
            End If
        End If

        ' Cursor placement happens only when FindByPrimaryKey returns a row. The row's contents
        ' are not read here.
        sys = T070SysControl.FindByPrimaryKey()

        If sys IsNot Nothing Then

            ' Focus goes to the last filled field in the order name 2, name 1, address 3, address
            ' 2, address 1. Example: both names empty, address 3 empty, address 2 filled gives
            ' focus to address 2.
            If Me.txtGoirai_kokyaku1_nm.Text <> "" Or Me.txtGoirai_kokyaku2_nm.Text <> "" Then

                If Me.txtGoirai_kokyaku2_nm.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku2_nm, 2)
                Else
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku1_nm, 2)
                End If

            Else
                If Me.txtGoirai_kokyaku_adr3.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku_adr3, 2)
                ElseIf Me.txtGoirai_kokyaku_adr2.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku_adr2, 2)
                Else
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku_adr1, 2)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' 住所→郵便番号変換
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnAdrToZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdrToZip.Click

        Dim adrHans As String = Me.txtGoirai_kokyaku_adr1.Text.Trim() + Me.txtGoirai_kokyaku_adr2.Text.Trim() + Me.txtGoirai_kokyaku_adr3.Text.Trim()

        '住所取得フラグ
        Dim isAddress3Set As Boolean

        Dim ZipData As New T021PostalCodeList.PostalRow
        Dim zip As String = String.Empty

        ' Phone and the three trimmed address lines go to the address search. zip is read back
        ' afterwards, and only a non-empty value is treated as a hit.
        Call jp.pelrora.LabelPrintClient.Z01I01V01.SearchJisBridge.ShrJIS_GetZip(Me.txtGoirai_kokyaku_tel.Text.Trim(), Me.txtGoirai_kokyaku_adr1.Text.Trim(), Me.txtGoirai_kokyaku_adr2.Text.Trim(), Me.txtGoirai_kokyaku_adr3.Text.Trim(), zip)


        ' On a hit only the postal code changes (again without an Enabled check); the address and
        ' names stay, and focus follows the same priority as the zip→address handler without the
        ' system-control check.
        If zip.Trim() <> String.Empty Then
            '住所検索システムからの郵便番号が取得できた場合は優先して設定
            Me.txtGoirai_kokyaku_zip.Text = zip

            If Me.txtGoirai_kokyaku1_nm.Text <> "" Or Me.txtGoirai_kokyaku2_nm.Text <> "" Then

                If Me.txtGoirai_kokyaku2_nm.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku2_nm, 2)
                Else
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku1_nm, 2)
                End If

            Else
                '変換元の住所に郵便番号が存在すれば住所３にカーソルセット
                If Me.txtGoirai_kokyaku_adr3.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku_adr3, 2)
                ElseIf Me.txtGoirai_kokyaku_adr2.Text <> "" Then
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku_adr2, 2)
                Else
                    ServiceBase.SetCursor(Me.txtGoirai_kokyaku_adr1, 2)
                End If
            End If
        Else
            '郵便番号が住所検索サービスから取得できなかった場合

            If Me.txtGoirai_kokyaku_zip.Enabled Then
                ' Clearing first means a failed fallback lookup leaves the postal code empty
                ' rather than stale.
                Me.txtGoirai_kokyaku_zip.Text = String.Empty
            End If

            ' 住所（漢字）→郵便番号・郵便局コード
            ZipData = JISUtility.ConvertJisToZip(Me.txtGoirai_kokyaku_adr1.Text.Trim(), Me.txtGoirai_kokyaku_adr2.Text.Trim(), Me.txtGoirai_kokyaku_adr3.Text.Trim())


            If Me.txtGoirai_kokyaku_zip.Enabled Then
                If DBHelper.GetString(ZipData.PslNum) <> "" Then

                    Me.txtGoirai_kokyaku_zip.Text = ZipData.PslNum                             '郵便番号でTextBoxを置き換えて処理終了

                    '住所１４分割対応
                    Me.txtGoirai_kokyaku_adr1.Text = (ZipData.AllPfcNme).Trim                  '住所１
                    Me.txtGoirai_kokyaku_adr2.Text = (ZipData.D20CtyDivWadTwnVlgNme).Trim      '住所２
                    Me.txtGoirai_kokyaku_adr3.Text = (ZipData.LclAdrNme).Trim() + (ZipData.D62AzaChoumeNme).Trim  '住所3

                End If
            End If


            isAddress3Set = False

            If DBHelper.GetString(ZipData.Kokyaku_adr1) + DBHelper.GetString(ZipData.Kokyaku_adr2) + DBHelper.GetString(ZipData.Kokyaku_adr3) <> String.Empty Then
                isAddress3Set = True
            End If

            '住所１
            '住所２
            '住所３
            If Me.txtGoirai_kokyaku_adr1.Enabled Then
                If isAddress3Set = True Then
                    Me.txtGoirai_kokyaku_adr1.Text = DBHelper.GetString(ZipData.Kokyaku_adr1)
                End If
            End If
            If Me.txtGoirai_kokyaku_adr2.Enabled Then
                If isAddress3Set = True Then
                    Me.txtGoirai_kokyaku_adr2.Text = DBHelper.GetString(ZipData.Kokyaku_adr2)
                End If
            End If
            If Me.txtGoirai_kokyaku_adr3.Enabled Then
                If isAddress3Set = True Then
                    Me.txtGoirai_kokyaku_adr3.Text = DBHelper.GetString(ZipData.Kokyaku_adr3)
                End If
            End If
            ' Same large-lot name rule as the zip→address handler. This fallback path never moves
            ' the cursor.
            If DBHelper.GetString(ZipData.LrgLotCliNme).Trim() <> String.Empty Then  '大口事業所個別指定の名称があった場合、大口事業所個別指定名称を設定する
                If Me.txtGoirai_kokyaku1_nm.Enabled Then                              'お客様1
                    Me.txtGoirai_kokyaku1_nm.Text = ZipData.LrgLotCliNme
                End If
                If Me.txtGoirai_kokyaku2_nm.Enabled Then                              'お客様2
                    Me.txtGoirai_kokyaku2_nm.Text = String.Empty
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 住所選択ボタン押下時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnGoirai_kokyaku_adr_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGoirai_kokyaku_adr.Click
        Dim jisData As New T021PostalCodeList.PostalRow
        ' The dialog opens in PHONE_ADDR mode, seeded with the current phone and the three address
        ' lines.
        Dim frmJyusyo = New SubJyusyoForm(SubJyusyoForm.SEARCH_TYPE.PHONE_ADDR, Me.txtGoirai_kokyaku_tel.Text, Me.txtGoirai_kokyaku_adr1.Text, Me.txtGoirai_kokyaku_adr2.Text, Me.txtGoirai_kokyaku_adr3.Text)
        If frmJyusyo.ShowDialog() = Windows.Forms.DialogResult.OK Then
            jisData = frmJyusyo.JISData                                         'JIS住所
            ' When all four address parts are empty, the dialog result is treated as no choice and
            ' the postal code and address fields stay untouched. Otherwise the postal code is
            ' written even if PslNum is empty, with the same three-line split as the zip→address
            ' handler.
            If jisData.AllPfcNme + jisData.D20CtyDivWadTwnVlgNme + jisData.LclAdrNme + jisData.D62AzaChoumeNme <> String.Empty Then
                If Me.txtGoirai_kokyaku_zip.Enabled Then                            '郵便番号
                    Me.txtGoirai_kokyaku_zip.Text = jisData.PslNum
                End If
                If Me.txtGoirai_kokyaku_adr1.Enabled Then                           '住所１
                    Me.txtGoirai_kokyaku_adr1.Text = jisData.AllPfcNme + jisData.D20CtyDivWadTwnVlgNme
                End If
                If Me.txtGoirai_kokyaku_adr2.Enabled Then                           '住所２
                    Me.txtGoirai_kokyaku_adr2.Text = jisData.LclAdrNme
                End If
                If Me.txtGoirai_kokyaku_adr3.Enabled Then                           '住所３
                    Me.txtGoirai_kokyaku_adr3.Text = jisData.D62AzaChoumeNme
                End If
            End If
            '大口事業所個別指定の名称があった場合、大口事業所個別指定名称を設定する
            If DBHelper.GetString(jisData.LrgLotCliNme).Trim() <> String.Empty Then
                ' The large-lot name is checked after any OK result, even when the address parts
                ' were empty.
                If Me.txtGoirai_kokyaku1_nm.Enabled Then                              'お客様1
                    Me.txtGoirai_kokyaku1_nm.Text = jisData.LrgLotCliNme
                End If
                If Me.txtGoirai_kokyaku2_nm.Enabled Then                              'お客様2
                    Me.txtGoirai_kokyaku2_nm.Text = String.Empty
                End If
            End If
        End If
        ' A form shown with ShowDialog is not disposed on close, so it is released here whether
        ' the user chose OK or cancelled.
        frmJyusyo.Dispose()
    End Sub

#End Region

#Region "電話番号→住所,郵便番号,名称変換 イベント"

    ''' <summary>
    ''' ご依頼主の顧客データ参照ボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnGoirai_kokyaku_tel_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The typed phone number goes in unmodified, with the branch number fixed to "0".
        Dim InRec As New TelCodeUtility.IN_REC_TYPE_AXS_STR
        Dim OutRec As New TelCodeUtility.OUT_REC_TYPE_AXS_STR

        InRec.Telno = Me.txtGoirai_kokyaku_tel.Text
        InRec.Tel_Eda = "0"

        TelCodeUtility.TELCDCALL(InRec, OutRec)

        ' Results are written exactly as returned, so an empty Post_No or name clears the field.
        ' Address 3 and name 2 are never touched.
        If Me.txtGoirai_kokyaku_zip.Enabled Then
            Me.txtGoirai_kokyaku_zip.Text = OutRec.Post_No
        End If
        If Me.txtGoirai_kokyaku1_nm.Enabled Then
            Me.txtGoirai_kokyaku1_nm.Text = OutRec.Name_Kj
        End If
        If Me.txtGoirai_kokyaku_adr1.Enabled Then
            Me.txtGoirai_kokyaku_adr1.Text = OutRec.Adrs1_Kj
        End If
        If Me.txtGoirai_kokyaku_adr2.Enabled Then
            Me.txtGoirai_kokyaku_adr2.Text = OutRec.Adrs2_Kj
        End If

    End Sub

#End Region

#Region "Funciton"

    ''' <summary>
    ''' コントロールの使用不能(Disable)設定を行います
    ''' </summary>
    ''' <param name="isEnabled">Enable.</param>
    ''' <remarks></remarks>
    Public Sub SetControlEnableForSyuka(ByVal isEnabled As Boolean)

        ' Only these eight text boxes change. The check boxes, honorific combo, mail boxes, radio
        ' buttons and buttons keep their state. The postal-code and address writes noted in the
        ' lookup handlers bypass this flag.
        Me.txtGoirai_kokyaku_key_cd.Enabled = isEnabled        'ご依頼主コード
        Me.txtGoirai_kokyaku_tel.Enabled = isEnabled           '電話番号
        Me.txtGoirai_kokyaku_zip.Enabled = isEnabled           '郵便番号
        Me.txtGoirai_kokyaku_adr1.Enabled = isEnabled          '住所1
        Me.txtGoirai_kokyaku_adr2.Enabled = isEnabled          '住所2
        Me.txtGoirai_kokyaku_adr3.Enabled = isEnabled          '住所3
        Me.txtGoirai_kokyaku1_nm.Enabled = isEnabled           'ご依頼主名1
        Me.txtGoirai_kokyaku2_nm.Enabled = isEnabled           'ご依頼主名2

    End Sub

#End Region

End Class
