' Declares the controls and state of a sub form inheriting BaseSubForm. The form has three
' parallel numbered sets (_1 to _3) of weight limit, weight unit, destination drop-down and count
' limit fields, flex grids for time, size and keisho changes, and several delete and clear
' buttons. FORM_ID, FORM_NM and the DATAKEY constants name the form and the string keys used with
' the public htData Hashtable. Private fields hold the processing mode (0 add, 1 change), filter
' name, format type (1n or 11) and flags for the form's logic.
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Constants
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Dto
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Common
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm420107M05P01V01_F05
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    'フォームは、Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base class is disposed even if disposing the component
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True), not from a
            ' finalizer. The null check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This is always reached, so BaseSubForm still gets to release its own resources when
            ' the container disposal fails.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses. Friend
    ''' makes them reachable from elsewhere in the same assembly.
    ''' </summary>
    Friend WithEvents txtErrFileFullPath_1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx25 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx23 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents ImpExceptionSbt_3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The U and D radio buttons come in pairs per numbered set, here set 3. Code reading the
    ''' choice must check the button of the matching number.
    ''' </summary>
    Friend WithEvents optImpExceptionSbt_U_3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents optImpExceptionSbt_D_3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents LabelEx24 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents ImpExceptionSbt_2 As System.Windows.Forms.Panel
    Friend WithEvents optImpExceptionSbt_U_2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents optImpExceptionSbt_D_2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents LabelEx22 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' Only sets 2 and 3 have a count limit field, while the weight limit, unit label and
    ''' destination drop-down exist for sets 1 to 3. Loops over the sets must not assume a _1 count
    ''' limit.
    ''' </summary>
    Friend WithEvents txtCndCntLimit_3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents txtCndCntLimit_2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents frgTimeChange As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents frgSizeChange As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx
    Friend WithEvents cboDestYubinSbt_1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents cboDestYubinSbt_2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents cboDestYubinSbt_3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents btnClose As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnOK As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnDelete As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents pnlType1n As System.Windows.Forms.Panel
    Friend WithEvents pnlType11 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The file picker's result is not stored by any field here, so code that opens it must take
    ''' the chosen path from the dialog itself.
    ''' </summary>
    Friend WithEvents cdlFilterPath As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnDeleteType11 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnDeleteType1n As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnClearType1n As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnDeleteTimeChange As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnDeleteUserChange As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnDeleteSizeChange As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    ''' <summary>
    ''' EditNumber is used for the weight limits, while the count limits use EditText, so the two
    ''' kinds of limit may need different parsing.
    ''' </summary>
    Friend WithEvents txtCndWeightLimit_3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
    Friend WithEvents txtCndWeightLimit_2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
    Friend WithEvents txtCndWeightLimit_1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditNumber
    Friend WithEvents txtDestComprintNo_2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents txtDestComprintNo_3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents txtDestComprintNo_1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents lblCndWeightUnit_2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblCndWeightUnit_3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblCndWeightUnit_1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDeleteKeishoChange As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents frgKeishoChange As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FlexGridEx

    'Form ID
    Public Const FORM_ID As String = "420107M05P01V01"
    'Form Name
    Public Const FORM_NM As String = "取り込み時の変換設定"
    '取り込み時の変換設定 Data key
    Public Const DATAKEY_DLVCLA As String = "ConvrnDlvCla"
    ''' <summary>
    ''' These keys, together with DATAKEY_DLVCLA, are the only key strings declared for htData.
    ''' Hashtable string keys are case-sensitive by default and values come back as Object, so
    ''' readers must use these exact constants and cast the result.
    ''' </summary>
    Public Const DATAKEY_COD As String = "ConvrnCod"
    Public Const DATAKEY_CAPTUR As String = "CndCaptur"
    Public Const DATAKEY_UPDATESET As String = "UpdateSet"
    Public Const DATAKEY_WEIGHTUNIT As String = "WeightUnit"

    '値を渡す用のハッシュテーブル
    Public htData As Hashtable

    ''' <summary>
    ''' 処理区分(0:追加 1:変更)
    ''' </summary>
    ''' <remarks></remarks>
    Private _mode As String

    ''' <summary>
    ''' フィルタ名称名称
    ''' </summary>
    ''' <remarks></remarks>
    Private _filterNm As String

    ''' <summary>
    ''' フォーマット区分(1n　or 11)
    ''' </summary>
    ''' <remarks></remarks>
    Private _FormatSbt As String

    '----------------------------------------------
    '業務処理用変数
    '----------------------------------------------
    ''' <summary>
    ''' 変更フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private updateFlag As Boolean

    ''' <summary>
    ''' Like every Boolean field, both flags start as False, so any check on them sees False until
    ''' code sets them.
    ''' </summary>
    Private chkFlag_HS As Boolean
    Private chkFlag_TK As Boolean

End Class
