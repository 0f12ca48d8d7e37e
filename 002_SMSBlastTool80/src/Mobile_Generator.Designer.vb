<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mobile_Generator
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboProvider = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CboNetworkID = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtQty = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtMaxDigit = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.btnGenerate = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnCopy = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnDeleteGSM = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(12, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Select Network Provider "
        '
        'cboProvider
        '
        Me.cboProvider.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboProvider.CommandText = "select distinct Carrier from GSMProviders"
        Me.cboProvider.Location = New System.Drawing.Point(180, 14)
        Me.cboProvider.Name = "cboProvider"
        Me.cboProvider.SelectOnly = True
        Me.cboProvider.Size = New System.Drawing.Size(250, 24)
        Me.cboProvider.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(12, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Select Unique Network ID"
        '
        'CboNetworkID
        '
        Me.CboNetworkID.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.CboNetworkID.CommandText = ""
        Me.CboNetworkID.Location = New System.Drawing.Point(180, 46)
        Me.CboNetworkID.Name = "CboNetworkID"
        Me.CboNetworkID.SelectOnly = True
        Me.CboNetworkID.Size = New System.Drawing.Size(250, 24)
        Me.CboNetworkID.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Quantity To Generate"
        '
        'txtQty
        '
        Me.txtQty.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.NumbersOnly
        Me.txtQty.Location = New System.Drawing.Point(180, 78)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(80, 22)
        Me.txtQty.TabIndex = 2
        Me.txtQty.Text = "100"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(270, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Max mobile digit"
        '
        'txtMaxDigit
        '
        Me.txtMaxDigit.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.NumbersOnly
        Me.txtMaxDigit.Location = New System.Drawing.Point(390, 78)
        Me.txtMaxDigit.Name = "txtMaxDigit"
        Me.txtMaxDigit.Size = New System.Drawing.Size(40, 22)
        Me.txtMaxDigit.TabIndex = 3
        Me.txtMaxDigit.Text = "11"
        Me.txtMaxDigit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnGenerate
        '
        Me.btnGenerate.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnGenerate.Location = New System.Drawing.Point(12, 114)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnGenerate.Size = New System.Drawing.Size(133, 36)
        Me.btnGenerate.TabIndex = 4
        Me.btnGenerate.Text = "&Generate"
        '
        'btnCopy
        '
        Me.btnCopy.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnCopy.Location = New System.Drawing.Point(151, 114)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnCopy.Size = New System.Drawing.Size(133, 36)
        Me.btnCopy.TabIndex = 5
        Me.btnCopy.Text = "Copy To &Group"
        '
        'btnDeleteGSM
        '
        Me.btnDeleteGSM.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDeleteGSM.Location = New System.Drawing.Point(290, 114)
        Me.btnDeleteGSM.Name = "btnDeleteGSM"
        Me.btnDeleteGSM.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.DeleteImageButton
        Me.btnDeleteGSM.Size = New System.Drawing.Size(140, 36)
        Me.btnDeleteGSM.TabIndex = 6
        Me.btnDeleteGSM.Text = "&Delete Generated"
        '
        'btnClose
        '
        Me.btnClose.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.btnClose.frm = Me
        Me.btnClose.Location = New System.Drawing.Point(297, 156)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnClose.Size = New System.Drawing.Size(133, 36)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "C&lose"
        '
        'Mobile_Generator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 202)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboProvider)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CboNetworkID)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtMaxDigit)
        Me.Controls.Add(Me.btnGenerate)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnDeleteGSM)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "Mobile_Generator"
        Me.Text = "Mobile Generator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboProvider As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CboNetworkID As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtQty As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMaxDigit As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnGenerate As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnCopy As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDeleteGSM As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnClose As SMS_Blast_Tool_8._0.NorvinixButton
End Class
