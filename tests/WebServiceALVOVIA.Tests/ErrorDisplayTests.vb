Imports System.Windows.Forms
Imports Xunit

Public Class ErrorDisplayTests

    <Fact>
    Public Sub CallThatThrowsInsideItsTryShowsItsMessageAndReturnsEmptyResult()
        Dim ws As New WebServiceALVOVIA.WebServiceALVOVIA
        ' Without a login the call fails inside getDocuments, which shows the error in a window
        ' titled "Errore Accesso Documenti" and returns code 0 with every other field Nothing
        ' instead of throwing.
        Dim ris As WebServiceALVOVIA.FatelReturn = ws.getDocuments("token", "1")
        Assert.Equal(0, ris.code)
        Assert.Null(ris.message)
        Assert.Null(ris.response)
        Assert.Null(ris.token)

        Dim finestra As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = "Errore Accesso Documenti")
        Assert.True(finestra.Visible)
        Assert.NotEmpty(finestra.Controls.OfType(Of TextBox).Single().Text)
        finestra.Close()
    End Sub
End Class
