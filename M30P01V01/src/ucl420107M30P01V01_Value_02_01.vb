''' <summary>
''' Runs once on load, outside the designer, to fill the print-number dropdown from label print
''' configuration rows and to link each caption label with the input controls beside it. The same
''' inputs are then added to the inherited m_Controls collection. Their order there differs from the
''' caption order: rdoYubin_sbt2 comes before rdoYubin_sbt1, and rdoKakitome_security_sbt2 before
''' rdoKakitome_security_sbt1.
''' </summary>
Public Class ucl420107M30P01V01_Value_02_01

    Private Sub goirai_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Skipping this block in the designer keeps the database query from running while the form
        ' is being edited.
        If Not Me.DesignMode Then

            ' ドロップダウン項目設定
            Dim ddis As New Z01I01V01.Controls.DropDownItems
            ' A leading blank item with a Nothing value lets the user leave the print number
            ' unset.
            ddis.Add(Nothing, String.Empty)

            Dim dt As DataTable = Z01I01V01.Entity.T070PrtLblCnfMst.SelectPrintNoDropDownItems()
            For Each dr As DataRow In dt.Rows
                ' A null comprint_no becomes an empty string and is then trimmed, while the
                ' display name below is not trimmed.
                Dim value As String = Z01I01V01.Utility.Core.ReplaceNullValueAsString(dr("comprint_no"), String.Empty).Trim
                Dim term As String = Z01I01V01.Utility.Core.ReplaceNullValueAsString(dr("report_type_nm"), String.Empty)
                ddis.Add(value, term)
            Next

            ' ドロップダウン設定
            cmbPrint_no.SetItems(ddis)
            ' A count of 2 means the blank item plus exactly one database row, so that sole row is
            ' preselected. With zero rows only the blank item remains.
            If Me.cmbPrint_no.Items.Count = 2 Then
                Me.cmbPrint_no.SelectedIndex = 1
            End If
            dt.Dispose()

            ' The number 4 has no rdoYubin_sbt control, so the sequence jumps from 3 to 5.
            Me.lblYubin_sbt.CommandControls.Add(Me.rdoYubin_sbt1)
            Me.lblYubin_sbt.CommandControls.Add(Me.rdoYubin_sbt2)
            Me.lblYubin_sbt.CommandControls.Add(Me.rdoYubin_sbt3)
            Me.lblYubin_sbt.CommandControls.Add(Me.rdoYubin_sbt5)
            Me.lblYubin_sbt.CommandControls.Add(Me.rdoYubin_sbt6)
            Me.lblYubin_sbt.CommandControls.Add(Me.rdoYubin_sbt7)
            Me.lblYubin_sbt.CommandControls.Add(Me.rdoYubin_sbt8)
            Me.lblYubin_sbt.CommandControls.Add(Me.rdoYubin_sbt9)

            Me.lblPrint_no.CommandControls.Add(Me.cmbPrint_no)

            Me.lblDaibiki_sbt.CommandControls.Add(Me.rdoDaibiki_sbt0)
            Me.lblDaibiki_sbt.CommandControls.Add(Me.rdoDaibiki_sbt1)

            Me.lblKakitome_security_sbt.CommandControls.Add(Me.rdoKakitome_security_sbt0)
            Me.lblKakitome_security_sbt.CommandControls.Add(Me.rdoKakitome_security_sbt1)
            Me.lblKakitome_security_sbt.CommandControls.Add(Me.rdoKakitome_security_sbt2)
            Me.lblKakitome_security_sbt.CommandControls.Add(Me.rdoKakitome_security_sbt3)

            Me.lblSongaiyosyo_amn.CommandControls.Add(Me.txtSongaiyosyo_amn)

            Me.m_Controls.Add(Me.rdoYubin_sbt2)
            Me.m_Controls.Add(Me.rdoYubin_sbt3)
            Me.m_Controls.Add(Me.rdoYubin_sbt1)
            Me.m_Controls.Add(Me.rdoYubin_sbt5)
            Me.m_Controls.Add(Me.rdoYubin_sbt6)
            Me.m_Controls.Add(Me.rdoYubin_sbt7)
            Me.m_Controls.Add(Me.rdoYubin_sbt8)
            Me.m_Controls.Add(Me.rdoYubin_sbt9)
            Me.m_Controls.Add(Me.cmbPrint_no)
            Me.m_Controls.Add(Me.rdoDaibiki_sbt0)
            Me.m_Controls.Add(Me.rdoDaibiki_sbt1)
            Me.m_Controls.Add(Me.rdoKakitome_security_sbt0)
            Me.m_Controls.Add(Me.rdoKakitome_security_sbt2)
            Me.m_Controls.Add(Me.rdoKakitome_security_sbt1)
            Me.m_Controls.Add(Me.rdoKakitome_security_sbt3)
            Me.m_Controls.Add(Me.txtSongaiyosyo_amn)
        End If

    End Sub
End Class
