Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

''' <summary>
''' データ連携付ゆうパック新規：MainForm のうち、データ連携（予約データ連携・データ連携による伝票枚数の確定）を
''' 使う会員に、その送り状も送り状種別に出すもの。
''' </summary>
Public Class MainForm_1
    Inherits MainForm

    ''' <summary>単独で起動したとき（My.Application の起動画面）</summary>
    Public Sub New()
        ' The base constructor runs before the title is set, so this title replaces any title that
        ' MainForm sets.
        MyBase.New()
        Me.Text = "データ連携付ゆうパック新規"
    End Sub

    ''' <summary>
    ''' The mode, the delivery-group rows and the entry type pass to MainForm unchanged. Only the
    ''' window title is added here.
    ''' </summary>
    Public Sub New(ByVal argMode As String, ByVal argTodokeGroup As List(Of Dictionary(Of String, String)), ByVal argEntryType As String)
        MyBase.New(argMode, argTodokeGroup, argEntryType)
        Me.Text = "データ連携付ゆうパック新規"
    End Sub

    ''' <summary>送り状種別の一覧（データ連携の送り状は会員の連携区分に従って出す）</summary>
    Protected Overrides Sub SetPrintNo(ByVal argPrintNo As DropDown)
        ' A new ServiceBase fills argPrintNo, using the form's current values from GetFormData().
        Call New ServiceBase().SetPrintNoControl(GetFormData(), argPrintNo)
    End Sub

End Class
