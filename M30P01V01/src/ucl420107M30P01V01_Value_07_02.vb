' Holds the label-print option inputs (handling checkboxes, size combo, order date, law-type
' radios, transport count and the collection-amount aggregation checkbox) and decides which of
' them apply to a record. On load, each caption label is linked to its input controls through
' CommandControls, and the value-holding inputs are registered in m_Controls. SetView copies a
' head row into a new registration record and picks a BizCommon lookup by input_kbn to obtain
' kogituka_kbn. That result drives visibility and returns True only when it ends as "2". setSize
' reloads the size list while keeping the current choice, and the date button fills txtOrderYmd
' from a calendar dialog.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Biz
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Public Class ucl420107M30P01V01_Value_07_02

    ''' <summary>
    ''' SetView sets this to False on the branch that hides the aggregation checkbox; nothing in
    ''' this class sets it to True.
    ''' </summary>
    Public chkHikikaekin_syuyaku_kbnVisible As Boolean

    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' In the designer the wiring below is skipped, and so is setSize, which reads a master
        ' table.
        If Me.DesignMode Then
            Return
        End If

        ' Runs before any item is selected, so the saved selection is blank and no missing-size
        ' message can appear here.
        setSize("01")

        ' lblNote heads the five handling labels, and each of those labels in turn heads its own
        ' checkbox, giving a two-level grouping.
        lblNote.CommandControls.Add(lblWaremono_kbn)
        lblNote.CommandControls.Add(lblBinrui_kbn)
        lblNote.CommandControls.Add(lblShitadumi_ng_kbn)
        lblNote.CommandControls.Add(lblNamamono_kbn)
        lblNote.CommandControls.Add(lblSakasama_ng_kbn)

        lblWaremono_kbn.CommandControls.Add(chkWaremono_kbn)
        lblBinrui_kbn.CommandControls.Add(chkBinrui_kbn)
        lblShitadumi_ng_kbn.CommandControls.Add(chkShitadumi_ng_kbn)
        lblNamamono_kbn.CommandControls.Add(chkNamamono_kbn)
        lblSakasama_ng_kbn.CommandControls.Add(chkSakasama_ng_kbn)

        lblSize_kbn.CommandControls.Add(cmbSize_kbn)
        lblOrderYmd.CommandControls.Add(txtOrderYmd)
        lblOrderYmd.CommandControls.Add(btnOrderYmd)

        lblOver_25kg_kbn.CommandControls.Add(chkOver_25kg_kbn)

        lblHorei_sbt.CommandControls.Add(rdoHorei_sbt0)
        lblHorei_sbt.CommandControls.Add(rdoHorei_sbt1)
        lblHorei_sbt.CommandControls.Add(rdoHorei_sbt2)

        lblYuso_kosu.CommandControls.Add(txtYuso_kosu)

        lblHikikaekin_syuyaku_kbn.CommandControls.Add(chkHikikaekin_syuyaku_kbn)

        ' Only inputs that hold values are registered; btnOrderYmd and the labels are not.
        Me.m_Controls.Add(chkWaremono_kbn) '入力チェックに対象にする
        Me.m_Controls.Add(chkBinrui_kbn)
        Me.m_Controls.Add(chkShitadumi_ng_kbn)
        Me.m_Controls.Add(chkNamamono_kbn)
        Me.m_Controls.Add(chkSakasama_ng_kbn)
        Me.m_Controls.Add(cmbSize_kbn)
        Me.m_Controls.Add(txtOrderYmd)
        Me.m_Controls.Add(chkOver_25kg_kbn)
        Me.m_Controls.Add(rdoHorei_sbt0)
        Me.m_Controls.Add(rdoHorei_sbt1)
        Me.m_Controls.Add(rdoHorei_sbt2)
        Me.m_Controls.Add(txtYuso_kosu)
        Me.m_Controls.Add(chkHikikaekin_syuyaku_kbn)

    End Sub

    ''' <summary>
    ''' 発行区分
    ''' </summary>
    Public Function SetView(ByVal argData As Entity.T070DTplpcPlnTrxHer.HeadRow) As Boolean

        'DB登録用
        Dim dataT070DpcPlnTrxHer As Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData
        ' A fresh record gets only the fields copied below plus the IDs, and it is the record
        ' passed to the BizCommon lookups.
        dataT070DpcPlnTrxHer = New Entity.T070DpcPlnTrxHer.T070DpcPlnTrxData()

        dataT070DpcPlnTrxHer.Head.yubin_sbt = argData.yubin_sbt
        dataT070DpcPlnTrxHer.Head.horei_sbt = argData.horei_sbt
        dataT070DpcPlnTrxHer.Head.motochaku_sbt = argData.motochaku_sbt
        dataT070DpcPlnTrxHer.Head.daibiki_sbt = argData.daibiki_sbt

        dataT070DpcPlnTrxHer.Head.kakitome_security_sbt = argData.kakitome_security_sbt
        dataT070DpcPlnTrxHer.Head.kukoriyo_kbn = argData.kukoriyo_kbn
        dataT070DpcPlnTrxHer.Head.leisure_kbn = argData.leisure_kbn
        dataT070DpcPlnTrxHer.Head.over_25kg_kbn = argData.over_25kg_kbn
        dataT070DpcPlnTrxHer.Head.haitatsu_zon_shiteiyubin_sbt = argData.haitatsu_zon_shiteiyubin_sbt
        dataT070DpcPlnTrxHer.Head.haitatsushitei_sbt = argData.haitatsushitei_sbt
        dataT070DpcPlnTrxHer.Head.haitatsushitei_yobi_sbt = argData.haitatsushitei_yobi_sbt
        dataT070DpcPlnTrxHer.Head.jigyoshoshishobako_kbn = argData.jigyoshoshishobako_kbn
        dataT070DpcPlnTrxHer.Head.yumail_spsiyo_kbn = argData.yumail_spsiyo_kbn

        ' For any combination other than motochaku "0" with daibiki "1", the checkbox is hidden
        ' and the record's copies are forced to "0"/"1". argData keeps its own values, so the
        ' later checks still see the originals. For example, with motochaku "1" and daibiki "0",
        ' the record gets "0"/"1" but the branch at the end takes the not-"0"/"1" path.
        If (argData.motochaku_sbt = "0" And argData.daibiki_sbt = "1") Then
            '引換金集約（必須）
        Else
            chkHikikaekin_syuyaku_kbn.Visible = False
            chkHikikaekin_syuyaku_kbn.Checked = False
            lblHikikaekin_syuyaku_kbn.Visible = False
            dataT070DpcPlnTrxHer.Head.motochaku_sbt = "0"
            dataT070DpcPlnTrxHer.Head.daibiki_sbt = "1"
        End If

        'マスタの項目取得
        Dim dtpSTG As DataRow
        ' The master row is only tested for existence. A missing row returns False before
        ' kogituka_kbn is worked out, and the hiding from the block above may already have
        ' happened.
        dtpSTG = Entity.T070SigStgMst.FindByPrimaryKey("25", argData.horei_sbt)
        If dtpSTG Is Nothing Then
            Return False
        End If


        dataT070DpcPlnTrxHer.Head.com_member_id = argData.com_member_id '会員ID
        dataT070DpcPlnTrxHer.Head.com_pc_id = argData.com_pc_id 'パソコンID

        '会員IDの有無を確認し、未入力の場合にシステムコンテキストから取得
        If Utility.Core.ReplaceNullValueAsString(dataT070DpcPlnTrxHer.Head.com_member_id, "").Trim = "" Then
            dataT070DpcPlnTrxHer.Head.com_member_id = Configuration.SystemContext.ComMemberID
        End If
        'パソコンIDの有無を確認し、未入力の場合にシステムコンテキストから取得
        If Utility.Core.ReplaceNullValueAsString(dataT070DpcPlnTrxHer.Head.com_pc_id, "").Trim = "" Then
            dataT070DpcPlnTrxHer.Head.com_pc_id = Configuration.SystemContext.ComPcID
        End If

        'ユーザIDの有無を確認し、未入力の場合にシステムコンテキストから取得
        If Utility.Core.ReplaceNullValueAsString(dataT070DpcPlnTrxHer.Head.login_user_id, "").Trim = "" Then
            dataT070DpcPlnTrxHer.Head.login_user_id = Configuration.SystemContext.LoginUserID
        End If

        '代引区分取得処理Begin ----------------------------------------------------------------------
        Dim dtDaibikiKbn As New DataTable
        Dim dayobi_kin_class As DataRow = Nothing
        Dim kogituka_dnoban_class As New DataTable

        Dim kogituka_kbn As String = String.Empty
        Dim kogituka_dnoban_class_segwt As New DataTable
        Dim kogituka_dnoban_class_seg As New DataTable

        ' For each lookup, a False result forces kogituka_kbn to "1". For input_kbn "7", the
        ' choice depends on the user's siten_ren_kahi_kbn. A value other than "1" or "2" only
        ' shows an error, so kogituka_kbn stays String.Empty, is not "2", and SetView returns
        ' False.
        Select Case argData.input_kbn
            Case "1", "3", "2", "4"
                If BizCommon.GetDaibikiKbnStandard(dataT070DpcPlnTrxHer, dayobi_kin_class _
                                                    , kogituka_dnoban_class, kogituka_kbn, BizCommon.GETKIND.Normal) = False Then
                    kogituka_kbn = "1"
                End If
            Case "5"
                If BizCommon.GetDaibikiKbnSyukka(dataT070DpcPlnTrxHer, dayobi_kin_class _
                                    , kogituka_dnoban_class, kogituka_kbn, BizCommon.GETKIND.Normal) = False Then
                    kogituka_kbn = "1"
                End If
            Case "7"
                'ログインユーザの所属情報を取得
                Dim targetUser As DataRow
                ' The member, PC and user IDs resolved above are the keys for the member lookup.
                targetUser = Entity.T070MemberLinDic.GetMemberLinDic(dataT070DpcPlnTrxHer.Head.com_member_id, dataT070DpcPlnTrxHer.Head.com_pc_id, dataT070DpcPlnTrxHer.Head.login_user_id)
                If targetUser IsNot Nothing Then
                    If targetUser("siten_ren_kahi_kbn").ToString = "1" Then '支店連携対象の場合
                        If BizCommon.GetDaibikiKbnShitenCyokusetsu(dataT070DpcPlnTrxHer, dayobi_kin_class _
                                            , kogituka_dnoban_class, kogituka_dnoban_class_segwt _
                                            , kogituka_kbn, BizCommon.GETKIND.Normal) = False Then
                            kogituka_kbn = "1"
                        End If

                    ElseIf targetUser("siten_ren_kahi_kbn").ToString = "2" Then '全国連携対象の場合
                        If BizCommon.GetDaibikiKbnZenkoku(dataT070DpcPlnTrxHer, dayobi_kin_class _
                                     , kogituka_dnoban_class, kogituka_dnoban_class_segwt, kogituka_dnoban_class_seg _
                                     , kogituka_kbn, BizCommon.GETKIND.Normal) = False Then
                            kogituka_kbn = "1"
                        End If
                    Else
                        'ここの処理は呼ばれない
                        MessageBox.Show(jp.pelrora.LabelPrintClient.Z01I01V01.Utility.MessageManger.GetMessage("E0742019048"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Else
                    ' With no member row, the code falls back to "1" just as a failed lookup does.
                    Utility.WriteTraceLog.WriteTraceLog("論理矛盾", "支店連携可否区分が取得できませんでした。")
                    kogituka_kbn = "1"
                End If
            Case Else
                ' An unknown input_kbn is logged and treated like a failed lookup.
                Utility.WriteTraceLog.WriteTraceLog("論理矛盾", "argData.Head.input_kbn（画面の種別）が存在しません。")
                kogituka_kbn = "1"
        End Select

        '代引区分取得処理End ----------------------------------------------------------------------

        '宛名部のみ再印字の場合
        If kogituka_kbn = "2" AndAlso argData.print_no.Equals(String.Empty) = False Then
            Dim dtLabel As DataTable = Entity.T070PrtLblCnfMst.GetPrintNoData(dataT070DpcPlnTrxHer, argData.print_no)
            If dtLabel.Rows.Count > 0 AndAlso Core.ReplaceNullValueAsString(dtLabel.Rows(0)("yobi9_kbn"), String.Empty).Trim.Equals("1") = True Then
                '宛名部のみ再印字で「ｼｽﾃﾑ取扱無の場合①」なら契約パターンに関わらずフィールドは制御されるため印字確認の対象フィールドなし
                kogituka_kbn = "1"
            End If
        End If

        '印字確認の対象となるドメイン項目の選択．
        If kogituka_kbn <> "2" Then
            'hikikaekin_syuyaku_kbn/引換金集約区分
            chkHikikaekin_syuyaku_kbn.Visible = False
            ' On this path the aggregation checkbox, its label and the public flag are all
            ' cleared, whatever the original combination.
            chkHikikaekin_syuyaku_kbnVisible = False
            chkHikikaekin_syuyaku_kbn.Checked = False
            lblHikikaekin_syuyaku_kbn.Visible = False
            ' When the original data is motochaku "0" with daibiki "1", the transport count is
            ' hidden and emptied; otherwise it is shown. Either way the result is False.
            If (argData.motochaku_sbt = "0" And argData.daibiki_sbt = "1") Then
                lblYuso_kosu.Visible = False
                txtYuso_kosu.Visible = False
                txtYuso_kosu.Text = String.Empty
                '必須
            Else
                lblYuso_kosu.Visible = True
                txtYuso_kosu.Visible = True
            End If
            Return False
        Else
            'hikikaekin_syuyaku_kbn/引換金集約区分
            chkHikikaekin_syuyaku_kbn.Visible = False
            lblHikikaekin_syuyaku_kbn.Visible = False
            If (argData.motochaku_sbt = "0" And argData.daibiki_sbt = "1") Then
                ' The checkbox stays hidden even here, so the checked state is set for that
                ' combination without the user seeing it.
                chkHikikaekin_syuyaku_kbn.Checked = True
                'チェックのみ
            Else
                chkHikikaekin_syuyaku_kbn.Checked = False
            End If
            ' On the "2" path the transport count is always shown, and True is returned.
            lblYuso_kosu.Visible = True
            txtYuso_kosu.Visible = True
            Return True
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the size list for sizeKbn and then tries to reselect the value that was chosen
    ''' before the rebuild.
    ''' </summary>
    Public Sub setSize(ByVal sizeKbn As String)

        Dim dtSize As DataTable

        '選択中の値を退避
        Dim selectedValue As String = String.Empty
        If cmbSize_kbn.SelectedValue IsNot Nothing Then
            selectedValue = cmbSize_kbn.SelectedValue.ToString
        End If

        'データソースをクリア
        cmbSize_kbn.ValueMember = "VALUE"
        cmbSize_kbn.DisplayMember = "TEXT"
        dtSize = New DataTable
        ' "**" builds a one-row list whose value is "060" with empty text. Any other key loads
        ' master rows and inserts a blank row at index 0 so the user can choose nothing.
        If sizeKbn.Equals("**") Then
            dtSize.Columns.Add("VALUE", GetType(String))
            dtSize.Columns.Add("TEXT", GetType(String))
            Dim dr1 As DataRow = dtSize.NewRow
            dr1.Item("VALUE") = "060"
            dr1.Item("TEXT") = String.Empty
            dtSize.Rows.Add(dr1)
        Else
            dtSize = T050YpkSiz.FindByPrimaryKey(sizeKbn)
            Dim dr1 As DataRow = dtSize.NewRow
            dr1.Item("VALUE") = ""
            dr1.Item("TEXT") = ""
            dtSize.Rows.InsertAt(dr1, 0)
        End If
        cmbSize_kbn.DataSource = dtSize
        Dim flag As Boolean = False
        ' Items are data rows here, which is why they can be indexed by column name. The loop does
        ' not stop at a match, so with duplicate values the last matching index wins.
        For i As Integer = 0 To cmbSize_kbn.Items.Count - 1
            If cmbSize_kbn.Items(i)("VALUE").ToString.Trim = selectedValue.Trim Then
                cmbSize_kbn.SelectedIndex = i
                flag = True
            End If
        Next
        ' A blank previous value never triggers the message. For example, if "080" was selected
        ' and the new list lacks it, the message is shown and the selection the data binding made
        ' is left as it is.
        If Not flag And Not (selectedValue.Trim = String.Empty) Then
            MessageBox.Show("このサイズがありません。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Only an OK result copies SelectDate into txtOrderYmd; the Using block disposes of the dialog
    ''' either way.
    ''' </summary>
    Private Sub btnOrderYmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOrderYmd.Click

        '受け付け日付をカレンダーから取得する。
        Using SubDateForm As New SubDateForm

            'サブフォームを開き、戻り値を待つ

            Dim rd As DialogResult = SubDateForm.ShowDialog()
            If rd = DialogResult.OK Then
                '戻り値が０ＫならラベルにSelectDateを渡す
                txtOrderYmd.Value = SubDateForm.SelectDate
            End If
        End Using
    End Sub
End Class
