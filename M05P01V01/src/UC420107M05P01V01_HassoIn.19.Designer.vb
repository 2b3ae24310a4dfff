Partial Public Class UC420107M05P01V01_HassoIn
    Inherits UC420107M05P01V01_Base

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        '
        'txtHaitatsushiteiYmd_3
        '
        Me.txtHaitatsushiteiYmd_3.Name = "txtHaitatsushiteiYmd_3"
        Me.txtHaitatsushiteiYmd_3.Size = New System.Drawing.Size(29, 19)
        Me.txtHaitatsushiteiYmd_3.TabIndex = 659
        Me.txtHaitatsushiteiYmd_3.Tag = "9"
        Me.txtHaitatsushiteiYmd_3.Value = ""
        '
        'LabelEx25
        '
        Me.LabelEx25.AutoSize = True
        Me.LabelEx25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx25.Group = Nothing
        Me.LabelEx25.GuideText = Nothing
        Me.LabelEx25.Location = New System.Drawing.Point(399, 3537)
        Me.LabelEx25.Name = "LabelEx25"
        Me.LabelEx25.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx25.TabIndex = 651
        Me.LabelEx25.Text = "列目"
        Me.LabelEx25.Value = "列目"
        '
        'LabelEx26
        '
        Me.LabelEx26.AutoSize = True
        Me.LabelEx26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx26.Group = Nothing
        Me.LabelEx26.GuideText = Nothing
        Me.LabelEx26.Location = New System.Drawing.Point(483, 3537)
        Me.LabelEx26.Name = "LabelEx26"
        Me.LabelEx26.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx26.TabIndex = 652
        Me.LabelEx26.Text = "列目"
        Me.LabelEx26.Value = "列目"
        '
        'txtPlayYmd_2
        '
        Me.txtPlayYmd_2.AllowDrop = True
        Me.txtPlayYmd_2.AllowSpace = False
        Me.txtPlayYmd_2.BackColor = System.Drawing.Color.White
        Me.txtPlayYmd_2.BgColor = System.Drawing.Color.White
        Me.txtPlayYmd_2.CanCustomilze = True
        Me.txtPlayYmd_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtPlayYmd_2.Format = Nothing
        Me.txtPlayYmd_2.Group = Nothing
        Me.txtPlayYmd_2.GuideText = Nothing
        Me.txtPlayYmd_2.HighLightText = True
        Me.txtPlayYmd_2.IsRequired = False
        Me.txtPlayYmd_2.LinkLabelControl = Nothing
        Me.txtPlayYmd_2.Location = New System.Drawing.Point(370, 3534)
        Me.txtPlayYmd_2.MaxLength = 4
        Me.txtPlayYmd_2.Name = "txtPlayYmd_2"
        Me.txtPlayYmd_2.Size = New System.Drawing.Size(29, 19)
        Me.txtPlayYmd_2.TabIndex = 662
        Me.txtPlayYmd_2.Tag = "9"
        Me.txtPlayYmd_2.Value = ""
        '
        'txtPlayYmd_3
        '
        Me.txtPlayYmd_3.AllowDrop = True
        Me.txtPlayYmd_3.AllowSpace = False
        Me.txtPlayYmd_3.BackColor = System.Drawing.Color.White
        Me.txtPlayYmd_3.BgColor = System.Drawing.Color.White
        Me.txtPlayYmd_3.CanCustomilze = True
        Me.txtPlayYmd_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtPlayYmd_3.Format = Nothing
        Me.txtPlayYmd_3.Group = Nothing
        Me.txtPlayYmd_3.GuideText = Nothing
        Me.txtPlayYmd_3.HighLightText = True
        Me.txtPlayYmd_3.IsRequired = False
        Me.txtPlayYmd_3.LinkLabelControl = Nothing
        Me.txtPlayYmd_3.Location = New System.Drawing.Point(454, 3534)
        Me.txtPlayYmd_3.MaxLength = 4
        Me.txtPlayYmd_3.Name = "txtPlayYmd_3"
        Me.txtPlayYmd_3.Size = New System.Drawing.Size(29, 19)
        Me.txtPlayYmd_3.TabIndex = 659
        Me.txtPlayYmd_3.Tag = "9"
        Me.txtPlayYmd_3.Value = ""
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx23.Group = Nothing
        Me.LabelEx23.GuideText = Nothing
        Me.LabelEx23.Location = New System.Drawing.Point(399, 3636)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx23.TabIndex = 651
        Me.LabelEx23.Text = "列目"
        Me.LabelEx23.Value = "列目"
        '
        'LabelEx24
        '
        Me.LabelEx24.AutoSize = True
        Me.LabelEx24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx24.Group = Nothing
        Me.LabelEx24.GuideText = Nothing
        Me.LabelEx24.Location = New System.Drawing.Point(483, 3636)
        Me.LabelEx24.Name = "LabelEx24"
        Me.LabelEx24.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx24.TabIndex = 652
        Me.LabelEx24.Text = "列目"
        Me.LabelEx24.Value = "列目"
        '
        'txtFukurosyukaYmd_2
        '
        Me.txtFukurosyukaYmd_2.AllowDrop = True
        Me.txtFukurosyukaYmd_2.AllowSpace = False
        Me.txtFukurosyukaYmd_2.BackColor = System.Drawing.Color.White
        Me.txtFukurosyukaYmd_2.BgColor = System.Drawing.Color.White
        Me.txtFukurosyukaYmd_2.CanCustomilze = True
        Me.txtFukurosyukaYmd_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFukurosyukaYmd_2.Format = Nothing
        Me.txtFukurosyukaYmd_2.Group = Nothing
        Me.txtFukurosyukaYmd_2.GuideText = Nothing
        Me.txtFukurosyukaYmd_2.HighLightText = True
        Me.txtFukurosyukaYmd_2.IsRequired = False
        Me.txtFukurosyukaYmd_2.LinkLabelControl = Nothing
        Me.txtFukurosyukaYmd_2.Location = New System.Drawing.Point(370, 3633)
        Me.txtFukurosyukaYmd_2.MaxLength = 4
        Me.txtFukurosyukaYmd_2.Name = "txtFukurosyukaYmd_2"
        Me.txtFukurosyukaYmd_2.Size = New System.Drawing.Size(29, 19)
        Me.txtFukurosyukaYmd_2.TabIndex = 662
        Me.txtFukurosyukaYmd_2.Tag = "9"
        Me.txtFukurosyukaYmd_2.Value = ""
        '
        'txtFukurosyukaYmd_3
        '
        Me.txtFukurosyukaYmd_3.AllowDrop = True
        Me.txtFukurosyukaYmd_3.AllowSpace = False
        Me.txtFukurosyukaYmd_3.BackColor = System.Drawing.Color.White
        Me.txtFukurosyukaYmd_3.BgColor = System.Drawing.Color.White
        Me.txtFukurosyukaYmd_3.CanCustomilze = True
        Me.txtFukurosyukaYmd_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFukurosyukaYmd_3.Format = Nothing
        Me.txtFukurosyukaYmd_3.Group = Nothing
        Me.txtFukurosyukaYmd_3.GuideText = Nothing
        Me.txtFukurosyukaYmd_3.HighLightText = True
        Me.txtFukurosyukaYmd_3.IsRequired = False
        Me.txtFukurosyukaYmd_3.LinkLabelControl = Nothing
        Me.txtFukurosyukaYmd_3.Location = New System.Drawing.Point(454, 3633)
        Me.txtFukurosyukaYmd_3.MaxLength = 4
        Me.txtFukurosyukaYmd_3.Name = "txtFukurosyukaYmd_3"
        Me.txtFukurosyukaYmd_3.Size = New System.Drawing.Size(29, 19)
        Me.txtFukurosyukaYmd_3.TabIndex = 659
        Me.txtFukurosyukaYmd_3.Tag = "9"
        Me.txtFukurosyukaYmd_3.Value = ""
        '
        'LabelEx27
        '
        Me.LabelEx27.AutoSize = True
        Me.LabelEx27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx27.Group = Nothing
        Me.LabelEx27.GuideText = Nothing
        Me.LabelEx27.Location = New System.Drawing.Point(399, 3734)
        Me.LabelEx27.Name = "LabelEx27"
        Me.LabelEx27.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx27.TabIndex = 651
        Me.LabelEx27.Text = "列目"
        Me.LabelEx27.Value = "列目"
        '
        'LabelEx28
        '
        Me.LabelEx28.AutoSize = True
        Me.LabelEx28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx28.Group = Nothing
        Me.LabelEx28.GuideText = Nothing
        Me.LabelEx28.Location = New System.Drawing.Point(483, 3734)
        Me.LabelEx28.Name = "LabelEx28"
        Me.LabelEx28.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx28.TabIndex = 652
        Me.LabelEx28.Text = "列目"
        Me.LabelEx28.Value = "列目"
        '
        'txtSyukaYmd_2
        '
        Me.txtSyukaYmd_2.AllowDrop = True
        Me.txtSyukaYmd_2.AllowSpace = False
        Me.txtSyukaYmd_2.BackColor = System.Drawing.Color.White
        Me.txtSyukaYmd_2.BgColor = System.Drawing.Color.White
        Me.txtSyukaYmd_2.CanCustomilze = True
        Me.txtSyukaYmd_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaYmd_2.Format = Nothing
        Me.txtSyukaYmd_2.Group = Nothing
        Me.txtSyukaYmd_2.GuideText = Nothing
        Me.txtSyukaYmd_2.HighLightText = True
        Me.txtSyukaYmd_2.IsRequired = False
        Me.txtSyukaYmd_2.LinkLabelControl = Nothing
        Me.txtSyukaYmd_2.Location = New System.Drawing.Point(370, 3731)
        Me.txtSyukaYmd_2.MaxLength = 4
        Me.txtSyukaYmd_2.Name = "txtSyukaYmd_2"
        Me.txtSyukaYmd_2.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaYmd_2.TabIndex = 662
        Me.txtSyukaYmd_2.Tag = "9"
        Me.txtSyukaYmd_2.Value = ""
        '
        'txtSyukaYmd_3
        '
        Me.txtSyukaYmd_3.AllowDrop = True
        Me.txtSyukaYmd_3.AllowSpace = False
        Me.txtSyukaYmd_3.BackColor = System.Drawing.Color.White
        Me.txtSyukaYmd_3.BgColor = System.Drawing.Color.White
        Me.txtSyukaYmd_3.CanCustomilze = True
        Me.txtSyukaYmd_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSyukaYmd_3.Format = Nothing
        Me.txtSyukaYmd_3.Group = Nothing
        Me.txtSyukaYmd_3.GuideText = Nothing
        Me.txtSyukaYmd_3.HighLightText = True
        Me.txtSyukaYmd_3.IsRequired = False
        Me.txtSyukaYmd_3.LinkLabelControl = Nothing
        Me.txtSyukaYmd_3.Location = New System.Drawing.Point(454, 3731)
        Me.txtSyukaYmd_3.MaxLength = 4
        Me.txtSyukaYmd_3.Name = "txtSyukaYmd_3"
        Me.txtSyukaYmd_3.Size = New System.Drawing.Size(29, 19)
        Me.txtSyukaYmd_3.TabIndex = 659
        Me.txtSyukaYmd_3.Tag = "9"
        Me.txtSyukaYmd_3.Value = ""
        '
        'LabelEx29
        '
        Me.LabelEx29.AutoSize = True
        Me.LabelEx29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx29.Group = Nothing
        Me.LabelEx29.GuideText = Nothing
        Me.LabelEx29.Location = New System.Drawing.Point(399, 3891)
        Me.LabelEx29.Name = "LabelEx29"
        Me.LabelEx29.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx29.TabIndex = 651
        Me.LabelEx29.Text = "列目"
        Me.LabelEx29.Value = "列目"
        '
        'LabelEx31
        '
        Me.LabelEx31.AutoSize = True
        Me.LabelEx31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx31.Group = Nothing
        Me.LabelEx31.GuideText = Nothing
        Me.LabelEx31.Location = New System.Drawing.Point(483, 3891)
        Me.LabelEx31.Name = "LabelEx31"
        Me.LabelEx31.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx31.TabIndex = 652
        Me.LabelEx31.Text = "列目"
        Me.LabelEx31.Value = "列目"
        '
        'txtOkuriPrintYmd_2
        '
        Me.txtOkuriPrintYmd_2.AllowDrop = True
        Me.txtOkuriPrintYmd_2.AllowSpace = False
        Me.txtOkuriPrintYmd_2.BackColor = System.Drawing.Color.White
        Me.txtOkuriPrintYmd_2.BgColor = System.Drawing.Color.White
        Me.txtOkuriPrintYmd_2.CanCustomilze = True
        Me.txtOkuriPrintYmd_2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOkuriPrintYmd_2.Format = Nothing
        Me.txtOkuriPrintYmd_2.Group = Nothing
        Me.txtOkuriPrintYmd_2.GuideText = Nothing
        Me.txtOkuriPrintYmd_2.HighLightText = True
        Me.txtOkuriPrintYmd_2.IsRequired = False
        Me.txtOkuriPrintYmd_2.LinkLabelControl = Nothing
        Me.txtOkuriPrintYmd_2.Location = New System.Drawing.Point(370, 3888)
        Me.txtOkuriPrintYmd_2.MaxLength = 4
        Me.txtOkuriPrintYmd_2.Name = "txtOkuriPrintYmd_2"
        Me.txtOkuriPrintYmd_2.Size = New System.Drawing.Size(29, 19)
        Me.txtOkuriPrintYmd_2.TabIndex = 662
        Me.txtOkuriPrintYmd_2.Tag = "9"
        Me.txtOkuriPrintYmd_2.Value = ""
        '
        'txtOkuriPrintYmd_3
        '
        Me.txtOkuriPrintYmd_3.AllowDrop = True
        Me.txtOkuriPrintYmd_3.AllowSpace = False
        Me.txtOkuriPrintYmd_3.BackColor = System.Drawing.Color.White
        Me.txtOkuriPrintYmd_3.BgColor = System.Drawing.Color.White
        Me.txtOkuriPrintYmd_3.CanCustomilze = True
        Me.txtOkuriPrintYmd_3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtOkuriPrintYmd_3.Format = Nothing
        Me.txtOkuriPrintYmd_3.Group = Nothing
        Me.txtOkuriPrintYmd_3.GuideText = Nothing
        Me.txtOkuriPrintYmd_3.HighLightText = True
        Me.txtOkuriPrintYmd_3.IsRequired = False
        Me.txtOkuriPrintYmd_3.LinkLabelControl = Nothing
        Me.txtOkuriPrintYmd_3.Location = New System.Drawing.Point(454, 3888)
        Me.txtOkuriPrintYmd_3.MaxLength = 4
        Me.txtOkuriPrintYmd_3.Name = "txtOkuriPrintYmd_3"
        Me.txtOkuriPrintYmd_3.Size = New System.Drawing.Size(29, 19)
        Me.txtOkuriPrintYmd_3.TabIndex = 659
        Me.txtOkuriPrintYmd_3.Tag = "9"
        Me.txtOkuriPrintYmd_3.Value = ""
        '
        'Panel51
        '
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Location = New System.Drawing.Point(28, 2357)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(750, 1)
        Me.Panel51.TabIndex = 1555
        '
        'lblTeikeigaiKikakugaiFlg
        '
        Me.lblTeikeigaiKikakugaiFlg.AutoSize = True
        Me.lblTeikeigaiKikakugaiFlg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeikeigaiKikakugaiFlg.Group = Nothing
        Me.lblTeikeigaiKikakugaiFlg.GuideText = Nothing
        Me.lblTeikeigaiKikakugaiFlg.Location = New System.Drawing.Point(101, 2333)
        Me.lblTeikeigaiKikakugaiFlg.Name = "lblTeikeigaiKikakugaiFlg"
        Me.lblTeikeigaiKikakugaiFlg.Size = New System.Drawing.Size(182, 13)
        Me.lblTeikeigaiKikakugaiFlg.TabIndex = 1556
        Me.lblTeikeigaiKikakugaiFlg.Text = "定形外郵便物規格設定区分:"
        Me.lblTeikeigaiKikakugaiFlg.Value = "定形外郵便物規格設定区分:"
        '
        'txtTeikeigaiKikakugaiFlg
        '
        Me.txtTeikeigaiKikakugaiFlg.AllowDrop = True
        Me.txtTeikeigaiKikakugaiFlg.AllowSpace = False
        Me.txtTeikeigaiKikakugaiFlg.BackColor = System.Drawing.Color.White
        Me.txtTeikeigaiKikakugaiFlg.BgColor = System.Drawing.Color.White
        Me.txtTeikeigaiKikakugaiFlg.CanCustomilze = True
        Me.txtTeikeigaiKikakugaiFlg.FocusColor = System.Drawing.Color.LightBlue
        Me.txtTeikeigaiKikakugaiFlg.Format = Nothing
        Me.txtTeikeigaiKikakugaiFlg.Group = Nothing
        Me.txtTeikeigaiKikakugaiFlg.GuideText = Nothing
        Me.txtTeikeigaiKikakugaiFlg.HighLightText = True
        Me.txtTeikeigaiKikakugaiFlg.IsRequired = False
        Me.txtTeikeigaiKikakugaiFlg.LinkLabelControl = Nothing
        Me.txtTeikeigaiKikakugaiFlg.Location = New System.Drawing.Point(285, 2331)
        Me.txtTeikeigaiKikakugaiFlg.MaxLength = 4
        Me.txtTeikeigaiKikakugaiFlg.Name = "txtTeikeigaiKikakugaiFlg"
        Me.txtTeikeigaiKikakugaiFlg.Size = New System.Drawing.Size(29, 19)
        Me.txtTeikeigaiKikakugaiFlg.TabIndex = 1557
        Me.txtTeikeigaiKikakugaiFlg.Tag = "9"
        Me.txtTeikeigaiKikakugaiFlg.Value = ""
        '
        'LabelEx35
        '
        Me.LabelEx35.AutoSize = True
        Me.LabelEx35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx35.Group = Nothing
        Me.LabelEx35.GuideText = Nothing
        Me.LabelEx35.Location = New System.Drawing.Point(315, 2334)
        Me.LabelEx35.Name = "LabelEx35"
        Me.LabelEx35.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx35.TabIndex = 1558
        Me.LabelEx35.Text = "列目"
        Me.LabelEx35.Value = "列目"
        '
        'drpTeikeigaiKikakugaiFlg
        '
        Me.drpTeikeigaiKikakugaiFlg.BackColor = System.Drawing.Color.White
        Me.drpTeikeigaiKikakugaiFlg.BgColor = System.Drawing.Color.White
        Me.drpTeikeigaiKikakugaiFlg.CanCustomilze = True
        Me.drpTeikeigaiKikakugaiFlg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drpTeikeigaiKikakugaiFlg.FocusColor = System.Drawing.Color.LightBlue
        Me.drpTeikeigaiKikakugaiFlg.FormattingEnabled = True
        Me.drpTeikeigaiKikakugaiFlg.Group = Nothing
        Me.drpTeikeigaiKikakugaiFlg.GuideText = Nothing
        Me.drpTeikeigaiKikakugaiFlg.IsRequired = False
        Me.drpTeikeigaiKikakugaiFlg.KBN_NAME = "定形外郵便物規格設定区分"
        Me.drpTeikeigaiKikakugaiFlg.Location = New System.Drawing.Point(622, 2331)
        Me.drpTeikeigaiKikakugaiFlg.Name = "drpTeikeigaiKikakugaiFlg"
        Me.drpTeikeigaiKikakugaiFlg.Size = New System.Drawing.Size(75, 20)
        Me.drpTeikeigaiKikakugaiFlg.TabIndex = 1559
        Me.drpTeikeigaiKikakugaiFlg.Value = ""
        '
        'DrpTaxRateKbn
        '
        Me.DrpTaxRateKbn.BackColor = System.Drawing.Color.White
        Me.DrpTaxRateKbn.BgColor = System.Drawing.Color.White
        Me.DrpTaxRateKbn.CanCustomilze = True
        Me.DrpTaxRateKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DrpTaxRateKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.DrpTaxRateKbn.FormattingEnabled = True
        Me.DrpTaxRateKbn.Group = Nothing
        Me.DrpTaxRateKbn.GuideText = Nothing
        Me.DrpTaxRateKbn.IsRequired = False
        Me.DrpTaxRateKbn.KBN_NAME = "消費税率区分"
        Me.DrpTaxRateKbn.Location = New System.Drawing.Point(624, 4100)
        Me.DrpTaxRateKbn.Name = "DrpTaxRateKbn"
        Me.DrpTaxRateKbn.Size = New System.Drawing.Size(75, 20)
        Me.DrpTaxRateKbn.TabIndex = 1411
        Me.DrpTaxRateKbn.Value = ""
        '
        'TxtTaxRateKbn
        '
        Me.TxtTaxRateKbn.AllowDrop = True
        Me.TxtTaxRateKbn.AllowSpace = False
        Me.TxtTaxRateKbn.BackColor = System.Drawing.Color.White
        Me.TxtTaxRateKbn.BgColor = System.Drawing.Color.White
        Me.TxtTaxRateKbn.CanCustomilze = True
        Me.TxtTaxRateKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.TxtTaxRateKbn.Format = Nothing
        Me.TxtTaxRateKbn.Group = Nothing
        Me.TxtTaxRateKbn.GuideText = Nothing
        Me.TxtTaxRateKbn.HighLightText = True
        Me.TxtTaxRateKbn.IsRequired = False
        Me.TxtTaxRateKbn.LinkLabelControl = Nothing
        Me.TxtTaxRateKbn.Location = New System.Drawing.Point(287, 4100)
        Me.TxtTaxRateKbn.MaxLength = 4
        Me.TxtTaxRateKbn.Name = "TxtTaxRateKbn"
        Me.TxtTaxRateKbn.Size = New System.Drawing.Size(29, 19)
        Me.TxtTaxRateKbn.TabIndex = 1410
        Me.TxtTaxRateKbn.Tag = "9"
        Me.TxtTaxRateKbn.Value = ""
        '
        'LblTaxRateKbn
        '
        Me.LblTaxRateKbn.AutoSize = True
        Me.LblTaxRateKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblTaxRateKbn.Group = Nothing
        Me.LblTaxRateKbn.GuideText = Nothing
        Me.LblTaxRateKbn.Location = New System.Drawing.Point(137, 4102)
        Me.LblTaxRateKbn.Name = "LblTaxRateKbn"
        Me.LblTaxRateKbn.Size = New System.Drawing.Size(147, 13)
        Me.LblTaxRateKbn.TabIndex = 1562
        Me.LblTaxRateKbn.Text = "消費税率区分 (明細):"
        Me.LblTaxRateKbn.Value = "消費税率区分 (明細):"
        '
        'LabelEx37
        '
        Me.LabelEx37.AutoSize = True
        Me.LabelEx37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx37.Group = Nothing
        Me.LabelEx37.GuideText = Nothing
        Me.LabelEx37.Location = New System.Drawing.Point(316, 4103)
        Me.LabelEx37.Name = "LabelEx37"
        Me.LabelEx37.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx37.TabIndex = 1561
        Me.LabelEx37.Text = "列目"
        Me.LabelEx37.Value = "列目"
        '
        'Panel52
        '
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Location = New System.Drawing.Point(30, 4124)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(750, 1)
        Me.Panel52.TabIndex = 1560
        '
        'Panel53
        '
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Controls.Add(Me.Panel55)
        Me.Panel53.Controls.Add(Me.Panel61)
        Me.Panel53.Location = New System.Drawing.Point(28, 2071)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(750, 1)
        Me.Panel53.TabIndex = 1575
        '
        'Panel55
        '
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Location = New System.Drawing.Point(-1, -32)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(750, 1)
        Me.Panel55.TabIndex = 231
        '
        'Panel61
        '
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Location = New System.Drawing.Point(-1, -32)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(750, 1)
        Me.Panel61.TabIndex = 230
        '
        'TxtOrderYMDFix
        '
        Me.TxtOrderYMDFix.BackColor = System.Drawing.Color.White
        Me.TxtOrderYMDFix.BgColor = System.Drawing.Color.White
        Me.TxtOrderYMDFix.CanCustomilze = True
        Me.TxtOrderYMDFix.DateFormat = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.NH_DateTimeFormat.yyyyMMdd
        Me.TxtOrderYMDFix.FocusColor = System.Drawing.Color.LightBlue
        Me.TxtOrderYMDFix.Format = Nothing
        Me.TxtOrderYMDFix.Group = Nothing
        Me.TxtOrderYMDFix.GuideText = Nothing
        Me.TxtOrderYMDFix.HighLightText = True
        Me.TxtOrderYMDFix.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TxtOrderYMDFix.IsRequired = False
        Me.TxtOrderYMDFix.LinkLabelControl = Nothing
        Me.TxtOrderYMDFix.Location = New System.Drawing.Point(622, 2079)
        Me.TxtOrderYMDFix.MaxLength = 8
        Me.TxtOrderYMDFix.Name = "TxtOrderYMDFix"
        Me.TxtOrderYMDFix.Size = New System.Drawing.Size(70, 19)
        Me.TxtOrderYMDFix.TabIndex = 709
        Me.TxtOrderYMDFix.Value = ""
        '
        'BtnOrderYMDFix
        '
        Me.BtnOrderYMDFix.Assembly = ""
        Me.BtnOrderYMDFix.CanCustomilze = True
        Me.BtnOrderYMDFix.Group = Nothing
        Me.BtnOrderYMDFix.GuideText = Nothing
        Me.BtnOrderYMDFix.Location = New System.Drawing.Point(695, 2078)
        Me.BtnOrderYMDFix.Method = ""
        Me.BtnOrderYMDFix.Name = "BtnOrderYMDFix"
        Me.BtnOrderYMDFix.Parameter = ""
        Me.BtnOrderYMDFix.Size = New System.Drawing.Size(29, 19)
        Me.BtnOrderYMDFix.TabIndex = 710
        Me.BtnOrderYMDFix.TabStop = False
        Me.BtnOrderYMDFix.Text = "▼"
        Me.BtnOrderYMDFix.UseVisualStyleBackColor = True
        Me.BtnOrderYMDFix.Value = Nothing
        '
        'TxtOrderYMD_3
        '
        Me.TxtOrderYMD_3.AllowDrop = True
        Me.TxtOrderYMD_3.AllowSpace = False
        Me.TxtOrderYMD_3.BackColor = System.Drawing.Color.White
        Me.TxtOrderYMD_3.BgColor = System.Drawing.Color.White
        Me.TxtOrderYMD_3.CanCustomilze = True
        Me.TxtOrderYMD_3.FocusColor = System.Drawing.Color.LightBlue
        Me.TxtOrderYMD_3.Format = Nothing
        Me.TxtOrderYMD_3.Group = Nothing
        Me.TxtOrderYMD_3.GuideText = Nothing
        Me.TxtOrderYMD_3.HighLightText = True
        Me.TxtOrderYMD_3.IsRequired = False
        Me.TxtOrderYMD_3.LinkLabelControl = Nothing
        Me.TxtOrderYMD_3.Location = New System.Drawing.Point(453, 2079)
        Me.TxtOrderYMD_3.MaxLength = 4
        Me.TxtOrderYMD_3.Name = "TxtOrderYMD_3"
        Me.TxtOrderYMD_3.Size = New System.Drawing.Size(29, 19)
        Me.TxtOrderYMD_3.TabIndex = 708
        Me.TxtOrderYMD_3.Tag = "9"
        Me.TxtOrderYMD_3.Value = ""
        '
        'TxtOrderYMD_2
        '
        Me.TxtOrderYMD_2.AllowDrop = True
        Me.TxtOrderYMD_2.AllowSpace = False
        Me.TxtOrderYMD_2.BackColor = System.Drawing.Color.White
        Me.TxtOrderYMD_2.BgColor = System.Drawing.Color.White
        Me.TxtOrderYMD_2.CanCustomilze = True
        Me.TxtOrderYMD_2.FocusColor = System.Drawing.Color.LightBlue
        Me.TxtOrderYMD_2.Format = Nothing
        Me.TxtOrderYMD_2.Group = Nothing
        Me.TxtOrderYMD_2.GuideText = Nothing
        Me.TxtOrderYMD_2.HighLightText = True
        Me.TxtOrderYMD_2.IsRequired = False
        Me.TxtOrderYMD_2.LinkLabelControl = Nothing
        Me.TxtOrderYMD_2.Location = New System.Drawing.Point(369, 2079)
        Me.TxtOrderYMD_2.MaxLength = 4
        Me.TxtOrderYMD_2.Name = "TxtOrderYMD_2"
        Me.TxtOrderYMD_2.Size = New System.Drawing.Size(29, 19)
        Me.TxtOrderYMD_2.TabIndex = 707
        Me.TxtOrderYMD_2.Tag = "9"
        Me.TxtOrderYMD_2.Value = ""
        '
        'TxtOrderYMD
        '
        Me.TxtOrderYMD.AllowDrop = True
        Me.TxtOrderYMD.AllowSpace = False
        Me.TxtOrderYMD.BackColor = System.Drawing.Color.White
        Me.TxtOrderYMD.BgColor = System.Drawing.Color.White
        Me.TxtOrderYMD.CanCustomilze = True
        Me.TxtOrderYMD.FocusColor = System.Drawing.Color.LightBlue
        Me.TxtOrderYMD.Format = Nothing
        Me.TxtOrderYMD.Group = Nothing
        Me.TxtOrderYMD.GuideText = Nothing
        Me.TxtOrderYMD.HighLightText = True
        Me.TxtOrderYMD.IsRequired = False
        Me.TxtOrderYMD.LinkLabelControl = Nothing
        Me.TxtOrderYMD.Location = New System.Drawing.Point(285, 2078)
        Me.TxtOrderYMD.MaxLength = 4
        Me.TxtOrderYMD.Name = "TxtOrderYMD"
        Me.TxtOrderYMD.Size = New System.Drawing.Size(29, 19)
        Me.TxtOrderYMD.TabIndex = 706
        Me.TxtOrderYMD.Tag = "9"
        Me.TxtOrderYMD.Value = ""
        '
        'LblOrderYMD
        '
        Me.LblOrderYMD.AutoSize = True
        Me.LblOrderYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblOrderYMD.Group = Nothing
        Me.LblOrderYMD.GuideText = Nothing
        Me.LblOrderYMD.Location = New System.Drawing.Point(224, 2081)
        Me.LblOrderYMD.Name = "LblOrderYMD"
        Me.LblOrderYMD.Size = New System.Drawing.Size(56, 13)
        Me.LblOrderYMD.TabIndex = 1568
        Me.LblOrderYMD.Text = "注文日:"
        Me.LblOrderYMD.Value = "注文日:"
        '
        'LabelEx39
        '
        Me.LabelEx39.AutoSize = True
        Me.LabelEx39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx39.Group = Nothing
        Me.LabelEx39.GuideText = Nothing
        Me.LabelEx39.Location = New System.Drawing.Point(482, 2081)
        Me.LabelEx39.Name = "LabelEx39"
        Me.LabelEx39.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx39.TabIndex = 1565
        Me.LabelEx39.Text = "列目"
        Me.LabelEx39.Value = "列目"
        '
        'LabelEx41
        '
        Me.LabelEx41.AutoSize = True
        Me.LabelEx41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx41.Group = Nothing
        Me.LabelEx41.GuideText = Nothing
        Me.LabelEx41.Location = New System.Drawing.Point(398, 2081)
        Me.LabelEx41.Name = "LabelEx41"
        Me.LabelEx41.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx41.TabIndex = 1566
        Me.LabelEx41.Text = "列目"
        Me.LabelEx41.Value = "列目"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx42.Group = Nothing
        Me.LabelEx42.GuideText = Nothing
        Me.LabelEx42.Location = New System.Drawing.Point(314, 2081)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(35, 13)
        Me.LabelEx42.TabIndex = 1567
        Me.LabelEx42.Text = "列目"
        Me.LabelEx42.Value = "列目"
        '
        'LabelEx33
        '
        Me.LabelEx33.AutoSize = True
        Me.LabelEx33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx33.Group = Nothing
        Me.LabelEx33.GuideText = Nothing
        Me.LabelEx33.Location = New System.Drawing.Point(32, 13)
        Me.LabelEx33.Name = "LabelEx33"
        Me.LabelEx33.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx33.TabIndex = 1576
        Me.LabelEx33.Text = "  1"
        Me.LabelEx33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelEx33.Value = "  1"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelEx43.Group = Nothing
        Me.LabelEx43.GuideText = Nothing
        Me.LabelEx43.Location = New System.Drawing.Point(32, 45)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(28, 13)
        Me.LabelEx43.TabIndex = 1577
        Me.LabelEx43.Text = "  2"
    End Sub
End Class
