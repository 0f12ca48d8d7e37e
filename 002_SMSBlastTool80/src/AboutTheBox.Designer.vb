<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutTheBox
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutTheBox))
        Me.LinkAddress = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.NorvinixLabel3 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LinkEmail = New System.Windows.Forms.LinkLabel
        Me.NorvinixLabel4 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.LinkMobile = New System.Windows.Forms.LinkLabel
        Me.NorvinixLabel2 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.NorvinixLabel6 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.linkCompanyName = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.SuspendLayout()
        '
        'LinkAddress
        '
        Me.LinkAddress.BackColor = System.Drawing.Color.Transparent
        Me.LinkAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkAddress.Interval = 100
        Me.LinkAddress.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.LinkAddress.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.LinkAddress.Location = New System.Drawing.Point(79, 83)
        Me.LinkAddress.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.LinkAddress.MotionSpeed = 1
        Me.LinkAddress.Name = "LinkAddress"
        Me.LinkAddress.Size = New System.Drawing.Size(442, 35)
        Me.LinkAddress.StartLabelMotion = False
        Me.LinkAddress.TabIndex = 45
        Me.LinkAddress.Text = "C Address"
        Me.LinkAddress.ToolTipBallon = True
        Me.LinkAddress.ToolTipValue = ""
        '
        'NorvinixLabel3
        '
        Me.NorvinixLabel3.AutoSize = True
        Me.NorvinixLabel3.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel3.Interval = 100
        Me.NorvinixLabel3.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel3.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel3.Location = New System.Drawing.Point(6, 30)
        Me.NorvinixLabel3.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel3.MotionSpeed = 1
        Me.NorvinixLabel3.Name = "NorvinixLabel3"
        Me.NorvinixLabel3.Size = New System.Drawing.Size(45, 14)
        Me.NorvinixLabel3.StartLabelMotion = False
        Me.NorvinixLabel3.TabIndex = 47
        Me.NorvinixLabel3.Text = "Mobile:"
        Me.NorvinixLabel3.ToolTipBallon = True
        Me.NorvinixLabel3.ToolTipValue = ""
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'LinkEmail
        '
        Me.LinkEmail.AutoSize = True
        Me.LinkEmail.BackColor = System.Drawing.Color.Transparent
        Me.LinkEmail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkEmail.Location = New System.Drawing.Point(79, 54)
        Me.LinkEmail.Name = "LinkEmail"
        Me.LinkEmail.Size = New System.Drawing.Size(45, 14)
        Me.LinkEmail.TabIndex = 61
        Me.LinkEmail.TabStop = True
        Me.LinkEmail.Text = "C Email"
        '
        'NorvinixLabel4
        '
        Me.NorvinixLabel4.AutoSize = True
        Me.NorvinixLabel4.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel4.Interval = 100
        Me.NorvinixLabel4.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel4.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel4.Location = New System.Drawing.Point(6, 54)
        Me.NorvinixLabel4.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel4.MotionSpeed = 1
        Me.NorvinixLabel4.Name = "NorvinixLabel4"
        Me.NorvinixLabel4.Size = New System.Drawing.Size(46, 14)
        Me.NorvinixLabel4.StartLabelMotion = False
        Me.NorvinixLabel4.TabIndex = 62
        Me.NorvinixLabel4.Text = "E-mail: "
        Me.NorvinixLabel4.ToolTipBallon = True
        Me.NorvinixLabel4.ToolTipValue = ""
        '
        'LinkMobile
        '
        Me.LinkMobile.AutoSize = True
        Me.LinkMobile.BackColor = System.Drawing.Color.Transparent
        Me.LinkMobile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkMobile.Location = New System.Drawing.Point(79, 30)
        Me.LinkMobile.Name = "LinkMobile"
        Me.LinkMobile.Size = New System.Drawing.Size(48, 14)
        Me.LinkMobile.TabIndex = 63
        Me.LinkMobile.TabStop = True
        Me.LinkMobile.Text = "CMobile"
        '
        'NorvinixLabel2
        '
        Me.NorvinixLabel2.AutoSize = True
        Me.NorvinixLabel2.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel2.Interval = 100
        Me.NorvinixLabel2.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel2.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel2.Location = New System.Drawing.Point(5, 83)
        Me.NorvinixLabel2.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel2.MotionSpeed = 1
        Me.NorvinixLabel2.Name = "NorvinixLabel2"
        Me.NorvinixLabel2.Size = New System.Drawing.Size(54, 14)
        Me.NorvinixLabel2.StartLabelMotion = False
        Me.NorvinixLabel2.TabIndex = 64
        Me.NorvinixLabel2.Text = "Address:"
        Me.NorvinixLabel2.ToolTipBallon = True
        Me.NorvinixLabel2.ToolTipValue = ""
        '
        'NorvinixLabel6
        '
        Me.NorvinixLabel6.AutoSize = True
        Me.NorvinixLabel6.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel6.Interval = 100
        Me.NorvinixLabel6.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel6.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel6.Location = New System.Drawing.Point(5, 9)
        Me.NorvinixLabel6.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel6.MotionSpeed = 1
        Me.NorvinixLabel6.Name = "NorvinixLabel6"
        Me.NorvinixLabel6.Size = New System.Drawing.Size(61, 14)
        Me.NorvinixLabel6.StartLabelMotion = False
        Me.NorvinixLabel6.TabIndex = 66
        Me.NorvinixLabel6.Text = "Company:"
        Me.NorvinixLabel6.ToolTipBallon = True
        Me.NorvinixLabel6.ToolTipValue = ""
        '
        'linkCompanyName
        '
        Me.linkCompanyName.AutoSize = True
        Me.linkCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.linkCompanyName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkCompanyName.Interval = 100
        Me.linkCompanyName.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.linkCompanyName.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.linkCompanyName.Location = New System.Drawing.Point(79, 9)
        Me.linkCompanyName.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.linkCompanyName.MotionSpeed = 1
        Me.linkCompanyName.Name = "linkCompanyName"
        Me.linkCompanyName.Size = New System.Drawing.Size(45, 14)
        Me.linkCompanyName.StartLabelMotion = False
        Me.linkCompanyName.TabIndex = 65
        Me.linkCompanyName.Text = "CName"
        Me.linkCompanyName.ToolTipBallon = True
        Me.linkCompanyName.ToolTipValue = ""
        '
        'AboutTheBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(523, 123)
        Me.Controls.Add(Me.NorvinixLabel6)
        Me.Controls.Add(Me.linkCompanyName)
        Me.Controls.Add(Me.NorvinixLabel2)
        Me.Controls.Add(Me.LinkMobile)
        Me.Controls.Add(Me.NorvinixLabel4)
        Me.Controls.Add(Me.LinkEmail)
        Me.Controls.Add(Me.NorvinixLabel3)
        Me.Controls.Add(Me.LinkAddress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MinimizeBox = False
        Me.Name = "AboutTheBox"
        Me.Tag = "E-Mail: "
        Me.Text = "About US"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkAddress As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents NorvinixLabel3 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LinkEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents NorvinixLabel4 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents LinkMobile As System.Windows.Forms.LinkLabel
    Friend WithEvents NorvinixLabel2 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents NorvinixLabel6 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents linkCompanyName As SMS_Blast_Tool_8._0.NorvinixLabel

End Class
