' Fills a block of customer contact fields (key code, telephone, postal code, three address lines,
' two names, an honorific) from several sources and records which linkage branch was chosen.
' SetView reads the first row of the member-branch linkage table and picks one of two modes. In
' one, a text box shows an office name and the fields and both postal lookup buttons can be used.
' In the other, a drop-down lists the linkage rows and those fields are disabled. Picking a
' drop-down row copies its saki_ values into the fields and its codes into lin_shop_cd and
' lin_shop_cop_cd. The lookup buttons, the customer dialog and the telephone call mostly write
' into enabled controls only, so the mode SetView picks decides which sources can change the
' fields.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.TelCodeUtility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports Priralor.Connection

Public Class ucl420107M30P01V01_Value_12

    ''' <summary>
    ''' Set from the chosen drop-down row, and emptied by ClearView or when the drop-down has no
    ''' selection; SetView's text-box mode does not set them.
    ''' </summary>
    Public lin_shop_cop_cd As String
    Public lin_shop_cd As String

    ''' <summary>
    ''' Skipped in design mode, so the designer neither fills the lists nor registers controls.
    ''' </summary>
    Private Sub otodoke_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If Me.DesignMode = False Then
            cmbLin_shop_cop_cd.SetItems()                                             '%pub
            cmbSyuka_keisho_kbn.SetItems()                                               '%pub
            cmbSyuka_zon_kbn.SetItems()                                               '%pub

            '******************************************************
            '敬称初期値設定
            '******************************************************
            If cmbSyuka_keisho_kbn.Items.Count > 1 Then
                ' The default honorific is the second item, index 1; with fewer than two items the
                ' selection is left untouched.
                cmbSyuka_keisho_kbn.SelectedIndex = 1
            End If

            '制御コントロール登録
            Me.lblSyuka_iraisaki_tensho_cd.CommandControls.Add(cmbLin_shop_cop_cd)      '%pub
            ' Each caption label's CommandControls collects the inputs shown beside it: the date
            ' label takes the date box, its picker button and the zone combo, and the address
            ' label takes all three address lines plus both lookup buttons.
            Me.lblSyuka_kokyaku_zip.CommandControls.Add(txtSyuka_kokyaku_zip)          '%pub
            Me.lblSyuka_ymd.CommandControls.Add(txtSyuka_ymd)          '%pub
            Me.lblSyuka_ymd.CommandControls.Add(btnSyuka_ymd)          '%pub
            Me.lblSyuka_ymd.CommandControls.Add(cmbSyuka_zon_kbn)        '%pub
            Me.lblSyuka_kokyaku_adr.CommandControls.Add(txtSyuka_kokyaku_adr1)
            Me.lblSyuka_kokyaku_adr.CommandControls.Add(txtSyuka_kokyaku_adr2)
            Me.lblSyuka_kokyaku_adr.CommandControls.Add(txtSyuka_kokyaku_adr3)
            Me.lblSyuka_kokyaku_adr.CommandControls.Add(btnZipToAdr)
            Me.lblSyuka_kokyaku_adr.CommandControls.Add(btnAdrToZip)

            '制御コントロール登録
            Me.lblSyuka_kokyaku_nm.CommandControls.Add(txtSyuka_kokyaku1_nm)          '%pub
            Me.lblSyuka_kokyaku_nm.CommandControls.Add(txtSyuka_kokyaku2_nm)          '%pub
            Me.lblSyuka_kokyaku_nm.CommandControls.Add(cmbSyuka_keisho_kbn)          '%pub
            Me.lblSyuka_kokyaku_key_cd.CommandControls.Add(txtSyuka_kokyaku_key_cd)    '%pub
            Me.lblSyuka_kokyaku_tel.CommandControls.Add(txtSyuka_kokyaku_tel)        '%pub

            'フォーカスさせるコントロールの設定  
            m_Controls.Add(txtSyuka_ymd)           '%pub
            ' m_Controls gets the date box first and then these controls in call order, ending
            ' with the honorific combo, so reordering these calls reorders the list.
            m_Controls.Add(cmbSyuka_zon_kbn)         '%pub
            m_Controls.Add(cmbLin_shop_cop_cd)      '%pub
            m_Controls.Add(txtSyuka_kokyaku_key_cd)      '%pub
            m_Controls.Add(txtSyuka_kokyaku_tel)      '%pub
            m_Controls.Add(txtSyuka_kokyaku_zip)      '%pub
            m_Controls.Add(txtSyuka_kokyaku_adr1)     '%pub
            m_Controls.Add(txtSyuka_kokyaku_adr2)     '%pub
            m_Controls.Add(txtSyuka_kokyaku_adr3)     '%pub
            m_Controls.Add(txtSyuka_kokyaku1_nm)     '%pub
            m_Controls.Add(txtSyuka_kokyaku2_nm)     '%pub
            m_Controls.Add(cmbSyuka_keisho_kbn)     '%pub

            ' Only the customer fields and the honorific combo are marked not customizable; the
            ' date box, zone combo and linkage drop-down keep their setting.
            txtSyuka_kokyaku_key_cd.CanCustomilze = False
            txtSyuka_kokyaku_tel.CanCustomilze = False
            txtSyuka_kokyaku_zip.CanCustomilze = False
            txtSyuka_kokyaku_adr1.CanCustomilze = False
            txtSyuka_kokyaku_adr2.CanCustomilze = False
            txtSyuka_kokyaku_adr3.CanCustomilze = False
            txtSyuka_kokyaku1_nm.CanCustomilze = False
            txtSyuka_kokyaku2_nm.CanCustomilze = False
            cmbSyuka_keisho_kbn.CanCustomilze = False
        End If
    End Sub

    ''' <summary>
    ''' 郵便番号→住所ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnZipToAdr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZipToAdr.Click

        ' Looks up the address for the entered postal code, writes it into the enabled fields,
        ' then moves the cursor to the last filled field. Dashes and underscores are stripped
        ' first, so "123-4567" is looked up as "1234567" and an entry holding only separators
        ' counts as empty.
        Dim SysControlRow As DataRow

        '1.郵便番号を取得
        Dim Code As String = txtSyuka_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", "")

        Dim PostalCode As Entity.T021PostalCodeList.PostalRow
        PostalCode = New Entity.T021PostalCodeList.PostalRow
        ' An empty code clears all three address lines whatever their Enabled state, and moves no
        ' cursor.
        If Code = String.Empty Then
            ' 空の場合
            txtSyuka_kokyaku_adr1.Text = String.Empty
            txtSyuka_kokyaku_adr2.Text = String.Empty
            txtSyuka_kokyaku_adr3.Text = String.Empty
        Else
            '2.郵便番号存在チェック
            PostalCode = JISUtility.ConvertZipToJis(txtSyuka_kokyaku_zip.Value.ToString.Replace("-", "").Replace("_", ""))
            ' A blank AllPfcNme is treated as no match: the method returns with every field and
            ' the cursor left as they were.
            If DBHelper.GetString(PostalCode.AllPfcNme).Trim() = String.Empty Then
                Return
            End If

            ' A non-empty PslNum replaces the typed code, so the box shows the code in the form
            ' the lookup returns it.
            If PostalCode.PslNum <> String.Empty And txtSyuka_kokyaku_zip.Enabled = True Then
                txtSyuka_kokyaku_zip.Text = PostalCode.PslNum           '3.郵便番号表示(フォーマットしてなかったら整形)
            End If

            If txtSyuka_kokyaku_adr1.Enabled = True Then
                txtSyuka_kokyaku_adr1.Text = PostalCode.AllPfcNme & PostalCode.D20CtyDivWadTwnVlgNme '4.郵便番号テーブルから住所1を取得
            End If

            If txtSyuka_kokyaku_adr2.Enabled = True Then
                txtSyuka_kokyaku_adr2.Text = PostalCode.LclAdrNme                       '5.郵便番号テーブルから住所2を取得
            End If

            If txtSyuka_kokyaku_adr3.Enabled = True Then
                txtSyuka_kokyaku_adr3.Text = PostalCode.D62AzaChoumeNme                       '5.郵便番号テーブルから住所3を取得
            End If

            '5.郵便番号テーブルから名称を取得
            If DBHelper.GetString(PostalCode.LrgLotCliNme).Trim <> String.Empty Then
                ' Only a non-blank LrgLotCliNme touches the names: it replaces name 1 and blanks
                ' name 2, so the cursor step below then lands on name 1.
                If txtSyuka_kokyaku1_nm.Enabled = True Then
                    txtSyuka_kokyaku1_nm.Text = PostalCode.LrgLotCliNme             '6.郵便番号テーブルから社名を取得
                End If
                If txtSyuka_kokyaku2_nm.Enabled = True Then
                    txtSyuka_kokyaku2_nm.Text = String.Empty                  '7.社名２落とす
                End If
            End If

            ' The cursor moves only when T070SysControl.FindByPrimaryKey returns a row; the row's
            ' contents are not read.
            SysControlRow = T070SysControl.FindByPrimaryKey()
            If Not SysControlRow Is Nothing Then
                '14.前段１，２、住所３名称を確認する
                If txtSyuka_kokyaku1_nm.Text <> "" Or txtSyuka_kokyaku2_nm.Text <> "" Then
                    ' Cursor priority is name 2, name 1, address 3, address 2, address 1: the
                    ' first non-empty one in that order wins, and address 1 is used when all are
                    ' empty.
                    If txtSyuka_kokyaku2_nm.Text <> "" Then
                        'フォーカス設定
                        ServiceBase.SetCursor(txtSyuka_kokyaku2_nm, 2)
                    Else
                        'フォーカス設定
                        ServiceBase.SetCursor(txtSyuka_kokyaku1_nm, 2)
                    End If
                ElseIf txtSyuka_kokyaku_adr3.Text <> "" Then
                    'フォーカス設定
                    ServiceBase.SetCursor(txtSyuka_kokyaku_adr3, 2)
                ElseIf txtSyuka_kokyaku_adr2.Text <> "" Then
                    'フォーカス設定
                    ServiceBase.SetCursor(txtSyuka_kokyaku_adr2, 2)
                Else
                    'フォーカス設定
                    ServiceBase.SetCursor(txtSyuka_kokyaku_adr1, 2)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' 住所→郵便番号ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAdrToZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdrToZip.Click

        Dim adr As String '住所
        adr = txtSyuka_kokyaku_adr1.Text.Trim & txtSyuka_kokyaku_adr2.Text.Trim & txtSyuka_kokyaku_adr3.Text.Trim

        '2.郵便番号存在チェック
        Dim retZipCd As String = String.Empty
        Dim PostalCode As Entity.T021PostalCodeList.PostalRow
        PostalCode = New Entity.T021PostalCodeList.PostalRow
        ' Tries a lookup by telephone and the three address lines first, with the result returned
        ' through retZipCd. A non-blank result goes into the zip box as is, and the cursor moves
        ' by the same priority as in btnZipToAdr, leaving addresses and names untouched.
        Call SearchJisBridge.ShrJIS_GetZip(txtSyuka_kokyaku_tel.Text.Trim, txtSyuka_kokyaku_adr1.Text.Trim, _
                      txtSyuka_kokyaku_adr2.Text.Trim, txtSyuka_kokyaku_adr3.Text.Trim, retZipCd)

        '1.住所を取得
        If retZipCd.Trim <> String.Empty Then
            '3.郵便番号を整形し表示
            txtSyuka_kokyaku_zip.Text = retZipCd

            '1.名称を確認する
            If txtSyuka_kokyaku1_nm.Text <> "" Or txtSyuka_kokyaku2_nm.Text <> "" Then
                If txtSyuka_kokyaku2_nm.Text <> "" Then
                    'フォーカス設定
                    ServiceBase.SetCursor(txtSyuka_kokyaku2_nm, 2)
                Else
                    'フォーカス設定
                    ServiceBase.SetCursor(txtSyuka_kokyaku1_nm, 2)
                End If
            ElseIf txtSyuka_kokyaku_adr3.Text <> "" Then
                'フォーカス設定
                ServiceBase.SetCursor(txtSyuka_kokyaku_adr3, 2)
            ElseIf txtSyuka_kokyaku_adr2.Text <> "" Then
                'フォーカス設定
                ServiceBase.SetCursor(txtSyuka_kokyaku_adr2, 2)
            Else
                'フォーカス設定
                ServiceBase.SetCursor(txtSyuka_kokyaku_adr1, 2)
            End If

            ' Leaving here skips the address-based fallback below.
            Exit Sub
        End If

        'ジャム未使用時
        '郵便番号クリア
        txtSyuka_kokyaku_zip.Text = String.Empty

        '5.郵便番号が複数あるか判断し郵便番号、住所１，２，３を取得
        PostalCode = JISUtility.ConvertJisToZip(txtSyuka_kokyaku_adr1.Text.Trim, txtSyuka_kokyaku_adr2.Text.Trim, txtSyuka_kokyaku_adr3.Text.Trim)
        If txtSyuka_kokyaku_zip.Enabled = True Then
            txtSyuka_kokyaku_zip.Text = PostalCode.PslNum           '3.郵便番号をフォーマットする
            txtSyuka_kokyaku_adr1.Text = PostalCode.AllPfcNme.Trim         '4.郵便番号テーブルから住所1を取得
            txtSyuka_kokyaku_adr2.Text = PostalCode.D20CtyDivWadTwnVlgNme.Trim         '5.郵便番号テーブルから住所2を取得
            txtSyuka_kokyaku_adr3.Text = PostalCode.LclAdrNme.Trim & PostalCode.D62AzaChoumeNme.Trim         '5.郵便番号テーブルから住所3を取得
        End If

        Dim flg_jyuusho As Boolean
        flg_jyuusho = False
        If DBHelper.GetString(PostalCode.Kokyaku_adr1) & DBHelper.GetString(PostalCode.Kokyaku_adr2) & DBHelper.GetString(PostalCode.Kokyaku_adr3) <> String.Empty Then
            flg_jyuusho = True
        End If
        If txtSyuka_kokyaku_adr1.Enabled = True Then
            If flg_jyuusho Then
                txtSyuka_kokyaku_adr1.Text = DBHelper.GetString(PostalCode.Kokyaku_adr1)
            End If
        End If

        If txtSyuka_kokyaku_adr2.Enabled = True Then
            If flg_jyuusho Then
                txtSyuka_kokyaku_adr2.Text = DBHelper.GetString(PostalCode.Kokyaku_adr2)
            End If
        End If

        If txtSyuka_kokyaku_adr3.Enabled = True Then
            If flg_jyuusho Then
                txtSyuka_kokyaku_adr3.Text = DBHelper.GetString(PostalCode.Kokyaku_adr3)
            End If
        End If

        '5.郵便番号テーブルから名称を取得
        If DBHelper.GetString(PostalCode.LrgLotCliNme).Trim() <> String.Empty Then
            ' Same name rule as in btnZipToAdr, but this path moves no cursor.
            If txtSyuka_kokyaku1_nm.Enabled = True Then
                txtSyuka_kokyaku1_nm.Text = PostalCode.LrgLotCliNme             '6.郵便番号テーブルから社名を取得
            End If
            If txtSyuka_kokyaku2_nm.Enabled = True Then
                txtSyuka_kokyaku2_nm.Text = String.Empty                  '7.社名２落とす
            End If
        End If

    End Sub

    ''' <summary>
    ''' 顧客参照ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnkokyaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnkokyaku.Click

        'モデル：T070CliMst
        '画面制御の種類（１～３までの引数が必要です）
        '　１・・頭一致あいまい
        '　２・・前方一致
        '　その他・一致検索
        Dim frm As New SubCliMstForm("3")

        'フォームで選択された行を取得
        Dim ProductRow As New Entity.T070CliMst.ProductRow

        ' showSubDialog fills the passed ProductRow; the fields change only when the dialog ends
        ' with OK, so a cancel leaves the form as it was.
        If frm.showSubDialog(ProductRow) = System.Windows.Forms.DialogResult.OK Then
            '元のフォームの項目をセットする
            SetKokyakuData(ProductRow)
        End If

    End Sub

    ''' <summary>
    ''' Copies a customer master row into the form, skipping each disabled control, so in SetView's
    ''' drop-down mode the text boxes keep the linkage values. SetControlEnabled never toggles the
    ''' honorific combo, so its value is set in both modes.
    ''' </summary>
    Public Sub SetKokyakuData(ByVal ProductRow As Entity.T070CliMst.ProductRow)
        '郵便番号
        If txtSyuka_kokyaku_zip.Enabled = True Then
            txtSyuka_kokyaku_zip.Text = ProductRow.kokyaku_zip
        End If

        '顧客住所１
        If txtSyuka_kokyaku_adr1.Enabled = True Then
            txtSyuka_kokyaku_adr1.Text = ProductRow.kokyaku_adr1
        End If

        '顧客住所２
        If txtSyuka_kokyaku_adr2.Enabled = True Then
            txtSyuka_kokyaku_adr2.Text = ProductRow.kokyaku_adr2
        End If

        '顧客住所３
        If txtSyuka_kokyaku_adr3.Enabled = True Then
            txtSyuka_kokyaku_adr3.Text = ProductRow.kokyaku_adr3
        End If

        '顧客名１
        If txtSyuka_kokyaku1_nm.Enabled = True Then
            txtSyuka_kokyaku1_nm.Text = ProductRow.kokyaku1_nm
        End If
        '顧客名２
        If txtSyuka_kokyaku2_nm.Enabled = True Then
            txtSyuka_kokyaku2_nm.Text = ProductRow.kokyaku2_nm
        End If
        '敬称区分
        If cmbSyuka_keisho_kbn.Enabled = True Then
            ' Selects the honorific by value, not by position in the list.
            cmbSyuka_keisho_kbn.SelectedValue = ProductRow.keisho_kbn
        End If
        '集荷先コード
        If txtSyuka_kokyaku_key_cd.Enabled = True Then
            txtSyuka_kokyaku_key_cd.Text = ProductRow.kokyaku_key_cd
        End If
        '電話番号
        If txtSyuka_kokyaku_tel.Enabled = True Then
            txtSyuka_kokyaku_tel.Text = ProductRow.kokyaku_tel
        End If

    End Sub

    ''' <summary>
    ''' Sends the telephone number through TELCDCALL with Tel_Eda fixed at "0", which fills TelOut.
    ''' The enabled zip, name 1 and address 1 and 2 boxes then take TelOut's values, while address
    ''' 3, name 2 and the honorific keep theirs.
    ''' </summary>
    Private Sub btnsyuka_kokyaku_tel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim TelIn As New IN_REC_TYPE_AXS_STR
        Dim TelOut As New OUT_REC_TYPE_AXS_STR
        TelIn.Telno = txtSyuka_kokyaku_tel.Text
        TelIn.Tel_Eda = "0"
        TELCDCALL(TelIn, TelOut)
        '郵便番号
        If txtSyuka_kokyaku_zip.Enabled = True Then
            txtSyuka_kokyaku_zip.Text = TelOut.Post_No
        End If
        '御客名１ 
        If txtSyuka_kokyaku1_nm.Enabled = True Then
            txtSyuka_kokyaku1_nm.Text = TelOut.Name_Kj
        End If

        '御客住所１
        If txtSyuka_kokyaku_adr1.Enabled = True Then
            txtSyuka_kokyaku_adr1.Text = TelOut.Adrs1_Kj
        End If

        '御客住所２
        If txtSyuka_kokyaku_adr2.Enabled = True Then
            txtSyuka_kokyaku_adr2.Text = TelOut.Adrs2_Kj
        End If
    End Sub

    ''' <summary>
    ''' 表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Sub SetView()
        ' Only the first row of the linkage table decides the mode; with no rows nothing on the
        ' control changes.
        Dim rec_memberbranch As New T070MemberBchShpLnkageDic()
        Dim rec_office As New T021Office()
        Dim dtMember As DataTable = rec_memberbranch.GetT070MemberBchShpLnkageDicData()
        Dim dtOffice As New DataTable()
        Dim row As DataRow = Nothing
        Dim linShopNm As String = String.Empty
        If dtMember.Rows.Count >= 1 Then
            row = dtMember.Rows(0)
            linShopNm = DBHelper.GetString(row("lin_shop_nm"))
            ' An empty lin_shop_nm selects the text-box mode. The box shows the office name found
            ' for the first row's lin_shop_cop_cd and lin_shop_cd, or keeps its text when no
            ' office row exists, and the customer fields and both lookup buttons become usable.
            If linShopNm = String.Empty Then
                lblSyuka_iraisaki_tensho_cd.Text = "依頼先店所名"
                btnkokyaku.Visible = True
                cmbLin_shop_cop_cd.Visible = False
                txtSyuka_iraisaki_tensho_cd.Visible = True
                dtOffice = rec_office.GetT021OfficeData(DBHelper.GetString(dtMember.Rows(0)("lin_shop_cop_cd")), DBHelper.GetString(dtMember.Rows(0)("lin_shop_cd")))
                If dtOffice.Rows.Count > 0 Then
                    txtSyuka_iraisaki_tensho_cd.Text = DBHelper.GetString(dtOffice.Rows(0)("OBsNme"))
                End If
                SetControlEnabled(True)
                btnAdrToZip.Enabled = True '%pub
                btnZipToAdr.Enabled = True '%pub
            Else
                lblSyuka_iraisaki_tensho_cd.Text = "依頼先名称"
                btnkokyaku.Visible = False
                cmbLin_shop_cop_cd.Visible = True
                ' The whole table is bound, so each row is one choice, shown by lin_shop_nm and
                ' valued by lin_shop_cd; the selection handler reads the other columns from the
                ' chosen row.
                cmbLin_shop_cop_cd.DataSource = dtMember
                cmbLin_shop_cop_cd.ValueMember = "lin_shop_cd"
                cmbLin_shop_cop_cd.DisplayMember = "lin_shop_nm"
                ' Index -1 leaves no row chosen after binding, so the fields are filled only once
                ' the user picks a branch.
                cmbLin_shop_cop_cd.SelectedIndex = -1
                txtSyuka_iraisaki_tensho_cd.Visible = False
                ' Disabling the fields here makes SetKokyakuData and the telephone handler skip
                ' them, so the values copied from the chosen row stay.
                SetControlEnabled(False)
                btnAdrToZip.Enabled = False '%pub
                btnZipToAdr.Enabled = False '%pub
            End If
        End If
    End Sub

    ''' <summary>
    ''' ビュー初期化
    ''' </summary>
    ''' <remarks></remarks>
    Sub ClearView()
        ' Resets the chosen codes and the office text only; the customer fields and the drop-down
        ' selection stay as they are.
        lin_shop_cop_cd = String.Empty
        lin_shop_cd = String.Empty
        txtSyuka_iraisaki_tensho_cd.Text = String.Empty
    End Sub

    ''' <summary>
    ''' コントロールの制御
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetControlEnabled(ByVal isEnabled As Boolean)
        ' Toggles the captions and text boxes together; the honorific combo and the lookup buttons
        ' are left to the callers.
        lblSyuka_kokyaku_key_cd.Enabled = isEnabled
        lblSyuka_kokyaku_tel.Enabled = isEnabled
        lblSyuka_kokyaku_zip.Enabled = isEnabled
        lblSyuka_kokyaku_adr.Enabled = isEnabled
        lblSyuka_kokyaku_nm.Enabled = isEnabled
        txtSyuka_kokyaku_key_cd.Enabled = isEnabled
        txtSyuka_kokyaku_tel.Enabled = isEnabled
        txtSyuka_kokyaku_zip.Enabled = isEnabled
        txtSyuka_kokyaku_adr1.Enabled = isEnabled
        txtSyuka_kokyaku_adr2.Enabled = isEnabled
        txtSyuka_kokyaku_adr3.Enabled = isEnabled
        txtSyuka_kokyaku1_nm.Enabled = isEnabled
        txtSyuka_kokyaku2_nm.Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' Unlike SetView, this leaves the two lookup buttons' state unchanged.
    ''' </summary>
    Public Sub SetControlEnabled()
        Dim rec_memberbranch As New T070MemberBchShpLnkageDic()
        Dim dtMember As DataTable = rec_memberbranch.GetT070MemberBchShpLnkageDicData()
        ' Zero rows leaves the enabled state unchanged. As in SetView, an empty lin_shop_nm in the
        ' first row enables the fields and a branch name there disables them.
        If dtMember.Rows.Count >= 1 Then
            SetControlEnabled(DBHelper.GetString(dtMember.Rows(0)("lin_shop_nm")) = String.Empty)
        End If
    End Sub

    Private Sub cmbSyuka_iraisaki_tensho_cd_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLin_shop_cop_cd.SelectedIndexChanged
        ' The cast expects the sender to be the linkage drop-down, the only control this handler
        ' is attached to.
        Dim cmb As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown = CType(sender, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown)
        Dim row As DataRow = Nothing
        ' With no selection, as after SetView sets index -1, the codes, every customer field, the
        ' honorific and the office caption are blanked.
        If cmb.SelectedItem Is Nothing Then
            lin_shop_cd = String.Empty
            lin_shop_cop_cd = String.Empty
            txtSyuka_kokyaku_tel.Text = String.Empty
            txtSyuka_kokyaku_zip.Text = String.Empty
            txtSyuka_kokyaku_adr1.Text = String.Empty
            txtSyuka_kokyaku_adr2.Text = String.Empty
            txtSyuka_kokyaku_adr3.Text = String.Empty
            txtSyuka_kokyaku1_nm.Text = String.Empty
            txtSyuka_kokyaku2_nm.Text = String.Empty
            cmbSyuka_keisho_kbn.SelectedValue = String.Empty
            lblOfficeName.Text = String.Empty
        Else
            ' Without a DataSource a selection reads nothing; rows are read only once SetView has
            ' bound the table.
            If Not cmb.DataSource Is Nothing Then
                ' The cast to DataRowView holds because items bound from a DataTable are
                ' DataRowView objects.
                row = CType(cmb.SelectedItem, DataRowView).Row
                If row Is Nothing Then
                    Exit Sub
                End If
                lin_shop_cd = DBHelper.GetString(row("lin_shop_cd"))
                lin_shop_cop_cd = DBHelper.GetString(row("lin_shop_cop_cd"))
                txtSyuka_kokyaku_tel.Text = DBHelper.GetString(row("saki_tel"))
                txtSyuka_kokyaku_zip.Text = DBHelper.GetString(row("saki_zip"))
                txtSyuka_kokyaku_adr1.Text = DBHelper.GetString(row("saki_adr1"))
                txtSyuka_kokyaku_adr2.Text = DBHelper.GetString(row("saki_adr2"))
                txtSyuka_kokyaku_adr3.Text = DBHelper.GetString(row("saki_adr3"))
                txtSyuka_kokyaku1_nm.Text = DBHelper.GetString(row("saki_nm1"))
                txtSyuka_kokyaku2_nm.Text = DBHelper.GetString(row("saki_nm2"))
                cmbSyuka_keisho_kbn.SelectedValue = DBHelper.GetString(row("saki_keisho_kbn"))

                Dim dtOffice As New DataTable
                Dim rec_office As New T021Office()
                dtOffice = rec_office.GetT021OfficeData(lin_shop_cop_cd, lin_shop_cd)
                If dtOffice.Rows.Count > 0 Then
                    ' With lin_shop_cd "123" and an office whose OBsNme is "Main", the caption
                    ' reads "[123] Main"; without an office row it shows only "123".
                    lblOfficeName.Text = "[" + lin_shop_cd + "] " + DBHelper.GetString(dtOffice.Rows(0)("OBsNme"))
                Else
                    lblOfficeName.Text = lin_shop_cd
                End If
                rec_office = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' 集荷希望日ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSyuka_ymd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyuka_ymd.Click
        ' SelectDate is copied only on OK; Dispose is needed because a form shown with ShowDialog
        ' is hidden, not disposed, when it closes.
        Dim formDate As New SubDateForm()

        If formDate.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            txtSyuka_ymd.Value = formDate.SelectDate
        End If
        formDate.Dispose()
    End Sub

End Class
