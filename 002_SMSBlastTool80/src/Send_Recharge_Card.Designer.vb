<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Send_Recharge_Card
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtName = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.grd = New System.Windows.Forms.DataGridView()
        Me.colMobile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEmail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAddRow = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnSMS = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Sender's Name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(120, 12)
        Me.txtName.MaxLength = 11
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(200, 22)
        Me.txtName.TabIndex = 0
        '
        'grd
        '
        Me.grd.AllowUserToAddRows = False
        Me.grd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colMobile, Me.colAmount, Me.colUnit, Me.colEmail})
        Me.grd.Location = New System.Drawing.Point(12, 42)
        Me.grd.Name = "grd"
        Me.grd.RowHeadersVisible = False
        Me.grd.Size = New System.Drawing.Size(560, 260)
        Me.grd.TabIndex = 1
        Me.grd.RowCount = 1
        '
        'colMobile
        '
        Me.colMobile.HeaderText = "Mobile"
        Me.colMobile.Name = "colMobile"
        '
        'colAmount
        '
        Me.colAmount.HeaderText = "Amount"
        Me.colAmount.Name = "colAmount"
        '
        'colUnit
        '
        Me.colUnit.HeaderText = "Unit"
        Me.colUnit.Name = "colUnit"
        '
        'colEmail
        '
        Me.colEmail.HeaderText = "E-mail"
        Me.colEmail.Name = "colEmail"
        '
        'btnAddRow
        '
        Me.btnAddRow.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnAddRow.Location = New System.Drawing.Point(12, 310)
        Me.btnAddRow.Name = "btnAddRow"
        Me.btnAddRow.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.btnAddRow.Size = New System.Drawing.Size(133, 36)
        Me.btnAddRow.TabIndex = 2
        Me.btnAddRow.Text = "&Add Row"
        '
        'btnSMS
        '
        Me.btnSMS.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSMS.Location = New System.Drawing.Point(300, 310)
        Me.btnSMS.Name = "btnSMS"
        Me.btnSMS.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSMS.Size = New System.Drawing.Size(133, 36)
        Me.btnSMS.TabIndex = 3
        Me.btnSMS.Text = "&Send"
        '
        'btnClose
        '
        Me.btnClose.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.btnClose.frm = Me
        Me.btnClose.Location = New System.Drawing.Point(439, 310)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnClose.Size = New System.Drawing.Size(133, 36)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "C&lose"
        '
        'Send_Recharge_Card
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 356)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.btnAddRow)
        Me.Controls.Add(Me.btnSMS)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "Send_Recharge_Card"
        Me.Text = "Send Recharge Card"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents grd As System.Windows.Forms.DataGridView
    Friend WithEvents colMobile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEmail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnAddRow As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSMS As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnClose As SMS_Blast_Tool_8._0.NorvinixButton
End Class
