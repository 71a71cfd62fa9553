<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Install_DE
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
        Me.TransparentRichTextBox1.Text = "Rise of the Tomb Raider wird installiert. Bitte warten..."
        '
        'Install_DE
        '
        Me.Name = "Install_DE"
        Me.Text = "Install_DE"
        Me.ResumeLayout(False)

    End Sub
End Class
