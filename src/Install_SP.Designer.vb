<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Install_SP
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
        Me.TransparentRichTextBox1.Text = "Instalando Rise of the Tomb Raider. Por favor, espere..."
        '
        'Install_SP
        '
        Me.Name = "Install_SP"
        Me.Text = "Install_SP"
        Me.ResumeLayout(False)

    End Sub
End Class
