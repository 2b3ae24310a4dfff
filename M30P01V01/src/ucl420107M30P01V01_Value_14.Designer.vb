<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_14
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_14))
        Me.lblTodoke_group_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblTodoke_group_nm = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTodoke_group_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.btnTodoke_group_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        CType(Me.lblTodoke_group_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTodoke_group_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTodoke_group_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTodoke_group_cd
        '
        Me.lblTodoke_group_cd.AutoSize = True
        Me.lblTodoke_group_cd.BackColor = System.Drawing.Color.LightGray
        Me.lblTodoke_group_cd.CommandControls = CType(resources.GetObject("lblTodoke_group_cd.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTodoke_group_cd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblTodoke_group_cd.GuideText = Nothing
        Me.lblTodoke_group_cd.IsTemplateEnable = False
        Me.lblTodoke_group_cd.Location = New System.Drawing.Point(10, 26)
        Me.lblTodoke_group_cd.Name = "lblTodoke_group_cd"
        Me.lblTodoke_group_cd.Size = New System.Drawing.Size(114, 12)
        Me.lblTodoke_group_cd.TabIndex = 39
        Me.lblTodoke_group_cd.Tag = "todoke_group_cd"
        Me.lblTodoke_group_cd.Text = "お届け先グループコード"
        Me.lblTodoke_group_cd.Value = "お届け先グループコード"
        '
        'lblTodoke_group_nm
        '
        Me.lblTodoke_group_nm.Location = New System.Drawing.Point(300, 27)
        Me.lblTodoke_group_nm.Name = "lblTodoke_group_nm"
        Me.lblTodoke_group_nm.Size = New System.Drawing.Size(280, 12)
        Me.lblTodoke_group_nm.TabIndex = 41
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(602, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 12)
        Me.Label2.TabIndex = 42
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(643, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "件"
        Me.Label3.Visible = False
        '
        'txtTodoke_group_cd
        '
        Me.txtTodoke_group_cd.AllowSpace = False
        Me.txtTodoke_group_cd.BackColor = System.Drawing.Color.White
        Me.txtTodoke_group_cd.BgColor = System.Drawing.Color.White
        Me.txtTodoke_group_cd.CanCustomilze = True
        Me.txtTodoke_group_cd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTodoke_group_cd.Format = Nothing
        Me.txtTodoke_group_cd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtTodoke_group_cd.GuideText = Nothing
        Me.txtTodoke_group_cd.HighLightText = True
        Me.txtTodoke_group_cd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTodoke_group_cd.IsRequired = False
        Me.txtTodoke_group_cd.LinkLabelControl = Nothing
        Me.txtTodoke_group_cd.Location = New System.Drawing.Point(130, 22)
        Me.txtTodoke_group_cd.MaxLength = 15
        Me.txtTodoke_group_cd.Name = "txtTodoke_group_cd"
        Me.txtTodoke_group_cd.Size = New System.Drawing.Size(138, 19)
        Me.txtTodoke_group_cd.TabIndex = 1
        Me.txtTodoke_group_cd.Value = ""
        '
        'btnTodoke_group_cd
        '
        Me.btnTodoke_group_cd.Assembly = ""
        Me.btnTodoke_group_cd.CanCustomilze = True
        Me.btnTodoke_group_cd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnTodoke_group_cd.GuideText = Nothing
        Me.btnTodoke_group_cd.Location = New System.Drawing.Point(271, 22)
        Me.btnTodoke_group_cd.Method = ""
        Me.btnTodoke_group_cd.Name = "btnTodoke_group_cd"
        Me.btnTodoke_group_cd.Parameter = ""
        Me.btnTodoke_group_cd.Size = New System.Drawing.Size(23, 23)
        Me.btnTodoke_group_cd.TabIndex = 2
        Me.btnTodoke_group_cd.TabStop = False
        Me.btnTodoke_group_cd.Text = "▼"
        Me.btnTodoke_group_cd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTodoke_group_cd.UseVisualStyleBackColor = True
        Me.btnTodoke_group_cd.Value = Nothing
        '
        'ucl420107M30P01V01_Value_14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "お届け先グループ"
        Me.Controls.Add(Me.btnTodoke_group_cd)
        Me.Controls.Add(Me.txtTodoke_group_cd)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTodoke_group_nm)
        Me.Controls.Add(Me.lblTodoke_group_cd)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_14"
        Me.Size = New System.Drawing.Size(995, 48)
        Me.Tag = "grp_todoke_group"
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_group_cd, 0)
        Me.Controls.SetChildIndex(Me.lblTodoke_group_nm, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtTodoke_group_cd, 0)
        Me.Controls.SetChildIndex(Me.btnTodoke_group_cd, 0)
        CType(Me.lblTodoke_group_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTodoke_group_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTodoke_group_cd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTodoke_group_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_group_nm As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTodoke_group_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents btnTodoke_group_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
End Class
