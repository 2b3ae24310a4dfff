Partial Class UC420107M05P01V01_Kokyaku
    Inherits UC420107M05P01V01_Base

    'メモ:  以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Me.lblKokyakuBiko06.AutoSize = True
        Me.lblKokyakuBiko06.Group = Nothing
        Me.lblKokyakuBiko06.GuideText = Nothing
        Me.lblKokyakuBiko06.Location = New System.Drawing.Point(138, 1586)
        Me.lblKokyakuBiko06.Name = "lblKokyakuBiko06"
        Me.lblKokyakuBiko06.Size = New System.Drawing.Size(71, 12)
        Me.lblKokyakuBiko06.TabIndex = 198
        Me.lblKokyakuBiko06.Text = "顧客備考０６:"
        Me.lblKokyakuBiko06.Value = "顧客備考０６:"
        '
        'LabelEx64
        '
        Me.LabelEx64.AutoSize = True
        Me.LabelEx64.Group = Nothing
        Me.LabelEx64.GuideText = Nothing
        Me.LabelEx64.Location = New System.Drawing.Point(255, 1586)
        Me.LabelEx64.Name = "LabelEx64"
        Me.LabelEx64.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx64.TabIndex = 197
        Me.LabelEx64.Text = "列目"
        Me.LabelEx64.Value = "列目"
        '
        'Panel44
        '
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Location = New System.Drawing.Point(19, 1620)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(740, 1)
        Me.Panel44.TabIndex = 196
        '
        'txtKokyakuBiko05Fix
        '
        Me.txtKokyakuBiko05Fix.AllowSpace = False
        Me.txtKokyakuBiko05Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko05Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko05Fix.CanCustomilze = True
        Me.txtKokyakuBiko05Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko05Fix.Format = Nothing
        Me.txtKokyakuBiko05Fix.Group = Nothing
        Me.txtKokyakuBiko05Fix.GuideText = Nothing
        Me.txtKokyakuBiko05Fix.HighLightText = True
        Me.txtKokyakuBiko05Fix.IsRequired = False
        Me.txtKokyakuBiko05Fix.LinkLabelControl = Nothing
        Me.txtKokyakuBiko05Fix.Location = New System.Drawing.Point(628, 1537)
        Me.txtKokyakuBiko05Fix.Multiline = True
        Me.txtKokyakuBiko05Fix.Name = "txtKokyakuBiko05Fix"
        Me.txtKokyakuBiko05Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuBiko05Fix.TabIndex = 195
        Me.txtKokyakuBiko05Fix.Value = ""
        '
        'txtKokyakuBiko05
        '
        Me.txtKokyakuBiko05.AllowDrop = True
        Me.txtKokyakuBiko05.AllowSpace = False
        Me.txtKokyakuBiko05.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko05.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko05.CanCustomilze = True
        Me.txtKokyakuBiko05.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko05.Format = Nothing
        Me.txtKokyakuBiko05.Group = Nothing
        Me.txtKokyakuBiko05.GuideText = Nothing
        Me.txtKokyakuBiko05.HighLightText = True
        Me.txtKokyakuBiko05.IsRequired = False
        Me.txtKokyakuBiko05.LinkLabelControl = Nothing
        Me.txtKokyakuBiko05.Location = New System.Drawing.Point(226, 1537)
        Me.txtKokyakuBiko05.Name = "txtKokyakuBiko05"
        Me.txtKokyakuBiko05.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuBiko05.TabIndex = 194
        Me.txtKokyakuBiko05.Tag = "9"
        Me.txtKokyakuBiko05.Value = ""
        '
        'lblKokyakuBiko05
        '
        Me.lblKokyakuBiko05.AutoSize = True
        Me.lblKokyakuBiko05.Group = Nothing
        Me.lblKokyakuBiko05.GuideText = Nothing
        Me.lblKokyakuBiko05.Location = New System.Drawing.Point(138, 1540)
        Me.lblKokyakuBiko05.Name = "lblKokyakuBiko05"
        Me.lblKokyakuBiko05.Size = New System.Drawing.Size(71, 12)
        Me.lblKokyakuBiko05.TabIndex = 193
        Me.lblKokyakuBiko05.Text = "顧客備考０５:"
        Me.lblKokyakuBiko05.Value = "顧客備考０５:"
        '
        'LabelEx66
        '
        Me.LabelEx66.AutoSize = True
        Me.LabelEx66.Group = Nothing
        Me.LabelEx66.GuideText = Nothing
        Me.LabelEx66.Location = New System.Drawing.Point(255, 1540)
        Me.LabelEx66.Name = "LabelEx66"
        Me.LabelEx66.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx66.TabIndex = 192
        Me.LabelEx66.Text = "列目"
        Me.LabelEx66.Value = "列目"
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Location = New System.Drawing.Point(19, 1574)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(740, 1)
        Me.Panel45.TabIndex = 191
        '
        'txtKokyakuBiko04Fix
        '
        Me.txtKokyakuBiko04Fix.AllowSpace = False
        Me.txtKokyakuBiko04Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko04Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko04Fix.CanCustomilze = True
        Me.txtKokyakuBiko04Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko04Fix.Format = Nothing
        Me.txtKokyakuBiko04Fix.Group = Nothing
        Me.txtKokyakuBiko04Fix.GuideText = Nothing
        Me.txtKokyakuBiko04Fix.HighLightText = True
        Me.txtKokyakuBiko04Fix.IsRequired = False
        Me.txtKokyakuBiko04Fix.LinkLabelControl = Nothing
        Me.txtKokyakuBiko04Fix.Location = New System.Drawing.Point(628, 1491)
        Me.txtKokyakuBiko04Fix.Multiline = True
        Me.txtKokyakuBiko04Fix.Name = "txtKokyakuBiko04Fix"
        Me.txtKokyakuBiko04Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuBiko04Fix.TabIndex = 190
        Me.txtKokyakuBiko04Fix.Value = ""
        '
        'txtKokyakuBiko04
        '
        Me.txtKokyakuBiko04.AllowDrop = True
        Me.txtKokyakuBiko04.AllowSpace = False
        Me.txtKokyakuBiko04.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko04.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko04.CanCustomilze = True
        Me.txtKokyakuBiko04.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko04.Format = Nothing
        Me.txtKokyakuBiko04.Group = Nothing
        Me.txtKokyakuBiko04.GuideText = Nothing
        Me.txtKokyakuBiko04.HighLightText = True
        Me.txtKokyakuBiko04.IsRequired = False
        Me.txtKokyakuBiko04.LinkLabelControl = Nothing
        Me.txtKokyakuBiko04.Location = New System.Drawing.Point(226, 1491)
        Me.txtKokyakuBiko04.Name = "txtKokyakuBiko04"
        Me.txtKokyakuBiko04.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuBiko04.TabIndex = 189
        Me.txtKokyakuBiko04.Tag = "9"
        Me.txtKokyakuBiko04.Value = ""
        '
        'lblKokyakuBiko04
        '
        Me.lblKokyakuBiko04.AutoSize = True
        Me.lblKokyakuBiko04.Group = Nothing
        Me.lblKokyakuBiko04.GuideText = Nothing
        Me.lblKokyakuBiko04.Location = New System.Drawing.Point(138, 1494)
        Me.lblKokyakuBiko04.Name = "lblKokyakuBiko04"
        Me.lblKokyakuBiko04.Size = New System.Drawing.Size(71, 12)
        Me.lblKokyakuBiko04.TabIndex = 188
        Me.lblKokyakuBiko04.Text = "顧客備考０４:"
        Me.lblKokyakuBiko04.Value = "顧客備考０４:"
        '
        'LabelEx53
        '
        Me.LabelEx53.AutoSize = True
        Me.LabelEx53.Group = Nothing
        Me.LabelEx53.GuideText = Nothing
        Me.LabelEx53.Location = New System.Drawing.Point(255, 1494)
        Me.LabelEx53.Name = "LabelEx53"
        Me.LabelEx53.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx53.TabIndex = 187
        Me.LabelEx53.Text = "列目"
        Me.LabelEx53.Value = "列目"
        '
        'Panel40
        '
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Location = New System.Drawing.Point(19, 1528)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(740, 1)
        Me.Panel40.TabIndex = 186
        '
        'txtKokyakuBiko03Fix
        '
        Me.txtKokyakuBiko03Fix.AllowSpace = False
        Me.txtKokyakuBiko03Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko03Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko03Fix.CanCustomilze = True
        Me.txtKokyakuBiko03Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko03Fix.Format = Nothing
        Me.txtKokyakuBiko03Fix.Group = Nothing
        Me.txtKokyakuBiko03Fix.GuideText = Nothing
        Me.txtKokyakuBiko03Fix.HighLightText = True
        Me.txtKokyakuBiko03Fix.IsRequired = False
        Me.txtKokyakuBiko03Fix.LinkLabelControl = Nothing
        Me.txtKokyakuBiko03Fix.Location = New System.Drawing.Point(628, 1445)
        Me.txtKokyakuBiko03Fix.Multiline = True
        Me.txtKokyakuBiko03Fix.Name = "txtKokyakuBiko03Fix"
        Me.txtKokyakuBiko03Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuBiko03Fix.TabIndex = 185
        Me.txtKokyakuBiko03Fix.Value = ""
        '
        'txtKokyakuBiko03
        '
        Me.txtKokyakuBiko03.AllowDrop = True
        Me.txtKokyakuBiko03.AllowSpace = False
        Me.txtKokyakuBiko03.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko03.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko03.CanCustomilze = True
        Me.txtKokyakuBiko03.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko03.Format = Nothing
        Me.txtKokyakuBiko03.Group = Nothing
        Me.txtKokyakuBiko03.GuideText = Nothing
        Me.txtKokyakuBiko03.HighLightText = True
        Me.txtKokyakuBiko03.IsRequired = False
        Me.txtKokyakuBiko03.LinkLabelControl = Nothing
        Me.txtKokyakuBiko03.Location = New System.Drawing.Point(226, 1445)
        Me.txtKokyakuBiko03.Name = "txtKokyakuBiko03"
        Me.txtKokyakuBiko03.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuBiko03.TabIndex = 184
        Me.txtKokyakuBiko03.Tag = "9"
        Me.txtKokyakuBiko03.Value = ""
        '
        'lblKokyakuBiko03
        '
        Me.lblKokyakuBiko03.AutoSize = True
        Me.lblKokyakuBiko03.Group = Nothing
        Me.lblKokyakuBiko03.GuideText = Nothing
        Me.lblKokyakuBiko03.Location = New System.Drawing.Point(138, 1448)
        Me.lblKokyakuBiko03.Name = "lblKokyakuBiko03"
        Me.lblKokyakuBiko03.Size = New System.Drawing.Size(71, 12)
        Me.lblKokyakuBiko03.TabIndex = 183
        Me.lblKokyakuBiko03.Text = "顧客備考０３:"
        Me.lblKokyakuBiko03.Value = "顧客備考０３:"
        '
        'LabelEx57
        '
        Me.LabelEx57.AutoSize = True
        Me.LabelEx57.Group = Nothing
        Me.LabelEx57.GuideText = Nothing
        Me.LabelEx57.Location = New System.Drawing.Point(255, 1448)
        Me.LabelEx57.Name = "LabelEx57"
        Me.LabelEx57.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx57.TabIndex = 182
        Me.LabelEx57.Text = "列目"
        Me.LabelEx57.Value = "列目"
        '
        'Panel41
        '
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Location = New System.Drawing.Point(19, 1482)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(740, 1)
        Me.Panel41.TabIndex = 181
        '
        'txtKokyakuBiko02Fix
        '
        Me.txtKokyakuBiko02Fix.AllowSpace = False
        Me.txtKokyakuBiko02Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko02Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko02Fix.CanCustomilze = True
        Me.txtKokyakuBiko02Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko02Fix.Format = Nothing
        Me.txtKokyakuBiko02Fix.Group = Nothing
        Me.txtKokyakuBiko02Fix.GuideText = Nothing
        Me.txtKokyakuBiko02Fix.HighLightText = True
        Me.txtKokyakuBiko02Fix.IsRequired = False
        Me.txtKokyakuBiko02Fix.LinkLabelControl = Nothing
        Me.txtKokyakuBiko02Fix.Location = New System.Drawing.Point(628, 1399)
        Me.txtKokyakuBiko02Fix.Multiline = True
        Me.txtKokyakuBiko02Fix.Name = "txtKokyakuBiko02Fix"
        Me.txtKokyakuBiko02Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuBiko02Fix.TabIndex = 180
        Me.txtKokyakuBiko02Fix.Value = ""
        '
        'txtKokyakuBiko02
        '
        Me.txtKokyakuBiko02.AllowDrop = True
        Me.txtKokyakuBiko02.AllowSpace = False
        Me.txtKokyakuBiko02.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko02.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko02.CanCustomilze = True
        Me.txtKokyakuBiko02.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko02.Format = Nothing
        Me.txtKokyakuBiko02.Group = Nothing
        Me.txtKokyakuBiko02.GuideText = Nothing
        Me.txtKokyakuBiko02.HighLightText = True
        Me.txtKokyakuBiko02.IsRequired = False
        Me.txtKokyakuBiko02.LinkLabelControl = Nothing
        Me.txtKokyakuBiko02.Location = New System.Drawing.Point(226, 1399)
        Me.txtKokyakuBiko02.Name = "txtKokyakuBiko02"
        Me.txtKokyakuBiko02.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuBiko02.TabIndex = 179
        Me.txtKokyakuBiko02.Tag = "9"
        Me.txtKokyakuBiko02.Value = ""
        '
        'lblKokyakuBiko02
        '
        Me.lblKokyakuBiko02.AutoSize = True
        Me.lblKokyakuBiko02.Group = Nothing
        Me.lblKokyakuBiko02.GuideText = Nothing
        Me.lblKokyakuBiko02.Location = New System.Drawing.Point(138, 1402)
        Me.lblKokyakuBiko02.Name = "lblKokyakuBiko02"
        Me.lblKokyakuBiko02.Size = New System.Drawing.Size(71, 12)
        Me.lblKokyakuBiko02.TabIndex = 178
        Me.lblKokyakuBiko02.Text = "顧客備考０２:"
        Me.lblKokyakuBiko02.Value = "顧客備考０２:"
        '
        'LabelEx43
        '
        Me.LabelEx43.AutoSize = True
        Me.LabelEx43.Group = Nothing
        Me.LabelEx43.GuideText = Nothing
        Me.LabelEx43.Location = New System.Drawing.Point(255, 1402)
        Me.LabelEx43.Name = "LabelEx43"
        Me.LabelEx43.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx43.TabIndex = 177
        Me.LabelEx43.Text = "列目"
        Me.LabelEx43.Value = "列目"
        '
        'Panel38
        '
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Location = New System.Drawing.Point(19, 1436)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(740, 1)
        Me.Panel38.TabIndex = 176
        '
        'txtKokyakuBiko01Fix
        '
        Me.txtKokyakuBiko01Fix.AllowSpace = False
        Me.txtKokyakuBiko01Fix.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko01Fix.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko01Fix.CanCustomilze = True
        Me.txtKokyakuBiko01Fix.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko01Fix.Format = Nothing
        Me.txtKokyakuBiko01Fix.Group = Nothing
        Me.txtKokyakuBiko01Fix.GuideText = Nothing
        Me.txtKokyakuBiko01Fix.HighLightText = True
        Me.txtKokyakuBiko01Fix.IsRequired = False
        Me.txtKokyakuBiko01Fix.LinkLabelControl = Nothing
        Me.txtKokyakuBiko01Fix.Location = New System.Drawing.Point(628, 1353)
        Me.txtKokyakuBiko01Fix.Multiline = True
        Me.txtKokyakuBiko01Fix.Name = "txtKokyakuBiko01Fix"
        Me.txtKokyakuBiko01Fix.Size = New System.Drawing.Size(129, 32)
        Me.txtKokyakuBiko01Fix.TabIndex = 175
        Me.txtKokyakuBiko01Fix.Value = ""
        '
        'txtKokyakuBiko01
        '
        Me.txtKokyakuBiko01.AllowDrop = True
        Me.txtKokyakuBiko01.AllowSpace = False
        Me.txtKokyakuBiko01.BackColor = System.Drawing.Color.White
        Me.txtKokyakuBiko01.BgColor = System.Drawing.Color.White
        Me.txtKokyakuBiko01.CanCustomilze = True
        Me.txtKokyakuBiko01.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKokyakuBiko01.Format = Nothing
        Me.txtKokyakuBiko01.Group = Nothing
        Me.txtKokyakuBiko01.GuideText = Nothing
        Me.txtKokyakuBiko01.HighLightText = True
        Me.txtKokyakuBiko01.IsRequired = False
        Me.txtKokyakuBiko01.LinkLabelControl = Nothing
        Me.txtKokyakuBiko01.Location = New System.Drawing.Point(226, 1353)
        Me.txtKokyakuBiko01.Name = "txtKokyakuBiko01"
        Me.txtKokyakuBiko01.Size = New System.Drawing.Size(23, 19)
        Me.txtKokyakuBiko01.TabIndex = 174
        Me.txtKokyakuBiko01.Tag = "9"
        Me.txtKokyakuBiko01.Value = ""
        '
        'lblKokyakuBiko01
        '
        Me.lblKokyakuBiko01.AutoSize = True
        Me.lblKokyakuBiko01.Group = Nothing
        Me.lblKokyakuBiko01.GuideText = Nothing
        Me.lblKokyakuBiko01.Location = New System.Drawing.Point(138, 1356)
        Me.lblKokyakuBiko01.Name = "lblKokyakuBiko01"
        Me.lblKokyakuBiko01.Size = New System.Drawing.Size(71, 12)
        Me.lblKokyakuBiko01.TabIndex = 173
        Me.lblKokyakuBiko01.Text = "顧客備考０１:"
        Me.lblKokyakuBiko01.Value = "顧客備考０１:"
        '
        'LabelEx50
        '
        Me.LabelEx50.AutoSize = True
        Me.LabelEx50.Group = Nothing
        Me.LabelEx50.GuideText = Nothing
        Me.LabelEx50.Location = New System.Drawing.Point(255, 1356)
        Me.LabelEx50.Name = "LabelEx50"
        Me.LabelEx50.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx50.TabIndex = 172
        Me.LabelEx50.Text = "列目"
        Me.LabelEx50.Value = "列目"
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Location = New System.Drawing.Point(19, 1283)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(740, 1)
        Me.Panel31.TabIndex = 166
        '
        'cmbNiokurishijiKbn
        '
        Me.cmbNiokurishijiKbn.BackColor = System.Drawing.Color.White
        Me.cmbNiokurishijiKbn.BgColor = System.Drawing.Color.White
        Me.cmbNiokurishijiKbn.CanCustomilze = True
        Me.cmbNiokurishijiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNiokurishijiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbNiokurishijiKbn.FormattingEnabled = True
        Me.cmbNiokurishijiKbn.Group = Nothing
        Me.cmbNiokurishijiKbn.GuideText = Nothing
        Me.cmbNiokurishijiKbn.IsRequired = False
        Me.cmbNiokurishijiKbn.KBN_NAME = "荷送人指図区分"
        Me.cmbNiokurishijiKbn.Location = New System.Drawing.Point(628, 1096)
        Me.cmbNiokurishijiKbn.Name = "cmbNiokurishijiKbn"
        Me.cmbNiokurishijiKbn.Size = New System.Drawing.Size(76, 20)
        Me.cmbNiokurishijiKbn.TabIndex = 165
        Me.cmbNiokurishijiKbn.Value = ""
        '
        'txtNiokurishijiKbn
        '
        Me.txtNiokurishijiKbn.AllowDrop = True
        Me.txtNiokurishijiKbn.AllowSpace = False
        Me.txtNiokurishijiKbn.BackColor = System.Drawing.Color.White
        Me.txtNiokurishijiKbn.BgColor = System.Drawing.Color.White
        Me.txtNiokurishijiKbn.CanCustomilze = True
        Me.txtNiokurishijiKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtNiokurishijiKbn.Format = Nothing
        Me.txtNiokurishijiKbn.Group = Nothing
        Me.txtNiokurishijiKbn.GuideText = Nothing
        Me.txtNiokurishijiKbn.HighLightText = True
        Me.txtNiokurishijiKbn.IsRequired = False
        Me.txtNiokurishijiKbn.LinkLabelControl = Nothing
        Me.txtNiokurishijiKbn.Location = New System.Drawing.Point(226, 1096)
        Me.txtNiokurishijiKbn.Name = "txtNiokurishijiKbn"
        Me.txtNiokurishijiKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtNiokurishijiKbn.TabIndex = 164
        Me.txtNiokurishijiKbn.Tag = "9"
        Me.txtNiokurishijiKbn.Value = ""
        '
        'lblNiokurishijiKbn
        '
        Me.lblNiokurishijiKbn.AutoSize = True
        Me.lblNiokurishijiKbn.Group = Nothing
        Me.lblNiokurishijiKbn.GuideText = Nothing
        Me.lblNiokurishijiKbn.Location = New System.Drawing.Point(118, 1099)
        Me.lblNiokurishijiKbn.Name = "lblNiokurishijiKbn"
        Me.lblNiokurishijiKbn.Size = New System.Drawing.Size(91, 12)
        Me.lblNiokurishijiKbn.TabIndex = 163
        Me.lblNiokurishijiKbn.Text = "荷送人指図区分:"
        Me.lblNiokurishijiKbn.Value = "荷送人指図区分:"
        '
        'LabelEx40
        '
        Me.LabelEx40.AutoSize = True
        Me.LabelEx40.Group = Nothing
        Me.LabelEx40.GuideText = Nothing
        Me.LabelEx40.Location = New System.Drawing.Point(255, 1099)
        Me.LabelEx40.Name = "LabelEx40"
        Me.LabelEx40.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx40.TabIndex = 162
        Me.LabelEx40.Text = "列目"
        Me.LabelEx40.Value = "列目"
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Location = New System.Drawing.Point(19, 1121)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(740, 1)
        Me.Panel26.TabIndex = 161
        '
        'cmbKyokudomeKbn
        '
        Me.cmbKyokudomeKbn.BackColor = System.Drawing.Color.White
        Me.cmbKyokudomeKbn.BgColor = System.Drawing.Color.White
        Me.cmbKyokudomeKbn.CanCustomilze = True
        Me.cmbKyokudomeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKyokudomeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbKyokudomeKbn.FormattingEnabled = True
        Me.cmbKyokudomeKbn.Group = Nothing
        Me.cmbKyokudomeKbn.GuideText = Nothing
        Me.cmbKyokudomeKbn.IsRequired = False
        Me.cmbKyokudomeKbn.KBN_NAME = "局留め区分"
        Me.cmbKyokudomeKbn.Location = New System.Drawing.Point(628, 1226)
        Me.cmbKyokudomeKbn.Name = "cmbKyokudomeKbn"
        Me.cmbKyokudomeKbn.Size = New System.Drawing.Size(76, 20)
        Me.cmbKyokudomeKbn.TabIndex = 135
        Me.cmbKyokudomeKbn.Value = ""
        '
        'cmbSaihaitatsumailKbn
        '
        Me.cmbSaihaitatsumailKbn.BackColor = System.Drawing.Color.White
        Me.cmbSaihaitatsumailKbn.BgColor = System.Drawing.Color.White
        Me.cmbSaihaitatsumailKbn.CanCustomilze = True
        Me.cmbSaihaitatsumailKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSaihaitatsumailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbSaihaitatsumailKbn.FormattingEnabled = True
        Me.cmbSaihaitatsumailKbn.Group = Nothing
        Me.cmbSaihaitatsumailKbn.GuideText = Nothing
        Me.cmbSaihaitatsumailKbn.IsRequired = False
        Me.cmbSaihaitatsumailKbn.KBN_NAME = "ご不在連絡メール利用区分"
        Me.cmbSaihaitatsumailKbn.Location = New System.Drawing.Point(628, 1064)
        Me.cmbSaihaitatsumailKbn.Name = "cmbSaihaitatsumailKbn"
        Me.cmbSaihaitatsumailKbn.Size = New System.Drawing.Size(76, 20)
        Me.cmbSaihaitatsumailKbn.TabIndex = 160
        Me.cmbSaihaitatsumailKbn.Value = ""
        '
        'txtKyokudomeKbn
        '
        Me.txtKyokudomeKbn.AllowDrop = True
        Me.txtKyokudomeKbn.AllowSpace = False
        Me.txtKyokudomeKbn.BackColor = System.Drawing.Color.White
        Me.txtKyokudomeKbn.BgColor = System.Drawing.Color.White
        Me.txtKyokudomeKbn.CanCustomilze = True
        Me.txtKyokudomeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKyokudomeKbn.Format = Nothing
        Me.txtKyokudomeKbn.Group = Nothing
        Me.txtKyokudomeKbn.GuideText = Nothing
        Me.txtKyokudomeKbn.HighLightText = True
        Me.txtKyokudomeKbn.IsRequired = False
        Me.txtKyokudomeKbn.LinkLabelControl = Nothing
        Me.txtKyokudomeKbn.Location = New System.Drawing.Point(226, 1226)
        Me.txtKyokudomeKbn.Name = "txtKyokudomeKbn"
        Me.txtKyokudomeKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtKyokudomeKbn.TabIndex = 134
        Me.txtKyokudomeKbn.Tag = "9"
        Me.txtKyokudomeKbn.Value = ""
        '
        'txtSaihaitatsumailKbn
        '
        Me.txtSaihaitatsumailKbn.AllowDrop = True
        Me.txtSaihaitatsumailKbn.AllowSpace = False
        Me.txtSaihaitatsumailKbn.BackColor = System.Drawing.Color.White
        Me.txtSaihaitatsumailKbn.BgColor = System.Drawing.Color.White
        Me.txtSaihaitatsumailKbn.CanCustomilze = True
        Me.txtSaihaitatsumailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSaihaitatsumailKbn.Format = Nothing
        Me.txtSaihaitatsumailKbn.Group = Nothing
        Me.txtSaihaitatsumailKbn.GuideText = Nothing
        Me.txtSaihaitatsumailKbn.HighLightText = True
        Me.txtSaihaitatsumailKbn.IsRequired = False
        Me.txtSaihaitatsumailKbn.LinkLabelControl = Nothing
        Me.txtSaihaitatsumailKbn.Location = New System.Drawing.Point(226, 1064)
        Me.txtSaihaitatsumailKbn.Name = "txtSaihaitatsumailKbn"
        Me.txtSaihaitatsumailKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtSaihaitatsumailKbn.TabIndex = 159
        Me.txtSaihaitatsumailKbn.Tag = "9"
        Me.txtSaihaitatsumailKbn.Value = ""
        '
        'lblKyokudomeKbn
        '
        Me.lblKyokudomeKbn.AutoSize = True
        Me.lblKyokudomeKbn.Group = Nothing
        Me.lblKyokudomeKbn.GuideText = Nothing
        Me.lblKyokudomeKbn.Location = New System.Drawing.Point(144, 1229)
        Me.lblKyokudomeKbn.Name = "lblKyokudomeKbn"
        Me.lblKyokudomeKbn.Size = New System.Drawing.Size(65, 12)
        Me.lblKyokudomeKbn.TabIndex = 133
        Me.lblKyokudomeKbn.Text = "局留め区分:"
        Me.lblKyokudomeKbn.Value = "局留め区分:"
        '
        'lblSaihaitatsumailKbn
        '
        Me.lblSaihaitatsumailKbn.AutoSize = True
        Me.lblSaihaitatsumailKbn.Group = Nothing
        Me.lblSaihaitatsumailKbn.GuideText = Nothing
        Me.lblSaihaitatsumailKbn.Location = New System.Drawing.Point(68, 1067)
        Me.lblSaihaitatsumailKbn.Name = "lblSaihaitatsumailKbn"
        Me.lblSaihaitatsumailKbn.Size = New System.Drawing.Size(140, 12)
        Me.lblSaihaitatsumailKbn.TabIndex = 158
        Me.lblSaihaitatsumailKbn.Text = "ご不在連絡メール利用区分:"
        Me.lblSaihaitatsumailKbn.Value = "ご不在連絡メール利用区分:"
        '
        'LabelEx52
        '
        Me.LabelEx52.AutoSize = True
        Me.LabelEx52.Group = Nothing
        Me.LabelEx52.GuideText = Nothing
        Me.LabelEx52.Location = New System.Drawing.Point(255, 1229)
        Me.LabelEx52.Name = "LabelEx52"
        Me.LabelEx52.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx52.TabIndex = 132
        Me.LabelEx52.Text = "列目"
        Me.LabelEx52.Value = "列目"
        '
        'LabelEx42
        '
        Me.LabelEx42.AutoSize = True
        Me.LabelEx42.Group = Nothing
        Me.LabelEx42.GuideText = Nothing
        Me.LabelEx42.Location = New System.Drawing.Point(255, 1067)
        Me.LabelEx42.Name = "LabelEx42"
        Me.LabelEx42.Size = New System.Drawing.Size(29, 12)
        Me.LabelEx42.TabIndex = 157
        Me.LabelEx42.Text = "列目"
        Me.LabelEx42.Value = "列目"
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Location = New System.Drawing.Point(19, 1251)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(740, 1)
        Me.Panel32.TabIndex = 131
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Location = New System.Drawing.Point(19, 1089)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(740, 1)
        Me.Panel27.TabIndex = 156
        '
        'cmbHaitatsudomeKbn
        '
        Me.cmbHaitatsudomeKbn.BackColor = System.Drawing.Color.White
        Me.cmbHaitatsudomeKbn.BgColor = System.Drawing.Color.White
        Me.cmbHaitatsudomeKbn.CanCustomilze = True
        Me.cmbHaitatsudomeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHaitatsudomeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbHaitatsudomeKbn.FormattingEnabled = True
        Me.cmbHaitatsudomeKbn.Group = Nothing
        Me.cmbHaitatsudomeKbn.GuideText = Nothing
        Me.cmbHaitatsudomeKbn.IsRequired = False
        Me.cmbHaitatsudomeKbn.KBN_NAME = "配達店止め区分"
        Me.cmbHaitatsudomeKbn.Location = New System.Drawing.Point(628, 1194)
        Me.cmbHaitatsudomeKbn.Name = "cmbHaitatsudomeKbn"
        Me.cmbHaitatsudomeKbn.Size = New System.Drawing.Size(76, 20)
        Me.cmbHaitatsudomeKbn.TabIndex = 130
        Me.cmbHaitatsudomeKbn.Value = ""
        '
        'cmbHaitatsumailKbn
        '
        Me.cmbHaitatsumailKbn.BackColor = System.Drawing.Color.White
        Me.cmbHaitatsumailKbn.BgColor = System.Drawing.Color.White
        Me.cmbHaitatsumailKbn.CanCustomilze = True
        Me.cmbHaitatsumailKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHaitatsumailKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbHaitatsumailKbn.FormattingEnabled = True
        Me.cmbHaitatsumailKbn.Group = Nothing
        Me.cmbHaitatsumailKbn.GuideText = Nothing
        Me.cmbHaitatsumailKbn.IsRequired = False
        Me.cmbHaitatsumailKbn.KBN_NAME = "お届け予定メール利用区分"
        Me.cmbHaitatsumailKbn.Location = New System.Drawing.Point(628, 1032)
        Me.cmbHaitatsumailKbn.Name = "cmbHaitatsumailKbn"
        Me.cmbHaitatsumailKbn.Size = New System.Drawing.Size(76, 20)
        Me.cmbHaitatsumailKbn.TabIndex = 155
        Me.cmbHaitatsumailKbn.Value = ""
        '
        'txtHaitatsudomeKbn
        '
        Me.txtHaitatsudomeKbn.AllowDrop = True
        Me.txtHaitatsudomeKbn.AllowSpace = False
        Me.txtHaitatsudomeKbn.BackColor = System.Drawing.Color.White
        Me.txtHaitatsudomeKbn.BgColor = System.Drawing.Color.White
        Me.txtHaitatsudomeKbn.CanCustomilze = True
        Me.txtHaitatsudomeKbn.FocusColor = System.Drawing.Color.LightBlue
        Me.txtHaitatsudomeKbn.Format = Nothing
        Me.txtHaitatsudomeKbn.Group = Nothing
        Me.txtHaitatsudomeKbn.GuideText = Nothing
        Me.txtHaitatsudomeKbn.HighLightText = True
        Me.txtHaitatsudomeKbn.IsRequired = False
        Me.txtHaitatsudomeKbn.LinkLabelControl = Nothing
        Me.txtHaitatsudomeKbn.Location = New System.Drawing.Point(226, 1194)
        Me.txtHaitatsudomeKbn.Name = "txtHaitatsudomeKbn"
        Me.txtHaitatsudomeKbn.Size = New System.Drawing.Size(23, 19)
        Me.txtHaitatsudomeKbn.TabIndex = 129
        Me.txtHaitatsudomeKbn.Tag = "9"
        Me.txtHaitatsudomeKbn.Value = ""
        '
        'txtHaitatsumailKbn
        '
        Me.txtHaitatsumailKbn.AllowDrop = True
        Me.txtHaitatsumailKbn.AllowSpace = False
        Me.txtHaitatsumailKbn.BackColor = System.Drawing.Color.White
        Me.txtHaitatsumailKbn.BgColor = System.Drawing.Color.White

    End Sub

End Class
