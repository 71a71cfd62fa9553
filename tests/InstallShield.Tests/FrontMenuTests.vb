''' <summary>
''' Tests the front menu form and the exit prompt through their default instances, with each test
''' starting from fresh forms. The branding test fills SETTINGS first and then shows Form1, whose
''' load must copy the title, logo and background onto every page. Mouse and click events are raised
''' through Fire, so the hover checks need no real input and no shown window.
''' </summary>
Public Class FrontMenuTests
    Inherits WizardTest

    <Fact>
    Public Sub Form1BrandsItselfAndEveryPageFromSettings()
        ' A fresh bitmap lets Assert.Same prove that each page received this exact logo instance.
        Dim logo As New Bitmap(4, 4)
        Forms.SETTINGS.Gamename.Text = "Game"
        Forms.SETTINGS.Ver.Text = "2.5"
        Forms.SETTINGS.logo_img.Image = logo

        Forms.Form1.Show()

        Assert.Same(Forms.SETTINGS.entry_img.Image, Forms.Form1.BackgroundImage)
        Assert.Same(Forms.SETTINGS.Icon, Forms.Form1.Icon)
        ' The title joins name and version with no separator, so "Game" and "2.5" give "Game2.5".
        Assert.Equal("Game2.5", Forms.Form1.Text)
        Dim pages As Form() = {Forms.Form3, Forms.Form4, Forms.Form5, Forms.Form6, Forms.Install_DE, Forms.Install_IT,
            Forms.Install_DK, Forms.Install_PL, Forms.Install_SP, Forms.Install_FR, Forms.Install_NO, Forms.Install_SW,
            Forms.Form7, Forms.Form8}
        For Each page In pages
            Assert.Equal("Game2.5", page.Text)
            Assert.Same(logo, page.Controls("game_logo").BackgroundImage)
            Assert.Same(Forms.SETTINGS.background_img.Image, page.BackgroundImage)
        Next
        Assert.Equal("Game2.5", Forms.Form9.Text)
    End Sub

    <Fact>
    Public Sub FrontItemsShowTheirBorderOnHoverAndTheirWhiteImageOnLeave()
        Dim form = Forms.Form1
        HoverAndLeave(form.front_install, InstallShield.My.Resources.Install_border, InstallShield.My.Resources.Install_white)
        HoverAndLeave(form.front_support, InstallShield.My.Resources.support_border, InstallShield.My.Resources.support_white)
        HoverAndLeave(form.front_exit, InstallShield.My.Resources.exit_1_border, InstallShield.My.Resources.exit_1_white)
    End Sub

    Private Shared Sub HoverAndLeave(item As PictureBox, border As Bitmap, white As Bitmap)
        Fire(item, "MouseHover")
        ' Hover must set the border image and leave must set the white one, compared by
        ' first-pixel colour.
        Assert.Equal(Colour(border), Colour(item.Image))
        Fire(item, "MouseLeave")
        Assert.Equal(Colour(white), Colour(item.Image))
    End Sub

    <Fact>
    Public Sub InstallOpensTheLanguageDialogAndDisablesTheFrontButtons()
        Forms.Form1.Show()

        Fire(Forms.Form1.front_install, "Click")

        Assert.True(Forms.Form2.Visible)
        Assert.False(Forms.Form1.front_install.Enabled)
        Assert.False(Forms.Form1.front_support.Enabled)
        Assert.False(Forms.Form1.front_exit.Enabled)
    End Sub

    <Fact>
    Public Sub ExitPromptTurnsItsTextBlackOnLoadAndNoHidesIt()
        Dim prompt = Forms.Form9
        ' Setting red beforehand proves that the black comes from the prompt's load and not from a
        ' default.
        prompt.TransparentRichTextBox1.ForeColor = Color.Red

        prompt.Show()
        prompt.TransparentRichTextBox1.SelectAll()
        Assert.Equal(Color.Black.ToArgb(), prompt.TransparentRichTextBox1.SelectionColor.ToArgb())

        ' Button2 must hide the prompt.
        prompt.Button2.PerformClick()
        Assert.False(prompt.Visible)
    End Sub
End Class
