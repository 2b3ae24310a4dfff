<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M05P01V01_F01
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseForm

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm420107M05P01V01_F01))
        Me.pnlHead = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel()
        Me.pnlGrid = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel()
        Me.tabMain = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TabControlEx()
        Me.tpgInput = New System.Windows.Forms.TabPage()
        Me.frgGridInput = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.tpgOutput = New System.Windows.Forms.TabPage()
        Me.frgGridOutput = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.pnlHead.SuspendLayout()
        Me.pnlGrid.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.tpgInput.SuspendLayout()
        CType(Me.frgGridInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpgOutput.SuspendLayout()
        CType(Me.frgGridOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlHead
        '
        Me.pnlHead.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlHead.AutoScroll = True
        Me.pnlHead.Controls.Add(Me.pnlGrid)
        Me.pnlHead.Location = New System.Drawing.Point(0, 193)
        Me.pnlHead.Name = "pnlHead"
        Me.pnlHead.Size = New System.Drawing.Size(1014, 494)
        Me.pnlHead.TabIndex = 0
        '
        'pnlGrid
        '
        Me.pnlGrid.AutoScroll = True
        Me.pnlGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGrid.Controls.Add(Me.tabMain)
        Me.pnlGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlGrid.Location = New System.Drawing.Point(0, 0)
        Me.pnlGrid.Name = "pnlGrid"
        Me.pnlGrid.Size = New System.Drawing.Size(1014, 494)
        Me.pnlGrid.TabIndex = 5
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tpgInput)
        Me.tabMain.Controls.Add(Me.tpgOutput)
        Me.tabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMain.Group = Nothing
        Me.tabMain.GuideText = Nothing
        Me.tabMain.ItemSize = New System.Drawing.Size(68, 23)
        Me.tabMain.Location = New System.Drawing.Point(0, 0)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(1012, 492)
        Me.tabMain.TabIndex = 1
        Me.tabMain.Value = ""
        '
        'tpgInput
        '
        Me.tpgInput.Controls.Add(Me.frgGridInput)
        Me.tpgInput.Location = New System.Drawing.Point(4, 27)
        Me.tpgInput.Name = "tpgInput"
        Me.tpgInput.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgInput.Size = New System.Drawing.Size(1004, 461)
        Me.tpgInput.TabIndex = 0
        Me.tpgInput.Text = "取込        "
        Me.tpgInput.UseVisualStyleBackColor = True
        '
        'frgGridInput
        '
        Me.frgGridInput.AllCheckBox = Nothing
        Me.frgGridInput.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgGridInput.AutoGenerateColumns = False
        Me.frgGridInput.ColumnInfo = resources.GetString("frgGridInput.ColumnInfo")
        Me.frgGridInput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.frgGridInput.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group2
        Me.frgGridInput.GuideText = Nothing
        Me.frgGridInput.Location = New System.Drawing.Point(3, 3)
        Me.frgGridInput.Name = "frgGridInput"
        Me.frgGridInput.Rows.Count = 1
        Me.frgGridInput.Rows.DefaultSize = 18
        Me.frgGridInput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgGridInput.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgGridInput.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.frgGridInput.Size = New System.Drawing.Size(998, 455)
        Me.frgGridInput.StyleInfo = resources.GetString("frgGridInput.StyleInfo")
        Me.frgGridInput.TabIndex = 0
        Me.frgGridInput.Value = Nothing
        '
        'tpgOutput
        '
        Me.tpgOutput.Controls.Add(Me.frgGridOutput)
        Me.tpgOutput.Location = New System.Drawing.Point(4, 27)
        Me.tpgOutput.Name = "tpgOutput"
        Me.tpgOutput.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgOutput.Size = New System.Drawing.Size(1004, 461)
        Me.tpgOutput.TabIndex = 1
        Me.tpgOutput.Text = "出力        "
        Me.tpgOutput.UseVisualStyleBackColor = True
        '
        'frgGridOutput
        '
        Me.frgGridOutput.AllCheckBox = Nothing
        Me.frgGridOutput.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgGridOutput.AutoGenerateColumns = False
        Me.frgGridOutput.ColumnInfo = resources.GetString("frgGridOutput.ColumnInfo")
        Me.frgGridOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.frgGridOutput.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Group2
        Me.frgGridOutput.GuideText = Nothing
        Me.frgGridOutput.Location = New System.Drawing.Point(3, 3)
        Me.frgGridOutput.Name = "frgGridOutput"
        Me.frgGridOutput.Rows.Count = 1
        Me.frgGridOutput.Rows.DefaultSize = 18
        Me.frgGridOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgGridOutput.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgGridOutput.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.frgGridOutput.Size = New System.Drawing.Size(998, 455)
        Me.frgGridOutput.StyleInfo = resources.GetString("frgGridOutput.StyleInfo")
        Me.frgGridOutput.TabIndex = 1
        Me.frgGridOutput.Value = Nothing
        '
        'Frm420107M05P01V01_F01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 687)
        Me.Controls.Add(Me.pnlHead)
        Me.FncCount = 7
        Me.Name = "Frm420107M05P01V01_F01"
        Me.ProgramName = "取込／出力フィルタ設定マスタ"
        Me.Text = "Form1"
        Me.Controls.SetChildIndex(Me.pnlHead, 0)
        Me.pnlHead.ResumeLayout(False)
        Me.pnlGrid.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.tpgInput.ResumeLayout(False)
        CType(Me.frgGridInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpgOutput.ResumeLayout(False)
        CType(Me.frgGridOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlHead As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
    Friend WithEvents EditText4 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx6 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents EditText3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx5 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents EditText2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents CheckBoxEx2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents CheckBoxEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents pnlGrid As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
    Friend WithEvents frgGridInput As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tabMain As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TabControlEx
    Friend WithEvents tpgInput As System.Windows.Forms.TabPage
    Friend WithEvents tpgOutput As System.Windows.Forms.TabPage
    Friend WithEvents frgGridOutput As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
End Class
