<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_02_02
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_02_02))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdoDaibiki_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoChaku_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoMoto_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rdoKakitome_security_sbt2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoKakitome_security_sbt0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.lblMotochaku_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblKakitome_security_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblPrint_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.cmbPrint_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.lblSongaiyosyo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.txtSongaiyosyo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.PnlJyuryo_sbt = New System.Windows.Forms.Panel
        Me.rdo_Jyuryo_sbt1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdo_Jyuryo_sbt0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.lbl_Jyuryo_sbt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.lblMotochaku_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKakitome_security_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrint_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlJyuryo_sbt.SuspendLayout()
        CType(Me.lbl_Jyuryo_sbt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rdoDaibiki_sbt)
        Me.Panel1.Controls.Add(Me.rdoChaku_sbt)
        Me.Panel1.Controls.Add(Me.rdoMoto_sbt)
        Me.Panel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Panel1.Location = New System.Drawing.Point(102, 19)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(162, 23)
        Me.Panel1.TabIndex = 1
        Me.Panel1.TabStop = True
        '
        'rdoDaibiki_sbt
        '
        Me.rdoDaibiki_sbt.AutoSize = True
        Me.rdoDaibiki_sbt.CanCustomilze = True
        Me.rdoDaibiki_sbt.Group = CType(0, Short)
        Me.rdoDaibiki_sbt.GuideText = Nothing
        Me.rdoDaibiki_sbt.Location = New System.Drawing.Point(107, 2)
        Me.rdoDaibiki_sbt.Name = "rdoDaibiki_sbt"
        Me.rdoDaibiki_sbt.Size = New System.Drawing.Size(47, 16)
        Me.rdoDaibiki_sbt.TabIndex = 1
        Me.rdoDaibiki_sbt.Text = "代引"
        Me.rdoDaibiki_sbt.UseVisualStyleBackColor = True
        Me.rdoDaibiki_sbt.Value = False
        '
        'rdoChaku_sbt
        '
        Me.rdoChaku_sbt.AutoSize = True
        Me.rdoChaku_sbt.CanCustomilze = True
        Me.rdoChaku_sbt.Group = CType(0, Short)
        Me.rdoChaku_sbt.GuideText = Nothing
        Me.rdoChaku_sbt.Location = New System.Drawing.Point(56, 2)
        Me.rdoChaku_sbt.Name = "rdoChaku_sbt"
        Me.rdoChaku_sbt.Size = New System.Drawing.Size(47, 16)
        Me.rdoChaku_sbt.TabIndex = 1
        Me.rdoChaku_sbt.Text = "着払"
        Me.rdoChaku_sbt.UseVisualStyleBackColor = True
        Me.rdoChaku_sbt.Value = False
        '
        'rdoMoto_sbt
        '
        Me.rdoMoto_sbt.AutoSize = True
        Me.rdoMoto_sbt.CanCustomilze = True
        Me.rdoMoto_sbt.Group = CType(0, Short)
        Me.rdoMoto_sbt.GuideText = Nothing
        Me.rdoMoto_sbt.Location = New System.Drawing.Point(4, 2)
        Me.rdoMoto_sbt.Name = "rdoMoto_sbt"
        Me.rdoMoto_sbt.Size = New System.Drawing.Size(47, 16)
        Me.rdoMoto_sbt.TabIndex = 1
        Me.rdoMoto_sbt.Tag = "default"
        Me.rdoMoto_sbt.Text = "元払"
        Me.rdoMoto_sbt.UseVisualStyleBackColor = True
        Me.rdoMoto_sbt.Value = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.rdoKakitome_security_sbt2)
        Me.Panel2.Controls.Add(Me.rdoKakitome_security_sbt0)
        Me.Panel2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Panel2.Location = New System.Drawing.Point(332, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(93, 23)
        Me.Panel2.TabIndex = 2
        Me.Panel2.TabStop = True
        '
        'rdoKakitome_security_sbt2
        '
        Me.rdoKakitome_security_sbt2.AutoSize = True
        Me.rdoKakitome_security_sbt2.CanCustomilze = True
        Me.rdoKakitome_security_sbt2.Group = CType(0, Short)
        Me.rdoKakitome_security_sbt2.GuideText = Nothing
        Me.rdoKakitome_security_sbt2.Location = New System.Drawing.Point(48, 2)
        Me.rdoKakitome_security_sbt2.Name = "rdoKakitome_security_sbt2"
        Me.rdoKakitome_security_sbt2.Size = New System.Drawing.Size(40, 16)
        Me.rdoKakitome_security_sbt2.TabIndex = 2
        Me.rdoKakitome_security_sbt2.Text = "あリ"
        Me.rdoKakitome_security_sbt2.UseVisualStyleBackColor = True
        Me.rdoKakitome_security_sbt2.Value = False
        '
        'rdoKakitome_security_sbt0
        '
        Me.rdoKakitome_security_sbt0.AutoSize = True
        Me.rdoKakitome_security_sbt0.CanCustomilze = True
        Me.rdoKakitome_security_sbt0.Checked = True
        Me.rdoKakitome_security_sbt0.Group = CType(0, Short)
        Me.rdoKakitome_security_sbt0.GuideText = Nothing
        Me.rdoKakitome_security_sbt0.Location = New System.Drawing.Point(3, 2)
        Me.rdoKakitome_security_sbt0.Name = "rdoKakitome_security_sbt0"
        Me.rdoKakitome_security_sbt0.Size = New System.Drawing.Size(42, 16)
        Me.rdoKakitome_security_sbt0.TabIndex = 2
        Me.rdoKakitome_security_sbt0.TabStop = True
        Me.rdoKakitome_security_sbt0.Tag = "default"
        Me.rdoKakitome_security_sbt0.Text = "なし"
        Me.rdoKakitome_security_sbt0.UseVisualStyleBackColor = True
        Me.rdoKakitome_security_sbt0.Value = True
        '
        'lblMotochaku_sbt
        '
        Me.lblMotochaku_sbt.AutoSize = True
        Me.lblMotochaku_sbt.BackColor = System.Drawing.Color.LightGray
        Me.lblMotochaku_sbt.CommandControls = CType(resources.GetObject("lblMotochaku_sbt.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblMotochaku_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblMotochaku_sbt.Group = CType(0, Short)
        Me.lblMotochaku_sbt.GuideText = Nothing
        Me.lblMotochaku_sbt.IsTemplateEnable = False
        Me.lblMotochaku_sbt.Location = New System.Drawing.Point(10, 24)
        Me.lblMotochaku_sbt.Name = "lblMotochaku_sbt"
        Me.lblMotochaku_sbt.Size = New System.Drawing.Size(89, 12)
        Me.lblMotochaku_sbt.TabIndex = 1
        Me.lblMotochaku_sbt.Tag = "motochaku_sbt"
        Me.lblMotochaku_sbt.Text = "元／着払／代引"
        Me.lblMotochaku_sbt.Value = "元／着払／代引"
        '
        'lblKakitome_security_sbt
        '
        Me.lblKakitome_security_sbt.AutoSize = True
        Me.lblKakitome_security_sbt.BackColor = System.Drawing.Color.LightGray
        Me.lblKakitome_security_sbt.CommandControls = CType(resources.GetObject("lblKakitome_security_sbt.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblKakitome_security_sbt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKakitome_security_sbt.Group = CType(0, Short)
        Me.lblKakitome_security_sbt.GuideText = Nothing
        Me.lblKakitome_security_sbt.IsTemplateEnable = False
        Me.lblKakitome_security_sbt.Location = New System.Drawing.Point(271, 24)
        Me.lblKakitome_security_sbt.Name = "lblKakitome_security_sbt"
        Me.lblKakitome_security_sbt.Size = New System.Drawing.Size(56, 12)
        Me.lblKakitome_security_sbt.TabIndex = 2
        Me.lblKakitome_security_sbt.Tag = "kakitome_security_sbt"
        Me.lblKakitome_security_sbt.Text = "セキュリティ"
        Me.lblKakitome_security_sbt.Value = "セキュリティ"
        '
        'lblPrint_no
        '
        Me.lblPrint_no.AutoSize = True
        Me.lblPrint_no.BackColor = System.Drawing.Color.LightGray
        Me.lblPrint_no.CommandControls = CType(resources.GetObject("lblPrint_no.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblPrint_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblPrint_no.Group = CType(0, Short)
        Me.lblPrint_no.GuideText = Nothing
        Me.lblPrint_no.IsTemplateEnable = False
        Me.lblPrint_no.Location = New System.Drawing.Point(708, 24)
        Me.lblPrint_no.Name = "lblPrint_no"
        Me.lblPrint_no.Size = New System.Drawing.Size(61, 12)
        Me.lblPrint_no.TabIndex = 4
        Me.lblPrint_no.Tag = "Print_no"
        Me.lblPrint_no.Text = "送り状種別"
        Me.lblPrint_no.Value = "送り状種別"
        '
        'cmbPrint_no
        '
        Me.cmbPrint_no.BackColor = System.Drawing.Color.White
        Me.cmbPrint_no.BgColor = System.Drawing.Color.White
        Me.cmbPrint_no.CanCustomilze = True
        Me.cmbPrint_no.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrint_no.DropDownWidth = 260
        Me.cmbPrint_no.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbPrint_no.FormattingEnabled = True
        Me.cmbPrint_no.Group = CType(0, Short)
        Me.cmbPrint_no.GuideText = Nothing
        Me.cmbPrint_no.IsRequired = False
        Me.cmbPrint_no.KBN_NAME = "送り状種別"
        Me.cmbPrint_no.Location = New System.Drawing.Point(774, 20)
        Me.cmbPrint_no.Name = "cmbPrint_no"
        Me.cmbPrint_no.Size = New System.Drawing.Size(200, 20)
        Me.cmbPrint_no.TabIndex = 5
        Me.cmbPrint_no.Value = ""
        '
        'lblSongaiyosyo_amn
        '
        Me.lblSongaiyosyo_amn.AutoSize = True
        Me.lblSongaiyosyo_amn.BackColor = System.Drawing.Color.LightGray
        Me.lblSongaiyosyo_amn.CommandControls = CType(resources.GetObject("lblSongaiyosyo_amn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblSongaiyosyo_amn.Group = CType(0, Short)
        Me.lblSongaiyosyo_amn.GuideText = Nothing
        Me.lblSongaiyosyo_amn.IsTemplateEnable = False
        Me.lblSongaiyosyo_amn.Location = New System.Drawing.Point(436, 23)
        Me.lblSongaiyosyo_amn.Name = "lblSongaiyosyo_amn"
        Me.lblSongaiyosyo_amn.Size = New System.Drawing.Size(65, 12)
        Me.lblSongaiyosyo_amn.TabIndex = 3
        Me.lblSongaiyosyo_amn.Tag = "songaiyosyo_amn"
        Me.lblSongaiyosyo_amn.Text = "損害要償額"
        Me.lblSongaiyosyo_amn.Value = "損害要償額"
        '
        'txtSongaiyosyo_amn
        '
        Me.txtSongaiyosyo_amn.AllowMinus = False
        Me.txtSongaiyosyo_amn.BackColor = System.Drawing.Color.White
        Me.txtSongaiyosyo_amn.BgColor = System.Drawing.Color.White
        Me.txtSongaiyosyo_amn.CanCustomilze = True
        Me.txtSongaiyosyo_amn.DecMaxValue = 9999999
        Me.txtSongaiyosyo_amn.DecMinValue = CType(0, Long)
        Me.txtSongaiyosyo_amn.DecPlaces = 0
        Me.txtSongaiyosyo_amn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSongaiyosyo_amn.Format = "#,##0"
        Me.txtSongaiyosyo_amn.Group = CType(0, Short)
        Me.txtSongaiyosyo_amn.GuideText = Nothing
        Me.txtSongaiyosyo_amn.HighLightText = True
        Me.txtSongaiyosyo_amn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSongaiyosyo_amn.IsRequired = False
        Me.txtSongaiyosyo_amn.LinkLabelControl = Nothing
        Me.txtSongaiyosyo_amn.Location = New System.Drawing.Point(504, 20)
        Me.txtSongaiyosyo_amn.MaxLength = 7
        Me.txtSongaiyosyo_amn.Name = "txtSongaiyosyo_amn"
        Me.txtSongaiyosyo_amn.Sign = False
        Me.txtSongaiyosyo_amn.Size = New System.Drawing.Size(54, 19)
        Me.txtSongaiyosyo_amn.TabIndex = 3
        Me.txtSongaiyosyo_amn.Tag = "9"
        Me.txtSongaiyosyo_amn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSongaiyosyo_amn.Value = ""
        '
        'PnlJyuryo_sbt
        '
        Me.PnlJyuryo_sbt.BackColor = System.Drawing.Color.Transparent
        Me.PnlJyuryo_sbt.Controls.Add(Me.rdo_Jyuryo_sbt1)
        Me.PnlJyuryo_sbt.Controls.Add(Me.rdo_Jyuryo_sbt0)
        Me.PnlJyuryo_sbt.Location = New System.Drawing.Point(603, 19)
        Me.PnlJyuryo_sbt.Name = "PnlJyuryo_sbt"
        Me.PnlJyuryo_sbt.Size = New System.Drawing.Size(94, 23)
        Me.PnlJyuryo_sbt.TabIndex = 4
        Me.PnlJyuryo_sbt.TabStop = True
        '
        'rdo_Jyuryo_sbt1
        '
        Me.rdo_Jyuryo_sbt1.AutoSize = True
        Me.rdo_Jyuryo_sbt1.CanCustomilze = True
        Me.rdo_Jyuryo_sbt1.Group = CType(0, Short)
        Me.rdo_Jyuryo_sbt1.GuideText = Nothing
        Me.rdo_Jyuryo_sbt1.Location = New System.Drawing.Point(48, 2)
        Me.rdo_Jyuryo_sbt1.Name = "rdo_Jyuryo_sbt1"
        Me.rdo_Jyuryo_sbt1.Size = New System.Drawing.Size(41, 16)
        Me.rdo_Jyuryo_sbt1.TabIndex = 5
        Me.rdo_Jyuryo_sbt1.Tag = "rdo_Jyuryo_sbt1"
        Me.rdo_Jyuryo_sbt1.Text = "あり"
        Me.rdo_Jyuryo_sbt1.UseVisualStyleBackColor = True
        Me.rdo_Jyuryo_sbt1.Value = False
        '
        'rdo_Jyuryo_sbt0
        '
        Me.rdo_Jyuryo_sbt0.AutoSize = True
        Me.rdo_Jyuryo_sbt0.CanCustomilze = True
        Me.rdo_Jyuryo_sbt0.Checked = True
        Me.rdo_Jyuryo_sbt0.Group = CType(0, Short)
        Me.rdo_Jyuryo_sbt0.GuideText = Nothing
        Me.rdo_Jyuryo_sbt0.Location = New System.Drawing.Point(4, 2)
        Me.rdo_Jyuryo_sbt0.Name = "rdo_Jyuryo_sbt0"
        Me.rdo_Jyuryo_sbt0.Size = New System.Drawing.Size(42, 16)
        Me.rdo_Jyuryo_sbt0.TabIndex = 5
        Me.rdo_Jyuryo_sbt0.TabStop = True
        Me.rdo_Jyuryo_sbt0.Tag = "rdo_Jyuryo_sbt0"
        Me.rdo_Jyuryo_sbt0.Text = "なし"
        Me.rdo_Jyuryo_sbt0.UseVisualStyleBackColor = True
        Me.rdo_Jyuryo_sbt0.Value = True
        '
        'lbl_Jyuryo_sbt
        '
        Me.lbl_Jyuryo_sbt.AutoSize = True
        Me.lbl_Jyuryo_sbt.BackColor = System.Drawing.Color.LightGray
        Me.lbl_Jyuryo_sbt.CommandControls = CType(resources.GetObject("lbl_Jyuryo_sbt.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lbl_Jyuryo_sbt.Group = CType(0, Short)
        Me.lbl_Jyuryo_sbt.GuideText = Nothing
        Me.lbl_Jyuryo_sbt.IsTemplateEnable = False
        Me.lbl_Jyuryo_sbt.Location = New System.Drawing.Point(571, 23)
        Me.lbl_Jyuryo_sbt.Name = "lbl_Jyuryo_sbt"
        Me.lbl_Jyuryo_sbt.Size = New System.Drawing.Size(29, 12)
        Me.lbl_Jyuryo_sbt.TabIndex = 5
        Me.lbl_Jyuryo_sbt.Tag = "lbl_Jyuryo_sbt"
        Me.lbl_Jyuryo_sbt.Text = "重量"
        Me.lbl_Jyuryo_sbt.Value = "重量"
        '
        'ucl420107M30P01V01_Value_02_02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "種別"
        Me.Controls.Add(Me.PnlJyuryo_sbt)
        Me.Controls.Add(Me.lblSongaiyosyo_amn)
        Me.Controls.Add(Me.lbl_Jyuryo_sbt)
        Me.Controls.Add(Me.txtSongaiyosyo_amn)
        Me.Controls.Add(Me.cmbPrint_no)
        Me.Controls.Add(Me.lblPrint_no)
        Me.Controls.Add(Me.lblKakitome_security_sbt)
        Me.Controls.Add(Me.lblMotochaku_sbt)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_02_02"
        Me.Size = New System.Drawing.Size(992, 50)
        Me.Tag = "grp_yubin_sbt"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.lblMotochaku_sbt, 0)
        Me.Controls.SetChildIndex(Me.lblKakitome_security_sbt, 0)
        Me.Controls.SetChildIndex(Me.lblPrint_no, 0)
        Me.Controls.SetChildIndex(Me.cmbPrint_no, 0)
        Me.Controls.SetChildIndex(Me.txtSongaiyosyo_amn, 0)
        Me.Controls.SetChildIndex(Me.lbl_Jyuryo_sbt, 0)
        Me.Controls.SetChildIndex(Me.lblSongaiyosyo_amn, 0)
        Me.Controls.SetChildIndex(Me.PnlJyuryo_sbt, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.lblMotochaku_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKakitome_security_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrint_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSongaiyosyo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlJyuryo_sbt.ResumeLayout(False)
        Me.PnlJyuryo_sbt.PerformLayout()
        CType(Me.lbl_Jyuryo_sbt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoDaibiki_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoChaku_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoMoto_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rdoKakitome_security_sbt2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoKakitome_security_sbt0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lblMotochaku_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblKakitome_security_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblPrint_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents cmbPrint_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents lblSongaiyosyo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtSongaiyosyo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
    Friend WithEvents PnlJyuryo_sbt As System.Windows.Forms.Panel
    Friend WithEvents rdo_Jyuryo_sbt1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdo_Jyuryo_sbt0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lbl_Jyuryo_sbt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx

End Class
