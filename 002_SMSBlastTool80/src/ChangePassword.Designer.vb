<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangePassword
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
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSaveRecord = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtOldPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtNewPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtUserName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.SuspendLayout()
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.AutoNumberGrid = True
        Me.NorvinixButton1.BackColor = System.Drawing.Color.White
        Me.NorvinixButton1.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton1.CanGenerate = False
        Me.NorvinixButton1.ClearAfterSaving = True
        Me.NorvinixButton1.CommandText = ""
        Me.NorvinixButton1.ControlCaption = "&Save Record"
        Me.NorvinixButton1.DeleteSQL = ""
        Me.NorvinixButton1.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton1.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.NorvinixButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton1.ForeColor = System.Drawing.Color.Black
        Me.NorvinixButton1.frm = Me
        Me.NorvinixButton1.frmContainingFunction = Nothing
        Me.NorvinixButton1.GenSQLUsingTable = ""
        Me.NorvinixButton1.GrdView = Nothing
        Me.NorvinixButton1.HoverImage = Nothing
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(219, 99)
        Me.NorvinixButton1.Method2InvokeAfterDelete = ""
        Me.NorvinixButton1.Method2InvokeAfterInsert = "Print_Report"
        Me.NorvinixButton1.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton1.Method2InvokeOnDelete = ""
        Me.NorvinixButton1.Method2InvokeOnInsert = "Perform_Generate"
        Me.NorvinixButton1.Method2InvokeOnUpdate = ""
        Me.NorvinixButton1.Name = "NorvinixButton1"
        Me.NorvinixButton1.ProcessStatus = ""
        Me.NorvinixButton1.ReLoadData = True
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(97, 31)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 0
        Me.NorvinixButton1.TableName = ""
        Me.NorvinixButton1.TestB4InsertSQL = False
        Me.NorvinixButton1.Text = "C&lose"
        Me.NorvinixButton1.ToolTipBallon = True
        Me.NorvinixButton1.ToolTipValue = ""
        Me.NorvinixButton1.UpdateCaption = "&Update Record"
        Me.NorvinixButton1.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton1.UseVisualStyleBackColor = False
        Me.NorvinixButton1.WhereClause4Update = ""
        '
        'btnSaveRecord
        '
        Me.btnSaveRecord.AutoNumberGrid = True
        Me.btnSaveRecord.BackColor = System.Drawing.Color.White
        Me.btnSaveRecord.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSaveRecord.CanGenerate = False
        Me.btnSaveRecord.ClearAfterSaving = True
        Me.btnSaveRecord.CommandText = ""
        Me.btnSaveRecord.ControlCaption = "&Save Record"
        Me.btnSaveRecord.DeleteSQL = ""
        Me.btnSaveRecord.DeleteSQLClauseControl = Nothing
        Me.btnSaveRecord.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSaveRecord.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnSaveRecord.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveRecord.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSaveRecord.frmContainingFunction = Nothing
        Me.btnSaveRecord.GenSQLUsingTable = ""
        Me.btnSaveRecord.GrdView = Nothing
        Me.btnSaveRecord.HoverImage = Nothing
        Me.btnSaveRecord.InsertOrUpdate = False
        Me.btnSaveRecord.LeaveImage = Nothing
        Me.btnSaveRecord.Location = New System.Drawing.Point(77, 99)
        Me.btnSaveRecord.Method2InvokeAfterDelete = ""
        Me.btnSaveRecord.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSaveRecord.Method2InvokeAfterUpdate = ""
        Me.btnSaveRecord.Method2InvokeOnDelete = ""
        Me.btnSaveRecord.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSaveRecord.Method2InvokeOnUpdate = ""
        Me.btnSaveRecord.Name = "btnSaveRecord"
        Me.btnSaveRecord.ProcessStatus = ""
        Me.btnSaveRecord.ReLoadData = True
        Me.btnSaveRecord.ShowGridFillStatus = False
        Me.btnSaveRecord.Size = New System.Drawing.Size(124, 31)
        Me.btnSaveRecord.SQL4DataManipulation = Nothing
        Me.btnSaveRecord.TabIndex = 1
        Me.btnSaveRecord.TableName = ""
        Me.btnSaveRecord.TestB4InsertSQL = False
        Me.btnSaveRecord.Text = "&Save Record"
        Me.btnSaveRecord.ToolTipBallon = True
        Me.btnSaveRecord.ToolTipValue = ""
        Me.btnSaveRecord.UpdateCaption = "&Update Record"
        Me.btnSaveRecord.UserWhereClauseFromGrid4Delete = False
        Me.btnSaveRecord.UseVisualStyleBackColor = False
        Me.btnSaveRecord.WhereClause4Update = ""
        '
        'txtOldPassword
        '
        Me.txtOldPassword.AllowCaption = False
        Me.txtOldPassword.AllowFormating = False
        Me.txtOldPassword.Authenticate = False
        Me.txtOldPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtOldPassword.AutoSeachSeperator = "///???\\\"
        Me.txtOldPassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtOldPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtOldPassword.BaseField = ""
        Me.txtOldPassword.BaseSQL4Unique = "Select * from UserSecurity "
        Me.txtOldPassword.BaseSQL4UniqueRestricted = ""
        Me.txtOldPassword.BaseSQL4UniqueTabbed = False
        Me.txtOldPassword.CaptionMsg = ""
        Me.txtOldPassword.Control2Change = Nothing
        Me.txtOldPassword.ControlObjectDisplayCaption = Nothing
        Me.txtOldPassword.ConvertToDisplayWord = Nothing
        Me.txtOldPassword.Currency = ""
        Me.txtOldPassword.DecryptPassword = False
        Me.txtOldPassword.dotSide = ""
        Me.txtOldPassword.EnableEnterSearch = False
        Me.txtOldPassword.EncryptPassword = False
        Me.txtOldPassword.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOldPassword.FormatString = "{0:N}"
        Me.txtOldPassword.GrdView = Nothing
        Me.txtOldPassword.HoldingFilePath = False
        Me.txtOldPassword.Location = New System.Drawing.Point(136, 12)
        Me.txtOldPassword.Name = "txtOldPassword"
        Me.txtOldPassword.NoClearStatus = False
        Me.txtOldPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtOldPassword.SaveOnPressEnter = False
        Me.txtOldPassword.SearchAutoComplete = ""
        Me.txtOldPassword.SearchAutoCompleteAllow = False
        Me.txtOldPassword.Size = New System.Drawing.Size(183, 22)
        Me.txtOldPassword.SQLStore = ""
        Me.txtOldPassword.SQLTag = ""
        Me.txtOldPassword.TabIndex = 2
        Me.txtOldPassword.ToolTipBallon = True
        Me.txtOldPassword.ToolTipValue = ""
        Me.txtOldPassword.UndoCurrencyFormat = False
        Me.txtOldPassword.ValueErrorMsg = ""
        Me.txtOldPassword.ValueIsUnique = False
        '
        'txtNewPassword
        '
        Me.txtNewPassword.AllowCaption = False
        Me.txtNewPassword.AllowFormating = False
        Me.txtNewPassword.Authenticate = False
        Me.txtNewPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtNewPassword.AutoSeachSeperator = "///???\\\"
        Me.txtNewPassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtNewPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtNewPassword.BaseField = ""
        Me.txtNewPassword.BaseSQL4Unique = "Select * from UserSecurity "
        Me.txtNewPassword.BaseSQL4UniqueRestricted = ""
        Me.txtNewPassword.BaseSQL4UniqueTabbed = False
        Me.txtNewPassword.CaptionMsg = ""
        Me.txtNewPassword.Control2Change = Nothing
        Me.txtNewPassword.ControlObjectDisplayCaption = Nothing
        Me.txtNewPassword.ConvertToDisplayWord = Nothing
        Me.txtNewPassword.Currency = ""
        Me.txtNewPassword.DecryptPassword = False
        Me.txtNewPassword.dotSide = ""
        Me.txtNewPassword.EnableEnterSearch = False
        Me.txtNewPassword.EncryptPassword = False
        Me.txtNewPassword.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewPassword.FormatString = "{0:N}"
        Me.txtNewPassword.GrdView = Nothing
        Me.txtNewPassword.HoldingFilePath = False
        Me.txtNewPassword.Location = New System.Drawing.Point(136, 57)
        Me.txtNewPassword.Name = "txtNewPassword"
        Me.txtNewPassword.NoClearStatus = False
        Me.txtNewPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNewPassword.SaveOnPressEnter = False
        Me.txtNewPassword.SearchAutoComplete = ""
        Me.txtNewPassword.SearchAutoCompleteAllow = False
        Me.txtNewPassword.Size = New System.Drawing.Size(180, 22)
        Me.txtNewPassword.SQLStore = ""
        Me.txtNewPassword.SQLTag = ""
        Me.txtNewPassword.TabIndex = 3
        Me.txtNewPassword.ToolTipBallon = True
        Me.txtNewPassword.ToolTipValue = ""
        Me.txtNewPassword.UndoCurrencyFormat = False
        Me.txtNewPassword.ValueErrorMsg = ""
        Me.txtNewPassword.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 14)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Enter Old Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 14)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Enter New Password"
        '
        'txtUserName
        '
        Me.txtUserName.AllowCaption = False
        Me.txtUserName.AllowFormating = False
        Me.txtUserName.Authenticate = False
        Me.txtUserName.AuthenticateMsg = "Required data have not being entered"
        Me.txtUserName.AutoSeachSeperator = "///???\\\"
        Me.txtUserName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtUserName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUserName.BaseField = ""
        Me.txtUserName.BaseSQL4Unique = "Select * from UserSecurity "
        Me.txtUserName.BaseSQL4UniqueRestricted = ""
        Me.txtUserName.BaseSQL4UniqueTabbed = False
        Me.txtUserName.CaptionMsg = ""
        Me.txtUserName.Control2Change = Nothing
        Me.txtUserName.ControlObjectDisplayCaption = Nothing
        Me.txtUserName.ConvertToDisplayWord = Nothing
        Me.txtUserName.Currency = ""
        Me.txtUserName.DecryptPassword = False
        Me.txtUserName.dotSide = ""
        Me.txtUserName.EnableEnterSearch = False
        Me.txtUserName.EncryptPassword = False
        Me.txtUserName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.FormatString = "{0:N}"
        Me.txtUserName.GrdView = Nothing
        Me.txtUserName.HoldingFilePath = False
        Me.txtUserName.Location = New System.Drawing.Point(343, 108)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.NoClearStatus = False
        Me.txtUserName.SaveOnPressEnter = False
        Me.txtUserName.SearchAutoComplete = ""
        Me.txtUserName.SearchAutoCompleteAllow = False
        Me.txtUserName.Size = New System.Drawing.Size(73, 22)
        Me.txtUserName.SQLStore = ""
        Me.txtUserName.SQLTag = ""
        Me.txtUserName.TabIndex = 6
        Me.txtUserName.ToolTipBallon = True
        Me.txtUserName.ToolTipValue = ""
        Me.txtUserName.UndoCurrencyFormat = False
        Me.txtUserName.ValueErrorMsg = ""
        Me.txtUserName.ValueIsUnique = False
        '
        'ChangePassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(327, 138)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNewPassword)
        Me.Controls.Add(Me.txtOldPassword)
        Me.Controls.Add(Me.btnSaveRecord)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Name = "ChangePassword"
        Me.Text = "Change Password"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNewPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtOldPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnSaveRecord As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtUserName As SMS_Blast_Tool_8._0.NorvinixTextBox
End Class
