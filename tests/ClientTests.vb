Imports System.Windows.Forms
Imports jp.pelrora.LabelPrintClient.Client

Public Class ClientTests

    <Fact>
    Public Sub FormIdOpensItsScreenAndItsRetResultTheNext()
        TestDb.Reset()
        Using answerer As New DialogAnswerer()
            ' The answerer hands this action the screen once it is shown; calling GotoKiji there
            ' is what the test expects to make ShowScreen return the 420107M04P01V01 entry.
            answerer.Add(New Action(Of Form)(Sub(f) DirectCast(f, jp.pelrora.LabelPrintClient.M12P01V01.Frm420107M12P01V01).GotoKiji()))
            Dim nextScreen As ScreenEntry = ClientMain.ShowScreen(ScreenList.Find("420107M12P01V01"))
            Assert.Equal("420107M04P01V01", nextScreen.FormID)
            Assert.StartsWith(jp.pelrora.LabelPrintClient.M12P01V01.Frm420107M12P01V01.FORM_NM, answerer.Seen.Single())
        End Using
        ' Find gives Nothing for text that is not a listed form ID.
        Assert.Null(ScreenList.Find("0,1,2,3,4,5,6,1.0.1,1.0.0"))
    End Sub

End Class
