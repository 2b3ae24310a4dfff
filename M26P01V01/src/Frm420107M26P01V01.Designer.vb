<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M26P01V01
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim lblPGNM As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm420107M26P01V01))
        Me.CollapsePanel2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
        Me.btnExit = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.UserID = New System.Windows.Forms.Label
        Me.GroupName = New System.Windows.Forms.Label
        Me.Member = New System.Windows.Forms.Label
        Me.lblUserNM = New System.Windows.Forms.Label
        Me.lblGroup = New System.Windows.Forms.Label
        Me.lblMemberID = New System.Windows.Forms.Label
        Me.frgGridData = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
        lblPGNM = New System.Windows.Forms.Label
        Me.CollapsePanel2.SuspendLayout()
        CType(Me.btnExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frgGridData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPGNM
        '
        lblPGNM.AutoSize = True
        lblPGNM.Font = New System.Drawing.Font("MS UI Gothic", 19.0!)
        lblPGNM.Location = New System.Drawing.Point(15, 21)
        lblPGNM.Name = "lblPGNM"
        lblPGNM.Size = New System.Drawing.Size(254, 26)
        lblPGNM.TabIndex = 15
        lblPGNM.Text = FORM_NM
        '
        'CollapsePanel2
        '
        Me.CollapsePanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CollapsePanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CollapsePanel2.Controls.Add(Me.btnExit)
        Me.CollapsePanel2.Location = New System.Drawing.Point(878, 25)
        Me.CollapsePanel2.Name = "CollapsePanel2"
        Me.CollapsePanel2.Size = New System.Drawing.Size(124, 66)
        Me.CollapsePanel2.TabIndex = 9
        '
        'btnExit
        '
        Me.btnExit.Assembly = ""
        Me.btnExit.CanCustomilze = True
        Me.btnExit.Group = Nothing
        Me.btnExit.GuideText = Nothing
        Me.btnExit.Image = Global.jp.pelrora.LabelPrintClient.M26P01V01.My.Resources.Resources._Exit
        Me.btnExit.Location = New System.Drawing.Point(11, 9)
        Me.btnExit.Method = ""
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Parameter = ""
        Me.btnExit.Size = New System.Drawing.Size(100, 47)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "閉じる"
        Me.btnExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExit.UseVisualStyleBackColor = True
        Me.btnExit.Value = Nothing
        '
        'UserID
        '
        Me.UserID.AutoSize = True
        Me.UserID.Location = New System.Drawing.Point(130, 103)
        Me.UserID.Name = "UserID"
        Me.UserID.Size = New System.Drawing.Size(0, 12)
        Me.UserID.TabIndex = 21
        '
        'GroupName
        '
        Me.GroupName.AutoSize = True
        Me.GroupName.Location = New System.Drawing.Point(130, 79)
        Me.GroupName.Name = "GroupName"
        Me.GroupName.Size = New System.Drawing.Size(0, 12)
        Me.GroupName.TabIndex = 20
        '
        'Member
        '
        Me.Member.AutoSize = True
        Me.Member.Location = New System.Drawing.Point(130, 55)
        Me.Member.Name = "Member"
        Me.Member.Size = New System.Drawing.Size(0, 12)
        Me.Member.TabIndex = 19
        '
        'lblUserNM
        '
        Me.lblUserNM.AutoSize = True
        Me.lblUserNM.Location = New System.Drawing.Point(28, 103)
        Me.lblUserNM.Name = "lblUserNM"
        Me.lblUserNM.Size = New System.Drawing.Size(51, 12)
        Me.lblUserNM.TabIndex = 18
        Me.lblUserNM.Text = "ユーザー："
        '
        'lblGroup
        '
        Me.lblGroup.AutoSize = True
        Me.lblGroup.Location = New System.Drawing.Point(28, 79)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Size = New System.Drawing.Size(49, 12)
        Me.lblGroup.TabIndex = 17
        Me.lblGroup.Text = "グループ："
        '
        'lblMemberID
        '
        Me.lblMemberID.AutoSize = True
        Me.lblMemberID.Location = New System.Drawing.Point(28, 55)
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.Size = New System.Drawing.Size(46, 12)
        Me.lblMemberID.TabIndex = 16
        Me.lblMemberID.Text = "会員ID："
        '
        'frgGridData
        '
        Me.frgGridData.AllCheckBox = Nothing
        Me.frgGridData.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgGridData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.frgGridData.AutoGenerateColumns = False
        Me.frgGridData.ColumnInfo = resources.GetString("frgGridData.ColumnInfo")
        Me.frgGridData.Group = Nothing
        Me.frgGridData.GuideText = Nothing
        Me.frgGridData.Location = New System.Drawing.Point(15, 125)
        Me.frgGridData.Name = "frgGridData"
        Me.frgGridData.Rows.Count = 1
        Me.frgGridData.Rows.DefaultSize = 18
        Me.frgGridData.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.frgGridData.Size = New System.Drawing.Size(985, 556)
        Me.frgGridData.StyleInfo = resources.GetString("frgGridData.StyleInfo")
        Me.frgGridData.TabIndex = 45
        Me.frgGridData.Value = Nothing
        '
        'Frm420107M26P01V01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(1014, 687)
        Me.Controls.Add(Me.frgGridData)
        Me.Controls.Add(Me.UserID)
        Me.Controls.Add(Me.GroupName)
        Me.Controls.Add(Me.Member)
        Me.Controls.Add(Me.lblUserNM)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.lblMemberID)
        Me.Controls.Add(lblPGNM)
        Me.Controls.Add(Me.CollapsePanel2)
        Me.Name = "Frm420107M26P01V01"
        Me.Text = FORM_NM
        Me.CollapsePanel2.ResumeLayout(False)
        CType(Me.btnExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frgGridData, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents chkGomi As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents txtKiji_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblYubinBango As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtKiji_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents lblKokyaku As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnClear As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents pnlGrid As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
    Friend WithEvents grpDetail As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox
    Friend WithEvents lblTodofuken As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents chkBunrui_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents frgGrid As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents chkAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents btnSearch As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents CollapsePanel2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents UserID As System.Windows.Forms.Label
    Friend WithEvents GroupName As System.Windows.Forms.Label
    Friend WithEvents Member As System.Windows.Forms.Label
    Friend WithEvents lblUserNM As System.Windows.Forms.Label
    Friend WithEvents lblGroup As System.Windows.Forms.Label
    Friend WithEvents lblMemberID As System.Windows.Forms.Label
    Friend WithEvents frgGridData As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents btnExit As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
End Class
