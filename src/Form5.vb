''' <summary>
''' Lets the user confirm or change an install folder, then hands control to a form chosen by the
''' language picked in Form2's ComboBox1. The load handler fills TextBox1 with a default path built
''' from SETTINGS.Gamename, and Button4 can replace it through a folder dialog. Button1 hides this
''' form, shows the matching form and enables that form's Timer1. Button2 returns to Form4, and
''' Button3 opens Form9.
''' </summary>
Public Class Form5
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Each comparison needs an exact match on the item text. If nothing matches, no branch
        ' runs and this form stays visible.
        If Form2.ComboBox1.SelectedItem = "English (English)" Then
            Me.Hide()
            Form6.Show()
            Form6.Timer1.Enabled = True
        End If
        If Form2.ComboBox1.SelectedItem = "German (Deutsh)" Then
            Me.Hide()
            Install_DE.Show()
            Install_DE.Timer1.Enabled = True
        End If
        If Form2.ComboBox1.SelectedItem = "Italian (Italiano)" Then
            Me.Hide()
            Install_IT.Show()
            Install_IT.Timer1.Enabled = True
        End If
        If Form2.ComboBox1.SelectedItem = "Danish (Dansk)" Then
            Me.Hide()
            Install_DK.Show()
            Install_DK.Timer1.Enabled = True
        End If
        If Form2.ComboBox1.SelectedItem = "Polish (Polski)" Then
            Me.Hide()
            Install_PL.Show()
            Install_PL.Timer1.Enabled = True
        End If
        If Form2.ComboBox1.SelectedItem = "Spanish (Espanol)" Then
            Me.Hide()
            Install_SP.Show()
            Install_SP.Timer1.Enabled = True
        End If
        If Form2.ComboBox1.SelectedItem = "French (Francais)" Then
            Me.Hide()
            Install_FR.Show()
            Install_FR.Timer1.Enabled = True
        End If
        If Form2.ComboBox1.SelectedItem = "Norwegian (Norsk)" Then
            Me.Hide()
            Install_NO.Show()
            Install_NO.Timer1.Enabled = True
        End If
        If Form2.ComboBox1.SelectedItem = "Swedish (Svenska)" Then
            Me.Hide()
            Install_SW.Show()
            Install_SW.Timer1.Enabled = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Me.Hide()
        Form4.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        ' Form9 opens without hiding this form, so both stay open.
        Form9.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Only existing folders can be picked. TextBox1 changes only on OK, so cancelling keeps
        ' the earlier path.
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        If Me.FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            Me.TextBox1.Text = Me.FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub FolderBrowserDialog1_HelpRequest(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolderBrowserDialog1.HelpRequest

    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A Gamename of "MyGame" gives "C:\Program Files (x86)\MyGame".
        TextBox1.Text = "C:\Program Files (x86)\" + SETTINGS.Gamename.Text
    End Sub
End Class
