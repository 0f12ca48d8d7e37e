<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RGBColorSelector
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
        Me.picSample = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.hbarRed = New System.Windows.Forms.HScrollBar
        Me.hbarGreen = New System.Windows.Forms.HScrollBar
        Me.Label2 = New System.Windows.Forms.Label
        Me.hbarBlue = New System.Windows.Forms.HScrollBar
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.picSample, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picSample
        '
        Me.picSample.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picSample.Location = New System.Drawing.Point(304, 0)
        Me.picSample.Name = "picSample"
        Me.picSample.Size = New System.Drawing.Size(88, 88)
        Me.picSample.TabIndex = 0
        Me.picSample.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Red"
        '
        'hbarRed
        '
        Me.hbarRed.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hbarRed.LargeChange = 20
        Me.hbarRed.Location = New System.Drawing.Point(48, 0)
        Me.hbarRed.Maximum = 274
        Me.hbarRed.Name = "hbarRed"
        Me.hbarRed.Size = New System.Drawing.Size(248, 24)
        Me.hbarRed.TabIndex = 2
        '
        'hbarGreen
        '
        Me.hbarGreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hbarGreen.LargeChange = 20
        Me.hbarGreen.Location = New System.Drawing.Point(48, 32)
        Me.hbarGreen.Maximum = 274
        Me.hbarGreen.Name = "hbarGreen"
        Me.hbarGreen.Size = New System.Drawing.Size(248, 24)
        Me.hbarGreen.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(0, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Green"
        '
        'hbarBlue
        '
        Me.hbarBlue.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hbarBlue.LargeChange = 20
        Me.hbarBlue.Location = New System.Drawing.Point(48, 64)
        Me.hbarBlue.Maximum = 274
        Me.hbarBlue.Name = "hbarBlue"
        Me.hbarBlue.Size = New System.Drawing.Size(248, 24)
        Me.hbarBlue.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(0, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Blue"
        '
        'RGBColorSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.hbarBlue)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.hbarGreen)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.hbarRed)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.picSample)
        Me.Name = "RGBColorSelector"
        Me.Size = New System.Drawing.Size(394, 88)
        CType(Me.picSample, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picSample As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents hbarRed As System.Windows.Forms.HScrollBar
    Friend WithEvents hbarGreen As System.Windows.Forms.HScrollBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents hbarBlue As System.Windows.Forms.HScrollBar
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
