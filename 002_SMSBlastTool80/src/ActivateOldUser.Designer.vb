<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivateOldUser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActivateOldUser))
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnUpload = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 14)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Enter Web Password"
        '
        'txtPassword
        '
        Me.txtPassword.AllowCaption = False
        Me.txtPassword.AllowFormating = False
        Me.txtPassword.Authenticate = False
        Me.txtPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtPassword.AutoSeachSeperator = "///???\\\"
        Me.txtPassword.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtPassword.BaseField = ""
        Me.txtPassword.BaseSQL4Unique = ""
        Me.txtPassword.BaseSQL4UniqueRestricted = ""
        Me.txtPassword.BaseSQL4UniqueTabbed = False
        Me.txtPassword.CaptionMsg = ""
        Me.txtPassword.Control2Change = Nothing
        Me.txtPassword.ControlObjectDisplayCaption = Nothing
        Me.txtPassword.ConvertToDisplayWord = Nothing
        Me.txtPassword.Currency = ""
        Me.txtPassword.DecryptPassword = False
        Me.txtPassword.dotSide = ""
        Me.txtPassword.EnableEnterSearch = False
        Me.txtPassword.EncryptPassword = False
        Me.txtPassword.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.FontOnPassword = Nothing
        Me.txtPassword.FontOnUsername = Nothing
        Me.txtPassword.FormatString = "{0:N}"
        Me.txtPassword.GrdView = Nothing
        Me.txtPassword.HoldingFilePath = False
        Me.txtPassword.HoverControl = Nothing
        Me.txtPassword.HoverMessage = ""
        Me.txtPassword.HoverMessageLeave = ""
        Me.txtPassword.Location = New System.Drawing.Point(136, 49)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.NoClearStatus = False
        Me.txtPassword.PasswordCaption = "Enter Password"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.SaveOnPressEnter = False
        Me.txtPassword.SearchAutoComplete = ""
        Me.txtPassword.SearchAutoCompleteAllow = False
        Me.txtPassword.Size = New System.Drawing.Size(204, 23)
        Me.txtPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtPassword.SQLStore = ""
        Me.txtPassword.SQLTag = ""
        Me.txtPassword.TabIndex = 31
        Me.txtPassword.Tag = "password"
        Me.txtPassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtPassword.ToolTipBallon = True
        Me.txtPassword.ToolTipValue = ""
        Me.txtPassword.UndoCurrencyFormat = False
        Me.txtPassword.UseEnterKey4Tab = False
        Me.txtPassword.UsernameCaption = "Enter Username"
        Me.txtPassword.ValueErrorMsg = ""
        Me.txtPassword.ValueIsUnique = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 14)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Enter Web Username"
        '
        'txtUsername
        '
        Me.txtUsername.AllowCaption = False
        Me.txtUsername.AllowFormating = False
        Me.txtUsername.Authenticate = False
        Me.txtUsername.AuthenticateMsg = "Required data have not being entered"
        Me.txtUsername.AutoSeachSeperator = "///???\\\"
        Me.txtUsername.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtUsername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUsername.BaseField = ""
        Me.txtUsername.BaseSQL4Unique = ""
        Me.txtUsername.BaseSQL4UniqueRestricted = ""
        Me.txtUsername.BaseSQL4UniqueTabbed = False
        Me.txtUsername.CaptionMsg = ""
        Me.txtUsername.Control2Change = Nothing
        Me.txtUsername.ControlObjectDisplayCaption = Nothing
        Me.txtUsername.ConvertToDisplayWord = Nothing
        Me.txtUsername.Currency = ""
        Me.txtUsername.DecryptPassword = False
        Me.txtUsername.dotSide = ""
        Me.txtUsername.EnableEnterSearch = False
        Me.txtUsername.EncryptPassword = False
        Me.txtUsername.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtUsername.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnPassword = Nothing
        Me.txtUsername.FontOnUsername = Nothing
        Me.txtUsername.FormatString = "{0:N}"
        Me.txtUsername.GrdView = Nothing
        Me.txtUsername.HoldingFilePath = False
        Me.txtUsername.HoverControl = Nothing
        Me.txtUsername.HoverMessage = ""
        Me.txtUsername.HoverMessageLeave = ""
        Me.txtUsername.Location = New System.Drawing.Point(136, 15)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.NoClearStatus = False
        Me.txtUsername.PasswordCaption = "Enter Password"
        Me.txtUsername.SaveOnPressEnter = False
        Me.txtUsername.SearchAutoComplete = ""
        Me.txtUsername.SearchAutoCompleteAllow = False
        Me.txtUsername.Size = New System.Drawing.Size(204, 23)
        Me.txtUsername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUsername.SQLStore = ""
        Me.txtUsername.SQLTag = ""
        Me.txtUsername.TabIndex = 30
        Me.txtUsername.Tag = "username"
        Me.txtUsername.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtUsername.ToolTipBallon = True
        Me.txtUsername.ToolTipValue = ""
        Me.txtUsername.UndoCurrencyFormat = False
        Me.txtUsername.UseEnterKey4Tab = False
        Me.txtUsername.UsernameCaption = "Enter Username"
        Me.txtUsername.ValueErrorMsg = ""
        Me.txtUsername.ValueIsUnique = False
        '
        'btnUpload
        '
        Me.btnUpload.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnUpload.AutoNumberGrid = True
        Me.btnUpload.BackColor = System.Drawing.Color.White
        Me.btnUpload.BackgroundImage = CType(resources.GetObject("btnUpload.BackgroundImage"), System.Drawing.Image)
        Me.btnUpload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUpload.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnUpload.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnUpload.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnUpload.CanGenerate = False
        Me.btnUpload.ClearAfterSaving = True
        Me.btnUpload.CommandText = ""
        Me.btnUpload.ControlCaption = "&Save Record"
        Me.btnUpload.DeleteSQL = ""
        Me.btnUpload.DeleteSQLClauseControl = Nothing
        Me.btnUpload.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnUpload.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpload.ForeColor = System.Drawing.Color.White
        Me.btnUpload.frmContainingFunction = Nothing
        Me.btnUpload.GenSQLUsingTable = ""
        Me.btnUpload.GrdView = Nothing
        Me.btnUpload.HistoryBook = ""
        Me.btnUpload.HoverControl = Nothing
        Me.btnUpload.HoverImage = Nothing
        Me.btnUpload.HoverMessage = "Hit To Save/Update Record"
        Me.btnUpload.HoverMessageLeave = ""
        Me.btnUpload.InsertOrUpdate = False
        Me.btnUpload.LeaveImage = Nothing
        Me.btnUpload.Location = New System.Drawing.Point(136, 81)
        Me.btnUpload.Method2InvokeAfterDelete = ""
        Me.btnUpload.Method2InvokeAfterInsert = "Print_Report"
        Me.btnUpload.Method2InvokeAfterUpdate = ""
        Me.btnUpload.Method2InvokeOnDelete = ""
        Me.btnUpload.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnUpload.Method2InvokeOnUpdate = ""
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.ProcessStatus = ""
        Me.btnUpload.ReLoadData = True
        Me.btnUpload.SetButton2Standard = True
        Me.btnUpload.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnUpload.ShowGridFillStatus = False
        Me.btnUpload.Size = New System.Drawing.Size(204, 36)
        Me.btnUpload.SQL4DataManipulation = Nothing
        Me.btnUpload.TabIndex = 35
        Me.btnUpload.TableName = ""
        Me.btnUpload.TestB4InsertSQL = False
        Me.btnUpload.Text = "&Activate Now"
        Me.btnUpload.ToolTipBallon = True
        Me.btnUpload.ToolTipValue = ""
        Me.btnUpload.UpdateCaption = "&Update Record"
        Me.btnUpload.UserWhereClauseFromGrid4Delete = False
        Me.btnUpload.UseVisualStyleBackColor = False
        Me.btnUpload.WhereClause4Update = ""
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton1.AutoNumberGrid = True
        Me.NorvinixButton1.BackColor = System.Drawing.Color.White
        Me.NorvinixButton1.BackgroundImage = CType(resources.GetObject("NorvinixButton1.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton1.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton1.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton1.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton1.CanGenerate = False
        Me.NorvinixButton1.ClearAfterSaving = True
        Me.NorvinixButton1.CommandText = ""
        Me.NorvinixButton1.ControlCaption = "&Save Record"
        Me.NorvinixButton1.DeleteSQL = ""
        Me.NorvinixButton1.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton1.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton1.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton1.frm = Me
        Me.NorvinixButton1.frmContainingFunction = Nothing
        Me.NorvinixButton1.GenSQLUsingTable = ""
        Me.NorvinixButton1.GrdView = Nothing
        Me.NorvinixButton1.HistoryBook = ""
        Me.NorvinixButton1.HoverControl = Nothing
        Me.NorvinixButton1.HoverImage = Nothing
        Me.NorvinixButton1.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton1.HoverMessageLeave = ""
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(11, 81)
        Me.NorvinixButton1.Method2InvokeAfterDelete = ""
        Me.NorvinixButton1.Method2InvokeAfterInsert = "Print_Report"
        Me.NorvinixButton1.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton1.Method2InvokeOnDelete = ""
        Me.NorvinixButton1.Method2InvokeOnInsert = "Perform_Generate"
        Me.NorvinixButton1.Method2InvokeOnUpdate = ""
        Me.NorvinixButton1.Name = "NorvinixButton1"
        Me.NorvinixButton1.ProcessStatus = ""
        Me.NorvinixButton1.ReLoadData = True
        Me.NorvinixButton1.SetButton2Standard = True
        Me.NorvinixButton1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(74, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 36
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
        'ActivateOldUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Activate_Existing_User"
        Me.ClientSize = New System.Drawing.Size(347, 122)
        Me.Controls.Add(Me.btnUpload)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtUsername)
        Me.Name = "ActivateOldUser"
        Me.ShowNormalDisplay = True
        Me.Text = "Activate Existing User"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUsername As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnUpload As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton1 As NorvinixButton
End Class
