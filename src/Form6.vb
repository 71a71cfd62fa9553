''' <summary>
''' The English install page; Install_DE … Install_SW inherit it and change only the status line.
''' </summary>
Public Class Form6

    ''' <summary>
    ''' Form5 starts the timer; when the bar is full, the wizard moves on to the finish page.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ProgressBar1.PerformStep()
        If ProgressBar1.Value >= ProgressBar1.Maximum Then
            Timer1.Stop()
            Me.Hide()
            Form8.Show()
        End If
    End Sub
End Class
