<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.game_logo = New System.Windows.Forms.PictureBox()
        Me.TransparentRichTextBox4 = New InstallShield.TransparentRichTextBox()
        Me.TransparentRichTextBox3 = New InstallShield.TransparentRichTextBox()
        Me.TransparentRichTextBox2 = New InstallShield.TransparentRichTextBox()
        Me.TransparentRichTextBox1 = New InstallShield.TransparentRichTextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PictureBox1.TabIndex = 46
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(678, 415)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 49
        Me.Button3.Text = "Exit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Location = New System.Drawing.Point(494, 415)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 48
        Me.Button2.Text = "Back"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(575, 415)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 47
        Me.Button1.Text = "Next"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.bckg_trans_small_3
        Me.PictureBox2.Location = New System.Drawing.Point(481, 398)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(285, 55)
        Me.PictureBox2.TabIndex = 50
        Me.PictureBox2.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(135, 217)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(450, 20)
        Me.TextBox1.TabIndex = 54
        Me.TextBox1.Text = "C:\Program Files (x86)\gamename"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.Location = New System.Drawing.Point(591, 215)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(97, 23)
        Me.Button4.TabIndex = 55
        Me.Button4.Text = "Browse..."
        Me.Button4.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = My.Resources.Resources.Folder_1
        Me.PictureBox3.Location = New System.Drawing.Point(135, 49)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 57
        Me.PictureBox3.TabStop = False
        '
        'FolderBrowserDialog1
        '
        '
        'game_logo
        '
        Me.game_logo.BackColor = System.Drawing.Color.Transparent
        Me.game_logo.Location = New System.Drawing.Point(34, 385)
        Me.game_logo.Name = "game_logo"
        Me.game_logo.Size = New System.Drawing.Size(430, 90)
        Me.game_logo.TabIndex = 58
        Me.game_logo.TabStop = False
        '
        'TransparentRichTextBox4
        '
        Me.TransparentRichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransparentRichTextBox4.Enabled = False
        Me.TransparentRichTextBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TransparentRichTextBox4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TransparentRichTextBox4.Location = New System.Drawing.Point(135, 298)
        Me.TransparentRichTextBox4.Name = "TransparentRichTextBox4"
        Me.TransparentRichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.TransparentRichTextBox4.Size = New System.Drawing.Size(450, 19)
        Me.TransparentRichTextBox4.TabIndex = 56
        Me.TransparentRichTextBox4.Text = "Disc Space Required: XX GB"
        '
        'TransparentRichTextBox3
        '
        Me.TransparentRichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransparentRichTextBox3.Enabled = False
        Me.TransparentRichTextBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TransparentRichTextBox3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TransparentRichTextBox3.Location = New System.Drawing.Point(135, 197)
        Me.TransparentRichTextBox3.Name = "TransparentRichTextBox3"
        Me.TransparentRichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.TransparentRichTextBox3.Size = New System.Drawing.Size(450, 19)
        Me.TransparentRichTextBox3.TabIndex = 53
        Me.TransparentRichTextBox3.Text = "Destination folder:"
        '
        'TransparentRichTextBox2
        '
        Me.TransparentRichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransparentRichTextBox2.Enabled = False
        Me.TransparentRichTextBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TransparentRichTextBox2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TransparentRichTextBox2.Location = New System.Drawing.Point(135, 126)
        Me.TransparentRichTextBox2.Name = "TransparentRichTextBox2"
        Me.TransparentRichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.TransparentRichTextBox2.Size = New System.Drawing.Size(493, 46)
        Me.TransparentRichTextBox2.TabIndex = 52
        Me.TransparentRichTextBox2.Text = "To install in a different folder, click Browse and select another folder. To cont" & _
    "inue, click Next."
        '
        'TransparentRichTextBox1
        '
        Me.TransparentRichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TransparentRichTextBox1.Enabled = False
        Me.TransparentRichTextBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TransparentRichTextBox1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TransparentRichTextBox1.Location = New System.Drawing.Point(181, 61)
        Me.TransparentRichTextBox1.Name = "TransparentRichTextBox1"
        Me.TransparentRichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.TransparentRichTextBox1.Size = New System.Drawing.Size(507, 16)
        Me.TransparentRichTextBox1.TabIndex = 51
        Me.TransparentRichTextBox1.Text = "Setup will install Rise of the Tomb Raider into the following folder."
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Rise_of_the_Tomb_Raider_1
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.game_logo)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.TransparentRichTextBox4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TransparentRichTextBox3)
        Me.Controls.Add(Me.TransparentRichTextBox2)
        Me.Controls.Add(Me.TransparentRichTextBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form5"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.game_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TransparentRichTextBox1 As InstallShield.TransparentRichTextBox
    Friend WithEvents TransparentRichTextBox2 As InstallShield.TransparentRichTextBox
    Friend WithEvents TransparentRichTextBox3 As InstallShield.TransparentRichTextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TransparentRichTextBox4 As InstallShield.TransparentRichTextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents game_logo As System.Windows.Forms.PictureBox
End Class
