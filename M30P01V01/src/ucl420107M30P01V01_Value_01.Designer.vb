<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_01
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.PanelEx

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_01))
        Me.btnHaisoyoteidd_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdoHaisoyoteitime_kbn2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoHaisoyoteitime_kbn1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.lblHaisoyoteidate = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx()
        Me.txtHaisoyoteidd_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate()
        CType(Me.btnHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.lblHaisoyoteidate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnHaisoyoteidd_ymd
        '
        Me.btnHaisoyoteidd_ymd.Assembly = ""
        Me.btnHaisoyoteidd_ymd.CanCustomilze = True
        Me.btnHaisoyoteidd_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHaisoyoteidd_ymd.Group = CType(0, Short)
        Me.btnHaisoyoteidd_ymd.GuideText = Nothing
        Me.btnHaisoyoteidd_ymd.Location = New System.Drawing.Point(174, 0)
        Me.btnHaisoyoteidd_ymd.Method = ""
        Me.btnHaisoyoteidd_ymd.Name = "btnHaisoyoteidd_ymd"
        Me.btnHaisoyoteidd_ymd.Parameter = ""
        Me.btnHaisoyoteidd_ymd.Size = New System.Drawing.Size(23, 23)
        Me.btnHaisoyoteidd_ymd.TabIndex = 1
        Me.btnHaisoyoteidd_ymd.TabStop = False
        Me.btnHaisoyoteidd_ymd.Text = "▼"
        Me.btnHaisoyoteidd_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHaisoyoteidd_ymd.UseVisualStyleBackColor = True
        Me.btnHaisoyoteidd_ymd.Value = Nothing
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rdoHaisoyoteitime_kbn2)
        Me.Panel1.Controls.Add(Me.rdoHaisoyoteitime_kbn1)
        Me.Panel1.Location = New System.Drawing.Point(203, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(140, 20)
        Me.Panel1.TabIndex = 2
        Me.Panel1.TabStop = True
        '
        'rdoHaisoyoteitime_kbn2
        '
        Me.rdoHaisoyoteitime_kbn2.AutoSize = True
        Me.rdoHaisoyoteitime_kbn2.CanCustomilze = True
        Me.rdoHaisoyoteitime_kbn2.Group = CType(0, Short)
        Me.rdoHaisoyoteitime_kbn2.GuideText = Nothing
        Me.rdoHaisoyoteitime_kbn2.Location = New System.Drawing.Point(78, 2)
        Me.rdoHaisoyoteitime_kbn2.Name = "rdoHaisoyoteitime_kbn2"
        Me.rdoHaisoyoteitime_kbn2.Size = New System.Drawing.Size(47, 16)
        Me.rdoHaisoyoteitime_kbn2.TabIndex = 3
        Me.rdoHaisoyoteitime_kbn2.Text = "午後"
        Me.rdoHaisoyoteitime_kbn2.UseVisualStyleBackColor = True
        Me.rdoHaisoyoteitime_kbn2.Value = False
        '
        'rdoHaisoyoteitime_kbn1
        '
        Me.rdoHaisoyoteitime_kbn1.AutoSize = True
        Me.rdoHaisoyoteitime_kbn1.CanCustomilze = True
        Me.rdoHaisoyoteitime_kbn1.Checked = True
        Me.rdoHaisoyoteitime_kbn1.Group = CType(0, Short)
        Me.rdoHaisoyoteitime_kbn1.GuideText = Nothing
        Me.rdoHaisoyoteitime_kbn1.Location = New System.Drawing.Point(11, 2)
        Me.rdoHaisoyoteitime_kbn1.Name = "rdoHaisoyoteitime_kbn1"
        Me.rdoHaisoyoteitime_kbn1.Size = New System.Drawing.Size(47, 16)
        Me.rdoHaisoyoteitime_kbn1.TabIndex = 2
        Me.rdoHaisoyoteitime_kbn1.TabStop = True
        Me.rdoHaisoyoteitime_kbn1.Tag = "default"
        Me.rdoHaisoyoteitime_kbn1.Text = "午前"
        Me.rdoHaisoyoteitime_kbn1.UseVisualStyleBackColor = True
        Me.rdoHaisoyoteitime_kbn1.Value = True
        '
        'lblHaisoyoteidate
        '
        Me.lblHaisoyoteidate.AutoSize = True
        Me.lblHaisoyoteidate.BackColor = System.Drawing.Color.LightGray
        Me.lblHaisoyoteidate.CommandControls = CType(resources.GetObject("lblHaisoyoteidate.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblHaisoyoteidate.Group = CType(0, Short)
        Me.lblHaisoyoteidate.GuideText = Nothing
        Me.lblHaisoyoteidate.IsTemplateEnable = False
        Me.lblHaisoyoteidate.Location = New System.Drawing.Point(10, 3)
        Me.lblHaisoyoteidate.Name = "lblHaisoyoteidate"
        Me.lblHaisoyoteidate.Size = New System.Drawing.Size(77, 12)
        Me.lblHaisoyoteidate.TabIndex = 74
        Me.lblHaisoyoteidate.Tag = "haisoyoteidd_ymd"
        Me.lblHaisoyoteidate.Text = "発送予定日時"
        Me.lblHaisoyoteidate.Value = "発送予定日時"
        '
        'txtHaisoyoteidd_ymd
        '
        Me.txtHaisoyoteidd_ymd.BackColor = System.Drawing.Color.White
        Me.txtHaisoyoteidd_ymd.BgColor = System.Drawing.Color.White
        Me.txtHaisoyoteidd_ymd.CanCustomilze = True
        Me.txtHaisoyoteidd_ymd.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.txtHaisoyoteidd_ymd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaisoyoteidd_ymd.Format = Nothing
        Me.txtHaisoyoteidd_ymd.Group = CType(0, Short)
        Me.txtHaisoyoteidd_ymd.GuideText = Nothing
        Me.txtHaisoyoteidd_ymd.HighLightText = True
        Me.txtHaisoyoteidd_ymd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHaisoyoteidd_ymd.IsRequired = False
        Me.txtHaisoyoteidd_ymd.LinkLabelControl = Nothing
        Me.txtHaisoyoteidd_ymd.Location = New System.Drawing.Point(99, 1)
        Me.txtHaisoyoteidd_ymd.MaxLength = 8
        Me.txtHaisoyoteidd_ymd.Name = "txtHaisoyoteidd_ymd"
        Me.txtHaisoyoteidd_ymd.Size = New System.Drawing.Size(71, 19)
        Me.txtHaisoyoteidd_ymd.TabIndex = 1
        Me.txtHaisoyoteidd_ymd.Value = ""
        '
        'ucl420107M30P01V01_Value_01
        '
        Me.Controls.Add(Me.txtHaisoyoteidd_ymd)
        Me.Controls.Add(Me.lblHaisoyoteidate)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnHaisoyoteidd_ymd)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_01"
        Me.Size = New System.Drawing.Size(992, 21)
        Me.Tag = "grp_kanri"
        CType(Me.btnHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.lblHaisoyoteidate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHaisoyoteidd_ymd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnHaisoyoteidd_ymd As Z01I01V01.Controls.FunctionButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoHaisoyoteitime_kbn2 As Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoHaisoyoteitime_kbn1 As Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lblHaisoyoteidate As Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtHaisoyoteidd_ymd As Z01I01V01.Controls.EditDate

End Class
