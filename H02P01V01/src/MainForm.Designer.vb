<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.lblSender = New System.Windows.Forms.Label
        Me.pnlBody = New System.Windows.Forms.FlowLayoutPanel
        Me.grpTodoke = New System.Windows.Forms.GroupBox
        Me.frgTodoke = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
        Me.Ucl420107H02P01V01_Value_171 = New jp.pelrora.LabelPrintClient.H02P01V01.ucl420107H02P01V01_Value_17
        Me.pnlButtons = New System.Windows.Forms.Panel
        Me.btnSubmit = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnLabel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnCancel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        CType(Me.frgTodoke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBody.SuspendLayout()
        Me.grpTodoke.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSender
        '
        Me.lblSender.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSender.Name = "lblSender"
        Me.lblSender.Padding = New System.Windows.Forms.Padding(8, 6, 0, 0)
        Me.lblSender.Size = New System.Drawing.Size(1040, 24)
        Me.lblSender.TabIndex = 0
        '
        'pnlBody
        '
        Me.pnlBody.AutoScroll = True
        Me.pnlBody.Controls.Add(Me.grpTodoke)
        Me.pnlBody.Controls.Add(Me.Ucl420107H02P01V01_Value_171)
        Me.pnlBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBody.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.TabIndex = 1
        Me.pnlBody.WrapContents = False
        '
        'grpTodoke
        '
        Me.grpTodoke.Controls.Add(Me.frgTodoke)
        Me.grpTodoke.Name = "grpTodoke"
        Me.grpTodoke.Size = New System.Drawing.Size(992, 150)
        Me.grpTodoke.TabIndex = 0
        Me.grpTodoke.TabStop = False
        Me.grpTodoke.Text = "お届け先"
        '
        'frgTodoke
        '
        Me.frgTodoke.AllowAddNew = False
        Me.frgTodoke.AutoGenerateColumns = False
        Me.frgTodoke.ColumnInfo = resources.GetString("frgTodoke.ColumnInfo")
        Me.frgTodoke.Dock = System.Windows.Forms.DockStyle.Fill
        Me.frgTodoke.Name = "frgTodoke"
        Me.frgTodoke.Rows.DefaultSize = 18
        Me.frgTodoke.StyleInfo = resources.GetString("frgTodoke.StyleInfo")
        Me.frgTodoke.TabIndex = 0
        '
        'Ucl420107H02P01V01_Value_171
        '
        Me.Ucl420107H02P01V01_Value_171.Name = "Ucl420107H02P01V01_Value_171"
        Me.Ucl420107H02P01V01_Value_171.TabIndex = 9
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnSubmit)
        Me.pnlButtons.Controls.Add(Me.btnLabel)
        Me.pnlButtons.Controls.Add(Me.btnCancel)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(1040, 40)
        Me.pnlButtons.TabIndex = 2
        '
        'btnSubmit
        '
        Me.btnSubmit.Location = New System.Drawing.Point(740, 8)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(90, 25)
        Me.btnSubmit.TabIndex = 0
        Me.btnSubmit.Text = "登録"
        '
        'btnLabel
        '
        Me.btnLabel.Enabled = False
        Me.btnLabel.Location = New System.Drawing.Point(836, 8)
        Me.btnLabel.Name = "btnLabel"
        Me.btnLabel.Size = New System.Drawing.Size(90, 25)
        Me.btnLabel.TabIndex = 1
        Me.btnLabel.Text = "ラベル指示"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(932, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 760)
        Me.Controls.Add(Me.pnlBody)
        Me.Controls.Add(Me.pnlButtons)
        Me.Controls.Add(Me.lblSender)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.frgTodoke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBody.ResumeLayout(False)
        Me.grpTodoke.ResumeLayout(False)
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSender As System.Windows.Forms.Label
    Friend WithEvents pnlBody As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents grpTodoke As System.Windows.Forms.GroupBox
    Friend WithEvents frgTodoke As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents Ucl420107H02P01V01_Value_171 As jp.pelrora.LabelPrintClient.H02P01V01.ucl420107H02P01V01_Value_17
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnSubmit As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnLabel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnCancel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton

End Class
