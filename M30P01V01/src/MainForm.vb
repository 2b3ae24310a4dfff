' Entry point and menu for choosing a shipping-notice input screen. Main runs
' SystemContext.Initialize and quits without showing anything if it returns False; otherwise it
' runs MainForm as the application's message loop. InitializeForm clears print-number data and
' shows buttons 5 and 7 only when their link tables' CheckRecord returns True. Buttons 1 to 7 each
' open one input form modally and dispose it once it closes, and button 8 closes the menu, which
' ends the program.
Option Explicit On

Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms

''' <summary>
''' かんたん発送案内テンプレート選択
''' </summary>
Public Class MainForm

    ''' <summary>
    ''' Designer-required constructor; all menu setup happens in InitializeForm, not here.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' アプリケーションのメイン エントリ ポイントです。
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        '設定初期化
        If Not SystemContext.Initialize Then Return

        ' Called before MainForm is constructed so its controls are drawn with visual styles.
        Application.EnableVisualStyles()
        ' Blocks until MainForm closes, so Main returns only after the menu is closed.
        Application.Run(New MainForm)

    End Sub

    ''' <summary>
    ''' 画面初期処理
    ''' </summary>
    Protected Overrides Sub InitializeForm()
        ' Base initialization runs first, then this form's own setup.
        MyBase.InitializeForm()

        'フィールド初期化
        T070PrtLblCnfMst.ClearPrintNoData()

        '出荷先発行用
        If T070MemberHndlngPlcLnkageDic.CheckRecord() Then
            ' Visibility is set on every load, so button 5 can be clicked only when the check
            ' finds records.
            FunctionButton5.Visible = True
        Else
            FunctionButton5.Visible = False
        End If

        'R-PS連携用
        If T070MemberBchShpLnkageDic.CheckRecord() Then
            ' Same rule for button 7, using its own link table's CheckRecord.
            FunctionButton7.Visible = True
        Else
            FunctionButton7.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' ゆうパック用発送予定データ入力
    ''' </summary>
    Private Sub FunctionButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunctionButton1.Click
        '発送案内入力画面（かんたん入力・ゆうパック）を開く
        Dim frmChild As New Frm420107M30P01V01_1()
        ' ShowDialog keeps the menu blocked until the child closes, and a modally shown form is
        ' not disposed on close, so Dispose releases it here.
        frmChild.ShowDialog()
        frmChild.Dispose()
    End Sub

    ''' <summary>
    ''' 郵便用発送予定データ入力
    ''' </summary>
    Private Sub FunctionButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunctionButton2.Click
        '発送案内入力画面（かんたん入力・郵便）を開く
        Dim frmChild As New Frm420107M30P01V01_2()
        frmChild.ShowDialog()
        frmChild.Dispose()
    End Sub

    ''' <summary>
    ''' 通常発行用発送予定データ入力（ゆうパック用）
    ''' </summary>
    Private Sub FunctionButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunctionButton3.Click
        '発送案内入力画面（詳細入力・ゆうパック）を開く
        Dim frmChild As New Frm420107M30P01V01_3()
        frmChild.ShowDialog()
        frmChild.Dispose()
    End Sub

    ''' <summary>
    ''' 通常発行用発送予定データ入力（郵便用）
    ''' </summary>
    Private Sub FunctionButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunctionButton4.Click
        '発送案内入力画面（詳細入力・郵便）を開く
        Dim frmChild As New Frm420107M30P01V01_4()
        frmChild.ShowDialog()
        frmChild.Dispose()
    End Sub

    ''' <summary>
    ''' 出荷先発行用発送予定データ入力（ゆうパック用）
    ''' </summary>
    Private Sub FunctionButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunctionButton5.Click
        '発送案内入力画面（出荷先発行・ゆうパック）を開く
        Dim frmChild As New Frm420107M30P01V01_5()
        frmChild.ShowDialog()
        frmChild.Dispose()
    End Sub

    ''' <summary>
    ''' 出荷先発行用発送予定データ入力（郵便用）
    ''' </summary>
    Private Sub FunctionButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunctionButton6.Click
        '発送案内入力画面（出荷先発行・郵便）を開く
        Dim frmChild As New Frm420107M30P01V01_6()
        frmChild.ShowDialog()
        frmChild.Dispose()
    End Sub

    ''' <summary>
    ''' R-PS連携用発送予定データ入力
    ''' </summary>
    Private Sub FunctionButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunctionButton7.Click
        '発送案内入力画面（R-PS連携用）を開く
        Dim frmChild As New Frm420107M30P01V01_7()
        ' Same modal open-then-dispose pattern as the other buttons, reachable only when button 7
        ' was made visible.
        frmChild.ShowDialog()
        frmChild.Dispose()
    End Sub

    ''' <summary>
    ''' 画面を閉じる
    ''' </summary>
    Private Sub FunctionButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FunctionButton8.Click
        ' Closing the menu ends Application.Run in Main, which ends the program.
        Me.Close()
    End Sub

End Class
