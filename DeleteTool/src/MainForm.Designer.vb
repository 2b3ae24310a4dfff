<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで必要です。 "

    ' メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    ''' <remarks></remarks>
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

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.txtDays = New System.Windows.Forms.TextBox
        Me.ckYotei_List = New System.Windows.Forms.CheckBox
        Me.ckYotei_ListDel = New System.Windows.Forms.CheckBox
        Me.ckRireki_List = New System.Windows.Forms.CheckBox
        Me.ckRireki_ListDel = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblHelp = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExit.Location = New System.Drawing.Point(33, 343)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(100, 40)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "終　了"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(450, 343)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(100, 40)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "削　除"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'txtDays
        '
        Me.txtDays.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDays.Location = New System.Drawing.Point(143, 241)
        Me.txtDays.MaxLength = 3
        Me.txtDays.Name = "txtDays"
        Me.txtDays.Size = New System.Drawing.Size(36, 23)
        Me.txtDays.TabIndex = 1
        Me.txtDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ckYotei_List
        '
        Me.ckYotei_List.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ckYotei_List.Checked = True
        Me.ckYotei_List.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckYotei_List.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckYotei_List.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckYotei_List.Location = New System.Drawing.Point(76, 130)
        Me.ckYotei_List.Name = "ckYotei_List"
        Me.ckYotei_List.Size = New System.Drawing.Size(67, 42)
        Me.ckYotei_List.TabIndex = 4
        Me.ckYotei_List.Text = "一覧"
        Me.ckYotei_List.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ckYotei_List.UseVisualStyleBackColor = True
        '
        'ckYotei_ListDel
        '
        Me.ckYotei_ListDel.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ckYotei_ListDel.Checked = True
        Me.ckYotei_ListDel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckYotei_ListDel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckYotei_ListDel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckYotei_ListDel.Location = New System.Drawing.Point(169, 130)
        Me.ckYotei_ListDel.Name = "ckYotei_ListDel"
        Me.ckYotei_ListDel.Size = New System.Drawing.Size(67, 42)
        Me.ckYotei_ListDel.TabIndex = 5
        Me.ckYotei_ListDel.Text = "ゴミ箱"
        Me.ckYotei_ListDel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ckYotei_ListDel.UseVisualStyleBackColor = True
        '
        'ckRireki_List
        '
        Me.ckRireki_List.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ckRireki_List.Checked = True
        Me.ckRireki_List.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckRireki_List.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckRireki_List.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckRireki_List.Location = New System.Drawing.Point(348, 130)
        Me.ckRireki_List.Name = "ckRireki_List"
        Me.ckRireki_List.Size = New System.Drawing.Size(67, 42)
        Me.ckRireki_List.TabIndex = 6
        Me.ckRireki_List.Text = "一覧"
        Me.ckRireki_List.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ckRireki_List.UseVisualStyleBackColor = True
        '
        'ckRireki_ListDel
        '
        Me.ckRireki_ListDel.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ckRireki_ListDel.Checked = True
        Me.ckRireki_ListDel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckRireki_ListDel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckRireki_ListDel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckRireki_ListDel.Location = New System.Drawing.Point(439, 130)
        Me.ckRireki_ListDel.Name = "ckRireki_ListDel"
        Me.ckRireki_ListDel.Size = New System.Drawing.Size(67, 42)
        Me.ckRireki_ListDel.TabIndex = 7
        Me.ckRireki_ListDel.Text = "ゴミ箱"
        Me.ckRireki_ListDel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ckRireki_ListDel.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(38, 86)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(230, 120)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "発送予定データ"
        '
        'GroupBox2
        '
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(312, 86)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(230, 120)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "発送履歴データ"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(184, 245)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "日間"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(60, 245)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "保持日数："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(84, 282)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(453, 12)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "発送予定データは「データ登録日」、発送履歴データは「送り状印刷日」を起点に削除されます。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(74, 304)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 12)
        Me.Label4.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(41, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(308, 16)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "※ゆうプリＲを終了してから実行して下さい※"
        '
        'lblHelp
        '
        Me.lblHelp.AutoSize = True
        Me.lblHelp.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHelp.Location = New System.Drawing.Point(228, 249)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(215, 13)
        Me.lblHelp.TabIndex = 12
        Me.lblHelp.Text = "（ YYYY/MM/DD 以前のデータを削除）"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(84, 304)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(276, 12)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "削除実行後、続いてデータベースの最適化を実行します。"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 412)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ckRireki_ListDel)
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ckRireki_List)
        Me.Controls.Add(Me.ckYotei_ListDel)
        Me.Controls.Add(Me.ckYotei_List)
        Me.Controls.Add(Me.txtDays)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = STR_MSG_TITLE
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents txtDays As System.Windows.Forms.TextBox
    Friend WithEvents ckYotei_List As System.Windows.Forms.CheckBox
    Friend WithEvents ckYotei_ListDel As System.Windows.Forms.CheckBox
    Friend WithEvents ckRireki_List As System.Windows.Forms.CheckBox
    Friend WithEvents ckRireki_ListDel As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblHelp As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

#End Region

End Class
