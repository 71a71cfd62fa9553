<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BUTTONS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BUTTONS))
        Me.button_it = New System.Windows.Forms.PictureBox()
        Me.exit1_border = New System.Windows.Forms.PictureBox()
        Me.exit1_white = New System.Windows.Forms.PictureBox()
        Me.support_border = New System.Windows.Forms.PictureBox()
        Me.support_white = New System.Windows.Forms.PictureBox()
        Me.options_border = New System.Windows.Forms.PictureBox()
        Me.options_white = New System.Windows.Forms.PictureBox()
        Me.language_border = New System.Windows.Forms.PictureBox()
        Me.language_white = New System.Windows.Forms.PictureBox()
        Me.language_grey = New System.Windows.Forms.PictureBox()
        Me.options_grey = New System.Windows.Forms.PictureBox()
        Me.install_border = New System.Windows.Forms.PictureBox()
        Me.install_white = New System.Windows.Forms.PictureBox()
        Me.install_grey = New System.Windows.Forms.PictureBox()
        Me.play_border = New System.Windows.Forms.PictureBox()
        Me.play_white = New System.Windows.Forms.PictureBox()
        Me.play_grey = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        CType(Me.button_it, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.exit1_border, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.exit1_white, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.support_border, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.support_white, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.options_border, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.options_white, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.language_border, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.language_white, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.language_grey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.options_grey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.install_border, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.install_white, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.install_grey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.play_border, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.play_white, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.play_grey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'button_it
        '
        Me.button_it.BackColor = System.Drawing.Color.Transparent
        Me.button_it.Image = My.Resources.Resources.button_it
        Me.button_it.Location = New System.Drawing.Point(502, 173)
        Me.button_it.Name = "button_it"
        Me.button_it.Size = New System.Drawing.Size(275, 45)
        Me.button_it.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.button_it.TabIndex = 30
        Me.button_it.TabStop = False
        '
        'exit1_border
        '
        Me.exit1_border.BackgroundImage = CType(resources.GetObject("exit1_border.BackgroundImage"), System.Drawing.Image)
        Me.exit1_border.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.exit1_border.Location = New System.Drawing.Point(159, 189)
        Me.exit1_border.Name = "exit1_border"
        Me.exit1_border.Size = New System.Drawing.Size(115, 19)
        Me.exit1_border.TabIndex = 29
        Me.exit1_border.TabStop = False
        '
        'exit1_white
        '
        Me.exit1_white.BackgroundImage = CType(resources.GetObject("exit1_white.BackgroundImage"), System.Drawing.Image)
        Me.exit1_white.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.exit1_white.Location = New System.Drawing.Point(38, 189)
        Me.exit1_white.Name = "exit1_white"
        Me.exit1_white.Size = New System.Drawing.Size(115, 19)
        Me.exit1_white.TabIndex = 28
        Me.exit1_white.TabStop = False
        '
        'support_border
        '
        Me.support_border.BackgroundImage = CType(resources.GetObject("support_border.BackgroundImage"), System.Drawing.Image)
        Me.support_border.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.support_border.Location = New System.Drawing.Point(159, 164)
        Me.support_border.Name = "support_border"
        Me.support_border.Size = New System.Drawing.Size(115, 19)
        Me.support_border.TabIndex = 27
        Me.support_border.TabStop = False
        '
        'support_white
        '
        Me.support_white.BackgroundImage = CType(resources.GetObject("support_white.BackgroundImage"), System.Drawing.Image)
        Me.support_white.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.support_white.Location = New System.Drawing.Point(38, 159)
        Me.support_white.Name = "support_white"
        Me.support_white.Size = New System.Drawing.Size(115, 19)
        Me.support_white.TabIndex = 26
        Me.support_white.TabStop = False
        '
        'options_border
        '
        Me.options_border.BackgroundImage = CType(resources.GetObject("options_border.BackgroundImage"), System.Drawing.Image)
        Me.options_border.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.options_border.Location = New System.Drawing.Point(280, 134)
        Me.options_border.Name = "options_border"
        Me.options_border.Size = New System.Drawing.Size(115, 19)
        Me.options_border.TabIndex = 25
        Me.options_border.TabStop = False
        '
        'options_white
        '
        Me.options_white.BackgroundImage = CType(resources.GetObject("options_white.BackgroundImage"), System.Drawing.Image)
        Me.options_white.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.options_white.Location = New System.Drawing.Point(159, 134)
        Me.options_white.Name = "options_white"
        Me.options_white.Size = New System.Drawing.Size(115, 19)
        Me.options_white.TabIndex = 24
        Me.options_white.TabStop = False
        '
        'language_border
        '
        Me.language_border.BackgroundImage = CType(resources.GetObject("language_border.BackgroundImage"), System.Drawing.Image)
        Me.language_border.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.language_border.Location = New System.Drawing.Point(280, 104)
        Me.language_border.Name = "language_border"
        Me.language_border.Size = New System.Drawing.Size(115, 19)
        Me.language_border.TabIndex = 23
        Me.language_border.TabStop = False
        '
        'language_white
        '
        Me.language_white.BackgroundImage = CType(resources.GetObject("language_white.BackgroundImage"), System.Drawing.Image)
        Me.language_white.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.language_white.Location = New System.Drawing.Point(159, 104)
        Me.language_white.Name = "language_white"
        Me.language_white.Size = New System.Drawing.Size(115, 19)
        Me.language_white.TabIndex = 22
        Me.language_white.TabStop = False
        '
        'language_grey
        '
        Me.language_grey.BackgroundImage = CType(resources.GetObject("language_grey.BackgroundImage"), System.Drawing.Image)
        Me.language_grey.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.language_grey.Location = New System.Drawing.Point(38, 104)
        Me.language_grey.Name = "language_grey"
        Me.language_grey.Size = New System.Drawing.Size(115, 19)
        Me.language_grey.TabIndex = 21
        Me.language_grey.TabStop = False
        '
        'options_grey
        '
        Me.options_grey.BackgroundImage = CType(resources.GetObject("options_grey.BackgroundImage"), System.Drawing.Image)
        Me.options_grey.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.options_grey.Location = New System.Drawing.Point(38, 134)
        Me.options_grey.Name = "options_grey"
        Me.options_grey.Size = New System.Drawing.Size(115, 19)
        Me.options_grey.TabIndex = 20
        Me.options_grey.TabStop = False
        '
        'install_border
        '
        Me.install_border.BackgroundImage = CType(resources.GetObject("install_border.BackgroundImage"), System.Drawing.Image)
        Me.install_border.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.install_border.Location = New System.Drawing.Point(280, 74)
        Me.install_border.Name = "install_border"
        Me.install_border.Size = New System.Drawing.Size(115, 19)
        Me.install_border.TabIndex = 19
        Me.install_border.TabStop = False
        '
        'install_white
        '
        Me.install_white.BackgroundImage = CType(resources.GetObject("install_white.BackgroundImage"), System.Drawing.Image)
        Me.install_white.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.install_white.Location = New System.Drawing.Point(159, 74)
        Me.install_white.Name = "install_white"
        Me.install_white.Size = New System.Drawing.Size(115, 19)
        Me.install_white.TabIndex = 18
        Me.install_white.TabStop = False
        '
        'install_grey
        '
        Me.install_grey.BackgroundImage = CType(resources.GetObject("install_grey.BackgroundImage"), System.Drawing.Image)
        Me.install_grey.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.install_grey.Location = New System.Drawing.Point(38, 74)
        Me.install_grey.Name = "install_grey"
        Me.install_grey.Size = New System.Drawing.Size(115, 19)
        Me.install_grey.TabIndex = 17
        Me.install_grey.TabStop = False
        '
        'play_border
        '
        Me.play_border.BackColor = System.Drawing.Color.Transparent
        Me.play_border.BackgroundImage = CType(resources.GetObject("play_border.BackgroundImage"), System.Drawing.Image)
        Me.play_border.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.play_border.Location = New System.Drawing.Point(280, 44)
        Me.play_border.Name = "play_border"
        Me.play_border.Size = New System.Drawing.Size(115, 19)
        Me.play_border.TabIndex = 16
        Me.play_border.TabStop = False
        '
        'play_white
        '
        Me.play_white.BackColor = System.Drawing.Color.Transparent
        Me.play_white.BackgroundImage = CType(resources.GetObject("play_white.BackgroundImage"), System.Drawing.Image)
        Me.play_white.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.play_white.Location = New System.Drawing.Point(159, 44)
        Me.play_white.Name = "play_white"
        Me.play_white.Size = New System.Drawing.Size(115, 19)
        Me.play_white.TabIndex = 15
        Me.play_white.TabStop = False
        '
        'play_grey
        '
        Me.play_grey.BackColor = System.Drawing.Color.Transparent
        Me.play_grey.BackgroundImage = CType(resources.GetObject("play_grey.BackgroundImage"), System.Drawing.Image)
        Me.play_grey.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.play_grey.Location = New System.Drawing.Point(38, 44)
        Me.play_grey.Name = "play_grey"
        Me.play_grey.Size = New System.Drawing.Size(115, 19)
        Me.play_grey.TabIndex = 14
        Me.play_grey.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.button_de
        Me.PictureBox1.Location = New System.Drawing.Point(502, 122)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(275, 45)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.button_en
        Me.PictureBox2.Location = New System.Drawing.Point(502, 71)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(275, 45)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 32
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.button_dk
        Me.PictureBox3.Location = New System.Drawing.Point(502, 224)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(275, 45)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 33
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = My.Resources.Resources.button_fr
        Me.PictureBox4.Location = New System.Drawing.Point(502, 275)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(275, 45)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 34
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = My.Resources.Resources.button_no
        Me.PictureBox5.Location = New System.Drawing.Point(783, 71)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(275, 45)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 35
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = My.Resources.Resources.button_pl
        Me.PictureBox6.Location = New System.Drawing.Point(783, 122)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(275, 45)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 36
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = My.Resources.Resources.button_sp
        Me.PictureBox7.Location = New System.Drawing.Point(783, 173)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(275, 45)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 37
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.Image = My.Resources.Resources.button_sw
        Me.PictureBox8.Location = New System.Drawing.Point(783, 224)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(275, 45)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 38
        Me.PictureBox8.TabStop = False
        '
        'BUTTONS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(1560, 450)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.button_it)
        Me.Controls.Add(Me.exit1_border)
        Me.Controls.Add(Me.exit1_white)
        Me.Controls.Add(Me.support_border)
        Me.Controls.Add(Me.support_white)
        Me.Controls.Add(Me.options_border)
        Me.Controls.Add(Me.options_white)
        Me.Controls.Add(Me.language_border)
        Me.Controls.Add(Me.language_white)
        Me.Controls.Add(Me.language_grey)
        Me.Controls.Add(Me.options_grey)
        Me.Controls.Add(Me.install_border)
        Me.Controls.Add(Me.install_white)
        Me.Controls.Add(Me.install_grey)
        Me.Controls.Add(Me.play_border)
        Me.Controls.Add(Me.play_white)
        Me.Controls.Add(Me.play_grey)
        Me.Name = "BUTTONS"
        Me.Text = "Form2"
        CType(Me.button_it, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.exit1_border, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.exit1_white, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.support_border, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.support_white, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.options_border, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.options_white, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.language_border, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.language_white, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.language_grey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.options_grey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.install_border, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.install_white, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.install_grey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.play_border, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.play_white, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.play_grey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents play_grey As PictureBox
    Friend WithEvents play_white As PictureBox
    Friend WithEvents play_border As PictureBox
    Friend WithEvents install_grey As PictureBox
    Friend WithEvents install_white As PictureBox
    Friend WithEvents install_border As PictureBox
    Friend WithEvents options_grey As PictureBox
    Friend WithEvents language_grey As PictureBox
    Friend WithEvents language_white As PictureBox
    Friend WithEvents language_border As PictureBox
    Friend WithEvents options_white As PictureBox
    Friend WithEvents options_border As PictureBox
    Friend WithEvents support_white As PictureBox
    Friend WithEvents support_border As PictureBox
    Friend WithEvents exit1_white As PictureBox
    Friend WithEvents exit1_border As PictureBox
    Friend WithEvents button_it As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
End Class
