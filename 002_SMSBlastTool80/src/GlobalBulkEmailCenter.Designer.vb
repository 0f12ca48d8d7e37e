<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GlobalBulkEmailCenter
    Inherits BaseForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GlobalBulkEmailCenter))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolComposeMail = New System.Windows.Forms.ToolStripButton
        Me.ToolInbox = New System.Windows.Forms.ToolStripButton
        Me.ToolMessageHistory = New System.Windows.Forms.ToolStripButton
        Me.ToolClose = New System.Windows.Forms.ToolStripButton
        Me.ClockI = New System.Windows.Forms.PictureBox
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Timers.Timer
        Me.components.Add(Me.Timer1)
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ClockI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = Global.SMS_Blast_Tool_8._0.My.Resources.Resources.Boarder
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolComposeMail, Me.ToolInbox, Me.ToolMessageHistory, Me.ToolClose})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(729, 38)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolComposeMail
        '
        Me.ToolComposeMail.BackColor = System.Drawing.Color.Transparent
        Me.ToolComposeMail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolComposeMail.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolComposeMail.ForeColor = System.Drawing.Color.White
        Me.ToolComposeMail.Image = CType(resources.GetObject("ToolComposeMail.Image"), System.Drawing.Image)
        Me.ToolComposeMail.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolComposeMail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolComposeMail.Name = "ToolComposeMail"
        Me.ToolComposeMail.Size = New System.Drawing.Size(88, 35)
        Me.ToolComposeMail.Text = "&Compose Mail"
        Me.ToolComposeMail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolComposeMail.ToolTipText = "Click To Continue"
        '
        'ToolInbox
        '
        Me.ToolInbox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolInbox.ForeColor = System.Drawing.Color.White
        Me.ToolInbox.Image = CType(resources.GetObject("ToolInbox.Image"), System.Drawing.Image)
        Me.ToolInbox.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolInbox.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolInbox.Name = "ToolInbox"
        Me.ToolInbox.Size = New System.Drawing.Size(66, 35)
        Me.ToolInbox.Text = "Mail &Inbox"
        Me.ToolInbox.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolInbox.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolMessageHistory
        '
        Me.ToolMessageHistory.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolMessageHistory.ForeColor = System.Drawing.Color.White
        Me.ToolMessageHistory.Image = CType(resources.GetObject("ToolMessageHistory.Image"), System.Drawing.Image)
        Me.ToolMessageHistory.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolMessageHistory.Name = "ToolMessageHistory"
        Me.ToolMessageHistory.Size = New System.Drawing.Size(79, 35)
        Me.ToolMessageHistory.Text = "&Mail Outbox"
        Me.ToolMessageHistory.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolClose
        '
        Me.ToolClose.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolClose.ForeColor = System.Drawing.Color.White
        Me.ToolClose.Image = CType(resources.GetObject("ToolClose.Image"), System.Drawing.Image)
        Me.ToolClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolClose.Name = "ToolClose"
        Me.ToolClose.Size = New System.Drawing.Size(40, 35)
        Me.ToolClose.Text = "&Close"
        Me.ToolClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ClockI
        '
        Me.ClockI.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ClockI.BackColor = System.Drawing.Color.Transparent
        Me.ClockI.BackgroundImage = CType(resources.GetObject("ClockI.BackgroundImage"), System.Drawing.Image)
        Me.ClockI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClockI.Location = New System.Drawing.Point(101, 52)
        Me.ClockI.Name = "ClockI"
        Me.ClockI.Size = New System.Drawing.Size(526, 520)
        Me.ClockI.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClockI.TabIndex = 10
        Me.ClockI.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000.0R
        Me.Timer1.SynchronizingObject = Me
        '
        'GlobalBulkEmailCenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 586)
        Me.Controls.Add(Me.ClockI)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = True
        Me.Name = "GlobalBulkEmailCenter"
        Me.ShowIcon = True
        Me.Text = "e-Mail Center"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ClockI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolComposeMail As System.Windows.Forms.ToolStripButton
    Friend WithEvents ClockI As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Timers.Timer
    Friend WithEvents ToolMessageHistory As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolInbox As System.Windows.Forms.ToolStripButton
End Class
