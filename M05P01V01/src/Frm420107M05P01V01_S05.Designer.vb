<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M05P01V01_S05
    Inherits Z01I01V01.Forms.BaseSubForm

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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm420107M05P01V01_S05))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnDeleteCodeChange = New Z01I01V01.Controls.FunctionButton()
        Me.frgCodeChange = New Z01I01V01.Controls.FlexGridEx()
        Me.btnOK = New Z01I01V01.Controls.FunctionButton()
        Me.btnClose = New Z01I01V01.Controls.FunctionButton()
        Me.GroupBox1.SuspendLayout()
        CType(Me.btnDeleteCodeChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frgCodeChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnDeleteCodeChange)
        Me.GroupBox1.Controls.Add(Me.frgCodeChange)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(453, 173)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'btnDeleteCodeChange
        '
        Me.btnDeleteCodeChange.Assembly = ""
        Me.btnDeleteCodeChange.CanCustomilze = True
        Me.btnDeleteCodeChange.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnDeleteCodeChange.GuideText = Nothing
        Me.btnDeleteCodeChange.Location = New System.Drawing.Point(372, 10)
        Me.btnDeleteCodeChange.Method = ""
        Me.btnDeleteCodeChange.Name = "btnDeleteCodeChange"
        Me.btnDeleteCodeChange.Parameter = ""
        Me.btnDeleteCodeChange.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteCodeChange.TabIndex = 6
        Me.btnDeleteCodeChange.Text = "削除"
        Me.btnDeleteCodeChange.UseVisualStyleBackColor = True
        Me.btnDeleteCodeChange.Value = Nothing
        '
        'frgCodeChange
        '
        Me.frgCodeChange.AllCheckBox = Nothing
        Me.frgCodeChange.AllowAddNew = True
        Me.frgCodeChange.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.frgCodeChange.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.frgCodeChange.AutoGenerateColumns = False
        Me.frgCodeChange.ColumnInfo = resources.GetString("frgCodeChange.ColumnInfo")
        Me.frgCodeChange.Group = Z01I01V01.Controls.GroupKey.None
        Me.frgCodeChange.GuideText = Nothing
        Me.frgCodeChange.KeyActionEnter = C1.Win.C1FlexGrid.KeyActionEnum.MoveAcrossOut
        Me.frgCodeChange.Location = New System.Drawing.Point(6, 38)
        Me.frgCodeChange.Name = "frgCodeChange"
        Me.frgCodeChange.Rows.Count = 1
        Me.frgCodeChange.Rows.DefaultSize = 18
        Me.frgCodeChange.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.frgCodeChange.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.DelayedScroll
        Me.frgCodeChange.Size = New System.Drawing.Size(441, 112)
        Me.frgCodeChange.StyleInfo = resources.GetString("frgCodeChange.StyleInfo")
        Me.frgCodeChange.TabIndex = 7
        Me.frgCodeChange.Value = Nothing
        '
        'btnOK
        '
        Me.btnOK.Assembly = ""
        Me.btnOK.CanCustomilze = True
        Me.btnOK.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnOK.GuideText = Nothing
        Me.btnOK.Location = New System.Drawing.Point(386, 194)
        Me.btnOK.Method = ""
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Parameter = ""
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 103
        Me.btnOK.Text = "適用"
        Me.btnOK.UseVisualStyleBackColor = True
        Me.btnOK.Value = Nothing
        '
        'btnClose
        '
        Me.btnClose.Assembly = ""
        Me.btnClose.CanCustomilze = True
        Me.btnClose.Group = Z01I01V01.Controls.GroupKey.None
        Me.btnClose.GuideText = Nothing
        Me.btnClose.Location = New System.Drawing.Point(14, 197)
        Me.btnClose.Method = ""
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Parameter = ""
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 104
        Me.btnClose.Text = "戻る"
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.Value = Nothing
        '
        'Frm420107M05P01V01_S05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(483, 232)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm420107M05P01V01_S05"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "コード変換設定"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.btnDeleteCodeChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frgCodeChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnDeleteCodeChange As Z01I01V01.Controls.FunctionButton
    Friend WithEvents frgCodeChange As Z01I01V01.Controls.FlexGridEx
    Friend WithEvents btnOK As Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnClose As Z01I01V01.Controls.FunctionButton
End Class
