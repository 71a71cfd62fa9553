<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Install_DK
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
        Me.TransparentRichTextBox1.Text = "Installerer Rise of the Tomb Raider. Vent venligst..."
        '
        'Install_DK
        '
        Me.Name = "Install_DK"
        Me.Text = "Install_DK"
        Me.ResumeLayout(False)

    End Sub
End Class
