''' <summary>
''' Buttons navigate to other forms, either replacing this one on screen or opening another
''' alongside it.
''' </summary>
Public Class Form3
    Private Sub Button2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hidden rather than closed, so this form and its state stay alive.
        Me.Hide()
        Form4.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' This form stays visible beside Form9.
        Form9.Show()
    End Sub
End Class
