Imports System.Windows.Forms.Control
Imports jp.pelrora.LabelPrintClient.Z01I01V01.SearchJisBridge
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Invoker.A210
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T070CliMst
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T021PostalCodeList
Imports Priralor.Connection

''' <summary>
''' ucl420107M30P01V01_Value_05_03
''' </summary>
''' <remarks></remarks>
Public Class ucl420107M30P01V01_Value_05_03

#Region "Load"

    ''' <summary>
    ''' Loadイベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>初期化処理を行います</remarks>
    Private Sub goirai_Load(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) _
     Handles MyBase.Load

        ' The setup is skipped in the designer, so the honorific list and control links are built
        ' only at run time.
        If Not Me.DesignMode Then

            '敬称区分設定
            Me.cmbGoirai_keisho_kbn.SetItems(True)
            '空白の時は選択する
            If Me.cmbGoirai_keisho_kbn.Items.Count > 1 Then
                ' This runs only when the list holds more than one item, and it makes the second
                ' entry the default. With zero or one item the selection is left as SetItems
                ' produced it.
                Me.cmbGoirai_keisho_kbn.SelectedIndex = 1 '2つめを選択する
            End If

            'valueコントロールの中にレイアウトを表現するラベルを紐付けける

            'ご依頼主コード
            Me.lblGoirai_kokyaku_key_cd.CommandControls.Add(Me.txtGoirai_kokyaku_key_cd)

            '利用者と同一
            Me.lblGoirai_riyo_doitsu_kbn.CommandControls.Add(Me.chkGoirai_riyo_doitsu_kbn)

            'ご依頼主電話番号
            Me.lblGoirai_kokyaku_tel.CommandControls.Add(Me.txtGoirai_kokyaku_tel)

            '郵便番号
            Me.lblGoirai_kokyaku_zip.CommandControls.Add(Me.txtGoirai_kokyaku_zip)
            ' The zip label's group also holds both conversion buttons, so the buttons belong to
            ' the postal code row in the layout.
            Me.lblGoirai_kokyaku_zip.CommandControls.Add(Me.btnZipToAdr)
            Me.lblGoirai_kokyaku_zip.CommandControls.Add(Me.btnAdrToZip)

            '住所
            Me.lblGoirai_kokyaku_adr.CommandControls.Add(Me.txtGoirai_kokyaku_adr1)
            ' All three address lines and the address search button sit under the one address
            ' label.
            Me.lblGoirai_kokyaku_adr.CommandControls.Add(Me.txtGoirai_kokyaku_adr2)
            Me.lblGoirai_kokyaku_adr.CommandControls.Add(Me.txtGoirai_kokyaku_adr3)
            Me.lblGoirai_kokyaku_adr.CommandControls.Add(Me.btnGoirai_kokyaku_adr)

            '名称
            Me.lblGoirai_kokyaku_nm.CommandControls.Add(Me.txtGoirai_kokyaku1_nm)
            Me.lblGoirai_kokyaku_nm.CommandControls.Add(Me.txtGoirai_kokyaku2_nm)
            Me.lblGoirai_kokyaku_nm.CommandControls.Add(Me.cmbGoirai_keisho_kbn)

            'メールアドレス１
            Me.lblgoirai_mail1_adr.CommandControls.Add(Me.txtGoirai_mail1_adr)

            'メールアドレス２
            Me.lblgoirai_mail2_adr.CommandControls.Add(Me.txtGoirai_mail2_adr)

            'お届け完了メール
            Me.lblGoirai_todokemail_kbn.CommandControls.Add(Me.rdoGoirai_todokemail_kbn0)
            Me.lblGoirai_todokemail_kbn.CommandControls.Add(Me.rdoGoirai_todokemail_kbn1)

            '入力コントロールを登録する
            Me.m_Controls.Add(txtGoirai_kokyaku_key_cd)
            ' Only controls that hold entered values are registered. Buttons and labels are kept
            ' out of m_Controls, while the labels are still used for layout through
            ' CommandControls.
            Me.m_Controls.Add(Me.chkGoirai_riyo_doitsu_kbn)
            Me.m_Controls.Add(Me.txtGoirai_kokyaku_tel)
            Me.m_Controls.Add(Me.txtGoirai_kokyaku_zip)
            Me.m_Controls.Add(Me.txtGoirai_kokyaku_adr1)
            Me.m_Controls.Add(Me.txtGoirai_kokyaku_adr2)
            Me.m_Controls.Add(Me.txtGoirai_kokyaku_adr3)
            Me.m_Controls.Add(Me.txtGoirai_kokyaku1_nm)
            Me.m_Controls.Add(Me.txtGoirai_kokyaku2_nm)
            Me.m_Controls.Add(Me.cmbGoirai_keisho_kbn)
            Me.m_Controls.Add(Me.txtGoirai_mail1_adr)
            Me.m_Controls.Add(Me.txtGoirai_mail2_adr)
            Me.m_Controls.Add(Me.rdoGoirai_todokemail_kbn0)
            Me.m_Controls.Add(Me.rdoGoirai_todokemail_kbn1)
        End If
    End Sub
