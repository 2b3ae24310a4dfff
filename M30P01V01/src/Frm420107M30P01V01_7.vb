' Designer-generated half of a form class that derives from BaseTempForm. It declares the form's
' labels, function buttons, a tab control with two tab pages and two collapse panels, a template
' drop-down, and fifteen pairs of "Value" and "Keep" user controls. It also holds the form's ID
' and name constants, a service instance, an fnc field and an Enter-key flag. Its Dispose override
' releases the designer's component container before the base form's own cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm420107M30P01V01_7
    Inherits BaseTempForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs if disposing the container throws, so
        ' the base form's cleanup is never skipped.
        Try
            ' The container is disposed only when disposing is True, meaning an explicit Dispose
            ' rather than finalization. The Nothing check avoids a NullReferenceException when no
            ' component was ever placed in the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on, so BaseTempForm and the Form chain can release
            ' their own resources in the matching mode.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses. Friend
    ''' access lets other code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents lblLogin_user_id As System.Windows.Forms.Label
    Friend WithEvents lblUserNM As System.Windows.Forms.Label
    Friend WithEvents btnCancel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnSubmit As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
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
    ''' The Value controls and the Keep controls come in matching pairs that share a number suffix,
    ''' such as Value_12 with Keep_12 and Value_07_02 with Keep_07_02. Each set has fifteen members,
    ''' so adding or removing one usually means handling its partner too.
    ''' </summary>
    Friend WithEvents Ucl420107M30P01V01_Value_121 As ucl420107M30P01V01_Value_12
    Friend WithEvents Ucl420107M30P01V01_Value_01_011 As ucl420107M30P01V01_Value_01_01
    Friend WithEvents Ucl420107M30P01V01_Value_02_021 As ucl420107M30P01V01_Value_02_02
    Friend WithEvents Ucl420107M30P01V01_Value_031 As ucl420107M30P01V01_Value_03
    Friend WithEvents Ucl420107M30P01V01_Value_131 As ucl420107M30P01V01_Value_13
    Friend WithEvents Ucl420107M30P01V01_Value_141 As ucl420107M30P01V01_Value_14
    Friend WithEvents Ucl420107M30P01V01_Value_061 As ucl420107M30P01V01_Value_06
    Friend WithEvents Ucl420107M30P01V01_Value_151 As ucl420107M30P01V01_Value_15
    Friend WithEvents Ucl420107M30P01V01_Value_091 As ucl420107M30P01V01_Value_09
    Friend WithEvents Ucl420107M30P01V01_Value_081 As ucl420107M30P01V01_Value_08
    Friend WithEvents Ucl420107M30P01V01_Value_07_021 As ucl420107M30P01V01_Value_07_02
    Friend WithEvents Ucl420107M30P01V01_Value_161 As ucl420107M30P01V01_Value_16
    Friend WithEvents Ucl420107M30P01V01_Keep_161 As ucl420107M30P01V01_Keep_16
    Friend WithEvents Ucl420107M30P01V01_Keep_091 As ucl420107M30P01V01_Keep_09
    Friend WithEvents Ucl420107M30P01V01_Keep_081 As ucl420107M30P01V01_Keep_08
    Friend WithEvents Ucl420107M30P01V01_Keep_171 As ucl420107M30P01V01_Keep_17
    Friend WithEvents Ucl420107M30P01V01_Keep_07_021 As ucl420107M30P01V01_Keep_07_02
    Friend WithEvents Ucl420107M30P01V01_Keep_151 As ucl420107M30P01V01_Keep_15
    Friend WithEvents Ucl420107M30P01V01_Keep_061 As ucl420107M30P01V01_Keep_06
    Friend WithEvents Ucl420107M30P01V01_Keep_05_021 As ucl420107M30P01V01_Keep_05_02
    Friend WithEvents Ucl420107M30P01V01_Keep_141 As ucl420107M30P01V01_Keep_14
    Friend WithEvents Ucl420107M30P01V01_Keep_131 As ucl420107M30P01V01_Keep_13
    Friend WithEvents Ucl420107M30P01V01_Keep_031 As ucl420107M30P01V01_Keep_03
    Friend WithEvents Ucl420107M30P01V01_Keep_02_021 As ucl420107M30P01V01_Keep_02_02
    Friend WithEvents Ucl420107M30P01V01_Keep_01_011 As ucl420107M30P01V01_Keep_01_01
    Friend WithEvents Ucl420107M30P01V01_Keep_121 As ucl420107M30P01V01_Keep_12
    Friend WithEvents Ucl420107M30P01V01_Value_171 As ucl420107M30P01V01_Value_17
    Friend WithEvents Ucl420107M30P01V01_Value_041 As ucl420107M30P01V01_Value_04
    Friend WithEvents Ucl420107M30P01V01_Keep_041 As ucl420107M30P01V01_Keep_04
    Friend WithEvents Ucl420107M30P01V01_Value_05_021 As ucl420107M30P01V01_Value_05_02
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNewTemplate As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton

    ''' <summary>
    ''' フォームID
    ''' </summary>
    Public Const FORM_ID As String = "420107M30P01V01"

    ''' <summary>
    ''' フォーム名
    ''' </summary>
    Public Const FORM_NM As String = "R-PS連携・発送予定データテンプレート"

    ''' <summary>
    '''  サービスインスタンス
    ''' </summary>
    Private service As Svc420107M30P01V01_7

    ''' <summary>
    ''' Declared without an initializer, so it stays Nothing until it is assigned.
    ''' </summary>
    Private fnc As Fnc420107M30P01V01_7

    ''' <summary>
    ''' Enterキー処理フラグ
    ''' </summary>
    Private IsEnterAction As Boolean

End Class
