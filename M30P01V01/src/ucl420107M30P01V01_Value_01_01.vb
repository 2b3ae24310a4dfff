' A data-entry panel for dates and reference numbers. On load at runtime, each caption label is
' linked to its input controls, and the value-holding inputs are registered in m_Controls. The
' three date buttons each open a SubDateForm dialog and copy its SelectDate into the matching
' field. Only the shipping-date button also sets IsTextChange. The customer-number box is cleared
' whenever its text breaks the half-width rules.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Public Class ucl420107M30P01V01_Value_01_01
    '2013/10/10 発送日変更 add start
    Public IsTextChange As Boolean = False
    '2013/10/10 発送日変更 add end
    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The wiring runs only at runtime, so the Windows Forms designer never executes it.
        If Not DesignMode Then

            ' The shipping-date label gets four controls: the text box, the picker button and both
            ' time radio buttons.
            lblHaisoyoteidd_ymd.CommandControls.Add(txtHaisoyoteidd_ymd)
            lblHaisoyoteidd_ymd.CommandControls.Add(btnHaisoyoteidd_ymd)
            lblHaisoyoteidd_ymd.CommandControls.Add(rdoHaisoyoteitime_kbn1)
            lblHaisoyoteidd_ymd.CommandControls.Add(rdoHaisoyoteitime_kbn2)

            lblSyukka_kigen_ymd.CommandControls.Add(txtSyukka_kigen_ymd)
            lblSyukka_kigen_ymd.CommandControls.Add(btnSyukka_kigen_ymd)

            lblTochaku_kigen_ymd.CommandControls.Add(txtTochaku_kigen_ymd)
            lblTochaku_kigen_ymd.CommandControls.Add(btnTochaku_kigen_ymd)

            lblOkyakusama_kanri_no.CommandControls.Add(txtOkyakusama_kanri_no)
            lblJyuchu_no.CommandControls.Add(txtJyuchu_no)
            lblTsuiseki_no.CommandControls.Add(txtTsuiseki_no)
            lblDaihyo_tsuiseki_no.CommandControls.Add(txtDaihyo_tsuiseki_no)

            ' Only controls that hold values are registered here; the picker buttons are left out.
            m_Controls.Add(txtHaisoyoteidd_ymd)
            m_Controls.Add(rdoHaisoyoteitime_kbn1)
            m_Controls.Add(rdoHaisoyoteitime_kbn2)
            m_Controls.Add(txtSyukka_kigen_ymd)
            m_Controls.Add(txtTochaku_kigen_ymd)
            m_Controls.Add(txtOkyakusama_kanri_no)
            m_Controls.Add(txtJyuchu_no)
            m_Controls.Add(txtTsuiseki_no)
            m_Controls.Add(txtDaihyo_tsuiseki_no)

        End If
    End Sub

    Private Sub btnUketsuke_ymd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As New jp.pelrora.LabelPrintClient.Z01I01V01.SubDateForm
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then

        End If
    End Sub

    Private Sub btnHaisoyoteidd_ymd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHaisoyoteidd_ymd.Click
        ' Using disposes the dialog after each pick, and Cancel leaves both the field and the flag
        ' unchanged.
        Using f As New jp.pelrora.LabelPrintClient.Z01I01V01.SubDateForm
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                '2013/10/10 発送日変更 add start
                IsTextChange = True
                txtHaisoyoteidd_ymd.Value = f.SelectDate
                '2013/10/10 発送日変更 add end
            End If
        End Using
    End Sub

    Private Sub btnSyukka_kigen_ymd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyukka_kigen_ymd.Click
        Using f As New jp.pelrora.LabelPrintClient.Z01I01V01.SubDateForm
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtSyukka_kigen_ymd.Value = f.SelectDate
            End If
        End Using
    End Sub

    Private Sub btnTochaku_kigen_ymd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTochaku_kigen_ymd.Click
        Using f As New jp.pelrora.LabelPrintClient.Z01I01V01.SubDateForm
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtTochaku_kigen_ymd.Value = f.SelectDate
            End If
        End Using
    End Sub

    Private Sub txtOkyakusama_kanri_no_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOkyakusama_kanri_no.TextChanged
        ' The cast assumes the event always comes from a TextBox.
        Dim editway As TextBox = CType(sender, TextBox)

        Try
            ' These checks run only while the IME is disabled on the box; in other modes any text
            ' is kept.
            If editway.ImeMode = System.Windows.Forms.ImeMode.Disable Then
                Dim editcontent As String = editway.Text
                '入力文字の長さ判定
                If editcontent.Length <> System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(editcontent) Then
                    editway.Text = String.Empty
                    Return
                End If

                '英数字記号半角スペースのみのテキスト設定項目の属性に式を追加する。
                If Validator.IsDigitOrLetterOrSymbolOrHalfSpace(editcontent) = False Then
                    ' Either check wipes the whole entry, not just the bad character. Clearing it
                    ' raises TextChanged again with an empty string, which passes the length
                    ' check.
                    editway.Text = String.Empty
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


End Class
