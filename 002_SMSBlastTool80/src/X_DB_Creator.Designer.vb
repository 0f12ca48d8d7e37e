<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class X_DB_Creator
    Inherits BaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PBar = New System.Windows.Forms.ProgressBar
        Me.PleaseWait1 = New PleaseWait
        CType(Me.PleaseWait1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBar
        '
        Me.PBar.Location = New System.Drawing.Point(12, 34)
        Me.PBar.Name = "PBar"
        Me.PBar.Size = New System.Drawing.Size(484, 31)
        Me.PBar.TabIndex = 0
        '
        'PleaseWait1
        '
        Me.PleaseWait1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PleaseWait1.BackColor = System.Drawing.Color.Transparent
        Me.PleaseWait1.LabelBackColor = System.Drawing.Color.Transparent
        Me.PleaseWait1.Labelfont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PleaseWait1.LabelForeColor = System.Drawing.Color.Red
        Me.PleaseWait1.LabelName = "Please wait while database objects are created "
        Me.PleaseWait1.Location = New System.Drawing.Point(89, 8)
        Me.PleaseWait1.Name = "PleaseWait1"
        Me.PleaseWait1.ShowEngine = False
        Me.PleaseWait1.Size = New System.Drawing.Size(322, 22)
        Me.PleaseWait1.Start = False
        Me.PleaseWait1.TabIndex = 1
        Me.PleaseWait1.TabStop = False
        '
        'X_DB_Creator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 92)
        Me.Controls.Add(Me.PleaseWait1)
        Me.Controls.Add(Me.PBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "X_DB_Creator"
        Me.ShowIcon = False
        Me.Text = "DB Creator"
        CType(Me.PleaseWait1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PBar As System.Windows.Forms.ProgressBar
    Friend WithEvents PleaseWait1 As PleaseWait
End Class
