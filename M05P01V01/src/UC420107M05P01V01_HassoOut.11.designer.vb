Partial Public Class UC420107M05P01V01_HassoOut
    Inherits UC420107M05P01V01_Base

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        '
        'btnPlayYmd
        '
        Me.btnPlayYmd.Method = ""
        Me.btnPlayYmd.Name = "btnPlayYmd"
        Me.btnPlayYmd.Parameter = ""
        Me.btnPlayYmd.Size = New System.Drawing.Size(26, 20)
        Me.btnPlayYmd.TabIndex = 948
        Me.btnPlayYmd.TabStop = False
        Me.btnPlayYmd.Text = "▼"
        Me.btnPlayYmd.UseVisualStyleBackColor = True
        Me.btnPlayYmd.Value = Nothing
        '
        'txtClubHonsuFix
        '
        Me.txtClubHonsuFix.AllowSpace = False
        Me.txtClubHonsuFix.BackColor = System.Drawing.Color.White
        Me.txtClubHonsuFix.BgColor = System.Drawing.Color.White
        Me.txtClubHonsuFix.CanCustomilze = True
        Me.txtClubHonsuFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtClubHonsuFix.Format = Nothing
        Me.txtClubHonsuFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtClubHonsuFix.GuideText = Nothing
        Me.txtClubHonsuFix.HighLightText = True
        Me.txtClubHonsuFix.IsRequired = False
        Me.txtClubHonsuFix.LinkLabelControl = Nothing
        Me.txtClubHonsuFix.Location = New System.Drawing.Point(607, 3930)
        Me.txtClubHonsuFix.Name = "txtClubHonsuFix"
        Me.txtClubHonsuFix.Size = New System.Drawing.Size(59, 19)
        Me.txtClubHonsuFix.TabIndex = 935
        Me.txtClubHonsuFix.Value = ""
        '
        'txtPlayHhFix
        '
        Me.txtPlayHhFix.AllowSpace = False
        Me.txtPlayHhFix.BackColor = System.Drawing.Color.White
        Me.txtPlayHhFix.BgColor = System.Drawing.Color.White
        Me.txtPlayHhFix.CanCustomilze = True
        Me.txtPlayHhFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtPlayHhFix.Format = Nothing
        Me.txtPlayHhFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtPlayHhFix.GuideText = Nothing
        Me.txtPlayHhFix.HighLightText = True
        Me.txtPlayHhFix.IsRequired = False
        Me.txtPlayHhFix.LinkLabelControl = Nothing
        Me.txtPlayHhFix.Location = New System.Drawing.Point(607, 3862)
        Me.txtPlayHhFix.Name = "txtPlayHhFix"
        Me.txtPlayHhFix.Size = New System.Drawing.Size(59, 19)
        Me.txtPlayHhFix.TabIndex = 934
        Me.txtPlayHhFix.Value = ""
        '
        'txtFukurosyukaYmd
        '
        Me.txtFukurosyukaYmd.AllowDrop = True
        Me.txtFukurosyukaYmd.AllowSpace = False
        Me.txtFukurosyukaYmd.BackColor = System.Drawing.Color.White
        Me.txtFukurosyukaYmd.BgColor = System.Drawing.Color.White
        Me.txtFukurosyukaYmd.CanCustomilze = True
        Me.txtFukurosyukaYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFukurosyukaYmd.Format = Nothing
        Me.txtFukurosyukaYmd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtFukurosyukaYmd.GuideText = Nothing
        Me.txtFukurosyukaYmd.HighLightText = True
        Me.txtFukurosyukaYmd.IsRequired = False
        Me.txtFukurosyukaYmd.LinkLabelControl = Nothing
        Me.txtFukurosyukaYmd.Location = New System.Drawing.Point(303, 3928)
        Me.txtFukurosyukaYmd.MaxLength = 4
        Me.txtFukurosyukaYmd.Name = "txtFukurosyukaYmd"
        Me.txtFukurosyukaYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtFukurosyukaYmd.TabIndex = 933
        Me.txtFukurosyukaYmd.Tag = "9"
        Me.txtFukurosyukaYmd.Value = ""
        '
        'txtPlayYmd
        '
        Me.txtPlayYmd.AllowDrop = True
        Me.txtPlayYmd.AllowSpace = False
        Me.txtPlayYmd.BackColor = System.Drawing.Color.White
        Me.txtPlayYmd.BgColor = System.Drawing.Color.White
        Me.txtPlayYmd.CanCustomilze = True
        Me.txtPlayYmd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtPlayYmd.Format = Nothing
        Me.txtPlayYmd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtPlayYmd.GuideText = Nothing
        Me.txtPlayYmd.HighLightText = True
        Me.txtPlayYmd.IsRequired = False
        Me.txtPlayYmd.LinkLabelControl = Nothing
        Me.txtPlayYmd.Location = New System.Drawing.Point(303, 3828)
        Me.txtPlayYmd.MaxLength = 4
        Me.txtPlayYmd.Name = "txtPlayYmd"
        Me.txtPlayYmd.Size = New System.Drawing.Size(29, 19)
        Me.txtPlayYmd.TabIndex = 938
        Me.txtPlayYmd.Tag = "9"
        Me.txtPlayYmd.Value = ""
        '
        'txtClubHonsu
        '
        Me.txtClubHonsu.AllowDrop = True
        Me.txtClubHonsu.AllowSpace = False
        Me.txtClubHonsu.BackColor = System.Drawing.Color.White
        Me.txtClubHonsu.BgColor = System.Drawing.Color.White
        Me.txtClubHonsu.CanCustomilze = True
        Me.txtClubHonsu.FocusColor = System.Drawing.Color.LightBlue
        Me.txtClubHonsu.Format = Nothing
        Me.txtClubHonsu.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtClubHonsu.GuideText = Nothing
        Me.txtClubHonsu.HighLightText = True
        Me.txtClubHonsu.IsRequired = False
        Me.txtClubHonsu.LinkLabelControl = Nothing
        Me.txtClubHonsu.Location = New System.Drawing.Point(303, 3895)
        Me.txtClubHonsu.MaxLength = 4
        Me.txtClubHonsu.Name = "txtClubHonsu"
        Me.txtClubHonsu.Size = New System.Drawing.Size(29, 19)
        Me.txtClubHonsu.TabIndex = 943
        Me.txtClubHonsu.Tag = "9"
        Me.txtClubHonsu.Value = ""
        '
        'txtPlayHh
        '
        Me.txtPlayHh.AllowDrop = True
        Me.txtPlayHh.AllowSpace = False
        Me.txtPlayHh.BackColor = System.Drawing.Color.White
        Me.txtPlayHh.BgColor = System.Drawing.Color.White
        Me.txtPlayHh.CanCustomilze = True
        Me.txtPlayHh.FocusColor = System.Drawing.Color.LightBlue
        Me.txtPlayHh.Format = Nothing
        Me.txtPlayHh.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtPlayHh.GuideText = Nothing
        Me.txtPlayHh.HighLightText = True
        Me.txtPlayHh.IsRequired = False
        Me.txtPlayHh.LinkLabelControl = Nothing
        Me.txtPlayHh.Location = New System.Drawing.Point(303, 3862)
        Me.txtPlayHh.MaxLength = 4
        Me.txtPlayHh.Name = "txtPlayHh"
        Me.txtPlayHh.Size = New System.Drawing.Size(29, 19)
        Me.txtPlayHh.TabIndex = 942
        Me.txtPlayHh.Tag = "9"
        Me.txtPlayHh.Value = ""
        '
        'lblFukurosyukaYmd
        '
        Me.lblFukurosyukaYmd.AutoSize = True
        Me.lblFukurosyukaYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukurosyukaYmd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblFukurosyukaYmd.GuideText = Nothing
        Me.lblFukurosyukaYmd.Location = New System.Drawing.Point(216, 3930)
        Me.lblFukurosyukaYmd.Name = "lblFukurosyukaYmd"
        Me.lblFukurosyukaYmd.Size = New System.Drawing.Size(84, 13)
        Me.lblFukurosyukaYmd.TabIndex = 930
        Me.lblFukurosyukaYmd.Text = "復路集貨日:"
        Me.lblFukurosyukaYmd.Value = "復路集貨日:"
        '
        'lblPlayYmd
        '
        Me.lblPlayYmd.AutoSize = True
        Me.lblPlayYmd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayYmd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblPlayYmd.GuideText = Nothing
        Me.lblPlayYmd.Location = New System.Drawing.Point(188, 3830)
        Me.lblPlayYmd.Name = "lblPlayYmd"
        Me.lblPlayYmd.Size = New System.Drawing.Size(112, 13)
        Me.lblPlayYmd.TabIndex = 929
        Me.lblPlayYmd.Text = "プレー・搭乗日:"
        Me.lblPlayYmd.Value = "プレー・搭乗日:"
        '
        'lblClubHonsu
        '
        Me.lblClubHonsu.AutoSize = True
        Me.lblClubHonsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblClubHonsu.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblClubHonsu.GuideText = Nothing
        Me.lblClubHonsu.Location = New System.Drawing.Point(216, 3897)
        Me.lblClubHonsu.Name = "lblClubHonsu"
        Me.lblClubHonsu.Size = New System.Drawing.Size(84, 13)
        Me.lblClubHonsu.TabIndex = 924
        Me.lblClubHonsu.Text = "クラブ本数:"
        Me.lblClubHonsu.Value = "クラブ本数:"
        '
        'lblPlayHh
        '
        Me.lblPlayHh.AutoSize = True
        Me.lblPlayHh.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayHh.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblPlayHh.GuideText = Nothing
        Me.lblPlayHh.Location = New System.Drawing.Point(174, 3864)
        Me.lblPlayHh.Name = "lblPlayHh"
        Me.lblPlayHh.Size = New System.Drawing.Size(126, 13)
        Me.lblPlayHh.TabIndex = 925
        Me.lblPlayHh.Text = "プレー・搭乗時間:"
        Me.lblPlayHh.Value = "プレー・搭乗時間:"
        '
        'LabelEx276
        '
        Me.LabelEx276.AutoSize = True
        Me.LabelEx276.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx276.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx276.GuideText = Nothing
        Me.LabelEx276.Location = New System.Drawing.Point(332, 3931)
        Me.LabelEx276.Name = "LabelEx276"
        Me.LabelEx276.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx276.TabIndex = 915
        Me.LabelEx276.Text = "列目"
        Me.LabelEx276.Value = "列目"
        '
        'LabelEx270
        '
        Me.LabelEx270.AutoSize = True
        Me.LabelEx270.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx270.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx270.GuideText = Nothing
        Me.LabelEx270.Location = New System.Drawing.Point(332, 3831)
        Me.LabelEx270.Name = "LabelEx270"
        Me.LabelEx270.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx270.TabIndex = 916
        Me.LabelEx270.Text = "列目"
        Me.LabelEx270.Value = "列目"
        '
        'LabelEx273
        '
        Me.LabelEx273.AutoSize = True
        Me.LabelEx273.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx273.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx273.GuideText = Nothing
        Me.LabelEx273.Location = New System.Drawing.Point(332, 3898)
        Me.LabelEx273.Name = "LabelEx273"
        Me.LabelEx273.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx273.TabIndex = 913
        Me.LabelEx273.Text = "列目"
        Me.LabelEx273.Value = "列目"
        '
        'LabelEx272
        '
        Me.LabelEx272.AutoSize = True
        Me.LabelEx272.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx272.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx272.GuideText = Nothing
        Me.LabelEx272.Location = New System.Drawing.Point(332, 3865)
        Me.LabelEx272.Name = "LabelEx272"
        Me.LabelEx272.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx272.TabIndex = 920
        Me.LabelEx272.Text = "列目"
        Me.LabelEx272.Value = "列目"
        '
        'txtKukoDelvrydaynumobscodFix
        '
        Me.txtKukoDelvrydaynumobscodFix.AllowSpace = False
        Me.txtKukoDelvrydaynumobscodFix.BackColor = System.Drawing.Color.White
        Me.txtKukoDelvrydaynumobscodFix.BgColor = System.Drawing.Color.White
        Me.txtKukoDelvrydaynumobscodFix.CanCustomilze = True
        Me.txtKukoDelvrydaynumobscodFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKukoDelvrydaynumobscodFix.Format = Nothing
        Me.txtKukoDelvrydaynumobscodFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKukoDelvrydaynumobscodFix.GuideText = Nothing
        Me.txtKukoDelvrydaynumobscodFix.HighLightText = True
        Me.txtKukoDelvrydaynumobscodFix.IsRequired = False
        Me.txtKukoDelvrydaynumobscodFix.LinkLabelControl = Nothing
        Me.txtKukoDelvrydaynumobscodFix.Location = New System.Drawing.Point(607, 3693)
        Me.txtKukoDelvrydaynumobscodFix.Name = "txtKukoDelvrydaynumobscodFix"
        Me.txtKukoDelvrydaynumobscodFix.Size = New System.Drawing.Size(140, 19)
        Me.txtKukoDelvrydaynumobscodFix.TabIndex = 901
        Me.txtKukoDelvrydaynumobscodFix.Value = ""
        '
        'txtKukoDelvrydaynumobscod
        '
        Me.txtKukoDelvrydaynumobscod.AllowDrop = True
        Me.txtKukoDelvrydaynumobscod.AllowSpace = False
        Me.txtKukoDelvrydaynumobscod.BackColor = System.Drawing.Color.White
        Me.txtKukoDelvrydaynumobscod.BgColor = System.Drawing.Color.White
        Me.txtKukoDelvrydaynumobscod.CanCustomilze = True
        Me.txtKukoDelvrydaynumobscod.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKukoDelvrydaynumobscod.Format = Nothing
        Me.txtKukoDelvrydaynumobscod.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKukoDelvrydaynumobscod.GuideText = Nothing
        Me.txtKukoDelvrydaynumobscod.HighLightText = True
        Me.txtKukoDelvrydaynumobscod.IsRequired = False
        Me.txtKukoDelvrydaynumobscod.LinkLabelControl = Nothing
        Me.txtKukoDelvrydaynumobscod.Location = New System.Drawing.Point(303, 3693)
        Me.txtKukoDelvrydaynumobscod.MaxLength = 4
        Me.txtKukoDelvrydaynumobscod.Name = "txtKukoDelvrydaynumobscod"
        Me.txtKukoDelvrydaynumobscod.Size = New System.Drawing.Size(29, 19)
        Me.txtKukoDelvrydaynumobscod.TabIndex = 902
        Me.txtKukoDelvrydaynumobscod.Tag = "9"
        Me.txtKukoDelvrydaynumobscod.Value = ""
        '
        'lblKukoDelvrydaynumobscod
        '
        Me.lblKukoDelvrydaynumobscod.AutoSize = True
        Me.lblKukoDelvrydaynumobscod.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKukoDelvrydaynumobscod.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKukoDelvrydaynumobscod.GuideText = Nothing
        Me.lblKukoDelvrydaynumobscod.Location = New System.Drawing.Point(174, 3695)
        Me.lblKukoDelvrydaynumobscod.Name = "lblKukoDelvrydaynumobscod"
        Me.lblKukoDelvrydaynumobscod.Size = New System.Drawing.Size(126, 13)
        Me.lblKukoDelvrydaynumobscod.TabIndex = 900
        Me.lblKukoDelvrydaynumobscod.Text = "空港・局／支店名:"
        Me.lblKukoDelvrydaynumobscod.Value = "空港・局／支店名:"
        '
        'LabelEx60
        '
        Me.LabelEx60.AutoSize = True
        Me.LabelEx60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx60.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.LabelEx60.GuideText = Nothing
        Me.LabelEx60.Location = New System.Drawing.Point(332, 3696)
        Me.LabelEx60.Name = "LabelEx60"
        Me.LabelEx60.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx60.TabIndex = 899
        Me.LabelEx60.Text = "列目"
        Me.LabelEx60.Value = "列目"
        '
        'drpLeisureKbn
        '
        Me.drpLeisureKbn.BackColor = System.Drawing.Color.White
        Me.drpLeisureKbn.BgColor = System.Drawing.Color.White
        Me.drpLeisureKbn.CanCustomilze = True
        Me.drpLeisureKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpLeisureKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpLeisureKbn.FormattingEnabled = True
        Me.drpLeisureKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.drpLeisureKbn.GuideText = Nothing
        Me.drpLeisureKbn.IsRequired = False
        Me.drpLeisureKbn.KBN_NAME = "レジャー区分"
        Me.drpLeisureKbn.Location = New System.Drawing.Point(607, 3796)
        Me.drpLeisureKbn.Name = "drpLeisureKbn"
        Me.drpLeisureKbn.Size = New System.Drawing.Size(75, 20)
        Me.drpLeisureKbn.TabIndex = 896
        Me.drpLeisureKbn.Value = ""
        '
        'drpKukoriyoKbn
        '
        Me.drpKukoriyoKbn.BackColor = System.Drawing.Color.White
        Me.drpKukoriyoKbn.BgColor = System.Drawing.Color.White
        Me.drpKukoriyoKbn.CanCustomilze = True
        Me.drpKukoriyoKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpKukoriyoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.drpKukoriyoKbn.FormattingEnabled = True
        Me.drpKukoriyoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.drpKukoriyoKbn.GuideText = Nothing
        Me.drpKukoriyoKbn.IsRequired = False
        Me.drpKukoriyoKbn.KBN_NAME = "空港利用区分"
        Me.drpKukoriyoKbn.Location = New System.Drawing.Point(607, 3661)
        Me.drpKukoriyoKbn.Name = "drpKukoriyoKbn"
        Me.drpKukoriyoKbn.Size = New System.Drawing.Size(99, 20)
        Me.drpKukoriyoKbn.TabIndex = 897
        Me.drpKukoriyoKbn.Value = ""
        '
        'txtFreeBiko10Fix
        '
        Me.txtFreeBiko10Fix.AllowSpace = False
        Me.txtFreeBiko10Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko10Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko10Fix.CanCustomilze = True
        Me.txtFreeBiko10Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko10Fix.Format = Nothing
        Me.txtFreeBiko10Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtFreeBiko10Fix.GuideText = Nothing
        Me.txtFreeBiko10Fix.HighLightText = True
        Me.txtFreeBiko10Fix.IsRequired = False
        Me.txtFreeBiko10Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko10Fix.Location = New System.Drawing.Point(607, 3608)
        Me.txtFreeBiko10Fix.Multiline = True
        Me.txtFreeBiko10Fix.Name = "txtFreeBiko10Fix"
        Me.txtFreeBiko10Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko10Fix.TabIndex = 886
        Me.txtFreeBiko10Fix.Value = ""
        '
        'txtRiyobinNmFix
        '
        Me.txtRiyobinNmFix.AllowSpace = False
        Me.txtRiyobinNmFix.BackColor = System.Drawing.Color.White
        Me.txtRiyobinNmFix.BgColor = System.Drawing.Color.White
        Me.txtRiyobinNmFix.CanCustomilze = True
        Me.txtRiyobinNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRiyobinNmFix.Format = Nothing
        Me.txtRiyobinNmFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtRiyobinNmFix.GuideText = Nothing
        Me.txtRiyobinNmFix.HighLightText = True
        Me.txtRiyobinNmFix.IsRequired = False
        Me.txtRiyobinNmFix.LinkLabelControl = Nothing
        Me.txtRiyobinNmFix.Location = New System.Drawing.Point(607, 3762)
        Me.txtRiyobinNmFix.Name = "txtRiyobinNmFix"
        Me.txtRiyobinNmFix.Size = New System.Drawing.Size(140, 19)
        Me.txtRiyobinNmFix.TabIndex = 887
        Me.txtRiyobinNmFix.Value = ""
        '
        'txtKokusyaNmFix
        '
        Me.txtKokusyaNmFix.AllowSpace = False
        Me.txtKokusyaNmFix.BackColor = System.Drawing.Color.White
        Me.txtKokusyaNmFix.BgColor = System.Drawing.Color.White
        Me.txtKokusyaNmFix.CanCustomilze = True
        Me.txtKokusyaNmFix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokusyaNmFix.Format = Nothing
        Me.txtKokusyaNmFix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokusyaNmFix.GuideText = Nothing
        Me.txtKokusyaNmFix.HighLightText = True
        Me.txtKokusyaNmFix.IsRequired = False
        Me.txtKokusyaNmFix.LinkLabelControl = Nothing
        Me.txtKokusyaNmFix.Location = New System.Drawing.Point(607, 3728)
        Me.txtKokusyaNmFix.Name = "txtKokusyaNmFix"
        Me.txtKokusyaNmFix.Size = New System.Drawing.Size(140, 19)
        Me.txtKokusyaNmFix.TabIndex = 885
        Me.txtKokusyaNmFix.Value = ""
        '
        'txtFreeBiko09Fix
        '
        Me.txtFreeBiko09Fix.AllowSpace = False
        Me.txtFreeBiko09Fix.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko09Fix.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko09Fix.CanCustomilze = True
        Me.txtFreeBiko09Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko09Fix.Format = Nothing
        Me.txtFreeBiko09Fix.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtFreeBiko09Fix.GuideText = Nothing
        Me.txtFreeBiko09Fix.HighLightText = True
        Me.txtFreeBiko09Fix.IsRequired = False
        Me.txtFreeBiko09Fix.LinkLabelControl = Nothing
        Me.txtFreeBiko09Fix.Location = New System.Drawing.Point(607, 3557)
        Me.txtFreeBiko09Fix.Multiline = True
        Me.txtFreeBiko09Fix.Name = "txtFreeBiko09Fix"
        Me.txtFreeBiko09Fix.Size = New System.Drawing.Size(150, 38)
        Me.txtFreeBiko09Fix.TabIndex = 883
        Me.txtFreeBiko09Fix.Value = ""
        '
        'txtFreeBiko10
        '
        Me.txtFreeBiko10.AllowDrop = True
        Me.txtFreeBiko10.AllowSpace = False
        Me.txtFreeBiko10.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko10.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko10.CanCustomilze = True
        Me.txtFreeBiko10.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko10.Format = Nothing
        Me.txtFreeBiko10.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtFreeBiko10.GuideText = Nothing
        Me.txtFreeBiko10.HighLightText = True
        Me.txtFreeBiko10.IsRequired = False
        Me.txtFreeBiko10.LinkLabelControl = Nothing
        Me.txtFreeBiko10.Location = New System.Drawing.Point(303, 3618)
        Me.txtFreeBiko10.MaxLength = 4
        Me.txtFreeBiko10.Name = "txtFreeBiko10"
        Me.txtFreeBiko10.Size = New System.Drawing.Size(29, 19)
        Me.txtFreeBiko10.TabIndex = 884
        Me.txtFreeBiko10.Tag = "9"
        Me.txtFreeBiko10.Value = ""
        '
        'txtRiyobinNm
        '
        Me.txtRiyobinNm.AllowDrop = True
        Me.txtRiyobinNm.AllowSpace = False
        Me.txtRiyobinNm.BackColor = System.Drawing.Color.White
        Me.txtRiyobinNm.BgColor = System.Drawing.Color.White
        Me.txtRiyobinNm.CanCustomilze = True
        Me.txtRiyobinNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtRiyobinNm.Format = Nothing
        Me.txtRiyobinNm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtRiyobinNm.GuideText = Nothing
        Me.txtRiyobinNm.HighLightText = True
        Me.txtRiyobinNm.IsRequired = False
        Me.txtRiyobinNm.LinkLabelControl = Nothing
        Me.txtRiyobinNm.Location = New System.Drawing.Point(303, 3762)
        Me.txtRiyobinNm.MaxLength = 4
        Me.txtRiyobinNm.Name = "txtRiyobinNm"
        Me.txtRiyobinNm.Size = New System.Drawing.Size(29, 19)
        Me.txtRiyobinNm.TabIndex = 893
        Me.txtRiyobinNm.Tag = "9"
        Me.txtRiyobinNm.Value = ""
        '
        'txtKokusyaNm
        '
        Me.txtKokusyaNm.AllowDrop = True
        Me.txtKokusyaNm.AllowSpace = False
        Me.txtKokusyaNm.BackColor = System.Drawing.Color.White
        Me.txtKokusyaNm.BgColor = System.Drawing.Color.White
        Me.txtKokusyaNm.CanCustomilze = True
        Me.txtKokusyaNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokusyaNm.Format = Nothing
        Me.txtKokusyaNm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKokusyaNm.GuideText = Nothing
        Me.txtKokusyaNm.HighLightText = True
        Me.txtKokusyaNm.IsRequired = False
        Me.txtKokusyaNm.LinkLabelControl = Nothing
        Me.txtKokusyaNm.Location = New System.Drawing.Point(303, 3728)
        Me.txtKokusyaNm.MaxLength = 4
        Me.txtKokusyaNm.Name = "txtKokusyaNm"
        Me.txtKokusyaNm.Size = New System.Drawing.Size(29, 19)
        Me.txtKokusyaNm.TabIndex = 895
        Me.txtKokusyaNm.Tag = "9"
        Me.txtKokusyaNm.Value = ""
        '
        'txtLeisureKbn
        '
        Me.txtLeisureKbn.AllowDrop = True
        Me.txtLeisureKbn.AllowSpace = False
        Me.txtLeisureKbn.BackColor = System.Drawing.Color.White
        Me.txtLeisureKbn.BgColor = System.Drawing.Color.White
        Me.txtLeisureKbn.CanCustomilze = True
        Me.txtLeisureKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtLeisureKbn.Format = Nothing
        Me.txtLeisureKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtLeisureKbn.GuideText = Nothing
        Me.txtLeisureKbn.HighLightText = True
        Me.txtLeisureKbn.IsRequired = False
        Me.txtLeisureKbn.LinkLabelControl = Nothing
        Me.txtLeisureKbn.Location = New System.Drawing.Point(303, 3796)
        Me.txtLeisureKbn.MaxLength = 4
        Me.txtLeisureKbn.Name = "txtLeisureKbn"
        Me.txtLeisureKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtLeisureKbn.TabIndex = 890
        Me.txtLeisureKbn.Tag = "9"
        Me.txtLeisureKbn.Value = ""
        '
        'txtKukoriyoKbn
        '
        Me.txtKukoriyoKbn.AllowDrop = True
        Me.txtKukoriyoKbn.AllowSpace = False
        Me.txtKukoriyoKbn.BackColor = System.Drawing.Color.White
        Me.txtKukoriyoKbn.BgColor = System.Drawing.Color.White
        Me.txtKukoriyoKbn.CanCustomilze = True
        Me.txtKukoriyoKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKukoriyoKbn.Format = Nothing
        Me.txtKukoriyoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtKukoriyoKbn.GuideText = Nothing
        Me.txtKukoriyoKbn.HighLightText = True
        Me.txtKukoriyoKbn.IsRequired = False
        Me.txtKukoriyoKbn.LinkLabelControl = Nothing
        Me.txtKukoriyoKbn.Location = New System.Drawing.Point(303, 3661)
        Me.txtKukoriyoKbn.MaxLength = 4
        Me.txtKukoriyoKbn.Name = "txtKukoriyoKbn"
        Me.txtKukoriyoKbn.Size = New System.Drawing.Size(29, 19)
        Me.txtKukoriyoKbn.TabIndex = 891
        Me.txtKukoriyoKbn.Tag = "9"
        Me.txtKukoriyoKbn.Value = ""
        '
        'lblRiyobinNm
        '
        Me.lblRiyobinNm.AutoSize = True
        Me.lblRiyobinNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiyobinNm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblRiyobinNm.GuideText = Nothing
        Me.lblRiyobinNm.Location = New System.Drawing.Point(230, 3764)
        Me.lblRiyobinNm.Name = "lblRiyobinNm"
        Me.lblRiyobinNm.Size = New System.Drawing.Size(70, 13)
        Me.lblRiyobinNm.TabIndex = 880
        Me.lblRiyobinNm.Text = "利用便名:"
        Me.lblRiyobinNm.Value = "利用便名:"
        '
        'lblKokusyaNm
        '
        Me.lblKokusyaNm.AutoSize = True
        Me.lblKokusyaNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokusyaNm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKokusyaNm.GuideText = Nothing
        Me.lblKokusyaNm.Location = New System.Drawing.Point(216, 3730)
        Me.lblKokusyaNm.Name = "lblKokusyaNm"
        Me.lblKokusyaNm.Size = New System.Drawing.Size(84, 13)
        Me.lblKokusyaNm.TabIndex = 879
        Me.lblKokusyaNm.Text = "航空会社名:"
        Me.lblKokusyaNm.Value = "航空会社名:"
        '
        'lblLeisureKbn
        '
        Me.lblLeisureKbn.AutoSize = True
        Me.lblLeisureKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLeisureKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblLeisureKbn.GuideText = Nothing
        Me.lblLeisureKbn.Location = New System.Drawing.Point(202, 3798)
        Me.lblLeisureKbn.Name = "lblLeisureKbn"
        Me.lblLeisureKbn.Size = New System.Drawing.Size(98, 13)
        Me.lblLeisureKbn.TabIndex = 874
        Me.lblLeisureKbn.Text = "レジャー区分:"
        Me.lblLeisureKbn.Value = "レジャー区分:"
        '
        'lblKukoriyoKbn
        '
        Me.lblKukoriyoKbn.AutoSize = True
        Me.lblKukoriyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKukoriyoKbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblKukoriyoKbn.GuideText = Nothing
        Me.lblKukoriyoKbn.Location = New System.Drawing.Point(202, 3663)
        Me.lblKukoriyoKbn.Name = "lblKukoriyoKbn"
        Me.lblKukoriyoKbn.Size = New System.Drawing.Size(98, 13)
        Me.lblKukoriyoKbn.TabIndex = 876
        Me.lblKukoriyoKbn.Text = "空港利用区分:"
        Me.lblKukoriyoKbn.Value = "空港利用区分:"
        '
        'lblFreeBiko10
        '
        Me.lblFreeBiko10.AutoSize = True
        Me.lblFreeBiko10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFreeBiko10.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lblFreeBiko10.GuideText = Nothing
        Me.lblFreeBiko10.Location = New System.Drawing.Point(188, 3621)
        Me.lblFreeBiko10.Name = "lblFreeBiko10"
        Me.lblFreeBiko10.Size = New System.Drawing.Size(112, 13)
        Me.lblFreeBiko10.TabIndex = 878
        Me.lblFreeBiko10.Text = "フリー項目１０:"
        Me.lblFreeBiko10.Value = "フリー項目１０:"
        '
        'txtFreeBiko09
        '
        Me.txtFreeBiko09.AllowDrop = True
        Me.txtFreeBiko09.AllowSpace = False
        Me.txtFreeBiko09.BackColor = System.Drawing.Color.White
        Me.txtFreeBiko09.BgColor = System.Drawing.Color.White
        Me.txtFreeBiko09.CanCustomilze = True
        Me.txtFreeBiko09.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFreeBiko09.Format = Nothing
        Me.txtFreeBiko09.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.txtFreeBiko09.GuideText = Nothing
        Me.txtFreeBiko09.HighLightText = True
        Me.txtFreeBiko09.IsRequired = False
        Me.txtFreeBiko09.LinkLabelControl = Nothing
        Me.txtFreeBiko09.Location = New System.Drawing.Point(303, 3567)
        Me.txtFreeBiko09.MaxLength = 4
    End Sub

End Class
