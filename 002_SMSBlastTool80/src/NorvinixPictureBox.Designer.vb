<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NorvinixPictureBox
    Inherits System.Windows.Forms.PictureBox

    'Component overrides dispose to clean up the component list.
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
        components = New System.ComponentModel.Container
        PopupClick = New System.Windows.Forms.ContextMenuStrip(components)
        ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        ToolTip1 = New System.Windows.Forms.ToolTip(components)
        PopupClick.SuspendLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PopupClick
        '
        Me.PopupClick.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.PopupClick.Name = "PopupClick"
        Me.PopupClick.Size = New System.Drawing.Size(183, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(182, 22)
        Me.ToolStripMenuItem1.Text = "Insert Patient Photo"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(182, 22)
        Me.ToolStripMenuItem2.Text = "Clear Photo"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.PopupClick.ResumeLayout(False)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PopupClick As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
