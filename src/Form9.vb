''' <summary>
''' Blackens all text on load; Button1 ends the program, Button2 only hides the form.
''' </summary>
Public Class Form9

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        End

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide() ' hide the form

    End Sub

    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Select everything so the colour set below covers all existing text.
        TransparentRichTextBox1.SelectAll()
        TransparentRichTextBox1.SelectionColor = System.Drawing.Color.Black
    End Sub
End Class
