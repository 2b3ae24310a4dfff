<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_07_03
    Inherits jp.pelrora.LabelPrintClient.M30P01V01.uclKeepGroupBoxBase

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
        Me.lblShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblShohin_jyuryo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnShohin_jyuryo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnAtsusa_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.lblAtsusa_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnTeikeigaiKikakugai_Flg = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.lblTeikeigaiKikakugai_Flg = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.BtnOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.LblOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        CType(Me.lblShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAtsusa_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAtsusa_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnTeikeigaiKikakugai_Flg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTeikeigaiKikakugai_Flg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtnOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblOrderYmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'collapseBox
        '
        Me.collapseBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        '
        'lblShohin_nm
        '
        Me.lblShohin_nm.AutoSize = True
        Me.lblShohin_nm.BackColor = System.Drawing.SystemColors.Control
        Me.lblShohin_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShohin_nm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShohin_nm.GuideText = Nothing
        Me.lblShohin_nm.Location = New System.Drawing.Point(10, 26)
        Me.lblShohin_nm.Name = "lblShohin_nm"
        Me.lblShohin_nm.Size = New System.Drawing.Size(29, 12)
        Me.lblShohin_nm.TabIndex = 78
        Me.lblShohin_nm.Text = "品名"
        Me.lblShohin_nm.Value = "品名"
        '
        'lblShohin_jyuryo_amn
        '
        Me.lblShohin_jyuryo_amn.AutoSize = True
        Me.lblShohin_jyuryo_amn.BackColor = System.Drawing.SystemColors.Control
        Me.lblShohin_jyuryo_amn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShohin_jyuryo_amn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShohin_jyuryo_amn.GuideText = Nothing
        Me.lblShohin_jyuryo_amn.Location = New System.Drawing.Point(206, 27)
        Me.lblShohin_jyuryo_amn.Name = "lblShohin_jyuryo_amn"
        Me.lblShohin_jyuryo_amn.Size = New System.Drawing.Size(43, 12)
        Me.lblShohin_jyuryo_amn.TabIndex = 80
        Me.lblShohin_jyuryo_amn.Text = "重量(g)"
        Me.lblShohin_jyuryo_amn.Value = "重量(g)"
        '
        'btnShohin_nm
        '
        Me.btnShohin_nm.Assembly = ""
        Me.btnShohin_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShohin_nm.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnShohin_nm.GuideText = Nothing
        Me.btnShohin_nm.Location = New System.Drawing.Point(48, 22)
        Me.btnShohin_nm.Method = ""
        Me.btnShohin_nm.Name = "btnShohin_nm"
        Me.btnShohin_nm.Parameter = ""
        Me.btnShohin_nm.Size = New System.Drawing.Size(140, 22)
        Me.btnShohin_nm.TabIndex = 1
        Me.btnShohin_nm.Tag = "shohin_nm"
        Me.btnShohin_nm.Text = "■保持する"
        Me.btnShohin_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShohin_nm.ToggledOffText = "■保持する"
        Me.btnShohin_nm.ToggledOnText = "□保持しない"
        Me.btnShohin_nm.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Y
        Me.btnShohin_nm.UseVisualStyleBackColor = True
        Me.btnShohin_nm.Value = Nothing
        '
        'btnShohin_jyuryo_amn
        '
        Me.btnShohin_jyuryo_amn.Assembly = ""
        Me.btnShohin_jyuryo_amn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShohin_jyuryo_amn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnShohin_jyuryo_amn.GuideText = Nothing
        Me.btnShohin_jyuryo_amn.Location = New System.Drawing.Point(256, 22)
        Me.btnShohin_jyuryo_amn.Method = ""
        Me.btnShohin_jyuryo_amn.Name = "btnShohin_jyuryo_amn"
        Me.btnShohin_jyuryo_amn.Parameter = ""
        Me.btnShohin_jyuryo_amn.Size = New System.Drawing.Size(94, 22)
        Me.btnShohin_jyuryo_amn.TabIndex = 2
        Me.btnShohin_jyuryo_amn.Tag = "shohin_jyuryo_amn"
        Me.btnShohin_jyuryo_amn.Text = "■保持する"
        Me.btnShohin_jyuryo_amn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShohin_jyuryo_amn.ToggledOffText = "■保持する"
        Me.btnShohin_jyuryo_amn.ToggledOnText = "□保持しない"
        Me.btnShohin_jyuryo_amn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Y
        Me.btnShohin_jyuryo_amn.UseVisualStyleBackColor = True
        Me.btnShohin_jyuryo_amn.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(848, 22)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 6
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Y
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'btnAtsusa_kbn
        '
        Me.btnAtsusa_kbn.Assembly = ""
        Me.btnAtsusa_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnAtsusa_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnAtsusa_kbn.GuideText = Nothing
        Me.btnAtsusa_kbn.Location = New System.Drawing.Point(584, 21)
        Me.btnAtsusa_kbn.Method = ""
        Me.btnAtsusa_kbn.Name = "btnAtsusa_kbn"
        Me.btnAtsusa_kbn.Parameter = ""
        Me.btnAtsusa_kbn.Size = New System.Drawing.Size(93, 22)
        Me.btnAtsusa_kbn.TabIndex = 4
        Me.btnAtsusa_kbn.Tag = "size_kbn"
        Me.btnAtsusa_kbn.Text = "■保持する"
        Me.btnAtsusa_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAtsusa_kbn.ToggledOffText = "■保持する"
        Me.btnAtsusa_kbn.ToggledOnText = "□保持しない"
        Me.btnAtsusa_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Y
        Me.btnAtsusa_kbn.UseVisualStyleBackColor = True
        Me.btnAtsusa_kbn.Value = Nothing
        '
        'lblAtsusa_kbn
        '
        Me.lblAtsusa_kbn.AutoSize = True
        Me.lblAtsusa_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblAtsusa_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblAtsusa_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblAtsusa_kbn.GuideText = Nothing
        Me.lblAtsusa_kbn.Location = New System.Drawing.Point(528, 27)
        Me.lblAtsusa_kbn.Name = "lblAtsusa_kbn"
        Me.lblAtsusa_kbn.Size = New System.Drawing.Size(49, 12)
        Me.lblAtsusa_kbn.TabIndex = 100
        Me.lblAtsusa_kbn.Text = "厚さ区分"
        Me.lblAtsusa_kbn.Value = "厚さ区分"
        '
        'btnTeikeigaiKikakugai_Flg
        '
        Me.btnTeikeigaiKikakugai_Flg.Assembly = ""
        Me.btnTeikeigaiKikakugai_Flg.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTeikeigaiKikakugai_Flg.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnTeikeigaiKikakugai_Flg.GuideText = Nothing
        Me.btnTeikeigaiKikakugai_Flg.Location = New System.Drawing.Point(417, 21)
        Me.btnTeikeigaiKikakugai_Flg.Method = ""
        Me.btnTeikeigaiKikakugai_Flg.Name = "btnTeikeigaiKikakugai_Flg"
        Me.btnTeikeigaiKikakugai_Flg.Parameter = ""
        Me.btnTeikeigaiKikakugai_Flg.Size = New System.Drawing.Size(93, 22)
        Me.btnTeikeigaiKikakugai_Flg.TabIndex = 3
        Me.btnTeikeigaiKikakugai_Flg.Tag = "field_yobi03"
        Me.btnTeikeigaiKikakugai_Flg.Text = "■保持する"
        Me.btnTeikeigaiKikakugai_Flg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTeikeigaiKikakugai_Flg.ToggledOffText = "■保持する"
        Me.btnTeikeigaiKikakugai_Flg.ToggledOnText = "□保持しない"
        Me.btnTeikeigaiKikakugai_Flg.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Y
        Me.btnTeikeigaiKikakugai_Flg.UseVisualStyleBackColor = True
        Me.btnTeikeigaiKikakugai_Flg.Value = Nothing
        '
        'lblTeikeigaiKikakugai_Flg
        '
        Me.lblTeikeigaiKikakugai_Flg.AutoSize = True
        Me.lblTeikeigaiKikakugai_Flg.BackColor = System.Drawing.SystemColors.Control
        Me.lblTeikeigaiKikakugai_Flg.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTeikeigaiKikakugai_Flg.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblTeikeigaiKikakugai_Flg.GuideText = Nothing
        Me.lblTeikeigaiKikakugai_Flg.Location = New System.Drawing.Point(368, 27)
        Me.lblTeikeigaiKikakugai_Flg.Name = "lblTeikeigaiKikakugai_Flg"
        Me.lblTeikeigaiKikakugai_Flg.Size = New System.Drawing.Size(41, 12)
        Me.lblTeikeigaiKikakugai_Flg.TabIndex = 102
        Me.lblTeikeigaiKikakugai_Flg.Text = "規格外"
        Me.lblTeikeigaiKikakugai_Flg.Value = "規格外"
        '
        'BtnOrderYmd
        '
        Me.BtnOrderYmd.Assembly = ""
        Me.BtnOrderYmd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.BtnOrderYmd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.BtnOrderYmd.GuideText = Nothing
        Me.BtnOrderYmd.Location = New System.Drawing.Point(741, 21)
        Me.BtnOrderYmd.Method = ""
        Me.BtnOrderYmd.Name = "BtnOrderYmd"
        Me.BtnOrderYmd.Parameter = ""
        Me.BtnOrderYmd.Size = New System.Drawing.Size(79, 22)
        Me.BtnOrderYmd.TabIndex = 5
        Me.BtnOrderYmd.Tag = "field_yobi07"
        Me.BtnOrderYmd.Text = "■保持する"
        Me.BtnOrderYmd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOrderYmd.ToggledOffText = "■保持する"
        Me.BtnOrderYmd.ToggledOnText = "□保持しない"
        Me.BtnOrderYmd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Y
        Me.BtnOrderYmd.UseVisualStyleBackColor = True
        Me.BtnOrderYmd.Value = Nothing
        '
        'LblOrderYmd
        '
        Me.LblOrderYmd.AutoSize = True
        Me.LblOrderYmd.BackColor = System.Drawing.SystemColors.Control
        Me.LblOrderYmd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LblOrderYmd.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LblOrderYmd.GuideText = Nothing
        Me.LblOrderYmd.Location = New System.Drawing.Point(696, 27)
        Me.LblOrderYmd.Name = "LblOrderYmd"
        Me.LblOrderYmd.Size = New System.Drawing.Size(41, 12)
        Me.LblOrderYmd.TabIndex = 105
        Me.LblOrderYmd.Text = "注文日"
        Me.LblOrderYmd.Value = "注文日"
        '
        'ucl420107M30P01V01_Keep_07_03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "商品情報"
        Me.Controls.Add(Me.BtnOrderYmd)
        Me.Controls.Add(Me.LblOrderYmd)
        Me.Controls.Add(Me.btnTeikeigaiKikakugai_Flg)
        Me.Controls.Add(Me.lblTeikeigaiKikakugai_Flg)
        Me.Controls.Add(Me.btnAtsusa_kbn)
        Me.Controls.Add(Me.lblAtsusa_kbn)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnShohin_jyuryo_amn)
        Me.Controls.Add(Me.btnShohin_nm)
        Me.Controls.Add(Me.lblShohin_jyuryo_amn)
        Me.Controls.Add(Me.lblShohin_nm)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_07_03"
        Me.Size = New System.Drawing.Size(992, 48)
        Me.Controls.SetChildIndex(Me.lblShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.lblShohin_jyuryo_amn, 0)
        Me.Controls.SetChildIndex(Me.btnShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.btnShohin_jyuryo_amn, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.lblAtsusa_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnAtsusa_kbn, 0)
        Me.Controls.SetChildIndex(Me.lblTeikeigaiKikakugai_Flg, 0)
        Me.Controls.SetChildIndex(Me.btnTeikeigaiKikakugai_Flg, 0)
        Me.Controls.SetChildIndex(Me.LblOrderYmd, 0)
        Me.Controls.SetChildIndex(Me.BtnOrderYmd, 0)
        CType(Me.lblShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAtsusa_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAtsusa_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTeikeigaiKikakugai_Flg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTeikeigaiKikakugai_Flg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblShohin_jyuryo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnShohin_jyuryo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnAtsusa_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblAtsusa_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnTeikeigaiKikakugai_Flg As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblTeikeigaiKikakugai_Flg As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents BtnOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents LblOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx

End Class
