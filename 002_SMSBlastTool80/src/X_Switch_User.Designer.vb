<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class X_Switch_User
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(X_Switch_User))
        Me.txtPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtUserName = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnSwitcher = New SMS_Blast_Tool_8._0.NorvinixButton()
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
        Me.NorvinixButton2.BackgroundImage = CType(resources.GetObject("NorvinixButton2.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton2.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton2.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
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
        'btnSwitcher
        '
        Me.btnSwitcher.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSwitcher.AutoNumberGrid = True
        Me.btnSwitcher.BackgroundImage = CType(resources.GetObject("btnSwitcher.BackgroundImage"), System.Drawing.Image)
        Me.btnSwitcher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSwitcher.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSwitcher.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSwitcher.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSwitcher.CanGenerate = False
        Me.btnSwitcher.ClearAfterSaving = True
        Me.btnSwitcher.CommandText = ""
        Me.btnSwitcher.ControlCaption = "&Save Record"
        Me.btnSwitcher.DeleteSQL = ""
        Me.btnSwitcher.DeleteSQLClauseControl = Nothing
        Me.btnSwitcher.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSwitcher.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSwitcher.ForeColor = System.Drawing.Color.White
        Me.btnSwitcher.frmContainingFunction = Nothing
        Me.btnSwitcher.GenSQLUsingTable = ""
        Me.btnSwitcher.GrdView = Nothing
        Me.btnSwitcher.HistoryBook = ""
        Me.btnSwitcher.HoverControl = Nothing
        Me.btnSwitcher.HoverImage = Nothing
        Me.btnSwitcher.HoverMessage = "Hit To Reset The Form"
        Me.btnSwitcher.HoverMessageLeave = ""
        Me.btnSwitcher.InsertOrUpdate = False
        Me.btnSwitcher.LeaveImage = Nothing
        Me.btnSwitcher.Location = New System.Drawing.Point(34, 90)
        Me.btnSwitcher.Method2InvokeAfterDelete = ""
        Me.btnSwitcher.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSwitcher.Method2InvokeAfterUpdate = ""
        Me.btnSwitcher.Method2InvokeOnDelete = ""
        Me.btnSwitcher.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSwitcher.Method2InvokeOnUpdate = ""
        Me.btnSwitcher.Name = "btnSwitcher"
        Me.btnSwitcher.ProcessStatus = ""
        Me.btnSwitcher.ReLoadData = True
        Me.btnSwitcher.SetButton2Standard = True
        Me.btnSwitcher.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSwitcher.ShowGridFillStatus = False
        Me.btnSwitcher.Size = New System.Drawing.Size(98, 26)
        Me.btnSwitcher.SQL4DataManipulation = Nothing
        Me.btnSwitcher.TabIndex = 2
        Me.btnSwitcher.TableName = ""
        Me.btnSwitcher.TestB4InsertSQL = False
        Me.btnSwitcher.Text = "Log In"
        Me.btnSwitcher.ToolTipBallon = True
        Me.btnSwitcher.ToolTipValue = ""
        Me.btnSwitcher.UpdateCaption = "&Update Record"
        Me.btnSwitcher.UserWhereClauseFromGrid4Delete = False
        Me.btnSwitcher.UseVisualStyleBackColor = True
        Me.btnSwitcher.WhereClause4Update = ""
        '
        'X_Switch_User
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "User_Switch"
        Me.ClientSize = New System.Drawing.Size(230, 142)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.NorvinixButton2)
        Me.Controls.Add(Me.btnSwitcher)
        Me.Name = "X_Switch_User"
        Me.ShowNormalDisplay = True
        Me.Text = "Switch User"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtUserName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSwitcher As SMS_Blast_Tool_8._0.NorvinixButton
End Class
