''' <summary>
''' Drives Form1's login through its default instance, checking the outcome of each input. Known
''' numbers put the student's name in TextBox2, hide Form1 and show it on Form2. Any other input
''' shows a message and disposes Form1. Each test runs inside Ui.Run, so it starts from new forms.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Shows Form1 before typing and clicking, as a user would. Form2Tests reuses this helper to
    ''' get past the login.
    ''' </summary>
    Friend Shared Sub LogIn(number As String)
        MyProject.Forms.Form1.Show()
        MyProject.Forms.Form1.TextBox1.Text = number
        MyProject.Forms.Form1.Button1.PerformClick()
    End Sub

    <Theory>
    <InlineData("84", "Deniz Örnekoğlu")>
    <InlineData("327", "Öğrenci 327")>
    Public Sub KnownNumberStoresTheNameAndOpensForm2(number As String, name As String)
        Ui.Run(Sub()
                   LogIn(number)
                   Assert.Equal(name, MyProject.Forms.Form1.TextBox2.Text)
                   Assert.False(MyProject.Forms.Form1.Visible)
                   Assert.True(MyProject.Forms.Form2.Visible)
                   Assert.Equal(name, MyProject.Forms.Form2.Label1.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' " 84" fails, so the number is matched as typed, without trimming.
    ''' </summary>
    <Theory>
    <InlineData("999")>
    <InlineData("")>
    <InlineData(" 84")>
    Public Sub OtherInputShowsTheMessageAndEndsTheProgram(number As String)
        Ui.Run(Sub()
                   Dim login = MyProject.Forms.Form1
                   ' MessageAfter has to wrap the click, because the message box blocks until the
                   ' timer closes it.
                   Assert.Equal("Kayıtlı öğrenci bulunamadı. Lütfen okul numaranızı giriniz.", Ui.MessageAfter(Sub() Form1Tests.LogIn(number)))
                   ' Checks the reference captured beforehand, since reading the default instance
                   ' again after disposal would give a new form.
                   Assert.True(login.IsDisposed)
                   Assert.Empty(Application.OpenForms.OfType(Of Form2)())
               End Sub)
    End Sub

    <Fact>
    Public Sub LogoClickShowsTheMaker()
        Ui.Run(Sub()
                   MyProject.Forms.Form1.Show()
                   ' A PictureBox has no PerformClick: raise its Click as a mouse click does.
                   Dim logo = MyProject.Forms.Form1.PictureBox1
                   ' OnClick is protected, so it is reached through reflection.
                   Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                   Dim message = Ui.MessageAfter(Sub() onClick.Invoke(logo, {EventArgs.Empty}))
                   Assert.Equal("Yapımcı: Deniz 'Kodcu' Örnekoğlu", message)
               End Sub)
    End Sub
End Class
