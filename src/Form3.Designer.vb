<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TransparentRichTextBox4 = New InstallShield.TransparentRichTextBox()
        Me.TransparentRichTextBox3 = New InstallShield.TransparentRichTextBox()
        Me.TransparentRichTextBox2 = New InstallShield.TransparentRichTextBox()
        Me.TransparentRichTextBox1 = New InstallShield.TransparentRichTextBox()
        Me.game_logo = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.game_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.bckg_trans_2
        Me.PictureBox1.Location = New System.Drawing.Point(34, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(730, 330)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(575, 415)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 36
        Me.Button1.Text = "Next"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(678, 415)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 38
        Me.Button3.Text = "Exit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.bckg_trans_small_3
        Me.PictureBox2.Location = New System.Drawing.Point(481, 398)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(285, 55)
        Me.PictureBox2.TabIndex = 40
        Me.PictureBox2.TabStop = False
        '
        'TransparentRichTextBox4
        '
        Me.TransparentRichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransparentRichTextBox4.Enabled = False
        Me.TransparentRichTextBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TransparentRichTextBox4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TransparentRichTextBox4.Location = New System.Drawing.Point(135, 255)
        Me.TransparentRichTextBox4.Name = "TransparentRichTextBox4"
        Me.TransparentRichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.TransparentRichTextBox4.Size = New System.Drawing.Size(515, 19)
        Me.TransparentRichTextBox4.TabIndex = 43
        Me.TransparentRichTextBox4.Text = "Click Next to continue"
        '
        'TransparentRichTextBox3
        '
        Me.TransparentRichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransparentRichTextBox3.Enabled = False
        Me.TransparentRichTextBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TransparentRichTextBox3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TransparentRichTextBox3.Location = New System.Drawing.Point(135, 184)
        Me.TransparentRichTextBox3.Name = "TransparentRichTextBox3"
        Me.TransparentRichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.TransparentRichTextBox3.Size = New System.Drawing.Size(516, 65)
        Me.TransparentRichTextBox3.TabIndex = 42
        Me.TransparentRichTextBox3.Text = "It is recommended that you close all other applications before starting Setup. Th" & _
    "is will make it possible to update relevant system files without having to reboo" & _
    "t your computer"
        '
        'TransparentRichTextBox2
        '
        Me.TransparentRichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransparentRichTextBox2.Enabled = False
        Me.TransparentRichTextBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TransparentRichTextBox2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TransparentRichTextBox2.Location = New System.Drawing.Point(135, 132)
        Me.TransparentRichTextBox2.Name = "TransparentRichTextBox2"
        Me.TransparentRichTextBox2.ReadOnly = True
        Me.TransparentRichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.TransparentRichTextBox2.Size = New System.Drawing.Size(515, 46)
        Me.TransparentRichTextBox2.TabIndex = 41
        Me.TransparentRichTextBox2.TabStop = False
        Me.TransparentRichTextBox2.Text = "This Wizard will guide you through the installation process of Rise of the Tomb R" & _
    "aider"
        '
        'TransparentRichTextBox1
        '
        Me.TransparentRichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransparentRichTextBox1.Enabled = False
        Me.TransparentRichTextBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TransparentRichTextBox1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TransparentRichTextBox1.Location = New System.Drawing.Point(195, 65)
        Me.TransparentRichTextBox1.Name = "TransparentRichTextBox1"
        Me.TransparentRichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.TransparentRichTextBox1.Size = New System.Drawing.Size(430, 61)
        Me.TransparentRichTextBox1.TabIndex = 39
        Me.TransparentRichTextBox1.Text = "Rise of the Tomb Raider InstallShield Wizard v.1.2"
        '
        'game_logo
        '
        Me.game_logo.BackColor = System.Drawing.Color.Transparent
        Me.game_logo.Location = New System.Drawing.Point(34, 385)
        Me.game_logo.Name = "game_logo"
        Me.game_logo.Size = New System.Drawing.Size(430, 90)
        Me.game_logo.TabIndex = 44
        Me.game_logo.TabStop = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Rise_of_the_Tomb_Raider_1
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.game_logo)
        Me.Controls.Add(Me.TransparentRichTextBox4)
        Me.Controls.Add(Me.TransparentRichTextBox3)
        Me.Controls.Add(Me.TransparentRichTextBox2)
        Me.Controls.Add(Me.TransparentRichTextBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form3"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.game_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TransparentRichTextBox1 As InstallShield.TransparentRichTextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TransparentRichTextBox2 As InstallShield.TransparentRichTextBox
    Friend WithEvents TransparentRichTextBox3 As InstallShield.TransparentRichTextBox
    Friend WithEvents TransparentRichTextBox4 As InstallShield.TransparentRichTextBox
    Friend WithEvents game_logo As System.Windows.Forms.PictureBox
End Class
