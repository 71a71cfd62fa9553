<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Install_PL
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
        Me.TransparentRichTextBox1.Text = "Instalowanie Rise of the Tomb Raider. Proszę czekać..."
        '
        'Install_PL
        '
        Me.Name = "Install_PL"
        Me.Text = "Install_PL"
        Me.ResumeLayout(False)

    End Sub
End Class
