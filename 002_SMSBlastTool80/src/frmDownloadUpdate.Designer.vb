<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDownloadUpdate
    Inherits SMS_Blast_Tool_8._0.BaseForm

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
        Me.smsBlastDownloader = New SMS_Blast_Tool_8._0.smsBlastDownloader()
        Me.SuspendLayout()
        '
        'smsBlastDownloader
        '
        Me.smsBlastDownloader.BackColor = System.Drawing.Color.Transparent
        Me.smsBlastDownloader.Location = New System.Drawing.Point(6, 6)
        Me.smsBlastDownloader.Name = "smsBlastDownloader"
        Me.smsBlastDownloader.Size = New System.Drawing.Size(400, 210)
        Me.smsBlastDownloader.TabIndex = 0
        '
        'frmDownloadUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(412, 222)
        Me.Controls.Add(Me.smsBlastDownloader)
        Me.Name = "frmDownloadUpdate"
        Me.Text = "SMS Blast Tools Update"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents smsBlastDownloader As SMS_Blast_Tool_8._0.smsBlastDownloader
End Class
