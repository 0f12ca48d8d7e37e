<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
    Inherits SMS_Blast_Tool_8._0.BaseForm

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
        Me.txtPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtUserName = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnLogin = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.lnkForgottenWebPassword = New System.Windows.Forms.LinkLabel()
        Me.lnkResetPassword = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'txtPassword
        '
        Me.txtPassword.AllowCaption = False
        Me.txtPassword.AllowFormating = False
        Me.txtPassword.Authenticate = False
        Me.txtPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtPassword.AutoSeachSeperator = "///???\\\"
        Me.txtPassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtPassword.BackColorLostFocus = System.Drawing.Color.Empty
        Me.txtPassword.BaseField = ""
        Me.txtPassword.BaseSQL4Unique = ""
        Me.txtPassword.BaseSQL4UniqueRestricted = ""
        Me.txtPassword.BaseSQL4UniqueTabbed = False
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPassword.CaptionMsg = Nothing
        Me.txtPassword.Control2Change = Nothing
        Me.txtPassword.ControlObjectDisplayCaption = Nothing
        Me.txtPassword.ConvertToDisplayWord = Nothing
        Me.txtPassword.Currency = Nothing
        Me.txtPassword.DecryptPassword = False
        Me.txtPassword.dotSide = Nothing
        Me.txtPassword.EnableEnterSearch = False
        Me.txtPassword.EncryptPassword = False
        Me.txtPassword.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtPassword.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic)
        Me.txtPassword.FontOnNone = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic)
        Me.txtPassword.FontOnPassword = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtPassword.FontOnUsername = Nothing
        Me.txtPassword.FormatString = Nothing
        Me.txtPassword.GrdView = Nothing
        Me.txtPassword.HoldingFilePath = False
        Me.txtPassword.HoverControl = Nothing
        Me.txtPassword.HoverMessage = ""
        Me.txtPassword.HoverMessageLeave = ""
        Me.txtPassword.Location = New System.Drawing.Point(34, 47)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.NoClearStatus = False
        Me.txtPassword.PasswordCaption = "Enter Password"
        Me.txtPassword.SaveOnPressEnter = False
        Me.txtPassword.SearchAutoComplete = ""
        Me.txtPassword.SearchAutoCompleteAllow = False
        Me.txtPassword.Size = New System.Drawing.Size(166, 27)
        Me.txtPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextPassword
        Me.txtPassword.SQLStore = Nothing
        Me.txtPassword.SQLTag = Nothing
        Me.txtPassword.TabIndex = 1
        Me.txtPassword.Text = "Enter Password"
        Me.txtPassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtPassword.ToolTipBallon = True
        Me.txtPassword.ToolTipValue = ""
        Me.txtPassword.UndoCurrencyFormat = False
        Me.txtPassword.UseEnterKey4Tab = False
        Me.txtPassword.UsernameCaption = "Enter Username"
        Me.txtPassword.ValueErrorMsg = ""
        Me.txtPassword.ValueIsUnique = False
        '
        'txtUserName
        '
        Me.txtUserName.AllowCaption = False
        Me.txtUserName.AllowFormating = False
        Me.txtUserName.Authenticate = False
        Me.txtUserName.AuthenticateMsg = "Required data have not being entered"
        Me.txtUserName.AutoSeachSeperator = "///???\\\"
        Me.txtUserName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtUserName.BackColorLostFocus = System.Drawing.Color.Empty
        Me.txtUserName.BaseField = ""
        Me.txtUserName.BaseSQL4Unique = ""
        Me.txtUserName.BaseSQL4UniqueRestricted = ""
        Me.txtUserName.BaseSQL4UniqueTabbed = False
        Me.txtUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserName.CaptionMsg = Nothing
        Me.txtUserName.Control2Change = Nothing
        Me.txtUserName.ControlObjectDisplayCaption = Nothing
        Me.txtUserName.ConvertToDisplayWord = Nothing
        Me.txtUserName.Currency = Nothing
        Me.txtUserName.DecryptPassword = False
        Me.txtUserName.dotSide = Nothing
        Me.txtUserName.EnableEnterSearch = False
        Me.txtUserName.EncryptPassword = False
        Me.txtUserName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtUserName.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic)
        Me.txtUserName.FontOnNone = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic)
        Me.txtUserName.FontOnPassword = Nothing
        Me.txtUserName.FontOnUsername = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.FormatString = Nothing
        Me.txtUserName.GrdView = Nothing
        Me.txtUserName.HoldingFilePath = False
        Me.txtUserName.HoverControl = Nothing
        Me.txtUserName.HoverMessage = ""
        Me.txtUserName.HoverMessageLeave = ""
        Me.txtUserName.Location = New System.Drawing.Point(34, 15)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.NoClearStatus = False
        Me.txtUserName.PasswordCaption = "Enter Password"
        Me.txtUserName.SaveOnPressEnter = False
        Me.txtUserName.SearchAutoComplete = ""
        Me.txtUserName.SearchAutoCompleteAllow = False
        Me.txtUserName.Size = New System.Drawing.Size(166, 27)
        Me.txtUserName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextUsername
        Me.txtUserName.SQLStore = Nothing
        Me.txtUserName.SQLTag = Nothing
        Me.txtUserName.TabIndex = 0
        Me.txtUserName.Text = "Enter Username"
        Me.txtUserName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtUserName.ToolTipBallon = True
        Me.txtUserName.ToolTipValue = ""
        Me.txtUserName.UndoCurrencyFormat = False
        Me.txtUserName.UseEnterKey4Tab = False
        Me.txtUserName.UsernameCaption = "Enter Username"
        Me.txtUserName.ValueErrorMsg = ""
        Me.txtUserName.ValueIsUnique = False
        '
        'NorvinixButton2
        '
        Me.NorvinixButton2.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton2.AutoNumberGrid = True
        Me.NorvinixButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton2.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton2.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton2.CanGenerate = False
        Me.NorvinixButton2.ClearAfterSaving = True
        Me.NorvinixButton2.CommandText = ""
        Me.NorvinixButton2.ControlCaption = "&Save Record"
        Me.NorvinixButton2.DeleteSQL = ""
        Me.NorvinixButton2.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton2.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton2.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton2.frm = Me
        Me.NorvinixButton2.frmContainingFunction = Nothing
        Me.NorvinixButton2.GenSQLUsingTable = ""
        Me.NorvinixButton2.GrdView = Nothing
        Me.NorvinixButton2.HistoryBook = ""
        Me.NorvinixButton2.HoverControl = Nothing
        Me.NorvinixButton2.HoverImage = Nothing
        Me.NorvinixButton2.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton2.HoverMessageLeave = ""
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(146, 90)
        Me.NorvinixButton2.Method2InvokeAfterDelete = ""
        Me.NorvinixButton2.Method2InvokeAfterInsert = "Print_Report"
        Me.NorvinixButton2.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton2.Method2InvokeOnDelete = ""
        Me.NorvinixButton2.Method2InvokeOnInsert = "Perform_Generate"
        Me.NorvinixButton2.Method2InvokeOnUpdate = ""
        Me.NorvinixButton2.Name = "NorvinixButton2"
        Me.NorvinixButton2.ProcessStatus = ""
        Me.NorvinixButton2.ReLoadData = True
        Me.NorvinixButton2.SetButton2Standard = True
        Me.NorvinixButton2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(54, 26)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 3
        Me.NorvinixButton2.TableName = ""
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "C&lose"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = True
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'btnLogin
        '
        Me.btnLogin.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnLogin.AutoNumberGrid = True
        Me.btnLogin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLogin.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnLogin.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnLogin.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnLogin.CanGenerate = False
        Me.btnLogin.ClearAfterSaving = True
        Me.btnLogin.CommandText = ""
        Me.btnLogin.ControlCaption = "&Save Record"
        Me.btnLogin.DeleteSQL = ""
        Me.btnLogin.DeleteSQLClauseControl = Nothing
        Me.btnLogin.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnLogin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogin.ForeColor = System.Drawing.Color.White
        Me.btnLogin.frmContainingFunction = Nothing
        Me.btnLogin.GenSQLUsingTable = ""
        Me.btnLogin.GrdView = Nothing
        Me.btnLogin.HistoryBook = ""
        Me.btnLogin.HoverControl = Nothing
        Me.btnLogin.HoverImage = Nothing
        Me.btnLogin.HoverMessage = "Hit To Log In"
        Me.btnLogin.HoverMessageLeave = ""
        Me.btnLogin.InsertOrUpdate = False
        Me.btnLogin.LeaveImage = Nothing
        Me.btnLogin.Location = New System.Drawing.Point(34, 90)
        Me.btnLogin.Method2InvokeAfterDelete = ""
        Me.btnLogin.Method2InvokeAfterInsert = "Print_Report"
        Me.btnLogin.Method2InvokeAfterUpdate = ""
        Me.btnLogin.Method2InvokeOnDelete = ""
        Me.btnLogin.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnLogin.Method2InvokeOnUpdate = ""
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.ProcessStatus = ""
        Me.btnLogin.ReLoadData = True
        Me.btnLogin.SetButton2Standard = True
        Me.btnLogin.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnLogin.ShowGridFillStatus = False
        Me.btnLogin.Size = New System.Drawing.Size(98, 26)
        Me.btnLogin.SQL4DataManipulation = Nothing
        Me.btnLogin.TabIndex = 2
        Me.btnLogin.TableName = ""
        Me.btnLogin.TestB4InsertSQL = False
        Me.btnLogin.Text = "Log In"
        Me.btnLogin.ToolTipBallon = True
        Me.btnLogin.ToolTipValue = ""
        Me.btnLogin.UpdateCaption = "&Update Record"
        Me.btnLogin.UserWhereClauseFromGrid4Delete = False
        Me.btnLogin.UseVisualStyleBackColor = True
        Me.btnLogin.WhereClause4Update = ""
        '
        'lnkForgottenWebPassword
        '
        Me.lnkForgottenWebPassword.AutoSize = True
        Me.lnkForgottenWebPassword.Location = New System.Drawing.Point(34, 124)
        Me.lnkForgottenWebPassword.Name = "lnkForgottenWebPassword"
        Me.lnkForgottenWebPassword.TabIndex = 4
        Me.lnkForgottenWebPassword.TabStop = True
        Me.lnkForgottenWebPassword.Text = "Forgotten Web Password"
        '
        'lnkResetPassword
        '
        Me.lnkResetPassword.AutoSize = True
        Me.lnkResetPassword.Location = New System.Drawing.Point(34, 144)
        Me.lnkResetPassword.Name = "lnkResetPassword"
        Me.lnkResetPassword.TabIndex = 5
        Me.lnkResetPassword.TabStop = True
        Me.lnkResetPassword.Text = "Reset Password"
        '
        'Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Login"
        Me.ClientSize = New System.Drawing.Size(230, 170)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.NorvinixButton2)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.lnkForgottenWebPassword)
        Me.Controls.Add(Me.lnkResetPassword)
        Me.Name = "Login"
        Me.ShowNormalDisplay = True
        Me.Text = "Log In"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtUserName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnLogin As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents lnkForgottenWebPassword As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkResetPassword As System.Windows.Forms.LinkLabel
End Class
