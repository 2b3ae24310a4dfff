' Sets up a collapsible group of delivery input fields on load: it fills the hour and airport
' drop-downs, attaches each caption label to its input controls and registers the inputs in
' m_Controls. Two buttons open a date dialog and write the chosen date into their matching text
' box.
Option Explicit On 

Imports System.Data
Imports Priralor
Imports Priralor.Log
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01

''' <summary>
''' 出力項目グループコントロールクラスです
''' </summary>
''' <remarks></remarks>
Partial Public Class ucl420107M30P01V01_Value_13
    Inherits CollapseGroupBox

    ''' <summary>
    ''' 画面ロード発生のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub otodoke_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' In the designer, returning here keeps the lists, including the airport table, from being
        ' loaded.
        If DesignMode Then
            Return
        End If

        cmbLeisure_kbn.SetItems()

        'プレー・搭乗時間
        Dim ditem As New DropDownItems
        Dim iCount As Integer = 0
        Dim strIndex As String

        ' The first entry has a Nothing key and empty text, so the hour can be left unselected.
        ditem.Add(Nothing, String.Empty)
        ' The loop body runs before the test, adding keys "0" through "23" (24 hours) whose text
        ' equals the key, for example 9 gives "9" with no zero padding.
        Do
            strIndex = iCount.ToString
            ditem.Add(strIndex, iCount.ToString)
            iCount = iCount + 1
        Loop While iCount <= 23
        cmbPlay_hh.SetItems(ditem)

        lblKukoriyo_kbn.CommandControls.Add(rdoKukoriyo_kbn0)
        lblKukoriyo_kbn.CommandControls.Add(rdoKukoriyo_kbn1)

        lblKuko_delvrydaynumutlmapIds.CommandControls.Add(cmbKuko_delvrydaynumutlmapIds)
        lblRiyobin_nm.CommandControls.Add(txtRiyobin_nm)
        lblLeisure_kbn.CommandControls.Add(cmbLeisure_kbn)
        lblPlay_ymd.CommandControls.Add(txtPlay_ymd)
        lblPlay_ymd.CommandControls.Add(btnPlay_ymd)
        lblPlay_hh.CommandControls.Add(cmbPlay_hh)
        lblClub_honsu.CommandControls.Add(txtClub_honsu)
        lblFukurosyuka_ymd.CommandControls.Add(txtFukurosyuka_ymd)
        lblFukurosyuka_ymd.CommandControls.Add(btnFukurosyuka_ymd)


        Dim dtb As DataTable
        Dim dtr As DataRow

        cmbKuko_delvrydaynumutlmapIds.ValueMember = "VALUE_MEMBER"
        cmbKuko_delvrydaynumutlmapIds.DisplayMember = "DISPLAY_MEMBER"
        ' The returned table must have VALUE_MEMBER and DISPLAY_MEMBER columns. A blank row is
        ' inserted at index 0 before binding, so the combo starts with an empty choice.
        dtb = T021Airport.GetT021AirportData
        dtr = dtb.NewRow
        dtr.Item("VALUE_MEMBER") = String.Empty
        dtr.Item("DISPLAY_MEMBER") = String.Empty
        dtb.Rows.InsertAt(dtr, 0)
        cmbKuko_delvrydaynumutlmapIds.DataSource = dtb


        'ラジオグループに追加
        m_Controls.Add(rdoKukoriyo_kbn0)
        m_Controls.Add(rdoKukoriyo_kbn1)
        '一覧グループにコントロールを追加
        m_Controls.Add(cmbKuko_delvrydaynumutlmapIds)
        m_Controls.Add(txtRiyobin_nm)
        m_Controls.Add(cmbLeisure_kbn)
        m_Controls.Add(txtPlay_ymd)
        m_Controls.Add(cmbPlay_hh)
        m_Controls.Add(txtClub_honsu)
        m_Controls.Add(txtFukurosyuka_ymd)

    End Sub

    ''' <summary>
    ''' プレー・搭乗日を選択するボタンを押下するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPlay_ymd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay_ymd.Click
        Dim frm As New SubDateForm
        ' Only an OK result copies the date. The dialog is disposed afterwards either way, because
        ' a form shown with ShowDialog is not disposed when it closes.
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtPlay_ymd.Value = frm.SelectDate
        End If
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' 復路集荷日を選択するボタンを押下するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnFukurosyuka_ymd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFukurosyuka_ymd.Click
        Dim frm As New SubDateForm
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtFukurosyuka_ymd.Value = frm.SelectDate
            ' Focus moves to the box and Shift+Enter is sent. DoEvents lets the keystroke be
            ' processed before focus returns to the button.
            txtFukurosyuka_ymd.SetFocus()
            SendKeys.Send("+{Enter}")
            Application.DoEvents()
            btnFukurosyuka_ymd.SetFocus()
        End If
        frm.Dispose()
    End Sub

End Class
