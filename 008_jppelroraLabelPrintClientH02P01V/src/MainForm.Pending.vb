' Declarations only, so that 006 compiles (it opens these screens for a new ゆうパック / postal
' shipment to a delivery group): issue 16 writes MainForm and MainForm_1 in this part. Until then
' 006's project builds this file and they open an empty window.
Namespace Global.jp.pelrora.LabelPrintClient.H02P01V01

    ''' <summary>出荷登録 (argMode, the delivery groups argTodokeGroup, entry type argEntryType): issue 16.</summary>
    Public Class MainForm
        Inherits Form

        Public Sub New(ByVal argMode As String, ByVal argTodokeGroup As List(Of Dictionary(Of String, String)), ByVal argEntryType As String)
            Me.Text = "出荷登録 (issue 16)"
        End Sub

    End Class

    ''' <summary>出荷登録（データ連携付き）: issue 16.</summary>
    Public Class MainForm_1
        Inherits MainForm

        Public Sub New(ByVal argMode As String, ByVal argTodokeGroup As List(Of Dictionary(Of String, String)), ByVal argEntryType As String)
            MyBase.New(argMode, argTodokeGroup, argEntryType)
        End Sub

    End Class

End Namespace
