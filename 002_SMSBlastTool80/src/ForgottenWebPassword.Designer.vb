<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ForgottenWebPassword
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ForgottenWebPassword))
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnConnect = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtusername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.dptDOB = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtpasswordHint = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.lblNotice = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'NorvinixButton2
        '
        Me.NorvinixButton2.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton2.AutoNumberGrid = True
        Me.NorvinixButton2.BackgroundImage = CType(resources.GetObject("NorvinixButton2.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton2.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton2.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton2.CanGenerate = False
        Me.NorvinixButton2.ClearAfterSaving = True
        Me.NorvinixButton2.CommandText = ""
        Me.NorvinixButton2.ControlCaption = ""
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
        Me.NorvinixButton2.Location = New System.Drawing.Point(235, 107)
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
        Me.NorvinixButton2.Size = New System.Drawing.Size(72, 38)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 4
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
        'btnConnect
        '
        Me.btnConnect.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnConnect.AutoNumberGrid = True
        Me.btnConnect.BackgroundImage = CType(resources.GetObject("btnConnect.BackgroundImage"), System.Drawing.Image)
        Me.btnConnect.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnConnect.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnConnect.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnConnect.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnConnect.CanGenerate = False
        Me.btnConnect.ClearAfterSaving = True
        Me.btnConnect.CommandText = ""
        Me.btnConnect.ControlCaption = ""
        Me.btnConnect.DeleteSQL = ""
        Me.btnConnect.DeleteSQLClauseControl = Nothing
        Me.btnConnect.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnConnect.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnect.ForeColor = System.Drawing.Color.White
        Me.btnConnect.frmContainingFunction = Nothing
        Me.btnConnect.GenSQLUsingTable = ""
        Me.btnConnect.GrdView = Nothing
        Me.btnConnect.HistoryBook = ""
        Me.btnConnect.HoverControl = Nothing
        Me.btnConnect.HoverImage = Nothing
        Me.btnConnect.HoverMessage = "Hit To Save/Update Record"
        Me.btnConnect.HoverMessageLeave = ""
        Me.btnConnect.InsertOrUpdate = False
        Me.btnConnect.LeaveImage = Nothing
        Me.btnConnect.Location = New System.Drawing.Point(16, 107)
        Me.btnConnect.Method2InvokeAfterDelete = ""
        Me.btnConnect.Method2InvokeAfterInsert = "Print_Report"
        Me.btnConnect.Method2InvokeAfterUpdate = ""
        Me.btnConnect.Method2InvokeOnDelete = ""
        Me.btnConnect.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnConnect.Method2InvokeOnUpdate = ""
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.ProcessStatus = ""
        Me.btnConnect.ReLoadData = True
        Me.btnConnect.SetButton2Standard = True
        Me.btnConnect.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnConnect.ShowGridFillStatus = False
        Me.btnConnect.Size = New System.Drawing.Size(141, 38)
        Me.btnConnect.SQL4DataManipulation = Nothing
        Me.btnConnect.TabIndex = 3
        Me.btnConnect.TableName = ""
        Me.btnConnect.TestB4InsertSQL = False
        Me.btnConnect.Text = "&Connect"
        Me.btnConnect.ToolTipBallon = True
        Me.btnConnect.ToolTipValue = ""
        Me.btnConnect.UpdateCaption = "&Update Record"
        Me.btnConnect.UserWhereClauseFromGrid4Delete = False
        Me.btnConnect.UseVisualStyleBackColor = True
        Me.btnConnect.WhereClause4Update = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 16)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "Enter Your Username"
        '
        'txtusername
        '
        Me.txtusername.AllowCaption = False
        Me.txtusername.AllowFormating = False
        Me.txtusername.Authenticate = True
        Me.txtusername.AuthenticateMsg = "Required data have not being entered"
        Me.txtusername.AutoSeachSeperator = "///???\\\"
        Me.txtusername.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtusername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtusername.BaseField = ""
        Me.txtusername.BaseSQL4Unique = ""
        Me.txtusername.BaseSQL4UniqueRestricted = ""
        Me.txtusername.BaseSQL4UniqueTabbed = False
        Me.txtusername.CaptionMsg = ""
        Me.txtusername.Control2Change = Nothing
        Me.txtusername.ControlObjectDisplayCaption = Nothing
        Me.txtusername.ConvertToDisplayWord = Nothing
        Me.txtusername.Currency = ""
        Me.txtusername.DecryptPassword = False
        Me.txtusername.dotSide = ""
        Me.txtusername.EnableEnterSearch = False
        Me.txtusername.EncryptPassword = False
        Me.txtusername.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtusername.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtusername.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtusername.FontOnPassword = Nothing
        Me.txtusername.FontOnUsername = Nothing
        Me.txtusername.FormatString = "{0:N}"
        Me.txtusername.GrdView = Nothing
        Me.txtusername.HoldingFilePath = False
        Me.txtusername.HoverControl = Nothing
        Me.txtusername.HoverMessage = ""
        Me.txtusername.HoverMessageLeave = ""
        Me.txtusername.Location = New System.Drawing.Point(155, 79)
        Me.txtusername.MaxLength = 250
        Me.txtusername.Name = "txtusername"
        Me.txtusername.NoClearStatus = False
        Me.txtusername.PasswordCaption = "Enter Password"
        Me.txtusername.SaveOnPressEnter = False
        Me.txtusername.SearchAutoComplete = ""
        Me.txtusername.SearchAutoCompleteAllow = False
        Me.txtusername.Size = New System.Drawing.Size(152, 20)
        Me.txtusername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtusername.SQLStore = ""
        Me.txtusername.SQLTag = ""
        Me.txtusername.TabIndex = 2
        Me.txtusername.Tag = "username"
        Me.txtusername.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtusername.ToolTipBallon = True
        Me.txtusername.ToolTipValue = ""
        Me.txtusername.UndoCurrencyFormat = False
        Me.txtusername.UseEnterKey4Tab = False
        Me.txtusername.UsernameCaption = "Enter Username"
        Me.txtusername.ValueErrorMsg = ""
        Me.txtusername.ValueIsUnique = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(13, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 16)
        Me.Label14.TabIndex = 77
        Me.Label14.Text = "Select Date Of Birth"
        '
        'dptDOB
        '
        Me.dptDOB.AllowCaption = False
        Me.dptDOB.AllowFormating = False
        Me.dptDOB.Authenticate = False
        Me.dptDOB.AuthenticateMsg = "Required data have not being entered"
        Me.dptDOB.AutoSeachSeperator = "///???\\\"
        Me.dptDOB.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.dptDOB.BackColorLostFocus = System.Drawing.Color.White
        Me.dptDOB.BaseField = ""
        Me.dptDOB.BaseSQL4Unique = ""
        Me.dptDOB.BaseSQL4UniqueRestricted = ""
        Me.dptDOB.BaseSQL4UniqueTabbed = False
        Me.dptDOB.CaptionMsg = ""
        Me.dptDOB.Control2Change = Nothing
        Me.dptDOB.ControlObjectDisplayCaption = Nothing
        Me.dptDOB.ConvertToDisplayWord = Nothing
        Me.dptDOB.Currency = ""
        Me.dptDOB.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignRight
        Me.dptDOB.DecryptPassword = False
        Me.dptDOB.dotSide = ""
        Me.dptDOB.EnableEnterSearch = False
        Me.dptDOB.EncryptPassword = False
        Me.dptDOB.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.dptDOB.fixCurrentDate = False
        Me.dptDOB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dptDOB.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dptDOB.FontOnPassword = Nothing
        Me.dptDOB.FontOnUsername = Nothing
        Me.dptDOB.FormatString = "{0:N}"
        Me.dptDOB.GrdView = Nothing
        Me.dptDOB.HideAssociatedControl = True
        Me.dptDOB.HoldingFilePath = False
        Me.dptDOB.HoverControl = Nothing
        Me.dptDOB.HoverMessage = ""
        Me.dptDOB.HoverMessageLeave = ""
        Me.dptDOB.Initialize2CurrentDate = True
        Me.dptDOB.Location = New System.Drawing.Point(155, 20)
        Me.dptDOB.Multiline = True
        Me.dptDOB.MySQL_DateType = True
        Me.dptDOB.Name = "dptDOB"
        Me.dptDOB.NoClearStatus = False
        Me.dptDOB.OnClearInitialize = True
        Me.dptDOB.PasswordCaption = "Enter Password"
        Me.dptDOB.SaveOnPressEnter = False
        Me.dptDOB.SearchAutoComplete = ""
        Me.dptDOB.SearchAutoCompleteAllow = False
        Me.dptDOB.Size = New System.Drawing.Size(152, 26)
        Me.dptDOB.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.dptDOB.SQLStore = ""
        Me.dptDOB.SQLTag = ""
        Me.dptDOB.TabIndex = 0
        Me.dptDOB.Tag = "DOB"
        Me.dptDOB.Text = "2011-09-02"
        Me.dptDOB.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.dptDOB.ToolTipBallon = True
        Me.dptDOB.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.dptDOB.ToolTipValue = ""
        Me.dptDOB.UndoCurrencyFormat = False
        Me.dptDOB.UseEnterKey4Tab = False
        Me.dptDOB.UsernameCaption = "Enter Username"
        Me.dptDOB.ValueErrorMsg = ""
        Me.dptDOB.ValueIsUnique = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(13, 52)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(123, 16)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "Enter Password Hint"
        '
        'txtpasswordHint
        '
        Me.txtpasswordHint.AllowCaption = False
        Me.txtpasswordHint.AllowFormating = False
        Me.txtpasswordHint.Authenticate = False
        Me.txtpasswordHint.AuthenticateMsg = "Required data have not being entered"
        Me.txtpasswordHint.AutoSeachSeperator = "///???\\\"
        Me.txtpasswordHint.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtpasswordHint.BackColorLostFocus = System.Drawing.Color.White
        Me.txtpasswordHint.BaseField = ""
        Me.txtpasswordHint.BaseSQL4Unique = ""
        Me.txtpasswordHint.BaseSQL4UniqueRestricted = ""
        Me.txtpasswordHint.BaseSQL4UniqueTabbed = False
        Me.txtpasswordHint.CaptionMsg = ""
        Me.txtpasswordHint.Control2Change = Nothing
        Me.txtpasswordHint.ControlObjectDisplayCaption = Nothing
        Me.txtpasswordHint.ConvertToDisplayWord = Nothing
        Me.txtpasswordHint.Currency = ""
        Me.txtpasswordHint.DecryptPassword = False
        Me.txtpasswordHint.dotSide = ""
        Me.txtpasswordHint.EnableEnterSearch = False
        Me.txtpasswordHint.EncryptPassword = False
        Me.txtpasswordHint.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtpasswordHint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpasswordHint.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpasswordHint.FontOnPassword = Nothing
        Me.txtpasswordHint.FontOnUsername = Nothing
        Me.txtpasswordHint.FormatString = "{0:N}"
        Me.txtpasswordHint.GrdView = Nothing
        Me.txtpasswordHint.HoldingFilePath = False
        Me.txtpasswordHint.HoverControl = Nothing
        Me.txtpasswordHint.HoverMessage = ""
        Me.txtpasswordHint.HoverMessageLeave = ""
        Me.txtpasswordHint.Location = New System.Drawing.Point(155, 52)
        Me.txtpasswordHint.MaxLength = 100
        Me.txtpasswordHint.Name = "txtpasswordHint"
        Me.txtpasswordHint.NoClearStatus = False
        Me.txtpasswordHint.PasswordCaption = "Enter Password"
        Me.txtpasswordHint.PasswordChar = Global.Microsoft.VisualBasic.ChrW(124)
        Me.txtpasswordHint.SaveOnPressEnter = False
        Me.txtpasswordHint.SearchAutoComplete = ""
        Me.txtpasswordHint.SearchAutoCompleteAllow = False
        Me.txtpasswordHint.Size = New System.Drawing.Size(152, 20)
        Me.txtpasswordHint.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtpasswordHint.SQLStore = ""
        Me.txtpasswordHint.SQLTag = ""
        Me.txtpasswordHint.TabIndex = 1
        Me.txtpasswordHint.Tag = "passwordhint"
        Me.txtpasswordHint.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtpasswordHint.ToolTipBallon = True
        Me.txtpasswordHint.ToolTipValue = ""
        Me.txtpasswordHint.UndoCurrencyFormat = False
        Me.txtpasswordHint.UseEnterKey4Tab = False
        Me.txtpasswordHint.UsernameCaption = "Enter Username"
        Me.txtpasswordHint.ValueErrorMsg = ""
        Me.txtpasswordHint.ValueIsUnique = False
        '
        'lblNotice
        '
        Me.lblNotice.BackColor = System.Drawing.Color.Transparent
        Me.lblNotice.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotice.Location = New System.Drawing.Point(12, 148)
        Me.lblNotice.Name = "lblNotice"
        Me.lblNotice.Size = New System.Drawing.Size(295, 43)
        Me.lblNotice.TabIndex = 78
        '
        'ForgottenWebPassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "forgottenpassword"
        Me.ClientSize = New System.Drawing.Size(318, 202)
        Me.Controls.Add(Me.lblNotice)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.dptDOB)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtpasswordHint)
        Me.Controls.Add(Me.NorvinixButton2)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtusername)
        Me.Name = "ForgottenWebPassword"
        Me.ShowNormalDisplay = True
        Me.Text = "Forgotten...."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnConnect As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtusername As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dptDOB As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtpasswordHint As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents lblNotice As System.Windows.Forms.Label
End Class
