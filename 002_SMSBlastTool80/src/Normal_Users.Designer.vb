<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Normal_Users
    Inherits SMS_Blast_Tool_8._0.X_Users

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Normal_Users
        '
        Me.Name = "Normal_Users"
        Me.Text = "Application User"
        Me.ResumeLayout(False)

    End Sub
End Class
