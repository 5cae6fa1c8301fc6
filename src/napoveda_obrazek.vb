''' <summary>
''' Form with a picture box that closes itself when its button is clicked.
''' </summary>
Public Class napoveda_obrazek
    Private Sub obrazek_PictureBox_Click(sender As Object, e As EventArgs) Handles obrazek_PictureBox.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
