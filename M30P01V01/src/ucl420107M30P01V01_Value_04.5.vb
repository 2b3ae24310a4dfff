' Keeps the rdoTodoke_kyokudomemail_kbn radio pair and its label in step with the
' rdoTodoke_haitatsumail_kbn1 and rdoTodoke_saihaitatsumail_kbn1 radios on this group box. Both
' CheckedChanged handlers run the same check. They stop early in YuMailMatomeMode or at design
' time, then read the T070UsrLinMst row and stop when its kyokudome_mail_kbn column is "0".
' Otherwise, while chkTodoke_kyokudome_kbn and rdoTodoke_kyokudomemail_kbn0 are both checked,
' either kbn1 radio being checked locks the kyokudomemail controls with kbn0 selected, and neither
' being checked unlocks them.
Option Explicit On
Option Strict Off
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports Priralor.Connection

Partial Public Class ucl420107M30P01V01_Value_04
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    ''' <summary>
    ''' Fires on both checking and unchecking, so this handler can lock the kyokudomemail controls
    ''' on one change and unlock them on the next.
    ''' </summary>
    Private Sub rdoTodoke_haitatsumail_kbn1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoTodoke_haitatsumail_kbn1.CheckedChanged
        ' In YuMailMatomeMode the kyokudomemail controls keep whatever Enabled and Checked state
        ' they already have.
        If YuMailMatomeMode = True Then
            Return
        End If

        If Not Me.DesignMode Then
            ' FindByPrimaryKey is called without a key; a Nothing result goes to the Else branch,
            ' which applies the same rule but skips the kyokudome_mail_kbn check.
            Dim drT070UsrLinMst As DataRow = Entity.T070UsrLinMst.FindByPrimaryKey()
            If drT070UsrLinMst IsNot Nothing Then
                ' A value of "0" switches the rule off for this row, leaving the controls as they
                ' are.
                If DBHelper.GetString(drT070UsrLinMst("kyokudome_mail_kbn")) = "0" Then
                    Exit Sub
                End If
                ' Both conditions guard both branches, so while kbn1 of the kyokudomemail pair is
                ' selected or the checkbox is clear, nothing is locked or unlocked.
                If Me.chkTodoke_kyokudome_kbn.Checked AndAlso Me.rdoTodoke_kyokudomemail_kbn0.Checked Then
                    ' Either kbn1 radio is enough, not only this handler's own. For example,
                    ' unchecking haitatsumail kbn1 while saihaitatsumail kbn1 stays checked keeps
                    ' the lock.
                    If Me.rdoTodoke_haitatsumail_kbn1.Checked Or Me.rdoTodoke_saihaitatsumail_kbn1.Checked Then
                        Me.rdoTodoke_kyokudomemail_kbn1.Enabled = False
                        Me.rdoTodoke_kyokudomemail_kbn0.Enabled = False
                        Me.lblTodoke_kyokudomemail_kbn.Enabled = False
                        ' Selects kbn0 after disabling the pair, so the locked pair always shows
                        ' kbn0.
                        Me.rdoTodoke_kyokudomemail_kbn0.Checked = True
                    Else
                        ' Neither kbn1 radio is checked, so the user may choose the kyokudomemail
                        ' value again.
                        Me.rdoTodoke_kyokudomemail_kbn1.Enabled = True
                        Me.rdoTodoke_kyokudomemail_kbn0.Enabled = True
                        Me.lblTodoke_kyokudomemail_kbn.Enabled = True
                    End If
                End If
            Else
                If Me.chkTodoke_kyokudome_kbn.Checked AndAlso Me.rdoTodoke_kyokudomemail_kbn0.Checked Then
                    If Me.rdoTodoke_haitatsumail_kbn1.Checked Or Me.rdoTodoke_saihaitatsumail_kbn1.Checked Then
                        Me.rdoTodoke_kyokudomemail_kbn1.Enabled = False
                        Me.rdoTodoke_kyokudomemail_kbn0.Enabled = False
                        Me.lblTodoke_kyokudomemail_kbn.Enabled = False
                        Me.rdoTodoke_kyokudomemail_kbn0.Checked = True
                    Else
                        Me.rdoTodoke_kyokudomemail_kbn1.Enabled = True
                        Me.rdoTodoke_kyokudomemail_kbn0.Enabled = True
                        Me.lblTodoke_kyokudomemail_kbn.Enabled = True
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Applies the same rule as the handler above, fired by rdoTodoke_saihaitatsumail_kbn1.
    ''' Changing one handler without the other would make the lock depend on which radio changed
    ''' last.
    ''' </summary>
    Private Sub rdoTodoke_saihaitatsumail_kbn1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoTodoke_saihaitatsumail_kbn1.CheckedChanged
        If YuMailMatomeMode = True Then
            Return
        End If
        If Not Me.DesignMode Then
            Dim drT070UsrLinMst As DataRow = Entity.T070UsrLinMst.FindByPrimaryKey()
            If drT070UsrLinMst IsNot Nothing Then
                If DBHelper.GetString(drT070UsrLinMst("kyokudome_mail_kbn")) = "0" Then
                    Exit Sub
                End If
                If Me.chkTodoke_kyokudome_kbn.Checked AndAlso Me.rdoTodoke_kyokudomemail_kbn0.Checked Then
                    If Me.rdoTodoke_haitatsumail_kbn1.Checked Or Me.rdoTodoke_saihaitatsumail_kbn1.Checked Then
                        Me.rdoTodoke_kyokudomemail_kbn1.Enabled = False
                        Me.rdoTodoke_kyokudomemail_kbn0.Enabled = False
                        Me.lblTodoke_kyokudomemail_kbn.Enabled = False
                        Me.rdoTodoke_kyokudomemail_kbn0.Checked = True
                    Else
                        Me.rdoTodoke_kyokudomemail_kbn1.Enabled = True
                        Me.rdoTodoke_kyokudomemail_kbn0.Enabled = True
                        Me.lblTodoke_kyokudomemail_kbn.Enabled = True
                    End If
                End If
            Else
                If Me.chkTodoke_kyokudome_kbn.Checked AndAlso Me.rdoTodoke_kyokudomemail_kbn0.Checked Then
                    If Me.rdoTodoke_haitatsumail_kbn1.Checked Or Me.rdoTodoke_saihaitatsumail_kbn1.Checked Then
                        Me.rdoTodoke_kyokudomemail_kbn1.Enabled = False
                        Me.rdoTodoke_kyokudomemail_kbn0.Enabled = False
                        Me.lblTodoke_kyokudomemail_kbn.Enabled = False
                        Me.rdoTodoke_kyokudomemail_kbn0.Checked = True
                    Else
                        Me.rdoTodoke_kyokudomemail_kbn1.Enabled = True
                        Me.rdoTodoke_kyokudomemail_kbn0.Enabled = True
                        Me.lblTodoke_kyokudomemail_kbn.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub
End Class
