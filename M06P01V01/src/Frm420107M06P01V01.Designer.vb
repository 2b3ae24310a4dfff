Option Explicit On

Imports Priralor.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M06P01V01
    Inherits BaseForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm420107M06P01V01))
        Me.frgGrid = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx()
        Me.lbl1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.lbl2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnOpenBrowser = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOpenBrowser, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.frgGrid.Location = New System.Drawing.Point(3, 234)
        Me.frgGrid.Name = "frgGrid"
        Me.frgGrid.Rows.Count = 1
        Me.frgGrid.Rows.DefaultSize = 18
        Me.frgGrid.ScrollOptions = C1.Win.C1FlexGrid.ScrollFlags.AlwaysVisible
        Me.frgGrid.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.frgGrid.ShowButtons = CType(2, C1.Win.C1FlexGrid.ShowButtonsEnum)
        Me.frgGrid.Size = New System.Drawing.Size(1012, 453)
        Me.frgGrid.StyleInfo = resources.GetString("frgGrid.StyleInfo")
        Me.frgGrid.TabIndex = 21
        Me.frgGrid.Value = Nothing
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lbl1.GuideText = Nothing
        Me.lbl1.Location = New System.Drawing.Point(38, 205)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(167, 12)
        Me.lbl1.TabIndex = 24
        Me.lbl1.Text = "※使用するラベルを選んで下さい。"
        Me.lbl1.Value = "※使用するラベルを選んで下さい。"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!)
        Me.lbl2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.lbl2.GuideText = Nothing
        Me.lbl2.Location = New System.Drawing.Point(813, 200)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(182, 24)
        Me.lbl2.TabIndex = 25
        Me.lbl2.Text = "グループ共通設定"
        Me.lbl2.Value = "グループ共通設定"
        '
        'btnOpenBrowser
        '
        Me.btnOpenBrowser.Assembly = ""
        Me.btnOpenBrowser.CanCustomilze = True
        Me.btnOpenBrowser.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.btnOpenBrowser.GuideText = Nothing
        Me.btnOpenBrowser.Location = New System.Drawing.Point(687, 199)
        Me.btnOpenBrowser.Method = ""
        Me.btnOpenBrowser.Name = "btnOpenBrowser"
        Me.btnOpenBrowser.Parameter = ""
        Me.btnOpenBrowser.Size = New System.Drawing.Size(111, 28)
        Me.btnOpenBrowser.TabIndex = 20
        Me.btnOpenBrowser.Text = "送り状イメージ参照"
        Me.btnOpenBrowser.UseVisualStyleBackColor = True
        Me.btnOpenBrowser.Value = Nothing
        '
        'Frm420107M06P01V01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 689)
        Me.Controls.Add(Me.btnOpenBrowser)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.frgGrid)
        Me.MaximizeBox = False
        Me.Name = "Frm420107M06P01V01"
        Me.Text = "Form1"
        Me.Controls.SetChildIndex(Me.frgGrid, 0)
        Me.Controls.SetChildIndex(Me.lbl1, 0)
        Me.Controls.SetChildIndex(Me.lbl2, 0)
        Me.Controls.SetChildIndex(Me.btnOpenBrowser, 0)
        CType(Me.frgGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOpenBrowser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents frgGrid As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents lbl1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lbl2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnOpenBrowser As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
End Class