#End Region

#Region "データセット"

    ''' <summary>
    ''' ご依頼主情報をデータセットする
    ''' </summary>
    ''' <param name="ProductRow">顧客レコード</param>
    ''' <remarks></remarks>
    Public Sub SetKokyakuData(ByVal ProductRow As T070CliMst.ProductRow)

        'ご依頼主コード
        If Me.txtGoirai_kokyaku_key_cd.Enabled = True Then Me.txtGoirai_kokyaku_key_cd.Text = ProductRow.kokyaku_key_cd

        'ご依頼主電話番号
        If Me.txtGoirai_kokyaku_tel.Enabled = True Then Me.txtGoirai_kokyaku_tel.Text = ProductRow.kokyaku_tel

        '郵便番号
        If Me.txtGoirai_kokyaku_zip.Enabled = True Then Me.txtGoirai_kokyaku_zip.Text = ProductRow.kokyaku_zip

        '住所
        If Me.txtGoirai_kokyaku_adr1.Enabled = True Then Me.txtGoirai_kokyaku_adr1.Text = ProductRow.kokyaku_adr1
        ' Each field is overwritten only while enabled, so a locked field keeps its current text
        ' whatever the row holds.
        If Me.txtGoirai_kokyaku_adr2.Enabled = True Then Me.txtGoirai_kokyaku_adr2.Text = ProductRow.kokyaku_adr2
        If Me.txtGoirai_kokyaku_adr3.Enabled = True Then Me.txtGoirai_kokyaku_adr3.Text = ProductRow.kokyaku_adr3

        '名称
        If Me.txtGoirai_kokyaku1_nm.Enabled = True Then Me.txtGoirai_kokyaku1_nm.Text = ProductRow.kokyaku1_nm
        If Me.txtGoirai_kokyaku2_nm.Enabled = True Then Me.txtGoirai_kokyaku2_nm.Text = ProductRow.kokyaku2_nm
        ' A blank honorific in the row leaves the current selection alone, which is usually the
        ' default chosen on load. Because And is not AndAlso, GetString is evaluated even when the
        ' combo is disabled.
        If Me.cmbGoirai_keisho_kbn.Enabled = True And DBHelper.GetString(ProductRow.keisho_kbn) <> "" Then Me.cmbGoirai_keisho_kbn.SelectedValue = ProductRow.keisho_kbn

        'メールアドレス
        If Me.txtGoirai_mail1_adr.Enabled = True Then Me.txtGoirai_mail1_adr.Text = ProductRow.mail1_adr
        If Me.txtGoirai_mail2_adr.Enabled = True Then Me.txtGoirai_mail2_adr.Text = ProductRow.mail2_adr

        'お届け完了メール
        If Me.rdoGoirai_todokemail_kbn0.Enabled = True Then
            ' Only the exact value "1" selects the second option. Any other value, including
            ' blank, selects the first. Both radio buttons are gated on the first one's Enabled
            ' state.
            If ProductRow.todokemail_kbn = "1" Then
                Me.rdoGoirai_todokemail_kbn1.Checked = True
            Else
                Me.rdoGoirai_todokemail_kbn0.Checked = True
            End If
        End If

    End Sub

#End Region

#Region "〒→住所ボタンクリック"

    ''' <summary>
    ''' Looks up the address for the entered postal code and fills the address, and possibly the
    ''' name, then moves the cursor to the next field to edit.
    ''' </summary>
    Private Sub btnZipToAdr_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles btnZipToAdr.Click

        '郵便番号
        Dim strGoirai_kokyaku_zip = txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")

        '空白の時はエラー
        Dim PostTable As New T021PostalCodeList.PostalRow
        ' Hyphens and underscores are stripped first, so "100-0001" becomes "1000001". A field
        ' holding only mask characters such as "___-____" becomes empty and shows the error
        ' message instead of running a lookup.
        If strGoirai_kokyaku_zip = String.Empty Then
            MessageBox.Show(Utility.MessageManger.GetMessage("I0742010206"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.txtGoirai_kokyaku_zip.Focus()
            Exit Sub
        Else
            ' The same stripped value is rebuilt here and passed to the lookup.
            PostTable = JISUtility.ConvertZipToJis(txtGoirai_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
            '存在しない場合は何もしない
            If DBHelper.GetString(PostTable.AllPfcNme).Trim = String.Empty Then
                ' A blank prefecture name counts as "not found". The handler then exits silently
                ' and leaves every field as it was.
                Exit Sub
            Else
                'ご依頼主郵便番号
                If PostTable.PslNum <> String.Empty Then
                    ' The entered code is replaced with the postal number the lookup returns, so
                    ' the field shows the lookup's form of it.
                    Me.txtGoirai_kokyaku_zip.Text = PostTable.PslNum
                End If

                'ご依頼主住所（１行目）
                If Me.txtGoirai_kokyaku_adr1.Enabled = True Then Me.txtGoirai_kokyaku_adr1.Text = PostTable.AllPfcNme & PostTable.D20CtyDivWadTwnVlgNme

                'ご依頼主住所（2行目）
                If Me.txtGoirai_kokyaku_adr2.Enabled = True Then Me.txtGoirai_kokyaku_adr2.Text = PostTable.LclAdrNme

                'ご依頼主住所（3行目）
                If Me.txtGoirai_kokyaku_adr3.Enabled = True Then Me.txtGoirai_kokyaku_adr3.Text = PostTable.D62AzaChoumeNme

                ' The large-lot client name is optional in the result. When blank, both name lines
                ' keep what the user typed.
                If DBHelper.GetString(PostTable.LrgLotCliNme).Trim = String.Empty Then

                Else
                    If Me.txtGoirai_kokyaku1_nm.Enabled = True Then Me.txtGoirai_kokyaku1_nm.Text = PostTable.LrgLotCliNme
                    If Me.txtGoirai_kokyaku2_nm.Enabled = True Then Me.txtGoirai_kokyaku2_nm.Text = String.Empty
                End If
                'フォーカス設定
                Dim SysControlTable As DataRow = T070SysControl.FindByPrimaryKey()
                ' Focus moves only when the system control row exists, and no value from that row
                ' is read.
                If SysControlTable IsNot Nothing Then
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
            End If
        End If


    End Sub


#End Region

#Region "住所→〒変換が選択された時"

    ''' <summary>
    ''' Tries a phone-and-address search first. If that yields no postal code, it falls back to an
    ''' address-only lookup that can also rewrite the address lines.
    ''' </summary>
    Private Sub btnAdrToZip_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles btnAdrToZip.Click

        Dim strAddress As String = Me.txtGoirai_kokyaku_adr1.Text.Trim + Me.txtGoirai_kokyaku_adr2.Text.Trim + Me.txtGoirai_kokyaku_adr3.Text.Trim
        '電話番号検索を行います
        Dim PostTable As New T021PostalCodeList.PostalRow
        ' zip starts empty and is only read after the search call. If the call leaves it blank,
        ' the phone branch is skipped.
        Dim zip As String = String.Empty

        ''<<<<<<<<<<<<<<<<　電話番号検索チェック　>>>>>>>>>>>>>>>>
        SearchJisBridge.ShrJIS_GetZip(Me.txtGoirai_kokyaku_tel.Text.Trim, Me.txtGoirai_kokyaku_adr1.Text.Trim, Me.txtGoirai_kokyaku_adr2.Text.Trim, Me.txtGoirai_kokyaku_adr3.Text.Trim, zip)

        ''<<<<<<<<<<<<<<<<　電話番号検索成功時処理　>>>>>>>>>>>>>>>>
        If zip.Trim <> String.Empty Then
            ' On a phone hit only the postal code is set, and the Enabled state is not checked.
            ' The address lines stay as typed, focus follows the same order as in zip-to-address,
            ' and the exit skips the address lookup.
            Me.txtGoirai_kokyaku_zip.Text = zip
            'ご依頼主名称入力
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
            Exit Sub
        End If

        ''<<<<<<<<<<<<<<<<　住所検索チェック　>>>>>>>>>>>>>>>>
        If Me.txtGoirai_kokyaku_zip.Enabled = True Then Me.txtGoirai_kokyaku_zip.Text = String.Empty
        ' An enabled postal code was cleared just above, so it stays empty when this lookup finds
        ' nothing.
        PostTable = JISUtility.ConvertJisToZip(Me.txtGoirai_kokyaku_adr1.Text.Trim, Me.txtGoirai_kokyaku_adr2.Text.Trim, Me.txtGoirai_kokyaku_adr3.Text.Trim)


        ''<<<<<<<<<<<<<<<<　住所検索成功時処理　>>>>>>>>>>>>>>>>
        If Me.txtGoirai_kokyaku_zip.Enabled = True Then
            If DBHelper.GetString(PostTable.PslNum) <> "" Then
                Me.txtGoirai_kokyaku_zip.Text = PostTable.PslNum
                Me.txtGoirai_kokyaku_adr1.Text = PostTable.AllPfcNme.Trim
                Me.txtGoirai_kokyaku_adr2.Text = PostTable.D20CtyDivWadTwnVlgNme.Trim
                Me.txtGoirai_kokyaku_adr3.Text = PostTable.LclAdrNme.Trim + PostTable.D62AzaChoumeNme.Trim
            End If
        End If

        ' When the result carries any Kokyaku_adr text, those three values take precedence. Each
        ' enabled line is replaced, and a blank part clears its line.
        Dim ShowFlg As Boolean = False
        If DBHelper.GetString(PostTable.Kokyaku_adr1) + DBHelper.GetString(PostTable.Kokyaku_adr2) + DBHelper.GetString(PostTable.Kokyaku_adr3) <> String.Empty Then
            ShowFlg = True
        End If

        ' This overwrite runs after the split above, so Kokyaku_adr values win over the
        ' prefecture/city split when both exist.
        If Me.txtGoirai_kokyaku_adr1.Enabled = True Then
            If ShowFlg = True Then
                Me.txtGoirai_kokyaku_adr1.Text = DBHelper.GetString(PostTable.Kokyaku_adr1)
            End If
        End If

        If Me.txtGoirai_kokyaku_adr2.Enabled = True Then
            If ShowFlg = True Then
                Me.txtGoirai_kokyaku_adr2.Text = DBHelper.GetString(PostTable.Kokyaku_adr2)
            End If
        End If

        If Me.txtGoirai_kokyaku_adr3.Enabled = True Then
            If ShowFlg = True Then
                Me.txtGoirai_kokyaku_adr3.Text = DBHelper.GetString(PostTable.Kokyaku_adr3)
            End If
        End If


        ' The name override here runs whether or not the address lookup found a postal number.
        If DBHelper.GetString(PostTable.LrgLotCliNme).Trim = String.Empty Then

        Else
            If Me.txtGoirai_kokyaku1_nm.Enabled = True Then Me.txtGoirai_kokyaku1_nm.Text = PostTable.LrgLotCliNme
            If Me.txtGoirai_kokyaku2_nm.Enabled = True Then Me.txtGoirai_kokyaku2_nm.Text = String.Empty
        End If


    End Sub

#End Region

#Region "住所選択ボタンクリック"

    ''' <summary>
    ''' Opens the address search dialog, seeded with the current phone and address lines. The chosen
    ''' result is applied only when the user confirms.
    ''' </summary>
    Private Sub btnGoirai_kokyaku_adr_Click(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles btnGoirai_kokyaku_adr.Click
        'マスタなので単独で検索する
        '登録用の住所を検索する
        Dim PostTable As New T021PostalCodeList.PostalRow
        ' The dialog is given a fixed search type, and the current field contents are passed as
        ' the starting point for the search.
        Dim kyaku_frm As New SubJyusyoForm(SubJyusyoForm.SEARCH_TYPE.SEARCH_TYPE_SEIKYUSAKI, _
                                          Me.txtGoirai_kokyaku_tel.Text, _
                                          Me.txtGoirai_kokyaku_adr1.Text, _
                                          Me.txtGoirai_kokyaku_adr2.Text, _
                                          Me.txtGoirai_kokyaku_adr3.Text)
        'デフォルトの住所を渡す
        If kyaku_frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' JISData is read only after OK. Cancel or close leaves every field untouched.
            PostTable = kyaku_frm.JISData

            'データが存在しない時はセットしない
            If PostTable.AllPfcNme & PostTable.D20CtyDivWadTwnVlgNme & PostTable.LclAdrNme & PostTable.D62AzaChoumeNme = String.Empty Then

            Else
                '値が存在する
                If Me.txtGoirai_kokyaku_zip.Enabled = True Then Me.txtGoirai_kokyaku_zip.Text = PostTable.PslNum
                If Me.txtGoirai_kokyaku_adr1.Enabled = True Then Me.txtGoirai_kokyaku_adr1.Text = PostTable.AllPfcNme & PostTable.D20CtyDivWadTwnVlgNme
                If Me.txtGoirai_kokyaku_adr2.Enabled = True Then Me.txtGoirai_kokyaku_adr2.Text = PostTable.LclAdrNme
                If Me.txtGoirai_kokyaku_adr3.Enabled = True Then Me.txtGoirai_kokyaku_adr3.Text = PostTable.D62AzaChoumeNme
            End If

            ' The large-lot name check runs even when the address parts were all empty and no
            ' address was applied.
            If DBHelper.GetString(PostTable.LrgLotCliNme).Trim = String.Empty Then

            Else
                '大口名称を表示
                If Me.txtGoirai_kokyaku1_nm.Enabled = True Then Me.txtGoirai_kokyaku1_nm.Text = PostTable.LrgLotCliNme
                If Me.txtGoirai_kokyaku2_nm.Enabled = True Then Me.txtGoirai_kokyaku2_nm.Text = String.Empty
            End If
        End If

        ' Forms shown with ShowDialog are not disposed when closed, so the dialog is released here
        ' on both the OK and cancel paths.
        kyaku_frm.Dispose()
    End Sub

#End Region

#Region "電話番号ボタンクリック"

    ''' <summary>
    ''' Sends the phone number to TELCDCALL and copies the postal code, name and first two address
    ''' lines from its output into the enabled fields.
    ''' </summary>
    Private Sub btnGoirai_kokyaku_tel_Click(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs)

        Dim MsrIN As New TelCodeUtility.IN_REC_TYPE_AXS_STR
        Dim MsrOUT As New TelCodeUtility.OUT_REC_TYPE_AXS_STR
        MsrIN.Telno = Me.txtGoirai_kokyaku_tel.Text
        ' Every call sends the same fixed "0" in Tel_Eda.
        MsrIN.Tel_Eda = "0"

        TelCodeUtility.TELCDCALL(MsrIN, MsrOUT)

        'ご依頼主郵便番号
        If Me.txtGoirai_kokyaku_zip.Enabled = True Then Me.txtGoirai_kokyaku_zip.Text = MsrOUT.Post_No

        'ご依頼主名1入力
        If Me.txtGoirai_kokyaku1_nm.Enabled = True Then Me.txtGoirai_kokyaku1_nm.Text = MsrOUT.Name_Kj

        'ご依頼主住所（１行目）
        If Me.txtGoirai_kokyaku_adr1.Enabled = True Then Me.txtGoirai_kokyaku_adr1.Text = MsrOUT.Adrs1_Kj

        'ご依頼主住所（2行目）
        If Me.txtGoirai_kokyaku_adr2.Enabled = True Then Me.txtGoirai_kokyaku_adr2.Text = MsrOUT.Adrs2_Kj

    End Sub

#End Region

End Class
