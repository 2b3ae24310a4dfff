<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

#Region " Windows フォーム デザイナで生成されたコード "

    Friend WithEvents FunctionButton6 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents FunctionButton8 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FunctionButton1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents FunctionButton3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FunctionButton7 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents FunctionButton5 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents FunctionButton4 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents FunctionButton2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.FunctionButton6 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.FunctionButton8 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FunctionButton1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.FunctionButton2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.FunctionButton3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.FunctionButton7 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.FunctionButton5 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.FunctionButton4 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        CType(Me.FunctionButton6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FunctionButton8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.FunctionButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FunctionButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FunctionButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FunctionButton7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FunctionButton5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FunctionButton4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FunctionButton6
        '
        Me.FunctionButton6.Assembly = ""
        Me.FunctionButton6.CanCustomilze = True
        Me.FunctionButton6.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.FunctionButton6.GuideText = Nothing
        Me.FunctionButton6.Location = New System.Drawing.Point(9, 196)
        Me.FunctionButton6.Method = ""
        Me.FunctionButton6.Name = "FunctionButton6"
        Me.FunctionButton6.Parameter = ""
        Me.FunctionButton6.Size = New System.Drawing.Size(347, 32)
        Me.FunctionButton6.TabIndex = 6
        Me.FunctionButton6.Text = "★発送予定入力_詳細版_出荷先_郵"
        Me.FunctionButton6.UseVisualStyleBackColor = True
        Me.FunctionButton6.Value = Nothing
        Me.FunctionButton6.Visible = False
        '
        'FunctionButton8
        '
        Me.FunctionButton8.Assembly = ""
        Me.FunctionButton8.CanCustomilze = True
        Me.FunctionButton8.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.FunctionButton8.GuideText = Nothing
        Me.FunctionButton8.Image = CType(resources.GetObject("FunctionButton8.Image"), System.Drawing.Image)
        Me.FunctionButton8.Location = New System.Drawing.Point(255, 353)
        Me.FunctionButton8.Method = ""
        Me.FunctionButton8.Name = "FunctionButton8"
        Me.FunctionButton8.Parameter = ""
        Me.FunctionButton8.Size = New System.Drawing.Size(105, 44)
        Me.FunctionButton8.TabIndex = 12
        Me.FunctionButton8.Text = "閉じる"
        Me.FunctionButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.FunctionButton8.UseVisualStyleBackColor = True
        Me.FunctionButton8.Value = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FunctionButton1)
        Me.GroupBox1.Controls.Add(Me.FunctionButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(366, 100)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "かんたん入力"
        '
        'FunctionButton1
        '
        Me.FunctionButton1.Assembly = ""
        Me.FunctionButton1.CanCustomilze = True
        Me.FunctionButton1.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.FunctionButton1.GuideText = Nothing
        Me.FunctionButton1.Location = New System.Drawing.Point(10, 18)
        Me.FunctionButton1.Method = ""
        Me.FunctionButton1.Name = "FunctionButton1"
        Me.FunctionButton1.Parameter = ""
        Me.FunctionButton1.Size = New System.Drawing.Size(347, 32)
        Me.FunctionButton1.TabIndex = 4
        Me.FunctionButton1.Text = "ゆうパック用かんたん発送予定データ入力"
        Me.FunctionButton1.UseVisualStyleBackColor = True
        Me.FunctionButton1.Value = Nothing
        '
        'FunctionButton2
        '
        Me.FunctionButton2.Assembly = ""
        Me.FunctionButton2.CanCustomilze = True
        Me.FunctionButton2.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.FunctionButton2.GuideText = Nothing
        Me.FunctionButton2.Location = New System.Drawing.Point(10, 56)
        Me.FunctionButton2.Method = ""
        Me.FunctionButton2.Name = "FunctionButton2"
        Me.FunctionButton2.Parameter = ""
        Me.FunctionButton2.Size = New System.Drawing.Size(347, 32)
        Me.FunctionButton2.TabIndex = 8
        Me.FunctionButton2.Text = "郵便用かんたん発送予定データ入力"
        Me.FunctionButton2.UseVisualStyleBackColor = True
        Me.FunctionButton2.Value = Nothing
        '
        'FunctionButton3
        '
        Me.FunctionButton3.Assembly = ""
        Me.FunctionButton3.CanCustomilze = True
        Me.FunctionButton3.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.FunctionButton3.GuideText = Nothing
        Me.FunctionButton3.Location = New System.Drawing.Point(10, 27)
        Me.FunctionButton3.Method = ""
        Me.FunctionButton3.Name = "FunctionButton3"
        Me.FunctionButton3.Parameter = ""
        Me.FunctionButton3.Size = New System.Drawing.Size(347, 32)
        Me.FunctionButton3.TabIndex = 5
        Me.FunctionButton3.Text = "通常発行用発送予定データ入力（ゆうパック用）"
        Me.FunctionButton3.UseVisualStyleBackColor = True
        Me.FunctionButton3.Value = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FunctionButton7)
        Me.GroupBox2.Controls.Add(Me.FunctionButton3)
        Me.GroupBox2.Controls.Add(Me.FunctionButton5)
        Me.GroupBox2.Controls.Add(Me.FunctionButton4)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 124)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(366, 186)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "詳細入力"
        '
        'FunctionButton7
        '
        Me.FunctionButton7.Assembly = ""
        Me.FunctionButton7.CanCustomilze = True
        Me.FunctionButton7.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.FunctionButton7.GuideText = Nothing
        Me.FunctionButton7.Location = New System.Drawing.Point(10, 141)
        Me.FunctionButton7.Method = ""
        Me.FunctionButton7.Name = "FunctionButton7"
        Me.FunctionButton7.Parameter = ""
        Me.FunctionButton7.Size = New System.Drawing.Size(347, 32)
        Me.FunctionButton7.TabIndex = 11
        Me.FunctionButton7.Text = "R-PS連携用発送予定データ入力"
        Me.FunctionButton7.UseVisualStyleBackColor = True
        Me.FunctionButton7.Value = Nothing
        '
        'FunctionButton5
        '
        Me.FunctionButton5.Assembly = ""
        Me.FunctionButton5.CanCustomilze = True
        Me.FunctionButton5.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.FunctionButton5.GuideText = Nothing
        Me.FunctionButton5.Location = New System.Drawing.Point(10, 103)
        Me.FunctionButton5.Method = ""
        Me.FunctionButton5.Name = "FunctionButton5"
        Me.FunctionButton5.Parameter = ""
        Me.FunctionButton5.Size = New System.Drawing.Size(347, 32)
        Me.FunctionButton5.TabIndex = 10
        Me.FunctionButton5.Text = "出荷先発行用発送予定データ入力（ゆうパック用）"
        Me.FunctionButton5.UseVisualStyleBackColor = True
        Me.FunctionButton5.Value = Nothing
        '
        'FunctionButton4
        '
        Me.FunctionButton4.Assembly = ""
        Me.FunctionButton4.CanCustomilze = True
        Me.FunctionButton4.Group = jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey.None
        Me.FunctionButton4.GuideText = Nothing
        Me.FunctionButton4.Location = New System.Drawing.Point(10, 65)
        Me.FunctionButton4.Method = ""
        Me.FunctionButton4.Name = "FunctionButton4"
        Me.FunctionButton4.Parameter = ""
        Me.FunctionButton4.Size = New System.Drawing.Size(347, 32)
        Me.FunctionButton4.TabIndex = 9
        Me.FunctionButton4.Text = "通常発行用発送予定データ入力（郵便用）"
        Me.FunctionButton4.UseVisualStyleBackColor = True
        Me.FunctionButton4.Value = Nothing
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(372, 409)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FunctionButton8)
        Me.Controls.Add(Me.FunctionButton6)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "入力テンプレート選択"
        CType(Me.FunctionButton6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FunctionButton8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.FunctionButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FunctionButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FunctionButton3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FunctionButton7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FunctionButton5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FunctionButton4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
