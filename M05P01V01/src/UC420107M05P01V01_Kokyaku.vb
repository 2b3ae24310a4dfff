Imports jp.pelrora.LabelPrintClient.C01
Imports jp.pelrora.LabelPrintClient.D85I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UC420107M05P01V01_Kokyaku
    Inherits UC420107M05P01V01_Base

    'コンポーネントのデザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These labels are declared WithEvents so that a handler in this partial class can bind to
    ''' them with a Handles clause. VB turns each field into a property whose setter detaches
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents LabelEx88 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx87 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx86 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx85 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx84 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx83 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx82 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx81 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx80 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' Each label field holds Nothing until a control instance is assigned to it, so code that
    ''' reads a label before that assignment gets a NullReferenceException.
    ''' </summary>
    Friend WithEvents LabelEx79 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx78 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx77 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx76 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx75 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx74 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx73 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx72 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx71 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx70 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx69 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these labels directly, not just this
    ''' class and its subclasses.
    ''' </summary>
    Friend WithEvents LabelEx67 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx65 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx63 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx59 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx55 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx51 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx49 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx48 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    ''' <summary>
    ''' The class carries the DesignerGenerated attribute, so the Visual Studio designer owns these
    ''' declarations and may rewrite them when it saves. Hand edits to this block can therefore be
    ''' lost.
    ''' </summary>
    Friend WithEvents LabelEx41 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx

#Region "定数定義"

#End Region

#Region "変数定義"
    'Imports事業所マスタあり、Impots持込は入力制限無し項目設定のためのフラグ
    Private blnChecked As Boolean

#End Region

End Class
