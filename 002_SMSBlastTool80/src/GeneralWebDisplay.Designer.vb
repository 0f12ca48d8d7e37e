<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeneralWebDisplay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GeneralWebDisplay))
        Me.Web1 = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.barForward = New System.Windows.Forms.ToolStripButton()
        Me.barBack = New System.Windows.Forms.ToolStripButton()
        Me.barRefresh = New System.Windows.Forms.ToolStripButton()
        Me.barStop = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        'Web1
        Me.Web1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Web1.Location = New System.Drawing.Point(0, 27)
        Me.Web1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web1.Name = "Web1"
        Me.Web1.Size = New System.Drawing.Size(758, 572)
        Me.Web1.TabIndex = 0
        'ToolStrip1
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.Boarder
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.barForward, Me.barBack, Me.barRefresh, Me.barStop})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(758, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        'barForward
        Me.barForward.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barForward.ForeColor = System.Drawing.Color.White
        Me.barForward.Image = CType(resources.GetObject("barForward.Image"), System.Drawing.Image)
        Me.barForward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.barForward.Name = "barForward"
        Me.barForward.Size = New System.Drawing.Size(70, 22)
        Me.barForward.Text = "&Forward"
        'barBack
        Me.barBack.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barBack.ForeColor = System.Drawing.Color.White
        Me.barBack.Image = CType(resources.GetObject("barBack.Image"), System.Drawing.Image)
        Me.barBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.barBack.Name = "barBack"
        Me.barBack.Size = New System.Drawing.Size(52, 22)
        Me.barBack.Text = "&Back"
        'barRefresh
        Me.barRefresh.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barRefresh.ForeColor = System.Drawing.Color.White
        Me.barRefresh.Image = CType(resources.GetObject("barRefresh.Image"), System.Drawing.Image)
        Me.barRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.barRefresh.Name = "barRefresh"
        Me.barRefresh.Size = New System.Drawing.Size(66, 22)
        Me.barRefresh.Text = "&Refresh"
        'barStop
        Me.barStop.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barStop.ForeColor = System.Drawing.Color.White
        Me.barStop.Image = CType(resources.GetObject("barStop.Image"), System.Drawing.Image)
        Me.barStop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.barStop.Name = "barStop"
        Me.barStop.Size = New System.Drawing.Size(51, 22)
        Me.barStop.Text = "&Stop"
        'GeneralWebDisplay
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(758, 597)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Web1)
        Me.MaximizeBox = True
        Me.Name = "GeneralWebDisplay"
        Me.ShowIcon = True
        Me.Text = "Currency Converter (Please wait....)"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Web1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents barForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents barBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents barRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents barStop As System.Windows.Forms.ToolStripButton
End Class
