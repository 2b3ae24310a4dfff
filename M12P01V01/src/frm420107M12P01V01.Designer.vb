<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M12P01V01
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm420107M12P01V01))
        Me.pnlHead = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel()
        Me.grpDetail = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox()
        Me.todoke_group_cd = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.lblMail = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblMemberUser = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.todoke_group_nm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.chkGomi = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx()
        Me.btnClear = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.btnSearch = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.pnlGrid = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel()
        Me.chkAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx()
        Me.frgGrid = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.lblRowCnt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lblSelectedCnt = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.pnlHead.SuspendLayout()
        Me.grpDetail.SuspendLayout()
        CType(Me.todoke_group_cd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMemberUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.todoke_group_nm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGrid.SuspendLayout()
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRowCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSelectedCnt, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.grpDetail.Controls.Add(Me.todoke_group_cd)
        Me.grpDetail.Controls.Add(Me.lblMail)
        Me.grpDetail.Controls.Add(Me.lblMemberUser)
        Me.grpDetail.Controls.Add(Me.todoke_group_nm)
        Me.grpDetail.Controls.Add(Me.chkGomi)
        Me.grpDetail.Controls.Add(Me.btnClear)
        Me.grpDetail.Controls.Add(Me.btnSearch)
        Me.grpDetail.Location = New System.Drawing.Point(4, 3)
        Me.grpDetail.Name = "grpDetail"
        Me.grpDetail.Parallel_ID = CType(0, Long)
        Me.grpDetail.Size = New System.Drawing.Size(1005, 113)
        Me.grpDetail.TabIndex = 2
        '
        'todoke_group_cd
        '
        Me.todoke_group_cd.AllowSpace = False
        Me.todoke_group_cd.BackColor = System.Drawing.Color.White
        Me.todoke_group_cd.BgColor = System.Drawing.Color.White
        Me.todoke_group_cd.CanCustomilze = True
        Me.todoke_group_cd.FocusColor = System.Drawing.Color.LightBlue
        Me.todoke_group_cd.Format = Nothing
        Me.todoke_group_cd.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Primary
        Me.todoke_group_cd.GuideText = Nothing
        Me.todoke_group_cd.HighLightText = True
        Me.todoke_group_cd.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.todoke_group_cd.IsRequired = False
        Me.todoke_group_cd.LinkLabelControl = Nothing
        Me.todoke_group_cd.Location = New System.Drawing.Point(183, 37)
        Me.todoke_group_cd.MaxLength = 15
        Me.todoke_group_cd.Name = "todoke_group_cd"
        Me.todoke_group_cd.Size = New System.Drawing.Size(145, 19)
        Me.todoke_group_cd.TabIndex = 1
        Me.todoke_group_cd.Value = ""
        '
        'lblMail
        '
        Me.lblMail.AutoSize = True
        Me.lblMail.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Normal
        Me.lblMail.GuideText = Nothing
        Me.lblMail.Location = New System.Drawing.Point(35, 42)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(114, 12)
        Me.lblMail.TabIndex = 25
        Me.lblMail.Text = "お届け先グループコード"
        Me.lblMail.Value = "お届け先グループコード"
        '
        'lblMemberUser
        '
        Me.lblMemberUser.AutoSize = True
        Me.lblMemberUser.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Normal
        Me.lblMemberUser.GuideText = Nothing
        Me.lblMemberUser.Location = New System.Drawing.Point(34, 81)
        Me.lblMemberUser.Name = "lblMemberUser"
        Me.lblMemberUser.Size = New System.Drawing.Size(99, 12)
        Me.lblMemberUser.TabIndex = 36
        Me.lblMemberUser.Text = "お届け先グループ名"
        Me.lblMemberUser.Value = "お届け先グループ名"
        '
        'todoke_group_nm
        '
        Me.todoke_group_nm.AllowSpace = False
        Me.todoke_group_nm.BackColor = System.Drawing.Color.White
        Me.todoke_group_nm.BgColor = System.Drawing.Color.White
        Me.todoke_group_nm.CanCustomilze = True
        Me.todoke_group_nm.FocusColor = System.Drawing.Color.LightBlue
        Me.todoke_group_nm.Format = Nothing
        Me.todoke_group_nm.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Primary
        Me.todoke_group_nm.GuideText = Nothing
        Me.todoke_group_nm.HighLightText = True
        Me.todoke_group_nm.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.todoke_group_nm.IsRequired = False
        Me.todoke_group_nm.LinkLabelControl = Nothing
        Me.todoke_group_nm.Location = New System.Drawing.Point(183, 78)
        Me.todoke_group_nm.MaxLength = 50
        Me.todoke_group_nm.Name = "todoke_group_nm"
        Me.todoke_group_nm.Size = New System.Drawing.Size(336, 19)
        Me.todoke_group_nm.TabIndex = 2
        Me.todoke_group_nm.Value = ""
        '
        'chkGomi
        '
        Me.chkGomi.AutoSize = True
        Me.chkGomi.CanCustomilze = True
        Me.chkGomi.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Primary
        Me.chkGomi.GuideText = Nothing
        Me.chkGomi.Location = New System.Drawing.Point(739, 78)
        Me.chkGomi.Name = "chkGomi"
        Me.chkGomi.Size = New System.Drawing.Size(76, 16)
        Me.chkGomi.TabIndex = 3
        Me.chkGomi.Text = "ゴミ箱表示"
        Me.chkGomi.UseVisualStyleBackColor = True
        Me.chkGomi.Value = False
        '
        'btnClear
        '
        Me.btnClear.Assembly = ""
        Me.btnClear.CanCustomilze = True
        Me.btnClear.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Normal
        Me.btnClear.GuideText = Nothing
        Me.btnClear.Location = New System.Drawing.Point(823, 45)
        Me.btnClear.Method = ""
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Parameter = ""
        Me.btnClear.Size = New System.Drawing.Size(75, 45)
        Me.btnClear.TabIndex = 13
        Me.btnClear.TabStop = False
        Me.btnClear.Text = "クリア"
        Me.btnClear.UseVisualStyleBackColor = True
        Me.btnClear.Value = Nothing
        '
        'btnSearch
        '
        Me.btnSearch.Assembly = ""
        Me.btnSearch.CanCustomilze = True
        Me.btnSearch.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Normal
        Me.btnSearch.GuideText = Nothing
        Me.btnSearch.Location = New System.Drawing.Point(905, 45)
        Me.btnSearch.Method = ""
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Parameter = ""
        Me.btnSearch.Size = New System.Drawing.Size(75, 45)
        Me.btnSearch.TabIndex = 14
        Me.btnSearch.TabStop = False
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = True
        Me.btnSearch.Value = Nothing
        '
        'pnlGrid
        '
        Me.pnlGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGrid.AutoScroll = True
        Me.pnlGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGrid.Controls.Add(Me.lblRowCnt)
        Me.pnlGrid.Controls.Add(Me.lblSelectedCnt)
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
        Me.chkAll.CanCustomilze = True
        Me.chkAll.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Primary
        Me.chkAll.GuideText = Nothing
        Me.chkAll.Location = New System.Drawing.Point(7, 7)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(124, 16)
        Me.chkAll.TabIndex = 4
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
        Me.frgGrid.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Primary
        Me.frgGrid.GuideText = Nothing
        Me.frgGrid.Location = New System.Drawing.Point(3, 29)
        Me.frgGrid.Name = "frgGrid"
        Me.frgGrid.Rows.Count = 1
        Me.frgGrid.Rows.DefaultSize = 18
        Me.frgGrid.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgGrid.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.frgGrid.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
        Me.frgGrid.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.Always
        Me.frgGrid.Size = New System.Drawing.Size(1001, 328)
        Me.frgGrid.StyleInfo = resources.GetString("frgGrid.StyleInfo")
        Me.frgGrid.TabIndex = 5
        Me.frgGrid.Value = Nothing
        '
        'lblRowCnt
        '
        Me.lblRowCnt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRowCnt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblRowCnt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Normal
        Me.lblRowCnt.GuideText = Nothing
        Me.lblRowCnt.Location = New System.Drawing.Point(598, 10)
        Me.lblRowCnt.Margin = New System.Windows.Forms.Padding(0)
        Me.lblRowCnt.Name = "lblRowCnt"
        Me.lblRowCnt.Size = New System.Drawing.Size(187, 13)
        Me.lblRowCnt.TabIndex = 37
        Me.lblRowCnt.Text = "表示件数：999"
        Me.lblRowCnt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblRowCnt.Value = "表示件数：999"
        '
        'lblSelectedCnt
        '
        Me.lblSelectedCnt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelectedCnt.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblSelectedCnt.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.Normal
        Me.lblSelectedCnt.GuideText = Nothing
        Me.lblSelectedCnt.Location = New System.Drawing.Point(795, 10)
        Me.lblSelectedCnt.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSelectedCnt.Name = "lblSelectedCnt"
        Me.lblSelectedCnt.Size = New System.Drawing.Size(187, 13)
        Me.lblSelectedCnt.TabIndex = 38
        Me.lblSelectedCnt.Text = "選択件数：999"
        Me.lblSelectedCnt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSelectedCnt.Value = "選択件数：999"
        '
        'Frm420107M12P01V01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 687)
        Me.Controls.Add(Me.pnlHead)
        Me.FncCount = 7
        Me.Name = "Frm420107M12P01V01"
        Me.ProgramName = "お届け先グループデータ一覧"
        Me.Text = "お届け先グループデータ一覧"
        Me.Controls.SetChildIndex(Me.pnlHead, 0)
        Me.pnlHead.ResumeLayout(False)
        Me.grpDetail.ResumeLayout(False)
        Me.grpDetail.PerformLayout()
        CType(Me.todoke_group_cd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMemberUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.todoke_group_nm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGrid.ResumeLayout(False)
        Me.pnlGrid.PerformLayout()
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRowCnt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSelectedCnt, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents grpDetail As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox
    Friend WithEvents todoke_group_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblMail As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblMemberUser As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents todoke_group_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents frgGrid As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents chkAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents btnClear As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnSearch As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents chkGomi As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents lblRowCnt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSelectedCnt As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
End Class
