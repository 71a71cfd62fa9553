''' <summary>
''' Clicking Button1 ends the whole application immediately via the End statement.
''' </summary>
Public Class Form8

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' exit
        End
    End Sub
End Class
