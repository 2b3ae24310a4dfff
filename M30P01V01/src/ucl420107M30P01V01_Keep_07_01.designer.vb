<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_07_01
    Inherits uclKeepGroupBoxBase

    'UserControl はコンポーネント一覧をクリーンアップするために Dispose をオーバーライドします。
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
        Me.lblShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblJyuchu_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblShohin_jyuryo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnShohin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnJyuchu_no = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnShohin_jyuryo_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.lblAtsusa_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.btnAtsusa_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.btnTeikeigaiKikakugai_Flg = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.lblTeikeigaiKikakugai_Flg = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.BtnOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
        Me.LblOrderYmd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        CType(Me.lblShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShohin_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnJyuchu_no, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAtsusa_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnAtsusa_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblShohin_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohin_nm.GuideText = Nothing
        Me.lblShohin_nm.Location = New System.Drawing.Point(10, 26)
        Me.lblShohin_nm.Name = "lblShohin_nm"
        Me.lblShohin_nm.Size = New System.Drawing.Size(29, 12)
        Me.lblShohin_nm.TabIndex = 78
        Me.lblShohin_nm.Text = "品名"
        Me.lblShohin_nm.Value = "品名"
        '
        'lblJyuchu_no
        '
        Me.lblJyuchu_no.AutoSize = True
        Me.lblJyuchu_no.BackColor = System.Drawing.SystemColors.Control
        Me.lblJyuchu_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblJyuchu_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblJyuchu_no.GuideText = Nothing
        Me.lblJyuchu_no.Location = New System.Drawing.Point(138, 27)
        Me.lblJyuchu_no.Name = "lblJyuchu_no"
        Me.lblJyuchu_no.Size = New System.Drawing.Size(53, 12)
        Me.lblJyuchu_no.TabIndex = 79
        Me.lblJyuchu_no.Text = "受注番号"
        Me.lblJyuchu_no.Value = "受注番号"
        '
        'lblShohin_jyuryo_amn
        '
        Me.lblShohin_jyuryo_amn.AutoSize = True
        Me.lblShohin_jyuryo_amn.BackColor = System.Drawing.SystemColors.Control
        Me.lblShohin_jyuryo_amn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblShohin_jyuryo_amn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblShohin_jyuryo_amn.GuideText = Nothing
        Me.lblShohin_jyuryo_amn.Location = New System.Drawing.Point(289, 27)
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
        Me.btnShohin_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnShohin_nm.GuideText = Nothing
        Me.btnShohin_nm.Location = New System.Drawing.Point(47, 22)
        Me.btnShohin_nm.Method = ""
        Me.btnShohin_nm.Name = "btnShohin_nm"
        Me.btnShohin_nm.Parameter = ""
        Me.btnShohin_nm.Size = New System.Drawing.Size(79, 22)
        Me.btnShohin_nm.TabIndex = 1
        Me.btnShohin_nm.Tag = "shohin_nm"
        Me.btnShohin_nm.Text = "■保持する"
        Me.btnShohin_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShohin_nm.ToggledOffText = "■保持する"
        Me.btnShohin_nm.ToggledOnText = "□保持しない"
        Me.btnShohin_nm.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnShohin_nm.UseVisualStyleBackColor = True
        Me.btnShohin_nm.Value = Nothing
        '
        'btnJyuchu_no
        '
        Me.btnJyuchu_no.Assembly = ""
        Me.btnJyuchu_no.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnJyuchu_no.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnJyuchu_no.GuideText = Nothing
        Me.btnJyuchu_no.Location = New System.Drawing.Point(197, 22)
        Me.btnJyuchu_no.Method = ""
        Me.btnJyuchu_no.Name = "btnJyuchu_no"
        Me.btnJyuchu_no.Parameter = ""
        Me.btnJyuchu_no.Size = New System.Drawing.Size(79, 22)
        Me.btnJyuchu_no.TabIndex = 2
        Me.btnJyuchu_no.Tag = "jyuchu_no"
        Me.btnJyuchu_no.Text = "■保持する"
        Me.btnJyuchu_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJyuchu_no.ToggledOffText = "■保持する"
        Me.btnJyuchu_no.ToggledOnText = "□保持しない"
        Me.btnJyuchu_no.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnJyuchu_no.UseVisualStyleBackColor = True
        Me.btnJyuchu_no.Value = Nothing
        '
        'btnShohin_jyuryo_amn
        '
        Me.btnShohin_jyuryo_amn.Assembly = ""
        Me.btnShohin_jyuryo_amn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnShohin_jyuryo_amn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnShohin_jyuryo_amn.GuideText = Nothing
        Me.btnShohin_jyuryo_amn.Location = New System.Drawing.Point(339, 22)
        Me.btnShohin_jyuryo_amn.Method = ""
        Me.btnShohin_jyuryo_amn.Name = "btnShohin_jyuryo_amn"
        Me.btnShohin_jyuryo_amn.Parameter = ""
        Me.btnShohin_jyuryo_amn.Size = New System.Drawing.Size(79, 22)
        Me.btnShohin_jyuryo_amn.TabIndex = 3
        Me.btnShohin_jyuryo_amn.Tag = "shohin_jyuryo_amn"
        Me.btnShohin_jyuryo_amn.Text = "■保持する"
        Me.btnShohin_jyuryo_amn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnShohin_jyuryo_amn.ToggledOffText = "■保持する"
        Me.btnShohin_jyuryo_amn.ToggledOnText = "□保持しない"
        Me.btnShohin_jyuryo_amn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnShohin_jyuryo_amn.UseVisualStyleBackColor = True
        Me.btnShohin_jyuryo_amn.Value = Nothing
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Assembly = ""
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnKeepAll.GuideText = Nothing
        Me.btnKeepAll.Location = New System.Drawing.Point(848, 22)
        Me.btnKeepAll.Method = ""
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Parameter = ""
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 7
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnKeepAll.UseVisualStyleBackColor = True
        Me.btnKeepAll.Value = Nothing
        '
        'lblAtsusa_kbn
        '
        Me.lblAtsusa_kbn.AutoSize = True
        Me.lblAtsusa_kbn.BackColor = System.Drawing.SystemColors.Control
        Me.lblAtsusa_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblAtsusa_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblAtsusa_kbn.GuideText = Nothing
        Me.lblAtsusa_kbn.Location = New System.Drawing.Point(571, 27)
        Me.lblAtsusa_kbn.Name = "lblAtsusa_kbn"
        Me.lblAtsusa_kbn.Size = New System.Drawing.Size(49, 12)
        Me.lblAtsusa_kbn.TabIndex = 80
        Me.lblAtsusa_kbn.Text = "厚さ区分"
        Me.lblAtsusa_kbn.Value = "厚さ区分"
        '
        'btnAtsusa_kbn
        '
        Me.btnAtsusa_kbn.Assembly = ""
        Me.btnAtsusa_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnAtsusa_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnAtsusa_kbn.GuideText = Nothing
        Me.btnAtsusa_kbn.Location = New System.Drawing.Point(624, 21)
        Me.btnAtsusa_kbn.Method = ""
        Me.btnAtsusa_kbn.Name = "btnAtsusa_kbn"
        Me.btnAtsusa_kbn.Parameter = ""
        Me.btnAtsusa_kbn.Size = New System.Drawing.Size(79, 22)
        Me.btnAtsusa_kbn.TabIndex = 5
        Me.btnAtsusa_kbn.Tag = "size_kbn"
        Me.btnAtsusa_kbn.Text = "■保持する"
        Me.btnAtsusa_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAtsusa_kbn.ToggledOffText = "■保持する"
        Me.btnAtsusa_kbn.ToggledOnText = "□保持しない"
        Me.btnAtsusa_kbn.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnAtsusa_kbn.UseVisualStyleBackColor = True
        Me.btnAtsusa_kbn.Value = Nothing
        '
        'btnTeikeigaiKikakugai_Flg
        '
        Me.btnTeikeigaiKikakugai_Flg.Assembly = ""
        Me.btnTeikeigaiKikakugai_Flg.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnTeikeigaiKikakugai_Flg.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnTeikeigaiKikakugai_Flg.GuideText = Nothing
        Me.btnTeikeigaiKikakugai_Flg.Location = New System.Drawing.Point(479, 21)
        Me.btnTeikeigaiKikakugai_Flg.Method = ""
        Me.btnTeikeigaiKikakugai_Flg.Name = "btnTeikeigaiKikakugai_Flg"
        Me.btnTeikeigaiKikakugai_Flg.Parameter = ""
        Me.btnTeikeigaiKikakugai_Flg.Size = New System.Drawing.Size(79, 22)
        Me.btnTeikeigaiKikakugai_Flg.TabIndex = 4
        Me.btnTeikeigaiKikakugai_Flg.Tag = "field_yobi03"
        Me.btnTeikeigaiKikakugai_Flg.Text = "■保持する"
        Me.btnTeikeigaiKikakugai_Flg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTeikeigaiKikakugai_Flg.ToggledOffText = "■保持する"
        Me.btnTeikeigaiKikakugai_Flg.ToggledOnText = "□保持しない"
        Me.btnTeikeigaiKikakugai_Flg.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.btnTeikeigaiKikakugai_Flg.UseVisualStyleBackColor = True
        Me.btnTeikeigaiKikakugai_Flg.Value = Nothing
        '
        'lblTeikeigaiKikakugai_Flg
        '
        Me.lblTeikeigaiKikakugai_Flg.AutoSize = True
        Me.lblTeikeigaiKikakugai_Flg.BackColor = System.Drawing.SystemColors.Control
        Me.lblTeikeigaiKikakugai_Flg.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblTeikeigaiKikakugai_Flg.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblTeikeigaiKikakugai_Flg.GuideText = Nothing
        Me.lblTeikeigaiKikakugai_Flg.Location = New System.Drawing.Point(432, 27)
        Me.lblTeikeigaiKikakugai_Flg.Name = "lblTeikeigaiKikakugai_Flg"
        Me.lblTeikeigaiKikakugai_Flg.Size = New System.Drawing.Size(41, 12)
        Me.lblTeikeigaiKikakugai_Flg.TabIndex = 82
        Me.lblTeikeigaiKikakugai_Flg.Text = "規格外"
        Me.lblTeikeigaiKikakugai_Flg.Value = "規格外"
        '
        'BtnOrderYmd
        '
        Me.BtnOrderYmd.Assembly = ""
        Me.BtnOrderYmd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.BtnOrderYmd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.BtnOrderYmd.GuideText = Nothing
        Me.BtnOrderYmd.Location = New System.Drawing.Point(758, 21)
        Me.BtnOrderYmd.Method = ""
        Me.BtnOrderYmd.Name = "BtnOrderYmd"
        Me.BtnOrderYmd.Parameter = ""
        Me.BtnOrderYmd.Size = New System.Drawing.Size(79, 22)
        Me.BtnOrderYmd.TabIndex = 6
        Me.BtnOrderYmd.Tag = "field_yobi07"
        Me.BtnOrderYmd.Text = "■保持する"
        Me.BtnOrderYmd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOrderYmd.ToggledOffText = "■保持する"
        Me.BtnOrderYmd.ToggledOnText = "□保持しない"
        Me.BtnOrderYmd.ToggleState = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleState.Off
        Me.BtnOrderYmd.UseVisualStyleBackColor = True
        Me.BtnOrderYmd.Value = Nothing
        '
        'LblOrderYmd
        '
        Me.LblOrderYmd.AutoSize = True
        Me.LblOrderYmd.BackColor = System.Drawing.SystemColors.Control
        Me.LblOrderYmd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.LblOrderYmd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LblOrderYmd.GuideText = Nothing
        Me.LblOrderYmd.Location = New System.Drawing.Point(715, 27)
        Me.LblOrderYmd.Name = "LblOrderYmd"
        Me.LblOrderYmd.Size = New System.Drawing.Size(41, 12)
        Me.LblOrderYmd.TabIndex = 101
        Me.LblOrderYmd.Text = "注文日"
        Me.LblOrderYmd.Value = "注文日"
        '
        'ucl420107M30P01V01_Keep_07_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "商品情報"
        Me.Controls.Add(Me.BtnOrderYmd)
        Me.Controls.Add(Me.LblOrderYmd)
        Me.Controls.Add(Me.btnTeikeigaiKikakugai_Flg)
        Me.Controls.Add(Me.lblTeikeigaiKikakugai_Flg)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Controls.Add(Me.btnAtsusa_kbn)
        Me.Controls.Add(Me.btnShohin_jyuryo_amn)
        Me.Controls.Add(Me.btnJyuchu_no)
        Me.Controls.Add(Me.lblAtsusa_kbn)
        Me.Controls.Add(Me.btnShohin_nm)
        Me.Controls.Add(Me.lblShohin_jyuryo_amn)
        Me.Controls.Add(Me.lblJyuchu_no)
        Me.Controls.Add(Me.lblShohin_nm)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_07_01"
        Me.Size = New System.Drawing.Size(992, 48)
        Me.Controls.SetChildIndex(Me.lblShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.lblJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.lblShohin_jyuryo_amn, 0)
        Me.Controls.SetChildIndex(Me.btnShohin_nm, 0)
        Me.Controls.SetChildIndex(Me.lblAtsusa_kbn, 0)
        Me.Controls.SetChildIndex(Me.btnJyuchu_no, 0)
        Me.Controls.SetChildIndex(Me.btnShohin_jyuryo_amn, 0)
        Me.Controls.SetChildIndex(Me.btnAtsusa_kbn, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.btnKeepAll, 0)
        Me.Controls.SetChildIndex(Me.lblTeikeigaiKikakugai_Flg, 0)
        Me.Controls.SetChildIndex(Me.btnTeikeigaiKikakugai_Flg, 0)
        Me.Controls.SetChildIndex(Me.LblOrderYmd, 0)
        Me.Controls.SetChildIndex(Me.BtnOrderYmd, 0)
        CType(Me.lblShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShohin_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnJyuchu_no, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShohin_jyuryo_amn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnKeepAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAtsusa_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnAtsusa_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnTeikeigaiKikakugai_Flg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTeikeigaiKikakugai_Flg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtnOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblOrderYmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    ''' <summary>
    ''' 品名
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents lblShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' 受注番号
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents lblJyuchu_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' 重量(g)
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents lblShohin_jyuryo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' 保留商品名
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents btnShohin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    ''' <summary>
    ''' 保留受注番号
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents btnJyuchu_no As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    ''' <summary>
    ''' 保留重量
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents btnShohin_jyuryo_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    ''' <summary>
    ''' 保留すべて
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    ''' <summary>
    ''' 厚さ区分(lbl)
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents lblAtsusa_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' 厚さ区分
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents btnAtsusa_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnTeikeigaiKikakugai_Flg As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblTeikeigaiKikakugai_Flg As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents BtnOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents LblOrderYmd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
End Class
