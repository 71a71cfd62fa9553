<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Install_NO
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
        Me.TransparentRichTextBox1.Text = "Installerer Rise of the Tomb Raider. Vennligst vent..."
        '
        'Install_NO
        '
        Me.Name = "Install_NO"
        Me.Text = "Install_NO"
        Me.ResumeLayout(False)

    End Sub
End Class
