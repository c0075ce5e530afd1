''' <summary>
''' Button1 hides this form without closing it, then shows the default Form1 instance.
''' </summary>
Public Class start

    Private Sub start_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Form1.Show()
    End Sub
End Class
