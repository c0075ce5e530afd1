Public Class Form1

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The welcome page is only hidden, so the page left last ends the program.
        Application.Exit()
    End Sub
End Class
