<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Install_SW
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
        Me.TransparentRichTextBox1.Text = "Installerar Rise of the Tomb Raider. Vänligen vänta..."
        '
        'Install_SW
        '
        Me.Name = "Install_SW"
        Me.Text = "Install_SW"
        Me.ResumeLayout(False)

    End Sub
End Class
