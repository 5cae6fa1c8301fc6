''' <summary>
''' Shows one of two pictures, chosen on load from the main window's xn text box, until its button
''' closes the form.
''' </summary>
Public Class Obrazek

    Private Sub Obrazek_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Text 1 picks the first picture; any other number, such as 2, picks the second.
        If Hlavni_okno.xn_TextBox.Text = 1 Then
            Me.ObrazekVelky_PictureBox.Image = My.Resources._1_dilci_vodic1
        Else
            Me.ObrazekVelky_PictureBox.Image = My.Resources._2_dilci_vodice
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
