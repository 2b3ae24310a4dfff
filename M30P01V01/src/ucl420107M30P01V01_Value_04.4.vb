Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity.T021Office
Partial Public Class ucl420107M30P01V01_Value_04
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    ''' <summary>
    ''' 入力項目の有効／無効制御
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Public Sub SetControls(ByVal isEnabled As Boolean)

        ' 操作者マスタを検索する
        Dim UsrLinMstRow As DataRow = _
            Z01I01V01.Entity.T070UsrLinMst.FindByPrimaryKey( _
            )

        '----項目制御----

        '起動時設定
        Me.lblTodoke_kyokudomemail_kbn.Enabled = isEnabled
        ' Every control below first gets both Enabled and CanCustomilze set to isEnabled. When
        ' disabling, that baseline is final. When enabling, the three mail radio pairs are
        ' overridden further down.
        Me.rdoTodoke_kyokudomemail_kbn0.CanCustomilze = isEnabled
        Me.rdoTodoke_kyokudomemail_kbn1.CanCustomilze = isEnabled
        Me.rdoTodoke_kyokudomemail_kbn0.Enabled = isEnabled
        Me.rdoTodoke_kyokudomemail_kbn1.Enabled = isEnabled

        Me.lblTodoke_haitatsumail_kbn.Enabled = isEnabled
        Me.rdoTodoke_haitatsumail_kbn0.CanCustomilze = isEnabled
        Me.rdoTodoke_haitatsumail_kbn1.CanCustomilze = isEnabled
        Me.rdoTodoke_haitatsumail_kbn0.Enabled = isEnabled
        Me.rdoTodoke_haitatsumail_kbn1.Enabled = isEnabled

        Me.lblTodoke_saihaitatsumail_kbn.Enabled = isEnabled
        Me.rdoTodoke_saihaitatsumail_kbn0.CanCustomilze = isEnabled
        Me.rdoTodoke_saihaitatsumail_kbn1.CanCustomilze = isEnabled
        Me.rdoTodoke_saihaitatsumail_kbn0.Enabled = isEnabled
        Me.rdoTodoke_saihaitatsumail_kbn1.Enabled = isEnabled

        Me.lblTodoke_kokyaku_key_cd.Enabled = isEnabled

        Me.lblTodoke_kokyaku_tel.Enabled = isEnabled
        Me.lblTodoke_kokyaku_zip.Enabled = isEnabled
        Me.lblTodoke_kokyaku_adr.Enabled = isEnabled
        Me.lblTodoke_kokyaku_nm.Enabled = isEnabled
        Me.lblTodoke_mail1_adr.Enabled = isEnabled
        Me.lblTodoke_kyokudome_kbn.Enabled = isEnabled
        ' The text fields and the combo get CanCustomilze here and Enabled in the block at 62.
        ' Both flags end up equal to isEnabled.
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


        ' The buttons get the same pair of flags. txtTodoke_kyokudome_zip, btnSearch and
        ' LinkLabel1 are not in this common block; they are handled only at 246 or through the
        ' checkbox handler.
        Me.btnTodoke_kokyaku.Enabled = isEnabled
        Me.btnTodoke_kokyaku.CanCustomilze = isEnabled
        Me.btnZipToAdr.Enabled = isEnabled
        Me.btnZipToAdr.CanCustomilze = isEnabled
        Me.btnAdrToZip.Enabled = isEnabled
        Me.btnAdrToZip.CanCustomilze = isEnabled
        Me.btnTodoke_kokyaku_adr.Enabled = isEnabled
        Me.btnTodoke_kokyaku_adr.CanCustomilze = isEnabled
        Me.btnRireki.Enabled = isEnabled
        Me.btnRireki.CanCustomilze = isEnabled

        ' The pairs are evaluated in this order for a reason: the kyokudomemail pair comes first,
        ' because the haitatsumail and saihaitatsumail decisions both read
        ' rdoTodoke_kyokudomemail_kbn1.Checked.
        If isEnabled Then

            '操作者マスタの設定により初期表示
            If UsrLinMstRow IsNot Nothing Then
                Dim _kyokudome_mail_kbn As String
                ' With a master row, a kyokudome_mail_kbn of "0" forces the pair off whatever the
                ' checkbox says; otherwise the pair follows chkTodoke_kyokudome_kbn. Example: flag
                ' "1" with the checkbox unchecked falls to the Else branch and disables the pair.
                _kyokudome_mail_kbn = DBHelper.GetString(UsrLinMstRow("kyokudome_mail_kbn"))
                If _kyokudome_mail_kbn = "0" Then
                    '局留め希望メール通知を無効にする

                    Me.lblTodoke_kyokudomemail_kbn.Enabled = False
                    Me.rdoTodoke_kyokudomemail_kbn0.CanCustomilze = False
                    Me.rdoTodoke_kyokudomemail_kbn1.CanCustomilze = False
                    Me.rdoTodoke_kyokudomemail_kbn0.Enabled = False
                    Me.rdoTodoke_kyokudomemail_kbn1.Enabled = False

                ElseIf Me.chkTodoke_kyokudome_kbn.Checked() = True Then
                    'チェックするとし、はい、いいえ有効

                    Me.lblTodoke_kyokudomemail_kbn.Enabled = True
                    Me.rdoTodoke_kyokudomemail_kbn0.CanCustomilze = True
                    Me.rdoTodoke_kyokudomemail_kbn1.CanCustomilze = True
                    Me.rdoTodoke_kyokudomemail_kbn0.Enabled = True
                    Me.rdoTodoke_kyokudomemail_kbn1.Enabled = True

                Else
                    ' チェック取得できないとき、無効にする

                    Me.lblTodoke_kyokudomemail_kbn.Enabled = False
                    Me.rdoTodoke_kyokudomemail_kbn0.CanCustomilze = False
                    Me.rdoTodoke_kyokudomemail_kbn1.CanCustomilze = False
                    Me.rdoTodoke_kyokudomemail_kbn0.Enabled = False
                    Me.rdoTodoke_kyokudomemail_kbn1.Enabled = False

                End If


                Dim _haitatsumail_kbn As String
                ' A haitatsumail_kbn of "0" disables this pair outright. Otherwise it is disabled
                ' when kyokudomemail_kbn1 is checked, and enabled in every other case. The test
                ' reads Checked, not Enabled, so a checked kbn1 still disables this pair even if
                ' the kyokudomemail pair was just turned off.
                _haitatsumail_kbn = DBHelper.GetString(UsrLinMstRow("haitatsumail_kbn"))
                If _haitatsumail_kbn = "0" Then
                    '配達済メール通知を無効にする

                    Me.lblTodoke_haitatsumail_kbn.Enabled = False
                    Me.rdoTodoke_haitatsumail_kbn0.CanCustomilze = False
                    Me.rdoTodoke_haitatsumail_kbn1.CanCustomilze = False
                    Me.rdoTodoke_haitatsumail_kbn0.Enabled = False
                    Me.rdoTodoke_haitatsumail_kbn1.Enabled = False

                ElseIf Me.rdoTodoke_kyokudomemail_kbn1.Checked() = True Then
                    '局留め希望メール通知が「しない」の場合・・・無効にする

                    Me.lblTodoke_haitatsumail_kbn.Enabled = False
                    Me.rdoTodoke_haitatsumail_kbn0.CanCustomilze = False
                    Me.rdoTodoke_haitatsumail_kbn1.CanCustomilze = False
                    Me.rdoTodoke_haitatsumail_kbn0.Enabled = False
                    Me.rdoTodoke_haitatsumail_kbn1.Enabled = False

                Else
                    'チェックするとし、はい、いいえ有効

                    Me.lblTodoke_haitatsumail_kbn.Enabled = True
                    Me.rdoTodoke_haitatsumail_kbn0.CanCustomilze = True
                    Me.rdoTodoke_haitatsumail_kbn1.CanCustomilze = True
                    Me.rdoTodoke_haitatsumail_kbn0.Enabled = True
                    Me.rdoTodoke_haitatsumail_kbn1.Enabled = True
                End If


                Dim _saihaitatsumail_kbn As String
                ' Same three-way rule as the haitatsumail pair, driven by saihaitatsumail_kbn and
                ' the kyokudomemail_kbn1 selection.
                _saihaitatsumail_kbn = DBHelper.GetString(UsrLinMstRow("saihaitatsumail_kbn"))
                If _saihaitatsumail_kbn = "0" Then
                    '再配達メール通知を無効にする

                    Me.lblTodoke_saihaitatsumail_kbn.Enabled = False
                    Me.rdoTodoke_saihaitatsumail_kbn0.CanCustomilze = False
                    Me.rdoTodoke_saihaitatsumail_kbn1.CanCustomilze = False
                    Me.rdoTodoke_saihaitatsumail_kbn0.Enabled = False
                    Me.rdoTodoke_saihaitatsumail_kbn1.Enabled = False

                ElseIf Me.rdoTodoke_kyokudomemail_kbn1.Checked() = True Then


                    Me.lblTodoke_saihaitatsumail_kbn.Enabled = False
                    Me.rdoTodoke_saihaitatsumail_kbn0.CanCustomilze = False
                    Me.rdoTodoke_saihaitatsumail_kbn1.CanCustomilze = False
                    Me.rdoTodoke_saihaitatsumail_kbn0.Enabled = False
                    Me.rdoTodoke_saihaitatsumail_kbn1.Enabled = False


                Else
                    'チェックするとし、はい、いいえ有効

                    Me.lblTodoke_saihaitatsumail_kbn.Enabled = True
                    Me.rdoTodoke_saihaitatsumail_kbn0.CanCustomilze = True
                    Me.rdoTodoke_saihaitatsumail_kbn1.CanCustomilze = True
                    Me.rdoTodoke_saihaitatsumail_kbn0.Enabled = True
                    Me.rdoTodoke_saihaitatsumail_kbn1.Enabled = True
                End If


            Else
                ' With no master row there is no "0" override. The kyokudomemail pair follows the
                ' checkbox alone, and the other two pairs are disabled only when
                ' kyokudomemail_kbn1 is checked.
                If Me.chkTodoke_kyokudome_kbn.Checked() = True Then

                    Me.lblTodoke_kyokudomemail_kbn.Enabled = True
                    Me.rdoTodoke_kyokudomemail_kbn0.CanCustomilze = True
                    Me.rdoTodoke_kyokudomemail_kbn1.CanCustomilze = True
                    Me.rdoTodoke_kyokudomemail_kbn0.Enabled = True
                    Me.rdoTodoke_kyokudomemail_kbn1.Enabled = True
                Else

                    Me.lblTodoke_kyokudomemail_kbn.Enabled = False
                    Me.rdoTodoke_kyokudomemail_kbn0.CanCustomilze = False
                    Me.rdoTodoke_kyokudomemail_kbn1.CanCustomilze = False
                    Me.rdoTodoke_kyokudomemail_kbn0.Enabled = False
                    Me.rdoTodoke_kyokudomemail_kbn1.Enabled = False


                End If

                'チェック取得できないとき、無効にする
                If Me.rdoTodoke_kyokudomemail_kbn1.Checked() = True Then


                    Me.lblTodoke_haitatsumail_kbn.Enabled = False
                    Me.rdoTodoke_haitatsumail_kbn0.CanCustomilze = False
                    Me.rdoTodoke_haitatsumail_kbn1.CanCustomilze = False
                    Me.rdoTodoke_haitatsumail_kbn0.Enabled = False
                    Me.rdoTodoke_haitatsumail_kbn1.Enabled = False

                Else
                    'チェックするとし、はい、いいえ有効

                    Me.lblTodoke_haitatsumail_kbn.Enabled = True
                    Me.rdoTodoke_haitatsumail_kbn0.CanCustomilze = True
                    Me.rdoTodoke_haitatsumail_kbn1.CanCustomilze = True
                    Me.rdoTodoke_haitatsumail_kbn0.Enabled = True
                    Me.rdoTodoke_haitatsumail_kbn1.Enabled = True
                End If


                If Me.rdoTodoke_kyokudomemail_kbn1.Checked() = True Then

                    Me.lblTodoke_saihaitatsumail_kbn.Enabled = False
                    Me.rdoTodoke_saihaitatsumail_kbn0.CanCustomilze = False
                    Me.rdoTodoke_saihaitatsumail_kbn1.CanCustomilze = False
                    Me.rdoTodoke_saihaitatsumail_kbn0.Enabled = False
                    Me.rdoTodoke_saihaitatsumail_kbn1.Enabled = False

                Else
                    'チェックするとし、はい、いいえ有効

                    Me.lblTodoke_saihaitatsumail_kbn.Enabled = True
                    Me.rdoTodoke_saihaitatsumail_kbn0.CanCustomilze = True
                    Me.rdoTodoke_saihaitatsumail_kbn1.CanCustomilze = True
                    Me.rdoTodoke_saihaitatsumail_kbn0.Enabled = True
                    Me.rdoTodoke_saihaitatsumail_kbn1.Enabled = True
                End If

            End If


            ' The zip, search and link controls follow the checkbox, matching what CheckKyokudome
            ' does when the checkbox changes.
            If Me.chkTodoke_kyokudome_kbn.Checked() = True Then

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


            ' This runs last, so it can override the decisions above. If the kyokudomemail pair
            ' ended up enabled and haitatsumail_kbn1 is checked, the kyokudomemail pair is turned
            ' back off. Example: all flags "1", checkbox checked, kyokudomemail_kbn0 checked and
            ' haitatsumail_kbn1 checked. The haitatsumail pair stays enabled and the kyokudomemail
            ' pair is disabled here.
            If (Me.rdoTodoke_kyokudomemail_kbn1.Enabled And Me.rdoTodoke_kyokudomemail_kbn0.Enabled) = True Then
                If Me.rdoTodoke_haitatsumail_kbn1.Checked Then

                    Me.lblTodoke_kyokudomemail_kbn.Enabled = False
                    Me.rdoTodoke_kyokudomemail_kbn0.CanCustomilze = False
                    Me.rdoTodoke_kyokudomemail_kbn1.CanCustomilze = False
                    Me.rdoTodoke_kyokudomemail_kbn0.Enabled = False
                    Me.rdoTodoke_kyokudomemail_kbn1.Enabled = False

                End If
            End If


        End If

        ' Only the disable path clears values; enabling keeps whatever the fields already hold.
        If Not isEnabled Then
            '入力クリア
            Me.txtTodoke_kokyaku_key_cd.Text = String.Empty
            Me.txtTodoke_kokyaku_tel.Text = String.Empty
            Me.txtTodoke_kokyaku_zip.Text = String.Empty

            Me.txtTodoke_kokyaku_adr1.Text = String.Empty
            Me.txtTodoke_kokyaku_adr2.Text = String.Empty
            Me.txtTodoke_kokyaku_adr3.Text = String.Empty
            ' An index of -1 leaves the honorific combo with no selection.
            Me.cmbTodoke_keisho_kbn.SelectedIndex = -1
            Me.txtTodoke_kokyaku1_nm.Text = String.Empty
            Me.txtTodoke_kokyaku2_nm.Text = String.Empty
            Me.txtTodoke_mail1_adr.Text = String.Empty
            ' If the box was checked, unchecking it raises CheckedChanged, which runs the Else
            ' branch of CheckKyokudome. That branch disables the zip controls and checks
            ' kyokudomemail_kbn0. If the box was already unchecked, no event fires.
            Me.chkTodoke_kyokudome_kbn.Checked = False
            Me.txtTodoke_kyokudome_zip.Text = String.Empty

            ' Called unconditionally, so the stored zip and address are emptied even when the
            ' checkbox event above did not fire.
            ClearkyokudomeData()

            ' For each flag that is not "0", the kbn0 radio of its pair is checked as the default.
            ' A pair whose flag is "0" keeps its current selection. Without a master row, no radio
            ' is touched.
            If UsrLinMstRow IsNot Nothing Then
                Dim _kyokudome_mail_kbn As String
                _kyokudome_mail_kbn = DBHelper.GetString(UsrLinMstRow("kyokudome_mail_kbn"))
                If _kyokudome_mail_kbn <> "0" Then
                    ' Checking this radio can raise rdoTodoke_kyokudomemail_kbn0_CheckedChanged,
                    ' which returns at once only in YuMailMatomeMode.
                    Me.rdoTodoke_kyokudomemail_kbn0.Checked = True
                End If


                Dim _haitatsumail_kbn As String
                _haitatsumail_kbn = DBHelper.GetString(UsrLinMstRow("haitatsumail_kbn"))
                If _haitatsumail_kbn <> "0" Then
                    Me.rdoTodoke_haitatsumail_kbn0.Checked = True
                End If


                Dim _saihaitatsumail_kbn As String
                _saihaitatsumail_kbn = DBHelper.GetString(UsrLinMstRow("saihaitatsumail_kbn"))
                If _saihaitatsumail_kbn <> "0" Then
                    Me.rdoTodoke_saihaitatsumail_kbn0.Checked = True
                End If
            End If


        End If
    End Sub

    ''' <summary>
    ''' 郵便局名検索ページを開く
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト。</param>
    ''' <param name="e">イベントデータ。</param>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The URL comes from the first row of the code list for this key. Any further rows are
        ' ignored.
        Dim dt As DataTable = Z01I01V01.Entity.T070CodMst.GetCodeList("郵便局名URL")

        ' An empty code list makes the link do nothing.
        If dt.Rows.Count > 0 Then
            Dim url As String = DBHelper.GetString(dt.Rows(0)("code_nm"))
            ' The code_nm string is handed as-is to Process.Start.
            Process.Start(url)
        End If
    End Sub

    ''' <summary>
    ''' Only the postal number and the address are stored. OBsNme goes to the textbox in
    ''' SearchKyokudomeShitenData instead.
    ''' </summary>
    Public Sub SetkyokudomeData(ByVal OfficeRow As Entity.T021Office.OfficeRow)
        Me.todoke_kyokudome_zip = OfficeRow.OBsPslNum
        Me.todoke_kyokudome_adr = OfficeRow.OBsAdr

    End Sub

    ''' <summary>
    ''' Both values are reset to empty strings rather than Nothing, so later readers such as
    ''' updateShiwakeInformation receive "".
    ''' </summary>
    Public Sub ClearkyokudomeData()
        Me.todoke_kyokudome_zip = ""
        Me.todoke_kyokudome_adr = ""
    End Sub

    ''' <summary>
    '''    郵便局名検索 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' The Boolean result is ignored. After a cancelled search the stored zip is empty, so the
        ' next line looks up sort data for an empty postal number.
        SearchKyokudomeShitenData(True)

        updateShiwakeInformation(Me.todoke_kyokudome_zip)

    End Sub

    ''' <summary>
    ''' 局留郵便局名検索
    ''' </summary>
    ''' <param name="search"></param>
    ''' <remarks></remarks>
    Friend Function SearchKyokudomeShitenData(ByVal search As Boolean) As Boolean
        ' Stays False unless the dialog returns OK.
        Dim bResult As Boolean = False

        ' 局留フォームを検索
        Dim officeRow As New Entity.T021Office.OfficeRow
        ' OBsNme is seeded with the raw textbox text. The dialog is also given the same text
        ' trimmed, plus the search flag.
        officeRow.OBsNme = Me.txtTodoke_kyokudome_zip.Text
        officeRow.OBsAdr = Me.todoke_kyokudome_adr
        ' officeRow starts out holding the currently stored postal number and address. A
        ' cancelled search clears both below before they are stored.
        officeRow.OBsPslNum = Me.todoke_kyokudome_zip


        Dim drs As System.Windows.Forms.DialogResult

        ' After OK, the fields of officeRow are read back as the dialog's choice. On any other
        ' result they are overwritten below.
        drs = Z01I01V01.SubYubingyoForm.ShowSearchDialog(Me.txtTodoke_kyokudome_zip.Text.Trim(), search, officeRow)
        If drs = DialogResult.OK Then
            bResult = True

            Me.txtTodoke_kyokudome_zip.Text = officeRow.OBsNme

            ' The address is shown in parentheses only when it is non-blank. For example, "  " or
            ' Nothing both leave the label empty.
            If Not (officeRow.OBsAdr Is Nothing) AndAlso _
                    Not String.IsNullOrEmpty(officeRow.OBsAdr.Trim()) Then
                Me.lblTodoke_kyokudome.Text = String.Format("({0})", officeRow.OBsAdr)
            Else
                Me.lblTodoke_kyokudome.Text = String.Empty

            End If

        Else

            ' Any result other than OK empties the textbox, the label and both stored values.
            Me.txtTodoke_kyokudome_zip.Text = String.Empty
            Me.lblTodoke_kyokudome.Text = String.Empty
            officeRow.OBsPslNum = String.Empty
            officeRow.OBsAdr = String.Empty


        End If
        ' Both branches reach this line, so the stored zip and address always reflect the outcome
        ' of the latest search.
        Me.SetkyokudomeData(officeRow)

        Return bResult
    End Function
    ''' <summary>
    ''' 仕分け情報の更新
    ''' </summary>
    ''' <param name="postalcode"></param>
    ''' <remarks></remarks>
    Friend Sub updateShiwakeInformation(ByVal postalcode As String)
        ' Nothing and "" both become String.Empty, so the lookup never receives Nothing.
        If String.IsNullOrEmpty(postalcode) Then
            'nullを代入すると、SQL文エラーになるため、空文字列を代入しておく
            postalcode = String.Empty
        End If

        'DAOで取得する値は1行なので、変数に受けるだけとする
        Dim haiten_cd As String = String.Empty
        ' All four outputs start empty. Any value the lookup does not supply stays empty and
        ' blanks the matching label.
        Dim haiten_nm As String = String.Empty
        ' shiwake_no is read after the call below to build the barcode label.
        Dim shiwake_no As String = String.Empty
        Dim jis_cd As String = String.Empty

        '仕分け情報の呼び出し
        ServiceBase.selectShiwakeInformation(postalcode, shiwake_no, haiten_cd, haiten_nm, jis_cd)

        '仕分け番号のラベル
        If String.IsNullOrEmpty(shiwake_no) Then
            lblShiwake_no_barcode.Text = String.Empty
        Else
            ' Padding to 6 keeps the three Substring calls in range. For example, "1234" becomes
            ' "1234  " and shows as "12-34-  ", and "123456" shows as "12-34-56". Characters past
            ' the sixth are dropped: "1234567" also gives "12-34-56".
            Dim shiwake_no_right_pad As String = shiwake_no.PadRight(6)
            lblShiwake_no_barcode.Text = _
                                    String.Format("{0}-{1}-{2}", _
                                                  shiwake_no_right_pad.Substring(0, 2), _
                                                  shiwake_no_right_pad.Substring(2, 2), _
                                                  shiwake_no_right_pad.Substring(4, 2))
        End If

        '配達店名のラベル
        lblHaitatsuten_nm.Text = haiten_nm

        '既存の初期表示と互換性を持たせる変数にデータを格納
        Me.shiwake_no = shiwake_no
        Me.haiten_cd = haiten_cd

        '設定パネルに宛先地域JIS市区町村コード(右9桁)を格納
        OwnerService.setTodokeJisCd(jis_cd)

    End Sub

    ''' <summary>
    ''' 局留希望チェックによるアクション
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト。</param>
    ''' <param name="e">イベントデータ。</param>
    Private Sub chkTodoke_kyokudome_kbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTodoke_kyokudome_kbn.CheckedChanged

        ' Every check or uncheck, including the programmatic one in SetControls, goes through
        ' CheckKyokudome.
        CheckKyokudome()
    End Sub

    ''' <summary>
    ''' 局留コントロール有効化制御
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CheckKyokudome()

        '局留めチェック
        If Me.chkTodoke_kyokudome_kbn.Checked Then
            Me.txtTodoke_kyokudome_zip.Enabled = True

            Me.lblTodoke_kyokudome_zip.Enabled = True
            Me.btnSearch.Enabled = True
            Me.LinkLabel1.Enabled = True
            Me.lblTodoke_kyokudome.Enabled = True

            ' 操作者マスタを検索する
            Dim UsrLinMstRow As DataRow = _
                Z01I01V01.Entity.T070UsrLinMst.FindByPrimaryKey()

            '操作者マスタの取得
            If Not (UsrLinMstRow Is Nothing) Then
                Dim _kyokudome_mail_kbn As String
                _kyokudome_mail_kbn = DBHelper.GetString(UsrLinMstRow("kyokudome_mail_kbn"))
                If _kyokudome_mail_kbn <> "0" Then
                    Me.lblTodoke_kyokudomemail_kbn.Enabled = True
                    Me.rdoTodoke_kyokudomemail_kbn0.Enabled = True
                    Me.rdoTodoke_kyokudomemail_kbn1.Enabled = True
                End If
            Else
                Me.lblTodoke_kyokudomemail_kbn.Enabled = True
                Me.rdoTodoke_kyokudomemail_kbn0.Enabled = True
                Me.rdoTodoke_kyokudomemail_kbn1.Enabled = True
            End If

            '局留めチェックでないときに、有効にしているコントロールを無効にする
        Else
            ' IsTemplateEnable is set only on uncheck; the checked branch leaves it as it was.
            Me.lblTodoke_kyokudome_zip.IsTemplateEnable = False

            Me.txtTodoke_kyokudome_zip.Enabled = False

            Me.lblTodoke_kyokudome_zip.Enabled = False
            Me.btnSearch.Enabled = False
            Me.LinkLabel1.Enabled = False
            Me.lblTodoke_kyokudome.Enabled = False

            ' Clearing the stored data and the textbox means a later updateShiwakeInformation call
            ' sees an empty zip.
            ClearkyokudomeData()

            Me.txtTodoke_kyokudome_zip.Text = String.Empty

            Me.lblTodoke_kyokudomemail_kbn.Enabled = False
            Me.rdoTodoke_kyokudomemail_kbn0.Enabled = False
            Me.rdoTodoke_kyokudomemail_kbn1.Enabled = False

            ' The pair is reset to kbn0 while disabled. This can raise the kbn0 handler, which
            ' re-enables the other two pairs whose flags are not "0".
            Me.rdoTodoke_kyokudomemail_kbn0.Checked = True

        End If
    End Sub

    ''' <summary>
    ''' 局留めメール通知「はい」チェック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoTodoke_kyokudomemail_kbn0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoTodoke_kyokudomemail_kbn0.CheckedChanged

        ' ユーザー操作によるイベント発生か判定
        If Me.YuMailMatomeMode Then Return

        ' Everything below runs only outside YuMailMatomeMode. Any exception thrown inside is
        ' caught and ignored, so the handler never propagates it.
        Try

            ' 操作者マスタを検索する
            Dim UsrLinMstRow As DataRow = _
                Z01I01V01.Entity.T070UsrLinMst.FindByPrimaryKey()

            '操作者マスタの取得
            If Not (UsrLinMstRow Is Nothing) Then
                With Me
                    Dim _haitatsumail_kbn As String
                    _haitatsumail_kbn = DBHelper.GetString(UsrLinMstRow("haitatsumail_kbn"))
                    ' The haitatsumail pair is touched only when its flag is not "0". With kbn1
                    ' checked it is disabled and reset to kbn0; otherwise it is enabled. The
                    ' handler runs whenever kbn0 gains or loses its check, so both directions are
                    ' covered.
                    If _haitatsumail_kbn <> "0" Then

                        If Me.rdoTodoke_kyokudomemail_kbn1.Checked Then
                            '局留め希望メール通知が「しない」の場合・・・無効にする

                            .lblTodoke_haitatsumail_kbn.Enabled = False
                            .rdoTodoke_haitatsumail_kbn0.Enabled = False
                            .rdoTodoke_haitatsumail_kbn1.Enabled = False

                            ' Forcing kbn0 means a disabled haitatsumail pair never keeps a "1"
                            ' selection.
                            .rdoTodoke_haitatsumail_kbn0.Checked = True
                        Else
                            'チェックするとし、はい、いいえ有効

                            .lblTodoke_haitatsumail_kbn.Enabled = True
                            .rdoTodoke_haitatsumail_kbn0.Enabled = True
                            .rdoTodoke_haitatsumail_kbn1.Enabled = True

                        End If

                    End If


                    Dim _saihaitatsumail_kbn As String
                    _saihaitatsumail_kbn = DBHelper.GetString(UsrLinMstRow("saihaitatsumail_kbn"))
                    ' Same rule as the haitatsumail pair above, applied to the saihaitatsumail
                    ' pair and its flag.
                    If _saihaitatsumail_kbn <> "0" Then

                        If Me.rdoTodoke_kyokudomemail_kbn1.Checked Then


                            .lblTodoke_saihaitatsumail_kbn.Enabled = False
                            .rdoTodoke_saihaitatsumail_kbn0.Enabled = False
                            .rdoTodoke_saihaitatsumail_kbn1.Enabled = False

                            ' The disabled saihaitatsumail pair is reset to kbn0 in the same way.
                            .rdoTodoke_saihaitatsumail_kbn0.Checked = True

                        Else
                            'チェックするとし、はい、いいえ有効

                            .lblTodoke_saihaitatsumail_kbn.Enabled = True
                            .rdoTodoke_saihaitatsumail_kbn0.Enabled = True
                            .rdoTodoke_saihaitatsumail_kbn1.Enabled = True

                        End If
                    End If

                End With

            End If


        Catch ex As Exception

        End Try
    End Sub

End Class
