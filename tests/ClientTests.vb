Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.Client

Public Class ClientTests

    <Fact>
    Public Sub FormIdOpensItsScreen()
        TestDb.Reset()
        Using answerer As New DialogAnswerer(DialogResult.Cancel)
            Dim nextScreen As ScreenEntry = ClientMain.ShowScreen(ScreenList.Find("420107M26P01V01"))
            Assert.Null(nextScreen)
            Assert.StartsWith(jp.pelrora.LabelPrintClient.M26P01V01.Frm420107M26P01V01.FORM_NM, answerer.Seen.Single())
        End Using
        Assert.Null(ScreenList.Find("0,1,2,3,4,5,6,1.0.1,1.0.0"))
    End Sub

End Class
