<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.front_install = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.front_support = New System.Windows.Forms.PictureBox()
        Me.front_exit = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.game_logo = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.front_install, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.front_support, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.front_exit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.game_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox6.Image = My.Resources.Resources.Play_grey
        Me.PictureBox6.Location = New System.Drawing.Point(78, 182)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(115, 19)
        Me.PictureBox6.TabIndex = 12
        Me.PictureBox6.TabStop = False
        '
        'front_install
        '
        Me.front_install.BackColor = System.Drawing.Color.Transparent
        Me.front_install.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.front_install.Image = My.Resources.Resources.Install_white
        Me.front_install.Location = New System.Drawing.Point(78, 206)
        Me.front_install.Name = "front_install"
        Me.front_install.Size = New System.Drawing.Size(115, 19)
        Me.front_install.TabIndex = 15
        Me.front_install.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox5.Image = My.Resources.Resources.Lang_grey
        Me.PictureBox5.Location = New System.Drawing.Point(78, 231)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(115, 19)
        Me.PictureBox5.TabIndex = 17
        Me.PictureBox5.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox10.Image = My.Resources.Resources.Options_grey
        Me.PictureBox10.Location = New System.Drawing.Point(78, 254)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(115, 19)
        Me.PictureBox10.TabIndex = 20
        Me.PictureBox10.TabStop = False
        '
        'front_support
        '
        Me.front_support.BackColor = System.Drawing.Color.Transparent
        Me.front_support.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.front_support.Image = My.Resources.Resources.support_white
        Me.front_support.Location = New System.Drawing.Point(78, 278)
        Me.front_support.Name = "front_support"
        Me.front_support.Size = New System.Drawing.Size(115, 19)
        Me.front_support.TabIndex = 23
        Me.front_support.TabStop = False
        '
        'front_exit
        '
        Me.front_exit.BackColor = System.Drawing.Color.Transparent
        Me.front_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.front_exit.Image = My.Resources.Resources.exit_1_white
        Me.front_exit.Location = New System.Drawing.Point(78, 302)
        Me.front_exit.Name = "front_exit"
        Me.front_exit.Size = New System.Drawing.Size(115, 19)
        Me.front_exit.TabIndex = 24
        Me.front_exit.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.bckg_intro_6
        Me.PictureBox1.Location = New System.Drawing.Point(78, 162)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(115, 190)
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'game_logo
        '
        Me.game_logo.BackColor = System.Drawing.Color.Transparent
        Me.game_logo.Location = New System.Drawing.Point(34, 385)
        Me.game_logo.Name = "game_logo"
        Me.game_logo.Size = New System.Drawing.Size(430, 90)
        Me.game_logo.TabIndex = 26
        Me.game_logo.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Rise_of_the_Tomb_Raider_1
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.game_logo)
        Me.Controls.Add(Me.front_exit)
        Me.Controls.Add(Me.front_support)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.front_install)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.front_install, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.front_support, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.front_exit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.game_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents front_install As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents front_support As PictureBox
    Friend WithEvents front_exit As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents game_logo As PictureBox
End Class
