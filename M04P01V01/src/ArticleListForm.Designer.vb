<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArticleListForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ArticleListForm))
        Me.pnlHead = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel()
        Me.grpDetail = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox()
        Me.lblKiji_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtKiji_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblKiji_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtKiji_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblBunrui_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.chkBunrui_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.chkGomi = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx()
        Me.btnClear = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.btnSearch = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.pnlGrid = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel()
        Me.chkAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx()
        Me.frgGrid = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.pnlHead.SuspendLayout()
        Me.grpDetail.SuspendLayout()
        CType(Me.lblKiji_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKiji_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKiji_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKiji_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBunrui_kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGrid.SuspendLayout()
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlHead
        '
        Me.pnlHead.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlHead.AutoScroll = True
        Me.pnlHead.Controls.Add(Me.grpDetail)
        Me.pnlHead.Controls.Add(Me.pnlGrid)
        Me.pnlHead.Location = New System.Drawing.Point(0, 193)
        Me.pnlHead.Name = "pnlHead"
        Me.pnlHead.Size = New System.Drawing.Size(1014, 494)
        Me.pnlHead.TabIndex = 0
        '
        'grpDetail
        '
        Me.grpDetail.Caption = "検索条件"
        Me.grpDetail.Controls.Add(Me.lblKiji_cd)
        Me.grpDetail.Controls.Add(Me.txtKiji_cd)
        Me.grpDetail.Controls.Add(Me.lblKiji_nm)
        Me.grpDetail.Controls.Add(Me.txtKiji_nm)
        Me.grpDetail.Controls.Add(Me.lblBunrui_kbn)
        Me.grpDetail.Controls.Add(Me.chkBunrui_kbn)
        Me.grpDetail.Controls.Add(Me.chkGomi)
        Me.grpDetail.Controls.Add(Me.btnClear)
        Me.grpDetail.Controls.Add(Me.btnSearch)
        Me.grpDetail.Location = New System.Drawing.Point(4, 3)
        Me.grpDetail.Name = "grpDetail"
        Me.grpDetail.Size = New System.Drawing.Size(1005, 113)
        Me.grpDetail.TabIndex = 1
        '
        'lblKiji_cd
        '
        Me.lblKiji_cd.AutoSize = True
        Me.lblKiji_cd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Normal
        Me.lblKiji_cd.Location = New System.Drawing.Point(35, 42)
        Me.lblKiji_cd.Name = "lblKiji_cd"
        Me.lblKiji_cd.Text = "記事コード"
        Me.lblKiji_cd.Value = "記事コード"
        '
        'txtKiji_cd
        '
        Me.txtKiji_cd.BgColor = System.Drawing.Color.White
        Me.txtKiji_cd.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKiji_cd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Primary
        Me.txtKiji_cd.HighLightText = True
        Me.txtKiji_cd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtKiji_cd.LinkLabelControl = Me.lblKiji_cd
        Me.txtKiji_cd.Location = New System.Drawing.Point(130, 37)
        Me.txtKiji_cd.MaxLength = 15
        Me.txtKiji_cd.Name = "txtKiji_cd"
        Me.txtKiji_cd.Size = New System.Drawing.Size(145, 19)
        Me.txtKiji_cd.TabIndex = 1
        '
        'lblKiji_nm
        '
        Me.lblKiji_nm.AutoSize = True
        Me.lblKiji_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Normal
        Me.lblKiji_nm.Location = New System.Drawing.Point(35, 81)
        Me.lblKiji_nm.Name = "lblKiji_nm"
        Me.lblKiji_nm.Text = "記事内容"
        Me.lblKiji_nm.Value = "記事内容"
        '
        'txtKiji_nm
        '
        Me.txtKiji_nm.BgColor = System.Drawing.Color.White
        Me.txtKiji_nm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKiji_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Primary
        Me.txtKiji_nm.HighLightText = True
        Me.txtKiji_nm.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKiji_nm.LinkLabelControl = Me.lblKiji_nm
        Me.txtKiji_nm.Location = New System.Drawing.Point(130, 78)
        Me.txtKiji_nm.Name = "txtKiji_nm"
        Me.txtKiji_nm.Size = New System.Drawing.Size(336, 19)
        Me.txtKiji_nm.TabIndex = 2
        '
        'lblBunrui_kbn
        '
        Me.lblBunrui_kbn.AutoSize = True
        Me.lblBunrui_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Normal
        Me.lblBunrui_kbn.Location = New System.Drawing.Point(500, 42)
        Me.lblBunrui_kbn.Name = "lblBunrui_kbn"
        Me.lblBunrui_kbn.Text = "分類区分"
        Me.lblBunrui_kbn.Value = "分類区分"
        '
        'chkBunrui_kbn
        '
        Me.chkBunrui_kbn.BgColor = System.Drawing.Color.White
        Me.chkBunrui_kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.chkBunrui_kbn.FocusColor = System.Drawing.Color.LightBlue
        Me.chkBunrui_kbn.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Primary
        Me.chkBunrui_kbn.Location = New System.Drawing.Point(580, 37)
        Me.chkBunrui_kbn.Name = "chkBunrui_kbn"
        Me.chkBunrui_kbn.Size = New System.Drawing.Size(140, 20)
        Me.chkBunrui_kbn.TabIndex = 3
        '
        'chkGomi
        '
        Me.chkGomi.AutoSize = True
        Me.chkGomi.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Primary
        Me.chkGomi.Location = New System.Drawing.Point(739, 78)
        Me.chkGomi.Name = "chkGomi"
        Me.chkGomi.TabIndex = 4
        Me.chkGomi.Text = "ゴミ箱表示"
        Me.chkGomi.UseVisualStyleBackColor = True
        Me.chkGomi.Value = False
        '
        'btnClear
        '
        Me.btnClear.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Normal
        Me.btnClear.Location = New System.Drawing.Point(823, 45)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 45)
        Me.btnClear.TabIndex = 13
        Me.btnClear.TabStop = False
        Me.btnClear.Text = "クリア"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Normal
        Me.btnSearch.Location = New System.Drawing.Point(905, 45)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 45)
        Me.btnSearch.TabIndex = 14
        Me.btnSearch.TabStop = False
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'pnlGrid
        '
        Me.pnlGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGrid.Controls.Add(Me.chkAll)
        Me.pnlGrid.Controls.Add(Me.frgGrid)
        Me.pnlGrid.Location = New System.Drawing.Point(4, 126)
        Me.pnlGrid.Name = "pnlGrid"
        Me.pnlGrid.Size = New System.Drawing.Size(1005, 365)
        Me.pnlGrid.TabIndex = 5
        '
        'chkAll
        '
        Me.chkAll.AutoSize = True
        Me.chkAll.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Primary
        Me.chkAll.Location = New System.Drawing.Point(7, 7)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.TabIndex = 4
        Me.chkAll.Text = "すべて選択する。（&A）"
        Me.chkAll.UseVisualStyleBackColor = True
        Me.chkAll.Value = False
        '
        'frgGrid
        '
        Me.frgGrid.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frgGrid.AutoGenerateColumns = False
        Me.frgGrid.ColumnInfo = resources.GetString("frgGrid.ColumnInfo")
        Me.frgGrid.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Primary
        Me.frgGrid.Location = New System.Drawing.Point(3, 29)
        Me.frgGrid.Name = "frgGrid"
        Me.frgGrid.Rows.Count = 1
        Me.frgGrid.Rows.DefaultSize = 18
        Me.frgGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgGrid.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.frgGrid.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.Always
        Me.frgGrid.Size = New System.Drawing.Size(1001, 328)
        Me.frgGrid.StyleInfo = resources.GetString("frgGrid.StyleInfo")
        Me.frgGrid.TabIndex = 5
        '
        'ArticleListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 687)
        Me.Controls.Add(Me.pnlHead)
        Me.FncCount = 6
        Me.Name = "ArticleListForm"
        Me.ProgramName = "記事データ一覧"
        Me.Text = "記事データ一覧"
        Me.Controls.SetChildIndex(Me.pnlHead, 0)
        Me.pnlHead.ResumeLayout(False)
        Me.grpDetail.ResumeLayout(False)
        Me.grpDetail.PerformLayout()
        CType(Me.lblKiji_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKiji_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKiji_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKiji_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBunrui_kbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGrid.ResumeLayout(False)
        Me.pnlGrid.PerformLayout()
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlHead As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
    Friend WithEvents grpDetail As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox
    Friend WithEvents lblKiji_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtKiji_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblKiji_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtKiji_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblBunrui_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents chkBunrui_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents chkGomi As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents btnClear As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnSearch As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents pnlGrid As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
    Friend WithEvents chkAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents frgGrid As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
End Class
