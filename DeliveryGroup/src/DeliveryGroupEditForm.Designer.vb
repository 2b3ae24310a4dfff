<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeliveryGroupEditForm
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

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

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナに必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeliveryGroupEditForm))
        Me.pnlHead = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
        Me.grpBottom = New System.Windows.Forms.GroupBox
        Me.btnNextPage = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnFrontPage = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnBack = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnExecute = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.grpDetail = New System.Windows.Forms.GroupBox
        Me.btnDelete = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.chkAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.frgGrid = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
        Me.txtCode = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.lblCode = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblName = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.txtName = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.lblUserNM = New System.Windows.Forms.Label
        Me.lblMemberID = New System.Windows.Forms.Label
        Me.lblGroup = New System.Windows.Forms.Label
        Me.lblPGNM = New System.Windows.Forms.Label
        Me.lblMode = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.pnlHead.SuspendLayout()
        Me.grpBottom.SuspendLayout()
        CType(Me.btnNextPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnFrontPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnExecute, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetail.SuspendLayout()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlHead
        '
        Me.pnlHead.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlHead.AutoScroll = True
        Me.pnlHead.Controls.Add(Me.grpBottom)
        Me.pnlHead.Controls.Add(Me.grpDetail)
        Me.pnlHead.Controls.Add(Me.txtCode)
        Me.pnlHead.Controls.Add(Me.lblCode)
        Me.pnlHead.Controls.Add(Me.lblName)
        Me.pnlHead.Controls.Add(Me.txtName)
        Me.pnlHead.Location = New System.Drawing.Point(0, 121)
        Me.pnlHead.Name = "pnlHead"
        Me.pnlHead.Size = New System.Drawing.Size(1014, 566)
        Me.pnlHead.TabIndex = 0
        '
        'grpBottom
        '
        Me.grpBottom.Controls.Add(Me.btnNextPage)
        Me.grpBottom.Controls.Add(Me.btnFrontPage)
        Me.grpBottom.Controls.Add(Me.btnBack)
        Me.grpBottom.Controls.Add(Me.btnExecute)
        Me.grpBottom.Location = New System.Drawing.Point(4, 489)
        Me.grpBottom.Name = "grpBottom"
        Me.grpBottom.Size = New System.Drawing.Size(1005, 65)
        Me.grpBottom.TabIndex = 1
        Me.grpBottom.TabStop = False
        '
        'btnNextPage
        '
        Me.btnNextPage.Assembly = ""
        Me.btnNextPage.CanCustomilze = True
        Me.btnNextPage.Group = CType(0, Short)
        Me.btnNextPage.GuideText = Nothing
        Me.btnNextPage.Location = New System.Drawing.Point(491, 14)
        Me.btnNextPage.Method = ""
        Me.btnNextPage.Name = "btnNextPage"
        Me.btnNextPage.Parameter = ""
        Me.btnNextPage.Size = New System.Drawing.Size(75, 45)
        Me.btnNextPage.TabIndex = 18
        Me.btnNextPage.TabStop = False
        Me.btnNextPage.Text = "次へ"
        Me.btnNextPage.UseVisualStyleBackColor = True
        Me.btnNextPage.Value = Nothing
        '
        'btnFrontPage
        '
        Me.btnFrontPage.Assembly = ""
        Me.btnFrontPage.CanCustomilze = True
        Me.btnFrontPage.Group = CType(0, Short)
        Me.btnFrontPage.GuideText = Nothing
        Me.btnFrontPage.Location = New System.Drawing.Point(409, 14)
        Me.btnFrontPage.Method = ""
        Me.btnFrontPage.Name = "btnFrontPage"
        Me.btnFrontPage.Parameter = ""
        Me.btnFrontPage.Size = New System.Drawing.Size(75, 45)
        Me.btnFrontPage.TabIndex = 17
        Me.btnFrontPage.TabStop = False
        Me.btnFrontPage.Text = "前へ"
        Me.btnFrontPage.UseVisualStyleBackColor = True
        Me.btnFrontPage.Value = Nothing
        '
        'btnBack
        '
        Me.btnBack.Assembly = ""
        Me.btnBack.CanCustomilze = True
        Me.btnBack.Group = CType(0, Short)
        Me.btnBack.GuideText = Nothing
        Me.btnBack.Location = New System.Drawing.Point(9, 14)
        Me.btnBack.Method = ""
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Parameter = ""
        Me.btnBack.Size = New System.Drawing.Size(75, 45)
        Me.btnBack.TabIndex = 16
        Me.btnBack.TabStop = False
        Me.btnBack.Text = "戻る"
        Me.btnBack.UseVisualStyleBackColor = True
        Me.btnBack.Value = Nothing
        '
        'btnExecute
        '
        Me.btnExecute.Assembly = ""
        Me.btnExecute.CanCustomilze = True
        Me.btnExecute.Group = CType(0, Short)
        Me.btnExecute.GuideText = Nothing
        Me.btnExecute.Location = New System.Drawing.Point(915, 14)
        Me.btnExecute.Method = ""
        Me.btnExecute.Name = "btnExecute"
        Me.btnExecute.Parameter = ""
        Me.btnExecute.Size = New System.Drawing.Size(75, 45)
        Me.btnExecute.TabIndex = 19
        Me.btnExecute.TabStop = False
        Me.btnExecute.Text = "適用"
        Me.btnExecute.UseVisualStyleBackColor = True
        Me.btnExecute.Value = Nothing
        '
        'grpDetail
        '
        Me.grpDetail.Controls.Add(Me.btnDelete)
        Me.grpDetail.Controls.Add(Me.chkAll)
        Me.grpDetail.Controls.Add(Me.frgGrid)
        Me.grpDetail.Location = New System.Drawing.Point(4, 58)
        Me.grpDetail.Name = "grpDetail"
        Me.grpDetail.Size = New System.Drawing.Size(1005, 430)
        Me.grpDetail.TabIndex = 105
        Me.grpDetail.TabStop = False
        Me.grpDetail.Text = "お届け先グループ登録情報"
        '
        'btnDelete
        '
        Me.btnDelete.Assembly = ""
        Me.btnDelete.CanCustomilze = True
        Me.btnDelete.Group = CType(0, Short)
        Me.btnDelete.GuideText = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(915, 11)
        Me.btnDelete.Method = ""
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Parameter = ""
        Me.btnDelete.Size = New System.Drawing.Size(75, 28)
        Me.btnDelete.TabIndex = 14
        Me.btnDelete.TabStop = False
        Me.btnDelete.Text = "削除"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Value = Nothing
        '
        'chkAll
        '
        Me.chkAll.AutoSize = True
        Me.chkAll.CanCustomilze = True
        Me.chkAll.Group = CType(1, Short)
        Me.chkAll.GuideText = Nothing
        Me.chkAll.Location = New System.Drawing.Point(6, 18)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(124, 16)
        Me.chkAll.TabIndex = 13
        Me.chkAll.Text = "すべて選択する。（&A）"
        Me.chkAll.UseVisualStyleBackColor = True
        Me.chkAll.Value = False
        '
        'frgGrid
        '
        Me.frgGrid.AllCheckBox = Nothing
        Me.frgGrid.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frgGrid.AutoGenerateColumns = False
        Me.frgGrid.ColumnInfo = resources.GetString("frgGrid.ColumnInfo")
        Me.frgGrid.Group = CType(1, Short)
        Me.frgGrid.GuideText = Nothing
        Me.frgGrid.Location = New System.Drawing.Point(6, 40)
        Me.frgGrid.Name = "frgGrid"
        Me.frgGrid.Rows.Count = 1
        Me.frgGrid.Rows.DefaultSize = 18
        Me.frgGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgGrid.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.frgGrid.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.frgGrid.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.Always
        Me.frgGrid.ShowSortPosition = C1.Win.C1FlexGrid.ShowSortPositionEnum.None
        Me.frgGrid.Size = New System.Drawing.Size(997, 382)
        Me.frgGrid.StyleInfo = resources.GetString("frgGrid.StyleInfo")
        Me.frgGrid.TabIndex = 15
        Me.frgGrid.Value = Nothing
        '
        'txtCode
        '
        Me.txtCode.AllowSpace = False
        Me.txtCode.BackColor = System.Drawing.Color.Yellow
        Me.txtCode.BgColor = System.Drawing.Color.Yellow
        Me.txtCode.CanCustomilze = True
        Me.txtCode.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCode.Format = Nothing
        Me.txtCode.Group = CType(1, Short)
        Me.txtCode.GuideText = Nothing
        Me.txtCode.HighLightText = True
        Me.txtCode.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCode.IsRequired = True
        Me.txtCode.LinkLabelControl = Nothing
        Me.txtCode.Location = New System.Drawing.Point(150, 8)
        Me.txtCode.MaxLength = 15
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(178, 19)
        Me.txtCode.TabIndex = 11
        Me.txtCode.Value = ""
        '
        'lblCode
        '
        Me.lblCode.AutoSize = True
        Me.lblCode.Group = CType(0, Short)
        Me.lblCode.GuideText = Nothing
        Me.lblCode.Location = New System.Drawing.Point(13, 10)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(114, 12)
        Me.lblCode.TabIndex = 23
        Me.lblCode.Text = "お届け先グループコード"
        Me.lblCode.Value = "お届け先グループコード"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Group = CType(0, Short)
        Me.lblName.GuideText = Nothing
        Me.lblName.Location = New System.Drawing.Point(13, 37)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(99, 12)
        Me.lblName.TabIndex = 25
        Me.lblName.Text = "お届け先グループ名"
        Me.lblName.Value = "お届け先グループ名"
        '
        'txtName
        '
        Me.txtName.AllowSpace = False
        Me.txtName.BackColor = System.Drawing.Color.Yellow
        Me.txtName.BgColor = System.Drawing.Color.Yellow
        Me.txtName.CanCustomilze = True
        Me.txtName.FocusColor = System.Drawing.Color.LightBlue
        Me.txtName.Format = Nothing
        Me.txtName.Group = CType(1, Short)
        Me.txtName.GuideText = Nothing
        Me.txtName.HighLightText = True
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtName.IsRequired = True
        Me.txtName.LinkLabelControl = Nothing
        Me.txtName.Location = New System.Drawing.Point(150, 33)
        Me.txtName.MaxLength = 50
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(484, 19)
        Me.txtName.TabIndex = 12
        Me.txtName.Value = ""
        '
        'lblUserNM
        '
        Me.lblUserNM.AutoSize = True
        Me.lblUserNM.Location = New System.Drawing.Point(10, 90)
        Me.lblUserNM.Name = "lblUserNM"
        Me.lblUserNM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblUserNM.Size = New System.Drawing.Size(54, 15)
        Me.lblUserNM.TabIndex = 14
        Me.lblUserNM.Text = "ユーザー："
        '
        'lblMemberID
        '
        Me.lblMemberID.AutoSize = True
        Me.lblMemberID.Location = New System.Drawing.Point(11, 49)
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblMemberID.Size = New System.Drawing.Size(49, 15)
        Me.lblMemberID.TabIndex = 13
        Me.lblMemberID.Text = "会員ID："
        '
        'lblGroup
        '
        Me.lblGroup.AutoSize = True
        Me.lblGroup.Location = New System.Drawing.Point(10, 70)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblGroup.Size = New System.Drawing.Size(52, 15)
        Me.lblGroup.TabIndex = 12
        Me.lblGroup.Text = "グループ："
        '
        'lblPGNM
        '
        Me.lblPGNM.AutoSize = True
        Me.lblPGNM.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPGNM.Location = New System.Drawing.Point(12, 18)
        Me.lblPGNM.Name = "lblPGNM"
        Me.lblPGNM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblPGNM.Size = New System.Drawing.Size(259, 24)
        Me.lblPGNM.TabIndex = 11
        Me.lblPGNM.Text = "お届け先グループデータ編集"
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMode.Group = CType(0, Short)
        Me.lblMode.GuideText = Nothing
        Me.lblMode.Location = New System.Drawing.Point(333, 21)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(62, 21)
        Me.lblMode.TabIndex = 107
        Me.lblMode.Text = "Mode"
        Me.lblMode.Value = "Mode"
        '
        'DeliveryGroupEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 687)
        Me.Controls.Add(Me.lblMode)
        Me.Controls.Add(Me.lblUserNM)
        Me.Controls.Add(Me.lblMemberID)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.lblPGNM)
        Me.Controls.Add(Me.pnlHead)
        Me.Name = "DeliveryGroupEditForm"
        Me.Text = "お届け先グループデータ編集"
        Me.pnlHead.ResumeLayout(False)
        Me.pnlHead.PerformLayout()
        Me.grpBottom.ResumeLayout(False)
        CType(Me.btnNextPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnFrontPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnExecute, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDetail.ResumeLayout(False)
        Me.grpDetail.PerformLayout()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlHead As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
    Friend WithEvents grpBottom As System.Windows.Forms.GroupBox
    Friend WithEvents EditText4 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx6 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents EditText3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx5 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents EditText2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents CheckBoxEx2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents CheckBoxEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents btnBack As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnExecute As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents txtCode As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblCode As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtName As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblName As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents frgGrid As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents chkAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents grpDetail As System.Windows.Forms.GroupBox
    Friend WithEvents btnDelete As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnNextPage As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnFrontPage As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents lblUserNM As System.Windows.Forms.Label
    Friend WithEvents lblMemberID As System.Windows.Forms.Label
    Friend WithEvents lblGroup As System.Windows.Forms.Label
    Friend WithEvents lblPGNM As System.Windows.Forms.Label
    Friend WithEvents lblMode As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
End Class
