<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrtSetting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdCaptionFont = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdCaptionFont
        '
        Me.cmdCaptionFont.BackgroundImage = My.Resources.Resources.Search
        Me.cmdCaptionFont.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdCaptionFont.Location = New System.Drawing.Point(12, 12)
        Me.cmdCaptionFont.Name = "cmdCaptionFont"
        Me.cmdCaptionFont.Size = New System.Drawing.Size(20, 21)
        Me.cmdCaptionFont.TabIndex = 0
        '
        'PrtSetting
        '
        Me.ClientSize = New System.Drawing.Size(200, 60)
        Me.Controls.Add(Me.cmdCaptionFont)
        Me.Name = "PrtSetting"
        Me.Text = "Print Setting"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdCaptionFont As System.Windows.Forms.Button
End Class
