' Declares the designer-managed half of a partial sub form derived from BaseSubForm. It disposes
' the designer's component container, exposes the output-detail drop-down, and holds the form's
' identity constants, mode strings and per-instance state fields for the rest of the class to use.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Util.Log
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm420107M05P01V01_F03
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base class still releases its resources even when
        ' disposing the container throws.
        Try
            ' Managed components are released only on an explicit Dispose(True), and the Nothing
            ' check covers forms whose designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the partial class attach to this drop-down through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents cmbOutputMeisai As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown

#Region " クラス定数項目 "

    Public Const FORM_ID As String = "420107M05P01V01"        ' 画面ID
    Public Const FORM_NM As String = "取込出力フィルタ詳細設定" ' 画面名称
    Public Const MODE_NEW As String = "new"                   ' モード：新規
    Public Const MODE_MODIFY As String = "modify"             ' モード：編集

#End Region

#Region " 変数宣言 "

    Private Const DATAKEY_HEARD As String = "heard"
    Private Const DATAKEY_DETAIL As String = "detail"
    Private Const DATAKEY_AUX_DETAIL As String = "auxdetail"

    Private m_Member As String
    Private m_UserID As String
    Private m_GroupID As String
    ''' <summary>画面名称</summary>
    Private m_ProgramName As String
    ''' <summary>画面番号</summary>
    Private m_FormID As String

    Private _dataNm As String
    Private updateFlag As Boolean 'データ置換フラグ

    Private conditionData As Hashtable

    Private updateSetData As List(Of String)

    Private tmpunit As String

    Private isInitialized As Boolean

    Private m_dtTsuisekiNo As DataTable

#End Region

    Public m_AuxData As System.Data.DataTable

End Class
