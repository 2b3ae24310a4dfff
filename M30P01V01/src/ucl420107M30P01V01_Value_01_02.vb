' A user control for a delivery date, two time options and three number fields. On load it links
' each input to its label and adds it to m_Controls. The date button opens a modal SubDateForm,
' copies the chosen date into the date box and sets IsTextChange. The customer number box is
' cleared when, with IME disabled, its text contains multi-byte characters or fails the validator.
Option Strict On

Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Public Class ucl420107M30P01V01_Value_01_02

    ''' <summary>
    ''' Set to True only after a date is picked from the dialog; nothing in this control resets it.
    ''' </summary>
    Public IsTextChange As Boolean = False

    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Skips the wiring inside the designer, where the runtime collections are not in use.
        If Not Me.DesignMode Then

            Me.lblHaisoyoteidd_ymd.CommandControls.Add(Me.txtHaisoyoteidd_ymd)
            Me.lblHaisoyoteidd_ymd.CommandControls.Add(Me.btnHaisoyoteidd_ymd)
            Me.lblHaisoyoteidd_ymd.CommandControls.Add(Me.rdoHaisoyoteitime_kbn1)
            Me.lblHaisoyoteidd_ymd.CommandControls.Add(Me.rdoHaisoyoteitime_kbn2)

            Me.lblOkyakusama_kanri_no.CommandControls.Add(Me.txtOkyakusama_kanri_no)
            Me.lblJyuchu_no.CommandControls.Add(Me.txtJyuchu_no)
            Me.lblTsuiseki_no.CommandControls.Add(Me.txtTsuiseki_no)

            Call Me.m_Controls.Add(Me.txtHaisoyoteidd_ymd)
            Call Me.m_Controls.Add(Me.rdoHaisoyoteitime_kbn1)
            Call Me.m_Controls.Add(Me.rdoHaisoyoteitime_kbn2)
            Call Me.m_Controls.Add(Me.txtOkyakusama_kanri_no)
            Call Me.m_Controls.Add(Me.txtJyuchu_no)
            Call Me.m_Controls.Add(Me.txtTsuiseki_no)

        End If

    End Sub

    Private Sub btnUketsuke_ymd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim subFrm As New SubDateForm

        If subFrm.ShowDialog() = DialogResult.OK Then
        End If

    End Sub

    Private Sub btnHaisoyoteidd_ymd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHaisoyoteidd_ymd.Click

        ' Using disposes the dialog after each pick, whether or not it was confirmed.
        Using subFrm As New SubDateForm

            If subFrm.ShowDialog() = DialogResult.OK Then
                IsTextChange = True
                Me.txtHaisoyoteidd_ymd.Value = subFrm.SelectDate
            End If
        End Using

    End Sub

    Private Sub txtOkyakusama_kanri_no_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOkyakusama_kanri_no.TextChanged
        Dim txt As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        ' Any exception during the check is swallowed and the text is left as typed.
        Try
            If (txt.ImeMode = Windows.Forms.ImeMode.Disable) Then
                Dim str As String = txt.Text
                ' A Shift_JIS byte count larger than the character count means at least one
                ' double-byte character. For example, "AB" gives 2 and 2, but one full-width
                ' letter gives 1 character and 2 bytes.
                If str.Length <> System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(str) Then
                    txt.Text = String.Empty
                Else
                    If Not Utility.Validator.IsDigitOrLetterOrSymbolOrHalfSpace(str) Then
                        txt.Text = String.Empty
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub


End Class
