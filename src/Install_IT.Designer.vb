<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Install_IT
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
        Me.TransparentRichTextBox1.Text = "Installazione di Rise of the Tomb Raider in corso. Attendere..."
        '
        'Install_IT
        '
        Me.Name = "Install_IT"
        Me.Text = "Install_IT"
        Me.ResumeLayout(False)

    End Sub
End Class
