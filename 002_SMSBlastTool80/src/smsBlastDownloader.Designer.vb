<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class smsBlastDownloader
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.txtFilesToDownload = New System.Windows.Forms.TextBox()
        Me.btnDownload = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtFilesToDownload
        '
        Me.txtFilesToDownload.Location = New System.Drawing.Point(3, 3)
        Me.txtFilesToDownload.Multiline = True
        Me.txtFilesToDownload.Name = "txtFilesToDownload"
        Me.txtFilesToDownload.ReadOnly = True
        Me.txtFilesToDownload.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFilesToDownload.Size = New System.Drawing.Size(394, 160)
        Me.txtFilesToDownload.TabIndex = 0
        '
        'btnDownload
        '
        Me.btnDownload.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDownload.Location = New System.Drawing.Point(264, 169)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnDownload.Size = New System.Drawing.Size(133, 36)
        Me.btnDownload.TabIndex = 1
        Me.btnDownload.Text = "&Download"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Location = New System.Drawing.Point(3, 180)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.TabIndex = 2
        '
        'smsBlastDownloader
        '
        Me.Controls.Add(Me.txtFilesToDownload)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.lblStatus)
        Me.Name = "smsBlastDownloader"
        Me.Size = New System.Drawing.Size(400, 210)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFilesToDownload As System.Windows.Forms.TextBox
    Friend WithEvents btnDownload As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents lblStatus As System.Windows.Forms.Label
End Class
