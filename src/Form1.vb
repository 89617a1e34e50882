''' <summary>
''' Serves as the start screen and numeric login gate. On load it shows itself, stretches its
''' picture, and hides Form2 to Form5 and TextBox2. Button1 compares TextBox1 against a fixed set of
''' codes. A match writes a label into the hidden TextBox2, hides this form and opens Form2. Any
''' other input shows a message and ends the application.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form is made visible first, so the hide calls below run while it is already showing.
        Me.Show()
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage

        ' These calls go through default form instances, creating each one if needed, so only this
        ' form is visible at start.
        Form2.Hide()
        Form3.Hide()
        Form4.Hide()
        Form5.Hide()


        ' TextBox2 stays hidden but still receives the matched label on a successful login.
        TextBox2.Hide()


    End Sub

    ''' <summary>
    ''' Empty handler, so clicking the label does nothing.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' The comparison is exact string equality, so input such as " 84" or "084" matches no branch.
    ''' Branches are checked top-down and every code is distinct, so their order does not change the
    ''' result. For example, entering 410 fails the earlier tests and sets TextBox2 to "Öğrenci
    ''' 410".
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' This first code gets a distinct label instead of the "Öğrenci" plus number pattern used
        ' by every other branch.
        If TextBox1.Text = "84" Then
            TextBox2.Text = "Deniz Örnekoğlu"
            ' Each matching branch jumps past the Else to the shared success steps at the label
            ' below.
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "327" Then
            TextBox2.Text = "Öğrenci 327"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "19" Then
            TextBox2.Text = "Öğrenci 19"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "30" Then
            TextBox2.Text = "Öğrenci 30"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "34" Then
            TextBox2.Text = "Öğrenci 34"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "49" Then
            TextBox2.Text = "Öğrenci 49"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "50" Then
            TextBox2.Text = "Öğrenci 50"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "64" Then
            TextBox2.Text = "Öğrenci 64"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "79" Then
            TextBox2.Text = "Öğrenci 79"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "88" Then
            TextBox2.Text = "Öğrenci 88"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "182" Then
            TextBox2.Text = "Öğrenci 182"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "227" Then
            TextBox2.Text = "Öğrenci 227"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "339" Then
            TextBox2.Text = "Öğrenci 339"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "344" Then
            TextBox2.Text = "Öğrenci 344"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "383" Then
            TextBox2.Text = "Öğrenci 383"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "384" Then
            TextBox2.Text = "Öğrenci 384"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "385" Then
            TextBox2.Text = "Öğrenci 385"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "401" Then
            TextBox2.Text = "Öğrenci 401"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "408" Then
            TextBox2.Text = "Öğrenci 408"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "410" Then
            TextBox2.Text = "Öğrenci 410"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "411" Then
            TextBox2.Text = "Öğrenci 411"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "412" Then
            TextBox2.Text = "Öğrenci 412"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "414" Then
            TextBox2.Text = "Öğrenci 414"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "417" Then
            TextBox2.Text = "Öğrenci 417"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "418" Then
            TextBox2.Text = "Öğrenci 418"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "420" Then
            TextBox2.Text = "Öğrenci 420"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "425" Then
            TextBox2.Text = "Öğrenci 425"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "428" Then
            TextBox2.Text = "Öğrenci 428"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "431" Then
            TextBox2.Text = "Öğrenci 431"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "432" Then
            TextBox2.Text = "Öğrenci 432"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "434" Then
            TextBox2.Text = "Öğrenci 434"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "450" Then
            TextBox2.Text = "Öğrenci 450"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "451" Then
            TextBox2.Text = "Öğrenci 451"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "453" Then
            TextBox2.Text = "Öğrenci 453"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "454" Then
            TextBox2.Text = "Öğrenci 454"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "473" Then
            TextBox2.Text = "Öğrenci 473"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "1037" Then
            TextBox2.Text = "Öğrenci 1037"
            GoTo GirişBaşarılı
        ElseIf TextBox1.Text = "1071" Then
            TextBox2.Text = "Öğrenci 1071"
            GoTo GirişBaşarılı
        Else
            ' The Else branch is reached for empty text and for any code not listed above.
            MsgBox("Kayıtlı öğrenci bulunamadı. Lütfen okul numaranızı giriniz.")
            ' Application.Exit returns to this method instead of stopping it. Without Exit Sub,
            ' execution would fall through to the label below and show Form2.
            Application.Exit()
            Exit Sub
        End If
' The label is reached only by the GoTo in a matching branch.
GirişBaşarılı:
        ' Hiding rather than closing keeps this form, and the text in TextBox2, in memory.
        Me.Hide()
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Shows a fixed message box and changes no login state.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        MsgBox("Yapımcı: Deniz 'Kodcu' Örnekoğlu")
    End Sub

    ''' <summary>
    ''' Nothing happens while typing; input is checked only when Button1 is clicked.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Empty handler, so setting TextBox2 on a match triggers nothing further here.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
