<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107M30P01V01_Value_16
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107M30P01V01_Value_16))
        Me.lblFree_biko01 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx()
        Me.lblFree_biko02 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx()
        Me.txtFree_biko01 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtFree_biko02 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtFree_biko04 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtFree_biko03 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblFree_biko04 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx()
        Me.lblFree_biko03 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx()
        Me.txtFree_biko06 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtFree_biko05 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblFree_biko06 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx()
        Me.lblFree_biko05 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx()
        Me.txtFree_biko08 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtFree_biko07 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblFree_biko08 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx()
        Me.lblFree_biko07 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx()
        Me.txtFree_biko10 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtFree_biko09 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblFree_biko10 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx()
        Me.lblFree_biko09 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx()
        CType(Me.lblFree_biko01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFree_biko01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFree_biko02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFree_biko04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFree_biko03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFree_biko06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFree_biko05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFree_biko08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFree_biko07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFree_biko10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFree_biko09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFree_biko09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblFree_biko01
        '
        Me.lblFree_biko01.AutoSize = True
        Me.lblFree_biko01.BackColor = System.Drawing.Color.LightGray
        Me.lblFree_biko01.CommandControls = CType(resources.GetObject("lblFree_biko01.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblFree_biko01.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.lblFree_biko01.GuideText = Nothing
        Me.lblFree_biko01.IsTemplateEnable = False
        Me.lblFree_biko01.Location = New System.Drawing.Point(10, 25)
        Me.lblFree_biko01.Name = "lblFree_biko01"
        Me.lblFree_biko01.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko01.TabIndex = 39
        Me.lblFree_biko01.Tag = "free_biko01"
        Me.lblFree_biko01.Text = "フリー項目０１"
        Me.lblFree_biko01.Value = "フリー項目０１"
        '
        'lblFree_biko02
        '
        Me.lblFree_biko02.AutoSize = True
        Me.lblFree_biko02.BackColor = System.Drawing.Color.LightGray
        Me.lblFree_biko02.CommandControls = CType(resources.GetObject("lblFree_biko02.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblFree_biko02.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.lblFree_biko02.GuideText = Nothing
        Me.lblFree_biko02.IsTemplateEnable = False
        Me.lblFree_biko02.Location = New System.Drawing.Point(485, 23)
        Me.lblFree_biko02.Name = "lblFree_biko02"
        Me.lblFree_biko02.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko02.TabIndex = 40
        Me.lblFree_biko02.Tag = "free_biko02"
        Me.lblFree_biko02.Text = "フリー項目０２"
        Me.lblFree_biko02.Value = "フリー項目０２"
        '
        'txtFree_biko01
        '
        Me.txtFree_biko01.AllowSpace = False
        Me.txtFree_biko01.BackColor = System.Drawing.Color.White
        Me.txtFree_biko01.BgColor = System.Drawing.Color.White
        Me.txtFree_biko01.FocusColor = System.Drawing.Color.Yellow
        Me.txtFree_biko01.Format = Nothing
        Me.txtFree_biko01.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.txtFree_biko01.GuideText = Nothing
        Me.txtFree_biko01.HighLightText = True
        Me.txtFree_biko01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFree_biko01.IsRequired = False
        Me.txtFree_biko01.LinkLabelControl = Nothing
        Me.txtFree_biko01.Location = New System.Drawing.Point(86, 20)
        Me.txtFree_biko01.MaxLength = 50
        Me.txtFree_biko01.Name = "txtFree_biko01"
        Me.txtFree_biko01.Size = New System.Drawing.Size(369, 19)
        Me.txtFree_biko01.TabIndex = 1
        Me.txtFree_biko01.Value = ""
        '
        'txtFree_biko02
        '
        Me.txtFree_biko02.AllowSpace = False
        Me.txtFree_biko02.BackColor = System.Drawing.Color.White
        Me.txtFree_biko02.BgColor = System.Drawing.Color.White
        Me.txtFree_biko02.FocusColor = System.Drawing.Color.Yellow
        Me.txtFree_biko02.Format = Nothing
        Me.txtFree_biko02.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.txtFree_biko02.GuideText = Nothing
        Me.txtFree_biko02.HighLightText = True
        Me.txtFree_biko02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFree_biko02.IsRequired = False
        Me.txtFree_biko02.LinkLabelControl = Nothing
        Me.txtFree_biko02.Location = New System.Drawing.Point(560, 20)
        Me.txtFree_biko02.MaxLength = 50
        Me.txtFree_biko02.Name = "txtFree_biko02"
        Me.txtFree_biko02.Size = New System.Drawing.Size(384, 19)
        Me.txtFree_biko02.TabIndex = 2
        Me.txtFree_biko02.Value = ""
        '
        'txtFree_biko04
        '
        Me.txtFree_biko04.AllowSpace = False
        Me.txtFree_biko04.BackColor = System.Drawing.Color.White
        Me.txtFree_biko04.BgColor = System.Drawing.Color.White
        Me.txtFree_biko04.FocusColor = System.Drawing.Color.Yellow
        Me.txtFree_biko04.Format = Nothing
        Me.txtFree_biko04.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.txtFree_biko04.GuideText = Nothing
        Me.txtFree_biko04.HighLightText = True
        Me.txtFree_biko04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFree_biko04.IsRequired = False
        Me.txtFree_biko04.LinkLabelControl = Nothing
        Me.txtFree_biko04.Location = New System.Drawing.Point(560, 45)
        Me.txtFree_biko04.MaxLength = 50
        Me.txtFree_biko04.Name = "txtFree_biko04"
        Me.txtFree_biko04.Size = New System.Drawing.Size(384, 19)
        Me.txtFree_biko04.TabIndex = 4
        Me.txtFree_biko04.Value = ""
        '
        'txtFree_biko03
        '
        Me.txtFree_biko03.AllowSpace = False
        Me.txtFree_biko03.BackColor = System.Drawing.Color.White
        Me.txtFree_biko03.BgColor = System.Drawing.Color.White
        Me.txtFree_biko03.FocusColor = System.Drawing.Color.Yellow
        Me.txtFree_biko03.Format = Nothing
        Me.txtFree_biko03.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.txtFree_biko03.GuideText = Nothing
        Me.txtFree_biko03.HighLightText = True
        Me.txtFree_biko03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFree_biko03.IsRequired = False
        Me.txtFree_biko03.LinkLabelControl = Nothing
        Me.txtFree_biko03.Location = New System.Drawing.Point(86, 45)
        Me.txtFree_biko03.MaxLength = 50
        Me.txtFree_biko03.Name = "txtFree_biko03"
        Me.txtFree_biko03.Size = New System.Drawing.Size(369, 19)
        Me.txtFree_biko03.TabIndex = 3
        Me.txtFree_biko03.Value = ""
        '
        'lblFree_biko04
        '
        Me.lblFree_biko04.AutoSize = True
        Me.lblFree_biko04.BackColor = System.Drawing.Color.LightGray
        Me.lblFree_biko04.CommandControls = CType(resources.GetObject("lblFree_biko04.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblFree_biko04.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.lblFree_biko04.GuideText = Nothing
        Me.lblFree_biko04.IsTemplateEnable = False
        Me.lblFree_biko04.Location = New System.Drawing.Point(485, 48)
        Me.lblFree_biko04.Name = "lblFree_biko04"
        Me.lblFree_biko04.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko04.TabIndex = 44
        Me.lblFree_biko04.Tag = "free_biko04"
        Me.lblFree_biko04.Text = "フリー項目０４"
        Me.lblFree_biko04.Value = "フリー項目０４"
        '
        'lblFree_biko03
        '
        Me.lblFree_biko03.AutoSize = True
        Me.lblFree_biko03.BackColor = System.Drawing.Color.LightGray
        Me.lblFree_biko03.CommandControls = CType(resources.GetObject("lblFree_biko03.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblFree_biko03.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.lblFree_biko03.GuideText = Nothing
        Me.lblFree_biko03.IsTemplateEnable = False
        Me.lblFree_biko03.Location = New System.Drawing.Point(10, 50)
        Me.lblFree_biko03.Name = "lblFree_biko03"
        Me.lblFree_biko03.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko03.TabIndex = 43
        Me.lblFree_biko03.Tag = "free_biko03"
        Me.lblFree_biko03.Text = "フリー項目０３"
        Me.lblFree_biko03.Value = "フリー項目０３"
        '
        'txtFree_biko06
        '
        Me.txtFree_biko06.AllowSpace = False
        Me.txtFree_biko06.BackColor = System.Drawing.Color.White
        Me.txtFree_biko06.BgColor = System.Drawing.Color.White
        Me.txtFree_biko06.FocusColor = System.Drawing.Color.Yellow
        Me.txtFree_biko06.Format = Nothing
        Me.txtFree_biko06.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.txtFree_biko06.GuideText = Nothing
        Me.txtFree_biko06.HighLightText = True
        Me.txtFree_biko06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFree_biko06.IsRequired = False
        Me.txtFree_biko06.LinkLabelControl = Nothing
        Me.txtFree_biko06.Location = New System.Drawing.Point(560, 71)
        Me.txtFree_biko06.MaxLength = 50
        Me.txtFree_biko06.Name = "txtFree_biko06"
        Me.txtFree_biko06.Size = New System.Drawing.Size(384, 19)
        Me.txtFree_biko06.TabIndex = 6
        Me.txtFree_biko06.Value = ""
        '
        'txtFree_biko05
        '
        Me.txtFree_biko05.AllowSpace = False
        Me.txtFree_biko05.BackColor = System.Drawing.Color.White
        Me.txtFree_biko05.BgColor = System.Drawing.Color.White
        Me.txtFree_biko05.FocusColor = System.Drawing.Color.Yellow
        Me.txtFree_biko05.Format = Nothing
        Me.txtFree_biko05.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.txtFree_biko05.GuideText = Nothing
        Me.txtFree_biko05.HighLightText = True
        Me.txtFree_biko05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFree_biko05.IsRequired = False
        Me.txtFree_biko05.LinkLabelControl = Nothing
        Me.txtFree_biko05.Location = New System.Drawing.Point(86, 71)
        Me.txtFree_biko05.MaxLength = 50
        Me.txtFree_biko05.Name = "txtFree_biko05"
        Me.txtFree_biko05.Size = New System.Drawing.Size(369, 19)
        Me.txtFree_biko05.TabIndex = 5
        Me.txtFree_biko05.Value = ""
        '
        'lblFree_biko06
        '
        Me.lblFree_biko06.AutoSize = True
        Me.lblFree_biko06.BackColor = System.Drawing.Color.LightGray
        Me.lblFree_biko06.CommandControls = CType(resources.GetObject("lblFree_biko06.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblFree_biko06.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.lblFree_biko06.GuideText = Nothing
        Me.lblFree_biko06.IsTemplateEnable = False
        Me.lblFree_biko06.Location = New System.Drawing.Point(485, 74)
        Me.lblFree_biko06.Name = "lblFree_biko06"
        Me.lblFree_biko06.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko06.TabIndex = 48
        Me.lblFree_biko06.Tag = "free_biko06"
        Me.lblFree_biko06.Text = "フリー項目０６"
        Me.lblFree_biko06.Value = "フリー項目０６"
        '
        'lblFree_biko05
        '
        Me.lblFree_biko05.AutoSize = True
        Me.lblFree_biko05.BackColor = System.Drawing.Color.LightGray
        Me.lblFree_biko05.CommandControls = CType(resources.GetObject("lblFree_biko05.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblFree_biko05.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.lblFree_biko05.GuideText = Nothing
        Me.lblFree_biko05.IsTemplateEnable = False
        Me.lblFree_biko05.Location = New System.Drawing.Point(10, 76)
        Me.lblFree_biko05.Name = "lblFree_biko05"
        Me.lblFree_biko05.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko05.TabIndex = 47
        Me.lblFree_biko05.Tag = "free_biko05"
        Me.lblFree_biko05.Text = "フリー項目０５"
        Me.lblFree_biko05.Value = "フリー項目０５"
        '
        'txtFree_biko08
        '
        Me.txtFree_biko08.AllowSpace = False
        Me.txtFree_biko08.BackColor = System.Drawing.Color.White
        Me.txtFree_biko08.BgColor = System.Drawing.Color.White
        Me.txtFree_biko08.FocusColor = System.Drawing.Color.Yellow
        Me.txtFree_biko08.Format = Nothing
        Me.txtFree_biko08.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.txtFree_biko08.GuideText = Nothing
        Me.txtFree_biko08.HighLightText = True
        Me.txtFree_biko08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFree_biko08.IsRequired = False
        Me.txtFree_biko08.LinkLabelControl = Nothing
        Me.txtFree_biko08.Location = New System.Drawing.Point(560, 97)
        Me.txtFree_biko08.MaxLength = 50
        Me.txtFree_biko08.Name = "txtFree_biko08"
        Me.txtFree_biko08.Size = New System.Drawing.Size(384, 19)
        Me.txtFree_biko08.TabIndex = 8
        Me.txtFree_biko08.Value = ""
        '
        'txtFree_biko07
        '
        Me.txtFree_biko07.AllowSpace = False
        Me.txtFree_biko07.BackColor = System.Drawing.Color.White
        Me.txtFree_biko07.BgColor = System.Drawing.Color.White
        Me.txtFree_biko07.FocusColor = System.Drawing.Color.Yellow
        Me.txtFree_biko07.Format = Nothing
        Me.txtFree_biko07.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.txtFree_biko07.GuideText = Nothing
        Me.txtFree_biko07.HighLightText = True
        Me.txtFree_biko07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFree_biko07.IsRequired = False
        Me.txtFree_biko07.LinkLabelControl = Nothing
        Me.txtFree_biko07.Location = New System.Drawing.Point(86, 97)
        Me.txtFree_biko07.MaxLength = 50
        Me.txtFree_biko07.Name = "txtFree_biko07"
        Me.txtFree_biko07.Size = New System.Drawing.Size(369, 19)
        Me.txtFree_biko07.TabIndex = 7
        Me.txtFree_biko07.Value = ""
        '
        'lblFree_biko08
        '
        Me.lblFree_biko08.AutoSize = True
        Me.lblFree_biko08.BackColor = System.Drawing.Color.LightGray
        Me.lblFree_biko08.CommandControls = CType(resources.GetObject("lblFree_biko08.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblFree_biko08.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.lblFree_biko08.GuideText = Nothing
        Me.lblFree_biko08.IsTemplateEnable = False
        Me.lblFree_biko08.Location = New System.Drawing.Point(485, 101)
        Me.lblFree_biko08.Name = "lblFree_biko08"
        Me.lblFree_biko08.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko08.TabIndex = 52
        Me.lblFree_biko08.Tag = "free_biko08"
        Me.lblFree_biko08.Text = "フリー項目０８"
        Me.lblFree_biko08.Value = "フリー項目０８"
        '
        'lblFree_biko07
        '
        Me.lblFree_biko07.AutoSize = True
        Me.lblFree_biko07.BackColor = System.Drawing.Color.LightGray
        Me.lblFree_biko07.CommandControls = CType(resources.GetObject("lblFree_biko07.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblFree_biko07.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.lblFree_biko07.GuideText = Nothing
        Me.lblFree_biko07.IsTemplateEnable = False
        Me.lblFree_biko07.Location = New System.Drawing.Point(10, 103)
        Me.lblFree_biko07.Name = "lblFree_biko07"
        Me.lblFree_biko07.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko07.TabIndex = 51
        Me.lblFree_biko07.Tag = "free_biko07"
        Me.lblFree_biko07.Text = "フリー項目０７"
        Me.lblFree_biko07.Value = "フリー項目０７"
        '
        'txtFree_biko10
        '
        Me.txtFree_biko10.AllowSpace = False
        Me.txtFree_biko10.BackColor = System.Drawing.Color.White
        Me.txtFree_biko10.BgColor = System.Drawing.Color.White
        Me.txtFree_biko10.FocusColor = System.Drawing.Color.Yellow
        Me.txtFree_biko10.Format = Nothing
        Me.txtFree_biko10.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.txtFree_biko10.GuideText = Nothing
        Me.txtFree_biko10.HighLightText = True
        Me.txtFree_biko10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFree_biko10.IsRequired = False
        Me.txtFree_biko10.LinkLabelControl = Nothing
        Me.txtFree_biko10.Location = New System.Drawing.Point(560, 123)
        Me.txtFree_biko10.MaxLength = 50
        Me.txtFree_biko10.Name = "txtFree_biko10"
        Me.txtFree_biko10.Size = New System.Drawing.Size(384, 19)
        Me.txtFree_biko10.TabIndex = 10
        Me.txtFree_biko10.Value = ""
        '
        'txtFree_biko09
        '
        Me.txtFree_biko09.AllowSpace = False
        Me.txtFree_biko09.BackColor = System.Drawing.Color.White
        Me.txtFree_biko09.BgColor = System.Drawing.Color.White
        Me.txtFree_biko09.FocusColor = System.Drawing.Color.Yellow
        Me.txtFree_biko09.Format = Nothing
        Me.txtFree_biko09.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.txtFree_biko09.GuideText = Nothing
        Me.txtFree_biko09.HighLightText = True
        Me.txtFree_biko09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFree_biko09.IsRequired = False
        Me.txtFree_biko09.LinkLabelControl = Nothing
        Me.txtFree_biko09.Location = New System.Drawing.Point(86, 123)
        Me.txtFree_biko09.MaxLength = 50
        Me.txtFree_biko09.Name = "txtFree_biko09"
        Me.txtFree_biko09.Size = New System.Drawing.Size(369, 19)
        Me.txtFree_biko09.TabIndex = 9
        Me.txtFree_biko09.Value = ""
        '
        'lblFree_biko10
        '
        Me.lblFree_biko10.AutoSize = True
        Me.lblFree_biko10.BackColor = System.Drawing.Color.LightGray
        Me.lblFree_biko10.CommandControls = CType(resources.GetObject("lblFree_biko10.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblFree_biko10.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.lblFree_biko10.GuideText = Nothing
        Me.lblFree_biko10.IsTemplateEnable = False
        Me.lblFree_biko10.Location = New System.Drawing.Point(485, 126)
        Me.lblFree_biko10.Name = "lblFree_biko10"
        Me.lblFree_biko10.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko10.TabIndex = 56
        Me.lblFree_biko10.Tag = "free_biko10"
        Me.lblFree_biko10.Text = "フリー項目１０"
        Me.lblFree_biko10.Value = "フリー項目１０"
        '
        'lblFree_biko09
        '
        Me.lblFree_biko09.AutoSize = True
        Me.lblFree_biko09.BackColor = System.Drawing.Color.LightGray
        Me.lblFree_biko09.CommandControls = CType(resources.GetObject("lblFree_biko09.CommandControls"), System.Collections.Generic.List(Of Object))
        Me.lblFree_biko09.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group1
        Me.lblFree_biko09.GuideText = Nothing
        Me.lblFree_biko09.IsTemplateEnable = False
        Me.lblFree_biko09.Location = New System.Drawing.Point(10, 128)
        Me.lblFree_biko09.Name = "lblFree_biko09"
        Me.lblFree_biko09.Size = New System.Drawing.Size(70, 12)
        Me.lblFree_biko09.TabIndex = 55
        Me.lblFree_biko09.Tag = "free_biko09"
        Me.lblFree_biko09.Text = "フリー項目０９"
        Me.lblFree_biko09.Value = "フリー項目０９"
        '
        'ucl420107M30P01V01_Value_16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "フリー項目"
        Me.Controls.Add(Me.txtFree_biko10)
        Me.Controls.Add(Me.txtFree_biko09)
        Me.Controls.Add(Me.lblFree_biko10)
        Me.Controls.Add(Me.lblFree_biko09)
        Me.Controls.Add(Me.txtFree_biko08)
        Me.Controls.Add(Me.txtFree_biko07)
        Me.Controls.Add(Me.lblFree_biko08)
        Me.Controls.Add(Me.lblFree_biko07)
        Me.Controls.Add(Me.txtFree_biko06)
        Me.Controls.Add(Me.txtFree_biko05)
        Me.Controls.Add(Me.lblFree_biko06)
        Me.Controls.Add(Me.lblFree_biko05)
        Me.Controls.Add(Me.txtFree_biko04)
        Me.Controls.Add(Me.txtFree_biko03)
        Me.Controls.Add(Me.lblFree_biko04)
        Me.Controls.Add(Me.lblFree_biko03)
        Me.Controls.Add(Me.txtFree_biko02)
        Me.Controls.Add(Me.txtFree_biko01)
        Me.Controls.Add(Me.lblFree_biko02)
        Me.Controls.Add(Me.lblFree_biko01)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107M30P01V01_Value_16"
        Me.Size = New System.Drawing.Size(995, 151)
        Me.Tag = "grp_free"
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko01, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko02, 0)
        Me.Controls.SetChildIndex(Me.txtFree_biko01, 0)
        Me.Controls.SetChildIndex(Me.txtFree_biko02, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko03, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko04, 0)
        Me.Controls.SetChildIndex(Me.txtFree_biko03, 0)
        Me.Controls.SetChildIndex(Me.txtFree_biko04, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko05, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko06, 0)
        Me.Controls.SetChildIndex(Me.txtFree_biko05, 0)
        Me.Controls.SetChildIndex(Me.txtFree_biko06, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko07, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko08, 0)
        Me.Controls.SetChildIndex(Me.txtFree_biko07, 0)
        Me.Controls.SetChildIndex(Me.txtFree_biko08, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko09, 0)
        Me.Controls.SetChildIndex(Me.lblFree_biko10, 0)
        Me.Controls.SetChildIndex(Me.txtFree_biko09, 0)
        Me.Controls.SetChildIndex(Me.txtFree_biko10, 0)
        CType(Me.lblFree_biko01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFree_biko01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFree_biko02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFree_biko04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFree_biko03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFree_biko06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFree_biko05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFree_biko08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFree_biko07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFree_biko10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFree_biko09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFree_biko09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFree_biko01 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblFree_biko02 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtFree_biko01 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtFree_biko02 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtFree_biko04 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtFree_biko03 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblFree_biko04 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblFree_biko03 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtFree_biko06 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtFree_biko05 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblFree_biko06 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblFree_biko05 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtFree_biko08 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtFree_biko07 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblFree_biko08 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblFree_biko07 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents txtFree_biko10 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtFree_biko09 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblFree_biko10 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblFree_biko09 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx

End Class
