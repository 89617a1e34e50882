''' <summary>
''' Checks Form2's Krediler button and its close behaviour. Each test first logs in with a known
''' number through Form1Tests.LogIn.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub KredilerShowsForm5()
        Ui.Run(Sub()
                   Form1Tests.LogIn("84")
                   MyProject.Forms.Form2.Button1.PerformClick()
                   Assert.True(MyProject.Forms.Form5.Visible)
                   Assert.Equal("Krediler", MyProject.Forms.Form5.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingForm2EndsTheProgram()
        Ui.Run(Sub()
                   ' Captured before the login so the disposed form itself is checked, not a new
                   ' default instance.
                   Dim login = MyProject.Forms.Form1
                   Form1Tests.LogIn("84")
                   MyProject.Forms.Form2.Close()
                   Assert.True(login.IsDisposed)
               End Sub)
    End Sub
End Class
