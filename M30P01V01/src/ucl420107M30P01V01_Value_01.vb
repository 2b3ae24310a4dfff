''' <summary>
''' A user control ties a date label to a date text box, its picker button and two time radio
''' buttons, and fills the text box from a modal date dialog. When the user confirms with OK, it
''' raises IsTextChange, then writes the selected date.
''' </summary>
Public Class ucl420107M30P01V01_Value_01

    ''' <summary>
    ''' Set to True only when a date is chosen in the dialog, and nothing here resets it.
    ''' </summary>
    Public IsTextChange As Boolean = False

    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Wiring runs only at run time, not in the designer.
        If DesignMode = False Then

            ' ラベルの連動コントロールを設定
            Me.lblHaisoyoteidate.CommandControls.Add(Me.txtHaisoyoteidd_ymd)

            Me.lblHaisoyoteidate.CommandControls.Add(Me.btnHaisoyoteidd_ymd)

            Me.lblHaisoyoteidate.CommandControls.Add(Me.rdoHaisoyoteitime_kbn1)
            Me.lblHaisoyoteidate.CommandControls.Add(Me.rdoHaisoyoteitime_kbn2)

            Me.m_Controls.Add(Me.txtHaisoyoteidd_ymd)

            Me.m_Controls.Add(Me.rdoHaisoyoteitime_kbn1)
            Me.m_Controls.Add(Me.rdoHaisoyoteitime_kbn2)


        End If
    End Sub

    Private Sub btnHaisoyoteidd_ymd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHaisoyoteidd_ymd.Click

        Using jikanShowForm As New Z01I01V01.SubDateForm

            If jikanShowForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The flag is set before the value is assigned, so anything reacting to the value
                ' change already sees it.
                IsTextChange = True
                Me.txtHaisoyoteidd_ymd.Value = jikanShowForm.SelectDate()
            End If
        End Using
    End Sub
End Class
