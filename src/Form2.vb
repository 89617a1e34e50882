Public Class Form2

    ' Form1 is only hidden after the login, so its TextBox2 still holds the student's name.
    Private Sub Form2_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Label1.Text = Form1.TextBox2.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form5.Show()
    End Sub

    ' Form1, the main form, stays hidden, so closing this form has to end the program itself.
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Application.Exit()
    End Sub
End Class
