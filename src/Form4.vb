''' <summary>
''' Moves between screens through the default form instances: Button1 and Button2 hide this form and
''' show Form5 or Form3, while Button3 opens Form9 alongside it.
''' </summary>
Public Class Form4

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide()
        Form3.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form9.Show()
    End Sub

    Private Sub TransparentRichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles TransparentRichTextBox1.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Form5.Show()
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' This only enables Button1; unchecking RadioButton1 never disables it again.
        If RadioButton1.Checked = True Then
            Button1.Enabled = True
        End If
    End Sub
End Class
