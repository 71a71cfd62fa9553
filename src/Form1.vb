''' <summary>
''' Serves as the installer's opening screen: Install opens Form2, and Exit ends the program. Hover
''' and leave handlers swap each button's image between a bordered and a white picture. On load, it
''' reads the name, version, icon and images from SETTINGS and copies them onto this form and every
''' later installer screen. This is done once, before those screens appear, so they never need to
''' read SETTINGS themselves. Form2 is the one screen not branded here.
''' </summary>
Public Class Form1
    Private Sub front_install_Click(sender As Object, e As EventArgs) Handles front_install.Click
        ' Form2 opens without blocking, so this form stays live. The three front buttons are
        ' disabled so Form2 can't be opened twice and the program can't be exited from here
        ' meanwhile. Nothing in this form enables them again.
        Form2.Show()
        front_install.Enabled = False
        front_support.Enabled = False
        front_exit.Enabled = False
    End Sub

    Private Sub front_exit_Click(sender As Object, e As EventArgs) Handles front_exit.Click
        End
    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the button, not when it first enters.
    ''' MouseLeave restores the white image.
    ''' </summary>
    Private Sub front_install_MouseHover(sender As Object, e As EventArgs) Handles front_install.MouseHover
        front_install.Image = My.Resources.Install_border
    End Sub

    Private Sub front_install_MouseLeave(sender As Object, e As EventArgs) Handles front_install.MouseLeave
        front_install.Image = My.Resources.Install_white
    End Sub

    Private Sub front_support_MouseHover(sender As Object, e As EventArgs) Handles front_support.MouseHover
        front_support.Image = My.Resources.support_border
    End Sub

    Private Sub front_support_MouseLeave(sender As Object, e As EventArgs) Handles front_support.MouseLeave
        front_support.Image = My.Resources.support_white
    End Sub

    Private Sub front_exit_MouseHover(sender As Object, e As EventArgs) Handles front_exit.MouseHover
        front_exit.Image = My.Resources.exit_1_border
    End Sub

    Private Sub front_exit_MouseLeave(sender As Object, e As EventArgs) Handles front_exit.MouseLeave
        front_exit.Image = My.Resources.exit_1_white
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The window title is the game name joined directly to the version, with nothing between
        ' them. For example, a name of "Game" and a version of "v2" give "Gamev2", so any spacing
        ' must already be in those texts.
        Me.BackgroundImage = SETTINGS.entry_img.Image
        Me.Icon = SETTINGS.Icon
        Me.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        ' Touching Form3 and the screens after it uses their default instances, creating each one
        ' if needed. Their branding is therefore set before any of them is shown.
        Form3.BackgroundImage = SETTINGS.background_img.Image
        Form3.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Form3.Icon = SETTINGS.Icon
        Form3.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Form4.BackgroundImage = SETTINGS.background_img.Image
        Form4.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Form4.Icon = SETTINGS.Icon
        Form4.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Form5.BackgroundImage = SETTINGS.background_img.Image
        Form5.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Form5.Icon = SETTINGS.Icon
        Form5.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Form6.BackgroundImage = SETTINGS.background_img.Image
        Form6.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Form6.Icon = SETTINGS.Icon
        Form6.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        ' Each language install screen gets the same background, logo, icon and title as the
        ' numbered forms.
        Install_DE.BackgroundImage = SETTINGS.background_img.Image
        Install_DE.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Install_DE.Icon = SETTINGS.Icon
        Install_DE.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Install_IT.BackgroundImage = SETTINGS.background_img.Image
        Install_IT.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Install_IT.Icon = SETTINGS.Icon
        Install_IT.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Install_DK.BackgroundImage = SETTINGS.background_img.Image
        Install_DK.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Install_DK.Icon = SETTINGS.Icon
        Install_DK.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Install_PL.BackgroundImage = SETTINGS.background_img.Image
        Install_PL.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Install_PL.Icon = SETTINGS.Icon
        Install_PL.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Install_SP.BackgroundImage = SETTINGS.background_img.Image
        Install_SP.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Install_SP.Icon = SETTINGS.Icon
        Install_SP.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Install_FR.BackgroundImage = SETTINGS.background_img.Image
        Install_FR.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Install_FR.Icon = SETTINGS.Icon
        Install_FR.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Install_NO.BackgroundImage = SETTINGS.background_img.Image
        Install_NO.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Install_NO.Icon = SETTINGS.Icon
        Install_NO.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Install_SW.BackgroundImage = SETTINGS.background_img.Image
        Install_SW.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Install_SW.Icon = SETTINGS.Icon
        Install_SW.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        ' Form7 is given no icon here, so it keeps the one from its designer.
        Form7.BackgroundImage = SETTINGS.background_img.Image
        Form7.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Form7.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Form8.BackgroundImage = SETTINGS.background_img.Image
        Form8.game_logo.BackgroundImage = SETTINGS.logo_img.Image
        Form8.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
        Form8.Icon = SETTINGS.Icon
        ' Form9 receives only the title, not images or icon.
        Form9.Text = SETTINGS.Gamename.Text & SETTINGS.Ver.Text
    End Sub
End Class
