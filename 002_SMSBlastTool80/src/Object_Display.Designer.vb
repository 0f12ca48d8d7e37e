<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Object_Display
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Object_Display))
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
    Me.ToolSaveAs = New System.Windows.Forms.ToolStripButton
    Me.ToolPageSetup = New System.Windows.Forms.ToolStripButton
    Me.PrinterSetup = New System.Windows.Forms.ToolStripButton
    Me.ToolPrintPreview = New System.Windows.Forms.ToolStripButton
    Me.ToolPrint = New System.Windows.Forms.ToolStripButton
    Me.ToolClose = New System.Windows.Forms.ToolStripButton
    Me.ObjectBrowser = New System.Windows.Forms.WebBrowser
    Me.Panel1.SuspendLayout()
    Me.ToolStrip1.SuspendLayout()
    Me.SuspendLayout()
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.Panel1.BackgroundImage = My.Resources.Resources.Boarder
    Me.Panel1.Controls.Add(Me.ToolStrip1)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(781, 29)
    Me.Panel1.TabIndex = 1
    '
    'ToolStrip1
    '
    Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
    Me.ToolStrip1.BackgroundImage = My.Resources.Resources.Boarder
    Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolSaveAs, Me.ToolPageSetup, Me.PrinterSetup, Me.ToolPrintPreview, Me.ToolPrint, Me.ToolClose})
    Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
    Me.ToolStrip1.Name = "ToolStrip1"
    Me.ToolStrip1.Size = New System.Drawing.Size(781, 25)
    Me.ToolStrip1.TabIndex = 0
    Me.ToolStrip1.Text = "ToolStrip1"
    '
    'ToolSaveAs
    '
    Me.ToolSaveAs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolSaveAs.ForeColor = System.Drawing.Color.White
    Me.ToolSaveAs.Image = CType(resources.GetObject("ToolSaveAs.Image"), System.Drawing.Image)
    Me.ToolSaveAs.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolSaveAs.Name = "ToolSaveAs"
    Me.ToolSaveAs.Size = New System.Drawing.Size(67, 22)
    Me.ToolSaveAs.Text = "Save &As"
    '
    'ToolPageSetup
    '
    Me.ToolPageSetup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolPageSetup.ForeColor = System.Drawing.Color.White
    Me.ToolPageSetup.Image = CType(resources.GetObject("ToolPageSetup.Image"), System.Drawing.Image)
    Me.ToolPageSetup.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolPageSetup.Name = "ToolPageSetup"
    Me.ToolPageSetup.Size = New System.Drawing.Size(86, 22)
    Me.ToolPageSetup.Text = "Page &Setup"
    '
    'PrinterSetup
    '
    Me.PrinterSetup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.PrinterSetup.ForeColor = System.Drawing.Color.White
    Me.PrinterSetup.Image = CType(resources.GetObject("PrinterSetup.Image"), System.Drawing.Image)
    Me.PrinterSetup.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.PrinterSetup.Name = "PrinterSetup"
    Me.PrinterSetup.Size = New System.Drawing.Size(95, 22)
    Me.PrinterSetup.Text = "Printer S&etup"
    '
    'ToolPrintPreview
    '
    Me.ToolPrintPreview.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolPrintPreview.ForeColor = System.Drawing.Color.White
    Me.ToolPrintPreview.Image = CType(resources.GetObject("ToolPrintPreview.Image"), System.Drawing.Image)
    Me.ToolPrintPreview.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolPrintPreview.Name = "ToolPrintPreview"
    Me.ToolPrintPreview.Size = New System.Drawing.Size(96, 22)
    Me.ToolPrintPreview.Text = "Print Pre&view"
    '
    'ToolPrint
    '
    Me.ToolPrint.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolPrint.ForeColor = System.Drawing.Color.White
    Me.ToolPrint.Image = CType(resources.GetObject("ToolPrint.Image"), System.Drawing.Image)
    Me.ToolPrint.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolPrint.Name = "ToolPrint"
    Me.ToolPrint.Size = New System.Drawing.Size(52, 22)
    Me.ToolPrint.Text = "&Print"
    '
    'ToolClose
    '
    Me.ToolClose.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ToolClose.ForeColor = System.Drawing.Color.White
    Me.ToolClose.Image = CType(resources.GetObject("ToolClose.Image"), System.Drawing.Image)
    Me.ToolClose.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.ToolClose.Name = "ToolClose"
    Me.ToolClose.Size = New System.Drawing.Size(56, 22)
    Me.ToolClose.Text = "&Close"
    '
    'ObjectBrowser
    '
    Me.ObjectBrowser.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ObjectBrowser.Location = New System.Drawing.Point(0, 29)
    Me.ObjectBrowser.MinimumSize = New System.Drawing.Size(23, 21)
    Me.ObjectBrowser.Name = "ObjectBrowser"
    Me.ObjectBrowser.Size = New System.Drawing.Size(781, 522)
    Me.ObjectBrowser.TabIndex = 2
    '
    'Object_Display
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(781, 551)
    Me.Controls.Add(Me.ObjectBrowser)
    Me.Controls.Add(Me.Panel1)
    Me.MaximizeBox = True
    Me.Name = "Object_Display"
    Me.ShowIcon = True
    Me.Text = "Document Viewer"
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    Me.ToolStrip1.ResumeLayout(False)
    Me.ToolStrip1.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
  Friend WithEvents ToolSaveAs As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolPageSetup As System.Windows.Forms.ToolStripButton
  Friend WithEvents PrinterSetup As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolPrintPreview As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolPrint As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolClose As System.Windows.Forms.ToolStripButton
  Friend WithEvents ObjectBrowser As System.Windows.Forms.WebBrowser
End Class
