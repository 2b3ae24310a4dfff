<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Keep_13
    Inherits uclKeepGroupBoxBase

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblKukoriyo_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnKukoriyo_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblKuko_delvrydaynumutlmapIds = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnKuko_delvrydaynumutlmapIds = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblRiyobin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnRiyobin_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblLeisure_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnLeisure_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblPlay_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnPlay_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblPlay_hh = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnPlay_hh = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblClub_honsu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnClub_honsu = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.lblFukurosyuka_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnFukurosyuka_ymd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.btnKeepAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton()
        Me.SuspendLayout()
        '
        'lblKukoriyo_kbn
        '
        Me.lblKukoriyo_kbn.AutoSize = True
        Me.lblKukoriyo_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKukoriyo_kbn.Location = New System.Drawing.Point(10, 26)
        Me.lblKukoriyo_kbn.Name = "lblKukoriyo_kbn"
        Me.lblKukoriyo_kbn.TabIndex = 1
        Me.lblKukoriyo_kbn.Text = "空港利用"
        Me.lblKukoriyo_kbn.Value = "空港利用"
        '
        'btnKukoriyo_kbn
        '
        Me.btnKukoriyo_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKukoriyo_kbn.Location = New System.Drawing.Point(104, 22)
        Me.btnKukoriyo_kbn.Name = "btnKukoriyo_kbn"
        Me.btnKukoriyo_kbn.Size = New System.Drawing.Size(104, 22)
        Me.btnKukoriyo_kbn.TabIndex = 2
        Me.btnKukoriyo_kbn.Tag = "kukoriyo_kbn"
        Me.btnKukoriyo_kbn.Text = "■保持する"
        Me.btnKukoriyo_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKukoriyo_kbn.ToggledOffText = "■保持する"
        Me.btnKukoriyo_kbn.ToggledOnText = "□保持しない"
        Me.btnKukoriyo_kbn.UseVisualStyleBackColor = True
        '
        'lblKuko_delvrydaynumutlmapIds
        '
        Me.lblKuko_delvrydaynumutlmapIds.AutoSize = True
        Me.lblKuko_delvrydaynumutlmapIds.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblKuko_delvrydaynumutlmapIds.Location = New System.Drawing.Point(218, 26)
        Me.lblKuko_delvrydaynumutlmapIds.Name = "lblKuko_delvrydaynumutlmapIds"
        Me.lblKuko_delvrydaynumutlmapIds.TabIndex = 3
        Me.lblKuko_delvrydaynumutlmapIds.Text = "空港・カウンター名"
        Me.lblKuko_delvrydaynumutlmapIds.Value = "空港・カウンター名"
        '
        'btnKuko_delvrydaynumutlmapIds
        '
        Me.btnKuko_delvrydaynumutlmapIds.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKuko_delvrydaynumutlmapIds.Location = New System.Drawing.Point(336, 22)
        Me.btnKuko_delvrydaynumutlmapIds.Name = "btnKuko_delvrydaynumutlmapIds"
        Me.btnKuko_delvrydaynumutlmapIds.Size = New System.Drawing.Size(104, 22)
        Me.btnKuko_delvrydaynumutlmapIds.TabIndex = 4
        Me.btnKuko_delvrydaynumutlmapIds.Tag = "kuko_delvrydaynumutlmapids"
        Me.btnKuko_delvrydaynumutlmapIds.Text = "■保持する"
        Me.btnKuko_delvrydaynumutlmapIds.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKuko_delvrydaynumutlmapIds.ToggledOffText = "■保持する"
        Me.btnKuko_delvrydaynumutlmapIds.ToggledOnText = "□保持しない"
        Me.btnKuko_delvrydaynumutlmapIds.UseVisualStyleBackColor = True
        '
        'lblRiyobin_nm
        '
        Me.lblRiyobin_nm.AutoSize = True
        Me.lblRiyobin_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblRiyobin_nm.Location = New System.Drawing.Point(450, 26)
        Me.lblRiyobin_nm.Name = "lblRiyobin_nm"
        Me.lblRiyobin_nm.TabIndex = 5
        Me.lblRiyobin_nm.Text = "利用便名"
        Me.lblRiyobin_nm.Value = "利用便名"
        '
        'btnRiyobin_nm
        '
        Me.btnRiyobin_nm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnRiyobin_nm.Location = New System.Drawing.Point(518, 22)
        Me.btnRiyobin_nm.Name = "btnRiyobin_nm"
        Me.btnRiyobin_nm.Size = New System.Drawing.Size(104, 22)
        Me.btnRiyobin_nm.TabIndex = 6
        Me.btnRiyobin_nm.Tag = "riyobin_nm"
        Me.btnRiyobin_nm.Text = "■保持する"
        Me.btnRiyobin_nm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRiyobin_nm.ToggledOffText = "■保持する"
        Me.btnRiyobin_nm.ToggledOnText = "□保持しない"
        Me.btnRiyobin_nm.UseVisualStyleBackColor = True
        '
        'lblLeisure_kbn
        '
        Me.lblLeisure_kbn.AutoSize = True
        Me.lblLeisure_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblLeisure_kbn.Location = New System.Drawing.Point(632, 26)
        Me.lblLeisure_kbn.Name = "lblLeisure_kbn"
        Me.lblLeisure_kbn.TabIndex = 7
        Me.lblLeisure_kbn.Text = "レジャー"
        Me.lblLeisure_kbn.Value = "レジャー"
        '
        'btnLeisure_kbn
        '
        Me.btnLeisure_kbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnLeisure_kbn.Location = New System.Drawing.Point(700, 22)
        Me.btnLeisure_kbn.Name = "btnLeisure_kbn"
        Me.btnLeisure_kbn.Size = New System.Drawing.Size(104, 22)
        Me.btnLeisure_kbn.TabIndex = 8
        Me.btnLeisure_kbn.Tag = "leisure_kbn"
        Me.btnLeisure_kbn.Text = "■保持する"
        Me.btnLeisure_kbn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLeisure_kbn.ToggledOffText = "■保持する"
        Me.btnLeisure_kbn.ToggledOnText = "□保持しない"
        Me.btnLeisure_kbn.UseVisualStyleBackColor = True
        '
        'lblPlay_ymd
        '
        Me.lblPlay_ymd.AutoSize = True
        Me.lblPlay_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblPlay_ymd.Location = New System.Drawing.Point(10, 51)
        Me.lblPlay_ymd.Name = "lblPlay_ymd"
        Me.lblPlay_ymd.TabIndex = 9
        Me.lblPlay_ymd.Text = "プレー・搭乗日"
        Me.lblPlay_ymd.Value = "プレー・搭乗日"
        '
        'btnPlay_ymd
        '
        Me.btnPlay_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnPlay_ymd.Location = New System.Drawing.Point(104, 47)
        Me.btnPlay_ymd.Name = "btnPlay_ymd"
        Me.btnPlay_ymd.Size = New System.Drawing.Size(104, 22)
        Me.btnPlay_ymd.TabIndex = 10
        Me.btnPlay_ymd.Tag = "play_ymd"
        Me.btnPlay_ymd.Text = "■保持する"
        Me.btnPlay_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPlay_ymd.ToggledOffText = "■保持する"
        Me.btnPlay_ymd.ToggledOnText = "□保持しない"
        Me.btnPlay_ymd.UseVisualStyleBackColor = True
        '
        'lblPlay_hh
        '
        Me.lblPlay_hh.AutoSize = True
        Me.lblPlay_hh.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblPlay_hh.Location = New System.Drawing.Point(218, 51)
        Me.lblPlay_hh.Name = "lblPlay_hh"
        Me.lblPlay_hh.TabIndex = 11
        Me.lblPlay_hh.Text = "プレー・搭乗時間"
        Me.lblPlay_hh.Value = "プレー・搭乗時間"
        '
        'btnPlay_hh
        '
        Me.btnPlay_hh.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnPlay_hh.Location = New System.Drawing.Point(336, 47)
        Me.btnPlay_hh.Name = "btnPlay_hh"
        Me.btnPlay_hh.Size = New System.Drawing.Size(104, 22)
        Me.btnPlay_hh.TabIndex = 12
        Me.btnPlay_hh.Tag = "play_hh"
        Me.btnPlay_hh.Text = "■保持する"
        Me.btnPlay_hh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPlay_hh.ToggledOffText = "■保持する"
        Me.btnPlay_hh.ToggledOnText = "□保持しない"
        Me.btnPlay_hh.UseVisualStyleBackColor = True
        '
        'lblClub_honsu
        '
        Me.lblClub_honsu.AutoSize = True
        Me.lblClub_honsu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblClub_honsu.Location = New System.Drawing.Point(450, 51)
        Me.lblClub_honsu.Name = "lblClub_honsu"
        Me.lblClub_honsu.TabIndex = 13
        Me.lblClub_honsu.Text = "クラブ本数"
        Me.lblClub_honsu.Value = "クラブ本数"
        '
        'btnClub_honsu
        '
        Me.btnClub_honsu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnClub_honsu.Location = New System.Drawing.Point(518, 47)
        Me.btnClub_honsu.Name = "btnClub_honsu"
        Me.btnClub_honsu.Size = New System.Drawing.Size(104, 22)
        Me.btnClub_honsu.TabIndex = 14
        Me.btnClub_honsu.Tag = "club_honsu"
        Me.btnClub_honsu.Text = "■保持する"
        Me.btnClub_honsu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClub_honsu.ToggledOffText = "■保持する"
        Me.btnClub_honsu.ToggledOnText = "□保持しない"
        Me.btnClub_honsu.UseVisualStyleBackColor = True
        '
        'lblFukurosyuka_ymd
        '
        Me.lblFukurosyuka_ymd.AutoSize = True
        Me.lblFukurosyuka_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblFukurosyuka_ymd.Location = New System.Drawing.Point(632, 51)
        Me.lblFukurosyuka_ymd.Name = "lblFukurosyuka_ymd"
        Me.lblFukurosyuka_ymd.TabIndex = 15
        Me.lblFukurosyuka_ymd.Text = "復路集荷日"
        Me.lblFukurosyuka_ymd.Value = "復路集荷日"
        '
        'btnFukurosyuka_ymd
        '
        Me.btnFukurosyuka_ymd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnFukurosyuka_ymd.Location = New System.Drawing.Point(700, 47)
        Me.btnFukurosyuka_ymd.Name = "btnFukurosyuka_ymd"
        Me.btnFukurosyuka_ymd.Size = New System.Drawing.Size(104, 22)
        Me.btnFukurosyuka_ymd.TabIndex = 16
        Me.btnFukurosyuka_ymd.Tag = "fukurosyuka_ymd"
        Me.btnFukurosyuka_ymd.Text = "■保持する"
        Me.btnFukurosyuka_ymd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFukurosyuka_ymd.ToggledOffText = "■保持する"
        Me.btnFukurosyuka_ymd.ToggledOnText = "□保持しない"
        Me.btnFukurosyuka_ymd.UseVisualStyleBackColor = True
        '
        'btnKeepAll
        '
        Me.btnKeepAll.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnKeepAll.Location = New System.Drawing.Point(848, 22)
        Me.btnKeepAll.Name = "btnKeepAll"
        Me.btnKeepAll.Size = New System.Drawing.Size(128, 22)
        Me.btnKeepAll.TabIndex = 17
        Me.btnKeepAll.Tag = "all"
        Me.btnKeepAll.Text = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOffText = "枠内を全て保持しない"
        Me.btnKeepAll.ToggledOnText = "枠内を全て保持する"
        Me.btnKeepAll.UseVisualStyleBackColor = True
        '
        'ucl420107M30P01V01_Keep_13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "空港・ゴルフ・スキー"
        Me.Controls.Add(Me.lblKukoriyo_kbn)
        Me.Controls.Add(Me.btnKukoriyo_kbn)
        Me.Controls.Add(Me.lblKuko_delvrydaynumutlmapIds)
        Me.Controls.Add(Me.btnKuko_delvrydaynumutlmapIds)
        Me.Controls.Add(Me.lblRiyobin_nm)
        Me.Controls.Add(Me.btnRiyobin_nm)
        Me.Controls.Add(Me.lblLeisure_kbn)
        Me.Controls.Add(Me.btnLeisure_kbn)
        Me.Controls.Add(Me.lblPlay_ymd)
        Me.Controls.Add(Me.btnPlay_ymd)
        Me.Controls.Add(Me.lblPlay_hh)
        Me.Controls.Add(Me.btnPlay_hh)
        Me.Controls.Add(Me.lblClub_honsu)
        Me.Controls.Add(Me.btnClub_honsu)
        Me.Controls.Add(Me.lblFukurosyuka_ymd)
        Me.Controls.Add(Me.btnFukurosyuka_ymd)
        Me.Controls.Add(Me.btnKeepAll)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Keep_13"
        Me.Size = New System.Drawing.Size(995, 81)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblKukoriyo_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnKukoriyo_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblKuko_delvrydaynumutlmapIds As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnKuko_delvrydaynumutlmapIds As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblRiyobin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnRiyobin_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblLeisure_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnLeisure_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblPlay_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnPlay_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblPlay_hh As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnPlay_hh As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblClub_honsu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnClub_honsu As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents lblFukurosyuka_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnFukurosyuka_ymd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
    Friend WithEvents btnKeepAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.ToggleButton
End Class
