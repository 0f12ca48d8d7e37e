<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewClient4Reseller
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
        Me.NorvinixLabel1 = New SMS_Blast_Tool_8._0.NorvinixLabel()
        Me.txtRUniqueCode = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixLabel2 = New SMS_Blast_Tool_8._0.NorvinixLabel()
        Me.txtRUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixLabel3 = New SMS_Blast_Tool_8._0.NorvinixLabel()
        Me.txtRPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixLabel6 = New SMS_Blast_Tool_8._0.NorvinixLabel()
        Me.txtCUniqueCode = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.btnConnect = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.SuspendLayout()
        '
        'NorvinixLabel1
        '
        Me.NorvinixLabel1.AutoSize = True
        Me.NorvinixLabel1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel1.Location = New System.Drawing.Point(12, 15)
        Me.NorvinixLabel1.Name = "NorvinixLabel1"
        Me.NorvinixLabel1.TabIndex = 6
        Me.NorvinixLabel1.Text = "Reseller Code:"
        '
        'txtRUniqueCode
        '
        Me.txtRUniqueCode.Location = New System.Drawing.Point(150, 12)
        Me.txtRUniqueCode.Name = "txtRUniqueCode"
        Me.txtRUniqueCode.Size = New System.Drawing.Size(220, 22)
        Me.txtRUniqueCode.TabIndex = 0
        '
        'NorvinixLabel2
        '
        Me.NorvinixLabel2.AutoSize = True
        Me.NorvinixLabel2.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel2.Location = New System.Drawing.Point(12, 43)
        Me.NorvinixLabel2.Name = "NorvinixLabel2"
        Me.NorvinixLabel2.TabIndex = 7
        Me.NorvinixLabel2.Text = "Reseller Username:"
        '
        'txtRUsername
        '
        Me.txtRUsername.Location = New System.Drawing.Point(150, 40)
        Me.txtRUsername.Name = "txtRUsername"
        Me.txtRUsername.Size = New System.Drawing.Size(220, 22)
        Me.txtRUsername.TabIndex = 1
        '
        'NorvinixLabel3
        '
        Me.NorvinixLabel3.AutoSize = True
        Me.NorvinixLabel3.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel3.Location = New System.Drawing.Point(12, 71)
        Me.NorvinixLabel3.Name = "NorvinixLabel3"
        Me.NorvinixLabel3.TabIndex = 8
        Me.NorvinixLabel3.Text = "Reseller Password:"
        '
        'txtRPassword
        '
        Me.txtRPassword.Location = New System.Drawing.Point(150, 68)
        Me.txtRPassword.Name = "txtRPassword"
        Me.txtRPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(38)
        Me.txtRPassword.Size = New System.Drawing.Size(220, 22)
        Me.txtRPassword.TabIndex = 2
        '
        'NorvinixLabel6
        '
        Me.NorvinixLabel6.AutoSize = True
        Me.NorvinixLabel6.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel6.Location = New System.Drawing.Point(12, 99)
        Me.NorvinixLabel6.Name = "NorvinixLabel6"
        Me.NorvinixLabel6.TabIndex = 9
        Me.NorvinixLabel6.Text = "Client Code:"
        '
        'txtCUniqueCode
        '
        Me.txtCUniqueCode.Location = New System.Drawing.Point(150, 96)
        Me.txtCUniqueCode.Name = "txtCUniqueCode"
        Me.txtCUniqueCode.Size = New System.Drawing.Size(220, 22)
        Me.txtCUniqueCode.TabIndex = 3
        '
        'btnConnect
        '
        Me.btnConnect.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnConnect.Location = New System.Drawing.Point(98, 130)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnConnect.Size = New System.Drawing.Size(133, 36)
        Me.btnConnect.TabIndex = 4
        Me.btnConnect.Text = "Move Client"
        '
        'btnClose
        '
        Me.btnClose.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.btnClose.frm = Me
        Me.btnClose.Location = New System.Drawing.Point(237, 130)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnClose.Size = New System.Drawing.Size(133, 36)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "C&lose"
        '
        'NewClient4Reseller
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 176)
        Me.Controls.Add(Me.NorvinixLabel1)
        Me.Controls.Add(Me.txtRUniqueCode)
        Me.Controls.Add(Me.NorvinixLabel2)
        Me.Controls.Add(Me.txtRUsername)
        Me.Controls.Add(Me.NorvinixLabel3)
        Me.Controls.Add(Me.txtRPassword)
        Me.Controls.Add(Me.NorvinixLabel6)
        Me.Controls.Add(Me.txtCUniqueCode)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "NewClient4Reseller"
        Me.Text = "Point A Client To Your Account"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NorvinixLabel1 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents txtRUniqueCode As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixLabel2 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents txtRUsername As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixLabel3 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents txtRPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixLabel6 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents txtCUniqueCode As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnConnect As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnClose As SMS_Blast_Tool_8._0.NorvinixButton
End Class
