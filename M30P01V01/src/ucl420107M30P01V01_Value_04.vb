Imports jp.co.Talrenor.privitra.post.yusei
Imports jp.co.Talrenor.privitra.ConstManager
Imports jp.co.Talrenor.privitra.post.yusei.print

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucl420107M30P01V01_Value_04
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapseGroupBox

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses in this class can attach to these controls;
    ''' assigning a new instance to one of these fields moves its handlers to the new control
    ''' and detaches them from the old one.
    ''' </summary>
    Friend WithEvents lblTodoke_saihaitatsumail_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    ''' <summary>
    ''' Friend access lets any type in the same assembly read or replace these controls, not only
    ''' this class and its other partial parts, so a replacement made elsewhere also moves the
    ''' Handles-clause wiring.
    ''' </summary>
    Friend WithEvents lblTodoke_haitatsumail_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kyokudome_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kyokudome_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_mail1_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kokyaku_tel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kokyaku_key_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kokyaku_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kokyaku_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    Friend WithEvents lblTodoke_kokyaku_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    ''' <summary>
    ''' cmbTodoke_keisho_kbn is the only DropDown among these fields; every other input is a text
    ''' box, a check box or a radio button.
    ''' </summary>
    Friend WithEvents cmbTodoke_keisho_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The delivery-mail, redelivery-mail and post-office-hold-mail settings each get a
    ''' radio-button pair suffixed 0 and 1 plus a TemplateLabelEx caption, so handling added for one
    ''' pair usually has a counterpart for the other two.
    ''' </summary>
    Friend WithEvents rdoTodoke_saihaitatsumail_kbn1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoTodoke_saihaitatsumail_kbn0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rdoTodoke_haitatsumail_kbn1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoTodoke_haitatsumail_kbn0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    ''' <summary>
    ''' chkTodoke_kyokudome_kbn is a CheckBoxEx, so this setting is on or off, unlike the mail
    ''' settings that use radio-button pairs.
    ''' </summary>
    Friend WithEvents chkTodoke_kyokudome_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents txtTodoke_mail1_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtTodoke_kokyaku_key_cd As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtTodoke_kokyaku_tel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents btnRireki As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents txtTodoke_kyokudome_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents btnAdrToZip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnTodoke_kokyaku_adr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnZipToAdr As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtTodoke_kokyaku_adr2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtTodoke_kokyaku_adr3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtTodoke_kokyaku_adr1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtTodoke_kokyaku2_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtTodoke_kokyaku1_nm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    ''' <summary>
    ''' LinkLabel1 and the plain Label fields below are standard Windows Forms types rather than the
    ''' library's TemplateLabelEx, so anything the Ex controls add does not apply to them.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTodoke_kyokudome As System.Windows.Forms.Label
    Friend WithEvents btnSearch As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents rdoTodoke_kyokudomemail_kbn1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoTodoke_kyokudomemail_kbn0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lblTodoke_kyokudomemail_kbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TemplateLabelEx
    ''' <summary>
    ''' The customer postal code uses MaskedEditText, while the hold postal code
    ''' txtTodoke_kyokudome_zip is a plain EditText, so code shared by the two postal-code fields
    ''' cannot rely on them having the same control type or text handling.
    ''' </summary>
    Friend WithEvents txtTodoke_kokyaku_zip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.MaskedEditText
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' lblShiwake_no_barcode and lblHaitatsuten_nm are plain Labels.
    ''' </summary>
    Friend WithEvents lblShiwake_no_barcode As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblHaitatsuten_nm As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

    ''' <summary>局留めの時のクライアント入力郵便番号</summary>
    Public todoke_kyokudome_zip As String
    ''' <summary>局留めの時のクライアント入力住所</summary>
    Public todoke_kyokudome_adr As String
    ''' <summary>振分番号</summary>
    Public shiwake_no As String
    ''' <summary>配達店コード</summary>
    Public haiten_cd As String

    ''' <summary>
    ''' The debugger steps over this method by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose call, not when
            ' called from a finalizer; the Nothing check covers a container that was never
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes each component registered in it; child controls
                ' in the Controls collection are not released here but by the base Control.Dispose
                ' called in Finally.
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base control still releases its own resources even when
            ' disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
