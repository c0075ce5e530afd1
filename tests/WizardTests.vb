Imports Offlinepacket

Public Class WizardTests

    <Fact>
    Public Sub WelcomePageOpensWithItsPictureAndIcon()
        Dim page As New start()
        page.Show()
        Assert.True(page.Visible)
        Assert.NotNull(page.PictureBox1.Image)
        ' A new default Form supplies the stock icon, so a different object shows the welcome page
        ' sets its own.
        Assert.NotSame(New Form().Icon, page.Icon)
        page.Close()
    End Sub

    <Fact>
    Public Sub WeiterShowsForm1AndClosingItEndsTheProgram()
        Dim page As New start()
        page.Show()
        page.Button1.PerformClick()
        Assert.False(page.Visible)
        Dim nextPage = Application.OpenForms.OfType(Of Form1)().Single()
        Assert.True(nextPage.Visible)
        nextPage.Close()
        ' The hidden welcome page still counts as open, so zero means closing Form1 ended the
        ' whole program.
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub
End Class
