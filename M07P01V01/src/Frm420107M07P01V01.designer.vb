<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M07P01V01
    Inherits Z01I01V01.Forms.BaseForm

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
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm420107M07P01V01))
            Me.frgGrid = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
            Me.chkAll = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx()
            CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'frgGrid
            '
            Me.frgGrid.AllCheckBox = Nothing
            Me.frgGrid.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
            Me.frgGrid.AutoGenerateColumns = False
            Me.frgGrid.ColumnInfo = resources.GetString("frgGrid.ColumnInfo")
            Me.frgGrid.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
            Me.frgGrid.GuideText = Nothing
            Me.frgGrid.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
            Me.frgGrid.Location = New System.Drawing.Point(12, 218)
            Me.frgGrid.Name = "frgGrid"
            Me.frgGrid.Rows.Count = 1
            Me.frgGrid.Rows.DefaultSize = 18
            Me.frgGrid.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
            Me.frgGrid.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.ListBox
            Me.frgGrid.ShowButtons = C1.Win.C1FlexGrid.ShowButtonsEnum.Always
            Me.frgGrid.Size = New System.Drawing.Size(992, 466)
            Me.frgGrid.StyleInfo = resources.GetString("frgGrid.StyleInfo")
            Me.frgGrid.TabIndex = 23
            Me.frgGrid.Value = Nothing
            '
            'chkAll
            '
            Me.chkAll.AutoSize = True
            Me.chkAll.CanCustomilze = True
            Me.chkAll.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
            Me.chkAll.GuideText = Nothing
            Me.chkAll.Location = New System.Drawing.Point(12, 196)
            Me.chkAll.Name = "chkAll"
            Me.chkAll.Size = New System.Drawing.Size(96, 16)
            Me.chkAll.TabIndex = 22
            Me.chkAll.Text = "すべて選択する"
            Me.chkAll.UseVisualStyleBackColor = True
            Me.chkAll.Value = False
            '
            'Frm420107M07P01V01
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(1016, 689)
            Me.Controls.Add(Me.chkAll)
            Me.Controls.Add(Me.frgGrid)
            Me.MaximizeBox = False
            Me.Name = "Frm420107M07P01V01"
            Me.Text = FORM_NM
            Me.Controls.SetChildIndex(Me.frgGrid, 0)
            Me.Controls.SetChildIndex(Me.chkAll, 0)
            CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(False)
            Me.PerformLayout()

    End Sub
    Friend WithEvents frgGrid As Z01I01V01.Controls.FlexGridEx
    Friend WithEvents chkAll As Z01I01V01.Controls.CheckBoxEx
End Class
