' Designer half of a partial form class derived from BaseTempForm. It overrides Dispose to release
' the designer's component container, then lets the base form clean up. It declares the form's
' controls as WithEvents fields: labels, function buttons, a tab control with two pages and two
' collapse panels, a template drop-down, and sixteen Value and sixteen Keep user controls. It also
' holds the form's identity constants and private fields typed to the matching service and
' function classes.
Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.M11P01V01
Imports jp.pelrora.LabelPrintClient.M08P01V01


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm420107M30P01V01_5
    Inherits BaseTempForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the base
        ' form's own cleanup is never skipped.
        Try
            ' disposing is False on the finalizer path, where other managed objects must not be
            ' touched. The container is also Nothing when the designer registered no
            ' container-owned components, so both checks are needed before calling Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag lets the base class choose between full managed
            ' cleanup and finalizer-only cleanup, matching this override's choice.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these fields reachable from other code in the same assembly. WithEvents means
    ''' that assigning a new instance moves any Handles-bound event handlers onto it and detaches
    ''' them from the old one.
    ''' </summary>
    Friend WithEvents lblLogin_user_id As Label
    Friend WithEvents lblUserNM As Label
    ''' <summary>
    ''' Both buttons use the project's FunctionButton control rather than the standard Button, so
    ''' their events and members come from that type.
    ''' </summary>
    Friend WithEvents btnCancel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnSubmit As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton

    ' 2022/05/18 課題No.43 add start
    Friend WithEvents TabControlEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.TabControlEx
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CollapsePanel1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents CollapsePanel2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CollapsePanel
    Friend WithEvents btnClear As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnDelete As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    ' 2022/05/18 課題No.43 add end
    Friend WithEvents cmbTemplate As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ' 2022/05/24 課題No.43 add start

    Friend WithEvents Ucl420107M30P01V01_Value_101 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_10

    ''' <summary>
    ''' Field names append 1 to the type name. Type ucl420107M30P01V01_Value_01_01 gives field
    ''' Ucl420107M30P01V01_Value_01_011, so fields such as Value_011 and Value_01_011 would differ
    ''' only by the type's underscore suffix.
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
    ''' Keep fields from here on match the Value fields suffix for suffix (10, 01_01, 02_02, 03
    ''' through 17, 07_02, 11_01), in a different order.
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

    Friend WithEvents Ucl420107M30P01V01_Keep_101 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_10

    ''' <summary>
    ''' The Value and Keep fields for suffixes 11_01, 04 and 05 are declared interleaved, one after
    ''' the other, rather than in separate groups.
    ''' </summary>
    Friend WithEvents Ucl420107M30P01V01_Value_11_011 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_11_01

    Friend WithEvents Ucl420107M30P01V01_Keep_11_011 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_11_01

    Friend WithEvents Ucl420107M30P01V01_Value_041 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_04

    Friend WithEvents Ucl420107M30P01V01_Keep_041 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_04

    Friend WithEvents Ucl420107M30P01V01_Value_051 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Value_05

    Friend WithEvents Ucl420107M30P01V01_Keep_051 As jp.pelrora.LabelPrintClient.M30P01V01.ucl420107M30P01V01_Keep_05

    ' 2022/05/24 課題No.43 add end
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNewTemplate As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton

    ''' <summary>
    ''' Public Const values are compiled into the code of any caller that reads them, so callers
    ''' built separately keep the old value until they are rebuilt.
    ''' </summary>
    Public Const FORM_ID As String = "420107M30P01V01"
    ''' <summary>
    ''' Display name paired with FORM_ID as the form's second identity constant.
    ''' </summary>
    Public Const FORM_NM As String = "出荷先発行・発送予定データテンプレート"

    ''' <summary>
    ''' service and fnc stay Nothing until some code assigns them; this file only declares them.
    ''' </summary>
    Private service As Svc420107M30P01V01_5
    Private fnc As Fnc420107M30P01V01_5

    ' 2022/06/01 課題No.43 add start

    ' 2022/06/27 課題No.78 add start
    ' 2022/06/27 課題No.78 add end

    Private IsEnterAction As Boolean
    ' 2022/06/01 課題No.43 add end

End Class
