<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucl420107H02P01V01_Value_17
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    'iControlMaster のオーバーライドは、コンポーネント一覧をクリーンアップするために使用されます。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucl420107H02P01V01_Value_17))
        Me.frgGrid = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
        Me.chkSelectAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.btnDeleteRow = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.lblSeikyu_amn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.lblSeikyu_amn2 = New System.Windows.Forms.Label
        Me.lblSeikyu_kingaku2 = New System.Windows.Forms.Label
        Me.lblSeikyu_kingaku = New System.Windows.Forms.Label
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDeleteRow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSeikyu_amn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frgGrid
        '
        Me.frgGrid.AllCheckBox = Nothing
        Me.frgGrid.AllowAddNew = True
        Me.frgGrid.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgGrid.AutoGenerateColumns = False
        Me.frgGrid.ColumnInfo = resources.GetString("frgGrid.ColumnInfo")
        Me.frgGrid.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.frgGrid.GuideText = Nothing
        Me.frgGrid.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgGrid.Location = New System.Drawing.Point(12, 44)
        Me.frgGrid.Name = "frgGrid"
        Me.frgGrid.Rows.Count = 1
        Me.frgGrid.Rows.DefaultSize = 18
        Me.frgGrid.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.frgGrid.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.Always
        Me.frgGrid.Size = New System.Drawing.Size(587, 136)
        Me.frgGrid.StyleInfo = resources.GetString("frgGrid.StyleInfo")
        Me.frgGrid.TabIndex = 3
        Me.frgGrid.Value = Nothing
        '
        'chkSelectAll
        '
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.CanCustomilze = True
        Me.chkSelectAll.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.chkSelectAll.GuideText = Nothing
        Me.chkSelectAll.Location = New System.Drawing.Point(22, 26)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(116, 16)
        Me.chkSelectAll.TabIndex = 1
        Me.chkSelectAll.Text = "すべて選択する (A)"
        Me.chkSelectAll.UseVisualStyleBackColor = True
        Me.chkSelectAll.Value = False
        '
        'btnDeleteRow
        '
        Me.btnDeleteRow.Assembly = ""
        Me.btnDeleteRow.CanCustomilze = True
        Me.btnDeleteRow.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnDeleteRow.GuideText = Nothing
        Me.btnDeleteRow.Location = New System.Drawing.Point(518, 22)
        Me.btnDeleteRow.Method = ""
        Me.btnDeleteRow.Name = "btnDeleteRow"
        Me.btnDeleteRow.Parameter = ""
        Me.btnDeleteRow.Size = New System.Drawing.Size(81, 23)
        Me.btnDeleteRow.TabIndex = 2
        Me.btnDeleteRow.Text = "削除"
        Me.btnDeleteRow.UseVisualStyleBackColor = True
        Me.btnDeleteRow.Value = Nothing
        '
        'lblSeikyu_amn
        '
        Me.lblSeikyu_amn.BackColor = System.Drawing.Color.Transparent
        Me.lblSeikyu_amn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblSeikyu_amn.GuideText = Nothing
        Me.lblSeikyu_amn.Location = New System.Drawing.Point(542, 187)
        Me.lblSeikyu_amn.Name = "lblSeikyu_amn"
        Me.lblSeikyu_amn.Size = New System.Drawing.Size(48, 12)
        Me.lblSeikyu_amn.TabIndex = 71
        Me.lblSeikyu_amn.Text = "0"
        Me.lblSeikyu_amn.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblSeikyu_amn.Value = "0"
        '
        'lblSeikyu_amn2
        '
        Me.lblSeikyu_amn2.AutoSize = True
        Me.lblSeikyu_amn2.BackColor = System.Drawing.Color.Transparent
        Me.lblSeikyu_amn2.Location = New System.Drawing.Point(435, 184)
        Me.lblSeikyu_amn2.Name = "lblSeikyu_amn2"
        Me.lblSeikyu_amn2.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblSeikyu_amn2.Size = New System.Drawing.Size(164, 15)
        Me.lblSeikyu_amn2.TabIndex = 70
        Me.lblSeikyu_amn2.Text = "(請求金額内消費税             )"
        '
        'lblSeikyu_kingaku2
        '
        Me.lblSeikyu_kingaku2.AutoSize = True
        Me.lblSeikyu_kingaku2.Location = New System.Drawing.Point(318, 184)
        Me.lblSeikyu_kingaku2.Name = "lblSeikyu_kingaku2"
        Me.lblSeikyu_kingaku2.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblSeikyu_kingaku2.Size = New System.Drawing.Size(56, 15)
        Me.lblSeikyu_kingaku2.TabIndex = 68
        Me.lblSeikyu_kingaku2.Text = "請求金額"
        '
        'lblSeikyu_kingaku
        '
        Me.lblSeikyu_kingaku.Location = New System.Drawing.Point(364, 185)
        Me.lblSeikyu_kingaku.Name = "lblSeikyu_kingaku"
        Me.lblSeikyu_kingaku.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblSeikyu_kingaku.Size = New System.Drawing.Size(71, 14)
        Me.lblSeikyu_kingaku.TabIndex = 69
        Me.lblSeikyu_kingaku.Text = "0"
        Me.lblSeikyu_kingaku.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ucl420107H02P01V01_Value_17
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Caption = "明細"
        Me.Controls.Add(Me.lblSeikyu_amn)
        Me.Controls.Add(Me.lblSeikyu_amn2)
        Me.Controls.Add(Me.lblSeikyu_kingaku2)
        Me.Controls.Add(Me.lblSeikyu_kingaku)
        Me.Controls.Add(Me.btnDeleteRow)
        Me.Controls.Add(Me.chkSelectAll)
        Me.Controls.Add(Me.frgGrid)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "ucl420107H02P01V01_Value_17"
        Me.Size = New System.Drawing.Size(610, 207)
        Me.Tag = "grp_body"
        Me.Controls.SetChildIndex(Me.frgGrid, 0)
        Me.Controls.SetChildIndex(Me.chkSelectAll, 0)
        Me.Controls.SetChildIndex(Me.btnDeleteRow, 0)
        Me.Controls.SetChildIndex(Me.collapseBox, 0)
        Me.Controls.SetChildIndex(Me.lblSeikyu_kingaku, 0)
        Me.Controls.SetChildIndex(Me.lblSeikyu_kingaku2, 0)
        Me.Controls.SetChildIndex(Me.lblSeikyu_amn2, 0)
        Me.Controls.SetChildIndex(Me.lblSeikyu_amn, 0)
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDeleteRow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSeikyu_amn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents frgGrid As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents chkSelectAll As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents btnDeleteRow As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents lblSeikyu_amn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblSeikyu_amn2 As System.Windows.Forms.Label
    Friend WithEvents lblSeikyu_kingaku2 As System.Windows.Forms.Label
    Friend WithEvents lblSeikyu_kingaku As System.Windows.Forms.Label

End Class
