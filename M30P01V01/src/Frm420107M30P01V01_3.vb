' Declares the controls of a Windows Forms form derived from BaseTempForm, and overrides Dispose
' so that the component container is released before the base form tears itself down. The controls
' are labels, function buttons, a tab control with two tab pages, two collapse panels, a template
' drop-down, and paired Value and Keep user controls numbered 01_01, 02_02, 03 to 09 and 13 to 17.
' Option Strict On forbids implicit narrowing conversions and late binding in this file.
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm420107M30P01V01_3
    Inherits BaseTempForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws,
        ' so the base form's own cleanup is never skipped.
        Try
            ' The disposing flag is False when the call comes from a finalizer, where other
            ' managed objects must not be touched. The null check covers a form that never created
            ' a component container.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container releases every component it holds in one call.
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on, so the base class applies the same
            ' finalizer-versus-explicit rule to its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields' events. Assigning a new instance to a
    ''' field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents lblLogin_user_id As System.Windows.Forms.Label
    Friend WithEvents lblUserNM As System.Windows.Forms.Label
    ''' <summary>
    ''' FunctionButton, TabControlEx, CollapsePanel and DropDown all come from the Z01I01V01
    ''' controls namespace rather than System.Windows.Forms.
    ''' </summary>
    Friend WithEvents btnCancel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnSubmit As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    ''' <summary>
    ''' TabPage1 and TabPage2 are declared next to the tab control, each followed by a CollapsePanel
    ''' field.
    ''' </summary>
    Friend WithEvents TabControlEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TabControlEx
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CollapsePanel1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CollapsePanel2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
    Friend WithEvents btnClear As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnDelete As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents cmbTemplate As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each user-control field is named after its type with a trailing 1 appended. In
    ''' Ucl420107M30P01V01_Value_01_011, for example, the final 1 follows the 01_01 suffix and is
    ''' not part of that number.
    ''' </summary>
    Friend WithEvents Ucl420107M30P01V01_Value_01_011 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_01_01
    Friend WithEvents Ucl420107M30P01V01_Value_02_021 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_02_02
    Friend WithEvents Ucl420107M30P01V01_Value_031 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_03
    Friend WithEvents Ucl420107M30P01V01_Value_131 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_13
    Friend WithEvents Ucl420107M30P01V01_Value_141 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_14
    Friend WithEvents Ucl420107M30P01V01_Value_061 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_06
    Friend WithEvents Ucl420107M30P01V01_Value_151 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_15
    Friend WithEvents Ucl420107M30P01V01_Value_091 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_09
    Friend WithEvents Ucl420107M30P01V01_Value_081 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_08
    Friend WithEvents Ucl420107M30P01V01_Value_171 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_17
    Friend WithEvents Ucl420107M30P01V01_Value_07_021 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_07_02
    Friend WithEvents Ucl420107M30P01V01_Value_161 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_16
    ''' <summary>
    ''' The Keep block uses the same number suffixes as the Value block, listed in a different
    ''' order.
    ''' </summary>
    Friend WithEvents Ucl420107M30P01V01_Keep_161 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_16
    Friend WithEvents Ucl420107M30P01V01_Keep_091 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_09
    Friend WithEvents Ucl420107M30P01V01_Keep_081 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_08
    Friend WithEvents Ucl420107M30P01V01_Keep_171 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_17
    Friend WithEvents Ucl420107M30P01V01_Keep_07_021 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_07_02
    Friend WithEvents Ucl420107M30P01V01_Keep_151 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_15
    Friend WithEvents Ucl420107M30P01V01_Keep_061 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_06
    Friend WithEvents Ucl420107M30P01V01_Keep_141 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_14
    Friend WithEvents Ucl420107M30P01V01_Keep_131 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_13
    Friend WithEvents Ucl420107M30P01V01_Keep_031 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_03
    Friend WithEvents Ucl420107M30P01V01_Keep_02_021 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_02_02
    Friend WithEvents Ucl420107M30P01V01_Keep_01_011 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_01_01
    ''' <summary>
    ''' The 04 and 05 pairs are declared together here, after the other Value and Keep fields.
    ''' </summary>
    Friend WithEvents Ucl420107M30P01V01_Value_041 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_04
    Friend WithEvents Ucl420107M30P01V01_Keep_041 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_04
    Friend WithEvents Ucl420107M30P01V01_Value_051 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_05
    Friend WithEvents Ucl420107M30P01V01_Keep_051 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_05
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach btnNewTemplate and the other controls
    ''' above, not only this form.
    ''' </summary>
    Friend WithEvents btnNewTemplate As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton

    ''' <summary>
    ''' フォームID
    ''' </summary>
    Public Const FORM_ID As String = "420107M30P01V01"

    ''' <summary>
    ''' フォーム名称
    ''' </summary>
    Public Const FORM_NM As String = "発送予定データテンプレート（ゆうパック）"

    ''' <summary>
    ''' サービス
    ''' </summary>
    Private service As Svc420107M30P01V01_3

    ''' <summary>
    ''' 機能
    ''' </summary>
    Private fnc As Fnc420107M30P01V01_3

    ''' <summary>
    ''' 処理区分
    ''' </summary>
    Private ProcessMode As Integer

    ''' <summary>
    ''' GroupID
    ''' </summary>
    Private GroupID As Integer

    ''' <summary>
    ''' タブ制御用処理区分
    ''' </summary>
    Private ProcessMode1 As Integer

    ''' <summary>
    ''' エンターキークリック判定用
    ''' </summary>
    Private IsEnterAction As Boolean

End Class
