<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Install_FR
    Inherits InstallShield.Form6

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'TransparentRichTextBox1
        '
        Me.TransparentRichTextBox1.Text = "Installation de Rise of the Tomb Raider en cours. Veuillez patienter..."
        '
        'Install_FR
        '
        Me.Name = "Install_FR"
        Me.Text = "Install_FR"
        Me.ResumeLayout(False)

    End Sub
End Class
