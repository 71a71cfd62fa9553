Public Class Form2

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hidden rather than closed, so Form5 can still read the chosen language.
        Me.Hide()
        Form3.Show()
    End Sub
End Class
