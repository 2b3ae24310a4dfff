<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_07_03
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_07_03))
        Me.btnShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.txtShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.txtShohin_jyuryo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
        Me.lblShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.lblShohin_jyuryo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.cmbAtsusa_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
        Me.lblAtsusa_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.chkTeikeigaiKikakugai_Flg = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.lblTeikeigaiKikakugai_Flg = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.txtOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
        Me.lblOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
        Me.btnOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        CType(Me.btnShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAtsusa_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTeikeigaiKikakugai_Flg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'collapseBox
        '
        Me.collapseBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        '
        'btnShohin_nm
        '
        Me.btnShohin_nm.Assembly = ""
        Me.btnShohin_nm.CanCustomilze = True
        Me.btnShohin_nm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnShohin_nm.GuideText = Nothing
        Me.btnShohin_nm.Location = New System.Drawing.Point(234, 20)
        Me.btnShohin_nm.Method = ""
        Me.btnShohin_nm.Name = "btnShohin_nm"
        Me.btnShohin_nm.Parameter = ""
        Me.btnShohin_nm.Size = New System.Drawing.Size(23, 23)
        Me.btnShohin_nm.TabIndex = 2
        Me.btnShohin_nm.TabStop = False
        Me.btnShohin_nm.Text = "▼"
        Me.btnShohin_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShohin_nm.UseVisualStyleBackColor = True
        Me.btnShohin_nm.Value = Nothing
        '
        'txtShohin_nm
        '
        Me.txtShohin_nm.AllowSpace = False
        Me.txtShohin_nm.BackColor = System.Drawing.Color.White
        Me.txtShohin_nm.BgColor = System.Drawing.Color.White
        Me.txtShohin_nm.CanCustomilze = True
        Me.txtShohin_nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohin_nm.Format = Nothing
        Me.txtShohin_nm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtShohin_nm.GuideText = Nothing
        Me.txtShohin_nm.HighLightText = True
        Me.txtShohin_nm.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShohin_nm.IsRequired = False
        Me.txtShohin_nm.LinkLabelControl = Nothing
        Me.txtShohin_nm.Location = New System.Drawing.Point(70, 22)
        Me.txtShohin_nm.MaxLength = 50
        Me.txtShohin_nm.Name = "txtShohin_nm"
        Me.txtShohin_nm.Size = New System.Drawing.Size(158, 19)
        Me.txtShohin_nm.TabIndex = 1
        Me.txtShohin_nm.Value = ""
        '
        'txtShohin_jyuryo_amn
        '
        Me.txtShohin_jyuryo_amn.AllowMinus = False
        Me.txtShohin_jyuryo_amn.BackColor = System.Drawing.Color.White
        Me.txtShohin_jyuryo_amn.BgColor = System.Drawing.Color.White
        Me.txtShohin_jyuryo_amn.CanCustomilze = True
        Me.txtShohin_jyuryo_amn.DecMaxValue = CType(99999, Long)
        Me.txtShohin_jyuryo_amn.DecMinValue = CType(0, Long)
        Me.txtShohin_jyuryo_amn.DecPlaces = 0
        Me.txtShohin_jyuryo_amn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShohin_jyuryo_amn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShohin_jyuryo_amn.Format = "#,##0"
        Me.txtShohin_jyuryo_amn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtShohin_jyuryo_amn.GuideText = Nothing
        Me.txtShohin_jyuryo_amn.HighLightText = True
        Me.txtShohin_jyuryo_amn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShohin_jyuryo_amn.IsRequired = False
        Me.txtShohin_jyuryo_amn.LinkLabelControl = Nothing
        Me.txtShohin_jyuryo_amn.Location = New System.Drawing.Point(368, 22)
        Me.txtShohin_jyuryo_amn.MaxLength = 5
        Me.txtShohin_jyuryo_amn.Name = "txtShohin_jyuryo_amn"
        Me.txtShohin_jyuryo_amn.Sign = False
        Me.txtShohin_jyuryo_amn.Size = New System.Drawing.Size(78, 19)
        Me.txtShohin_jyuryo_amn.TabIndex = 3
        Me.txtShohin_jyuryo_amn.Tag = "9"
        Me.txtShohin_jyuryo_amn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtShohin_jyuryo_amn.Value = ""
        '
        'lblShohin_nm
        '
        Me.lblShohin_nm.AutoSize = True
        Me.lblShohin_nm.BackColor = System.Drawing.Color.LightGray
        Me.lblShohin_nm.CommandControls = CType(resources.GetObject("lblShohin_nm.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblShohin_nm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShohin_nm.GuideText = Nothing
        Me.lblShohin_nm.IsTemplateEnable = False
        Me.lblShohin_nm.Location = New System.Drawing.Point(10, 26)
        Me.lblShohin_nm.Name = "lblShohin_nm"
        Me.lblShohin_nm.Size = New System.Drawing.Size(29, 12)
        Me.lblShohin_nm.TabIndex = 78
        Me.lblShohin_nm.Tag = "shohin_nm"
        Me.lblShohin_nm.Text = "品名"
        Me.lblShohin_nm.Value = "品名"
        '
        'lblShohin_jyuryo_amn
        '
        Me.lblShohin_jyuryo_amn.AutoSize = True
        Me.lblShohin_jyuryo_amn.BackColor = System.Drawing.Color.LightGray
        Me.lblShohin_jyuryo_amn.CommandControls = CType(resources.GetObject("lblShohin_jyuryo_amn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblShohin_jyuryo_amn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShohin_jyuryo_amn.GuideText = Nothing
        Me.lblShohin_jyuryo_amn.IsTemplateEnable = False
        Me.lblShohin_jyuryo_amn.Location = New System.Drawing.Point(308, 25)
        Me.lblShohin_jyuryo_amn.Name = "lblShohin_jyuryo_amn"
        Me.lblShohin_jyuryo_amn.Size = New System.Drawing.Size(43, 12)
        Me.lblShohin_jyuryo_amn.TabIndex = 84
        Me.lblShohin_jyuryo_amn.Tag = "shohin_jyuryo_amn"
        Me.lblShohin_jyuryo_amn.Text = "重量(g)"
        Me.lblShohin_jyuryo_amn.Value = "重量(g)"
        '
        'cmbAtsusa_kbn
        '
        Me.cmbAtsusa_kbn.BackColor = System.Drawing.Color.White
        Me.cmbAtsusa_kbn.BgColor = System.Drawing.Color.White
        Me.cmbAtsusa_kbn.CanCustomilze = True
        Me.cmbAtsusa_kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAtsusa_kbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbAtsusa_kbn.FormattingEnabled = True
        Me.cmbAtsusa_kbn.Group = CType(1, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cmbAtsusa_kbn.GuideText = Nothing
        Me.cmbAtsusa_kbn.IsRequired = False
        Me.cmbAtsusa_kbn.KBN_NAME = "商品厚さ区分"
        Me.cmbAtsusa_kbn.Location = New System.Drawing.Point(593, 22)
        Me.cmbAtsusa_kbn.Name = "cmbAtsusa_kbn"
        Me.cmbAtsusa_kbn.Size = New System.Drawing.Size(94, 20)
        Me.cmbAtsusa_kbn.TabIndex = 5
        Me.cmbAtsusa_kbn.Value = ""
        '
        'lblAtsusa_kbn
        '
        Me.lblAtsusa_kbn.AutoSize = True
        Me.lblAtsusa_kbn.BackColor = System.Drawing.Color.LightGray
        Me.lblAtsusa_kbn.CommandControls = CType(resources.GetObject("lblAtsusa_kbn.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblAtsusa_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblAtsusa_kbn.GuideText = Nothing
        Me.lblAtsusa_kbn.IsTemplateEnable = False
        Me.lblAtsusa_kbn.Location = New System.Drawing.Point(538, 25)
        Me.lblAtsusa_kbn.Name = "lblAtsusa_kbn"
        Me.lblAtsusa_kbn.Size = New System.Drawing.Size(49, 12)
        Me.lblAtsusa_kbn.TabIndex = 85
        Me.lblAtsusa_kbn.Tag = "size_kbn"
        Me.lblAtsusa_kbn.Text = "厚さ区分"
        Me.lblAtsusa_kbn.Value = "厚さ区分"
        '
        'chkTeikeigaiKikakugai_Flg
        '
        Me.chkTeikeigaiKikakugai_Flg.AutoSize = True
        Me.chkTeikeigaiKikakugai_Flg.CanCustomilze = True
        Me.chkTeikeigaiKikakugai_Flg.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.chkTeikeigaiKikakugai_Flg.GuideText = Nothing
        Me.chkTeikeigaiKikakugai_Flg.Location = New System.Drawing.Point(456, 24)
        Me.chkTeikeigaiKikakugai_Flg.Name = "chkTeikeigaiKikakugai_Flg"
        Me.chkTeikeigaiKikakugai_Flg.Size = New System.Drawing.Size(15, 14)
        Me.chkTeikeigaiKikakugai_Flg.TabIndex = 4
        Me.chkTeikeigaiKikakugai_Flg.UseVisualStyleBackColor = True
        Me.chkTeikeigaiKikakugai_Flg.Value = False
        '
        'lblTeikeigaiKikakugai_Flg
        '
        Me.lblTeikeigaiKikakugai_Flg.AutoSize = True
        Me.lblTeikeigaiKikakugai_Flg.BackColor = System.Drawing.Color.LightGray
        Me.lblTeikeigaiKikakugai_Flg.CommandControls = CType(resources.GetObject("lblTeikeigaiKikakugai_Flg.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblTeikeigaiKikakugai_Flg.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTeikeigaiKikakugai_Flg.GuideText = Nothing
        Me.lblTeikeigaiKikakugai_Flg.IsTemplateEnable = False
        Me.lblTeikeigaiKikakugai_Flg.Location = New System.Drawing.Point(468, 24)
        Me.lblTeikeigaiKikakugai_Flg.Name = "lblTeikeigaiKikakugai_Flg"
        Me.lblTeikeigaiKikakugai_Flg.Size = New System.Drawing.Size(41, 12)
        Me.lblTeikeigaiKikakugai_Flg.TabIndex = 90
        Me.lblTeikeigaiKikakugai_Flg.Tag = "haitatsushitei_sbt"
        Me.lblTeikeigaiKikakugai_Flg.Text = "規格外"
        Me.lblTeikeigaiKikakugai_Flg.Value = "規格外"
        '
        'txtOrderYmd
        '
        Me.txtOrderYmd.BackColor = System.Drawing.Color.White
        Me.txtOrderYmd.BgColor = System.Drawing.Color.White
        Me.txtOrderYmd.CanCustomilze = True
        Me.txtOrderYmd.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.txtOrderYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOrderYmd.Format = Nothing
        Me.txtOrderYmd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtOrderYmd.GuideText = Nothing
        Me.txtOrderYmd.HighLightText = True
        Me.txtOrderYmd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOrderYmd.IsRequired = False
        Me.txtOrderYmd.LinkLabelControl = Nothing
        Me.txtOrderYmd.Location = New System.Drawing.Point(768, 22)
        Me.txtOrderYmd.MaxLength = 8
        Me.txtOrderYmd.Name = "txtOrderYmd"
        Me.txtOrderYmd.Size = New System.Drawing.Size(71, 19)
        Me.txtOrderYmd.TabIndex = 6
        Me.txtOrderYmd.Value = ""
        '
        'lblOrderYmd
        '
        Me.lblOrderYmd.AutoSize = True
        Me.lblOrderYmd.BackColor = System.Drawing.Color.LightGray
        Me.lblOrderYmd.CommandControls = CType(resources.GetObject("lblOrderYmd.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblOrderYmd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblOrderYmd.GuideText = Nothing
        Me.lblOrderYmd.IsTemplateEnable = False
        Me.lblOrderYmd.Location = New System.Drawing.Point(720, 25)
        Me.lblOrderYmd.Name = "lblOrderYmd"
        Me.lblOrderYmd.Size = New System.Drawing.Size(41, 12)
        Me.lblOrderYmd.TabIndex = 110
        Me.lblOrderYmd.Tag = "field_yobi07"
        Me.lblOrderYmd.Text = "注文日"
        Me.lblOrderYmd.Value = "注文日"
        '
        'btnOrderYmd
        '
        Me.btnOrderYmd.Assembly = ""
        Me.btnOrderYmd.CanCustomilze = True
        Me.btnOrderYmd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOrderYmd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnOrderYmd.GuideText = Nothing
        Me.btnOrderYmd.Location = New System.Drawing.Point(843, 20)
        Me.btnOrderYmd.Method = ""
        Me.btnOrderYmd.Name = "btnOrderYmd"
        Me.btnOrderYmd.Parameter = ""
        Me.btnOrderYmd.Size = New System.Drawing.Size(23, 23)
        Me.btnOrderYmd.TabIndex = 7
        Me.btnOrderYmd.TabStop = False
        Me.btnOrderYmd.Text = "▼"
        Me.btnOrderYmd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOrderYmd.UseVisualStyleBackColor = True
        Me.btnOrderYmd.Value = Nothing
        '
        'ucl420107M30P01V01_Value_07_03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "商品情報"
        Me.Controls.Add(Me.txtOrderYmd)
        Me.Controls.Add(Me.lblOrderYmd)
        Me.Controls.Add(Me.btnOrderYmd)
        Me.Controls.Add(Me.chkTeikeigaiKikakugai_Flg)
        Me.Controls.Add(Me.lblTeikeigaiKikakugai_Flg)
        Me.Controls.Add(Me.lblAtsusa_kbn)
        Me.Controls.Add(Me.cmbAtsusa_kbn)
        Me.Controls.Add(Me.lblShohin_jyuryo_amn)
        Me.Controls.Add(Me.lblShohin_nm)
        Me.Controls.Add(Me.txtShohin_jyuryo_amn)
        Me.Controls.Add(Me.btnShohin_nm)
        Me.Controls.Add(Me.txtShohin_nm)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_07_03"
        Me.Size = New System.Drawing.Size(992, 48)
        Me.Tag = "grp_shohin"
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.txtShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.btnShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.txtShohin_jyuryo_amn, 0)
        Me.Controls.SetChildIndex(Me.lblShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.lblShohin_jyuryo_amn, 0)
        Me.Controls.SetChildIndex(Me.cmbAtsusa_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblAtsusa_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblTeikeigaiKikakugai_Flg, 0)
        Me.Controls.SetChildIndex(Me.chkTeikeigaiKikakugai_Flg, 0)
        Me.Controls.SetChildIndex(Me.btnOrderYmd, 0)
        Me.Controls.SetChildIndex(Me.lblOrderYmd, 0)
        Me.Controls.SetChildIndex(Me.txtOrderYmd, 0)
        CType(Me.btnShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAtsusa_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTeikeigaiKikakugai_Flg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents txtShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtShohin_jyuryo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
    Friend WithEvents lblShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblShohin_jyuryo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents cmbAtsusa_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents lblAtsusa_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents chkTeikeigaiKikakugai_Flg As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents lblTeikeigaiKikakugai_Flg As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditDate
    Friend WithEvents lblOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents btnOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton

End Class
