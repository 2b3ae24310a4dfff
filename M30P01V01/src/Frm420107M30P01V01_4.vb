' Declares the designer half of a template form that derives from BaseTempForm: the child controls
' held as WithEvents fields, an override of Dispose that releases the designer's component
' container, and identifying constants. Paired user controls are declared per numbered suffix, one
' Value control and one Keep control each, alongside tab pages, collapse panels, a template
' drop-down and function buttons. Per-form state is kept in a service object, a helper object and
' an Enter-key flag, none of which is assigned here.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility.FileManager
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm420107M30P01V01_4
    Inherits BaseTempForm

  'Form 重写 Dispose，以清理组件列表。
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    ' Try/Finally ensures the base form's Dispose still runs even if releasing the component
    ' container throws.
    Try
      ' When disposing is False the call comes from finalization, so managed components are left
      ' alone. The container stays Nothing when the designer created no container-owned
      ' components.
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Windows Form 设计器所必需的
  Private components As System.ComponentModel.IContainer

  ''' <summary>
  ''' WithEvents lets Handles clauses in the other partial files of this class bind to these
  ''' controls' events. Friend exposes them within the assembly.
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
  ''' Every Value control declared below has a Keep counterpart with the same suffix. The fields
  ''' named with 041 hold the 04_01 types, so search by type name when pairing them.
  ''' </summary>
  Friend WithEvents Ucl420107M30P01V01_Value_031 As ucl420107M30P01V01_Value_03
  Friend WithEvents Ucl420107M30P01V01_Value_141 As ucl420107M30P01V01_Value_14
  Friend WithEvents Ucl420107M30P01V01_Value_061 As ucl420107M30P01V01_Value_06
  Friend WithEvents Ucl420107M30P01V01_Value_151 As ucl420107M30P01V01_Value_15
  Friend WithEvents Ucl420107M30P01V01_Value_161 As ucl420107M30P01V01_Value_16
  Friend WithEvents Ucl420107M30P01V01_Keep_161 As ucl420107M30P01V01_Keep_16
  Friend WithEvents Ucl420107M30P01V01_Keep_151 As ucl420107M30P01V01_Keep_15
  Friend WithEvents Ucl420107M30P01V01_Keep_061 As ucl420107M30P01V01_Keep_06
  Friend WithEvents Ucl420107M30P01V01_Keep_141 As ucl420107M30P01V01_Keep_14
  Friend WithEvents Ucl420107M30P01V01_Keep_031 As ucl420107M30P01V01_Keep_03
  Friend WithEvents Ucl420107M30P01V01_Value_02_031 As ucl420107M30P01V01_Value_02_03
  Friend WithEvents Ucl420107M30P01V01_Value_09_011 As ucl420107M30P01V01_Value_09_01
  Friend WithEvents Ucl420107M30P01V01_Value_07_031 As ucl420107M30P01V01_Value_07_03
  Friend WithEvents Ucl420107M30P01V01_Keep_07_031 As ucl420107M30P01V01_Keep_07_03
  Friend WithEvents Ucl420107M30P01V01_Keep_02_031 As ucl420107M30P01V01_Keep_02_03
  Friend WithEvents Ucl420107M30P01V01_Keep_09_011 As ucl420107M30P01V01_Keep_09_01
  Friend WithEvents Ucl420107M30P01V01_Keep_041 As ucl420107M30P01V01_Keep_04_01
  Friend WithEvents ucl420107M30P01V01_Value_05_031 As ucl420107M30P01V01_Value_05_03
  Friend WithEvents ucl420107M30P01V01_Keep_05_031 As ucl420107M30P01V01_Keep_05_03
  Friend WithEvents Ucl420107M30P01V01_Value_08_021 As ucl420107M30P01V01_Value_08_02
  Friend WithEvents Ucl420107M30P01V01_Keep_08_021 As ucl420107M30P01V01_Keep_08_02
  Friend WithEvents Ucl420107M30P01V01_Value_01_021 As ucl420107M30P01V01_Value_01_02
  Friend WithEvents Ucl420107M30P01V01_Keep_01_021 As ucl420107M30P01V01_Keep_01_02
  Friend WithEvents Ucl420107M30P01V01_Value_041 As ucl420107M30P01V01_Value_04_01
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents btnNewTemplate As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton

#Region "宣言"
  ''' <summary>
  ''' As a Const this value is copied into every caller at compile time, so changing it needs
  ''' referencing assemblies rebuilt.
  ''' </summary>
  Public Const FORM_ID As String = "420107M30P01V01"
  Public Const FORM_NM As String = "発送予定データテンプレート（郵便）"

  ''' <summary>
  ''' Neither this field nor fnc is assigned here, so both are Nothing until set.
  ''' </summary>
  Private service As Svc420107M30P01V01_4
  Private fnc As Fnc420107M30P01V01_4
  '登録/更新フラグ(0：更新、1：登録)
  'ループ変数(グループ数)
  Private IsEnterAction As Boolean

#End Region
End Class
