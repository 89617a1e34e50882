''' <summary>
''' Sets PictureBox1 to stretch its image when the form loads, before the form is first shown.
''' </summary>
Public Class Form5

    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedListBox1.SelectedIndexChanged

    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' StretchImage scales the image to the box's exact size, so a different aspect ratio
        ' distorts it.
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub
End Class
