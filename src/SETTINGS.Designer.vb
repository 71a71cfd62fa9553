<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SETTINGS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SETTINGS))
        Me.entry_img = New System.Windows.Forms.PictureBox()
        Me.background_img = New System.Windows.Forms.PictureBox()
        Me.logo_img = New System.Windows.Forms.PictureBox()
        Me.Gamename = New System.Windows.Forms.TextBox()
        Me.Ver = New System.Windows.Forms.TextBox()
        CType(Me.entry_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.background_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.logo_img, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'entry_img
        '
        Me.entry_img.Image = My.Resources.Resources.Rise_of_the_Tomb_Raider_1
        Me.entry_img.Location = New System.Drawing.Point(12, 12)
        Me.entry_img.Name = "entry_img"
        Me.entry_img.Size = New System.Drawing.Size(160, 100)
        Me.entry_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.entry_img.TabIndex = 0
        Me.entry_img.TabStop = False
        '
        'background_img
        '
        Me.background_img.Image = My.Resources.Resources.Rise_of_the_Tomb_Raider_1
        Me.background_img.Location = New System.Drawing.Point(178, 12)
        Me.background_img.Name = "background_img"
        Me.background_img.Size = New System.Drawing.Size(160, 100)
        Me.background_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.background_img.TabIndex = 1
        Me.background_img.TabStop = False
        '
        'logo_img
        '
        Me.logo_img.Image = CType(resources.GetObject("logo_img.Image"), System.Drawing.Image)
        Me.logo_img.Location = New System.Drawing.Point(344, 12)
        Me.logo_img.Name = "logo_img"
        Me.logo_img.Size = New System.Drawing.Size(160, 100)
        Me.logo_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.logo_img.TabIndex = 2
        Me.logo_img.TabStop = False
        '
        'Gamename
        '
        Me.Gamename.Location = New System.Drawing.Point(12, 118)
        Me.Gamename.Name = "Gamename"
        Me.Gamename.Size = New System.Drawing.Size(326, 20)
        Me.Gamename.TabIndex = 3
        Me.Gamename.Text = "Rise of the Tomb Raider"
        '
        'Ver
        '
        Me.Ver.Location = New System.Drawing.Point(344, 118)
        Me.Ver.Name = "Ver"
        Me.Ver.Size = New System.Drawing.Size(160, 20)
        Me.Ver.TabIndex = 4
        Me.Ver.Text = "1.0"
        '
        'SETTINGS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 150)
        Me.Controls.Add(Me.Ver)
        Me.Controls.Add(Me.Gamename)
        Me.Controls.Add(Me.logo_img)
        Me.Controls.Add(Me.background_img)
        Me.Controls.Add(Me.entry_img)
        Me.Name = "SETTINGS"
        Me.Text = "SETTINGS"
        CType(Me.entry_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.background_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.logo_img, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents entry_img As System.Windows.Forms.PictureBox
    Friend WithEvents background_img As System.Windows.Forms.PictureBox
    Friend WithEvents logo_img As System.Windows.Forms.PictureBox
    Friend WithEvents Gamename As System.Windows.Forms.TextBox
    Friend WithEvents Ver As System.Windows.Forms.TextBox
End Class
