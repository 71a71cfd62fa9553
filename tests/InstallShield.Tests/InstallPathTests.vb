''' <summary>
''' Walks the installer's pages in order, from the language dialog through welcome, licence and
''' destination to an install page and the finish page. Each test presses buttons with PerformClick
''' and checks which forms are visible afterwards. The destination tests depend on the index in
''' Form2's combo box, which picks one of nine install pages derived from Form6.
''' </summary>
Public Class InstallPathTests
    Inherits WizardTest

    <Fact>
    Public Sub LanguageDialogOkHidesItAndShowsTheWelcomePage()
        Forms.Form2.Show()
        Forms.Form2.ComboBox1.SelectedIndex = 1

        Forms.Form2.Button1.PerformClick()

        Assert.False(Forms.Form2.Visible)
        Assert.True(Forms.Form3.Visible)
    End Sub

    <Fact>
    Public Sub WelcomeExitKeepsThePageAndNextMovesToTheLicence()
        Forms.Form3.Show()

        ' Button3 opens the exit prompt on top, and the welcome page stays visible.
        Forms.Form3.Button3.PerformClick()
        Assert.True(Forms.Form9.Visible)
        Assert.True(Forms.Form3.Visible)

        Forms.Form3.Button1.PerformClick()
        Assert.False(Forms.Form3.Visible)
        Assert.True(Forms.Form4.Visible)
    End Sub

    <Fact>
    Public Sub LicenceNextWaitsForAcceptanceAndBackReturnsToWelcome()
        Dim licence = Forms.Form4
        licence.Show()
        ' Next starts disabled and becomes enabled only once RadioButton1 is checked.
        Assert.False(licence.Button1.Enabled)

        licence.RadioButton1.Checked = True
        Assert.True(licence.Button1.Enabled)
        licence.Button1.PerformClick()
        Assert.False(licence.Visible)
        Assert.True(Forms.Form5.Visible)

        licence.Show()
        licence.Button2.PerformClick()
        Assert.False(licence.Visible)
        Assert.True(Forms.Form3.Visible)
    End Sub

    <Fact>
    Public Sub DestinationNamesTheGameAndNextWithoutALanguageStays()
        Forms.SETTINGS.Gamename.Text = "X"
        Dim destination = Forms.Form5
        destination.Show()
        ' The default path appends the game name to C:\Program Files (x86)\.
        Assert.Equal("C:\Program Files (x86)\X", destination.TextBox1.Text)

        ' Form2 is fresh, so no language is selected, and Next neither hides this page nor opens
        ' an install page.
        destination.Button1.PerformClick()
        Assert.True(destination.Visible)
        Assert.Empty(ShownInstallPages())

        destination.Button2.PerformClick()
        Assert.False(destination.Visible)
        Assert.True(Forms.Form4.Visible)
    End Sub

    <Theory>
    <InlineData(0, "Form6")>
    <InlineData(1, "Install_DE")>
    <InlineData(2, "Install_IT")>
    <InlineData(3, "Install_DK")>
    <InlineData(4, "Install_PL")>
    <InlineData(5, "Install_SP")>
    <InlineData(6, "Install_FR")>
    <InlineData(7, "Install_NO")>
    <InlineData(8, "Install_SW")>
    Public Sub DestinationNextStartsTheInstallPageOfTheChosenLanguage(choice As Integer, page As String)
        Forms.Form2.ComboBox1.SelectedIndex = choice
        Forms.Form5.Show()

        Forms.Form5.Button1.PerformClick()

        Assert.False(Forms.Form5.Visible)
        ' The install pages are Form6 subclasses, so exactly one visible page must be found.
        Dim shown = Assert.Single(ShownInstallPages())
        Assert.Equal(page, shown.Name)
        Assert.True(shown.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub InstallPageMovesToFinishWhenItsBarIsFull()
        Dim page = Forms.Install_DE
        page.Timer1.Interval = 1
        page.Show()
        page.Timer1.Enabled = True

        ' DoEvents pumps the message loop so that timer ticks run, and the deadline stops a hang.
        Dim deadline = DateTime.Now.AddSeconds(30)
        While page.Visible AndAlso DateTime.Now < deadline
            Application.DoEvents()
        End While

        Assert.False(page.Visible)
        Assert.False(page.Timer1.Enabled)
        Assert.Equal(page.ProgressBar1.Maximum, page.ProgressBar1.Value)
        Assert.True(Forms.Form8.Visible)
    End Sub
End Class
