<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WebRegistration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WebRegistration))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtReTypePassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.lblHoverControl = New System.Windows.Forms.Label
        Me.txtUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCompName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCompAddress = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtContactEmail = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtManager = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtContactPhone = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnUpload = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.NorvinixButton3 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtCountry = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtReligion = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.dptDOB = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtpasswordHint = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.cboRoute = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.btnCheckRoute = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.cboRouteID = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.chkWebLogin = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.ddlsQuestion = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 18)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Enter  Web  Username:"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 18)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Re-Enter Web Password:"
        '
        'txtReTypePassword
        '
        Me.txtReTypePassword.AllowCaption = False
        Me.txtReTypePassword.AllowFormating = False
        Me.txtReTypePassword.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtReTypePassword.Authenticate = False
        Me.txtReTypePassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtReTypePassword.AutoSeachSeperator = "///???\\\"
        Me.txtReTypePassword.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtReTypePassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtReTypePassword.BaseField = ""
        Me.txtReTypePassword.BaseSQL4Unique = ""
        Me.txtReTypePassword.BaseSQL4UniqueRestricted = ""
        Me.txtReTypePassword.BaseSQL4UniqueTabbed = False
        Me.txtReTypePassword.CaptionMsg = ""
        Me.txtReTypePassword.Control2Change = Nothing
        Me.txtReTypePassword.ControlObjectDisplayCaption = Nothing
        Me.txtReTypePassword.ConvertToDisplayWord = Nothing
        Me.txtReTypePassword.Currency = ""
        Me.txtReTypePassword.DecryptPassword = False
        Me.txtReTypePassword.dotSide = ""
        Me.txtReTypePassword.EnableEnterSearch = False
        Me.txtReTypePassword.EncryptPassword = False
        Me.txtReTypePassword.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtReTypePassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReTypePassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReTypePassword.FontOnPassword = Nothing
        Me.txtReTypePassword.FontOnUsername = Nothing
        Me.txtReTypePassword.FormatString = "{0:N}"
        Me.txtReTypePassword.GrdView = Nothing
        Me.txtReTypePassword.HoldingFilePath = False
        Me.txtReTypePassword.HoverControl = Me.lblHoverControl
        Me.txtReTypePassword.HoverMessage = "Re-enter your password"
        Me.txtReTypePassword.HoverMessageLeave = "Create New Account"
        Me.txtReTypePassword.Location = New System.Drawing.Point(184, 85)
        Me.txtReTypePassword.Name = "txtReTypePassword"
        Me.txtReTypePassword.NoClearStatus = False
        Me.txtReTypePassword.PasswordCaption = "Enter Password"
        Me.txtReTypePassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtReTypePassword.SaveOnPressEnter = False
        Me.txtReTypePassword.SearchAutoComplete = ""
        Me.txtReTypePassword.SearchAutoCompleteAllow = False
        Me.txtReTypePassword.Size = New System.Drawing.Size(170, 23)
        Me.txtReTypePassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtReTypePassword.SQLStore = ""
        Me.txtReTypePassword.SQLTag = ""
        Me.txtReTypePassword.TabIndex = 2
        Me.txtReTypePassword.Tag = "1"
        Me.txtReTypePassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtReTypePassword.ToolTipBallon = True
        Me.txtReTypePassword.ToolTipValue = ""
        Me.txtReTypePassword.UndoCurrencyFormat = False
        Me.txtReTypePassword.UseEnterKey4Tab = False
        Me.txtReTypePassword.UsernameCaption = "Enter Username"
        Me.txtReTypePassword.ValueErrorMsg = ""
        Me.txtReTypePassword.ValueIsUnique = False
        '
        'lblHoverControl
        '
        Me.lblHoverControl.BackColor = System.Drawing.Color.Transparent
        Me.lblHoverControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHoverControl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoverControl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHoverControl.Location = New System.Drawing.Point(0, 0)
        Me.lblHoverControl.Name = "lblHoverControl"
        Me.lblHoverControl.Size = New System.Drawing.Size(474, 13)
        Me.lblHoverControl.TabIndex = 50
        Me.lblHoverControl.Text = "Create New Account"
        Me.lblHoverControl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtUsername
        '
        Me.txtUsername.AllowCaption = False
        Me.txtUsername.AllowFormating = False
        Me.txtUsername.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.txtUsername.HoverControl = Me.lblHoverControl
        Me.txtUsername.HoverMessage = "Enter your secured web username"
        Me.txtUsername.HoverMessageLeave = "Create New Account"
        Me.txtUsername.Location = New System.Drawing.Point(184, 30)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.NoClearStatus = False
        Me.txtUsername.PasswordCaption = "Enter Password"
        Me.txtUsername.SaveOnPressEnter = False
        Me.txtUsername.SearchAutoComplete = ""
        Me.txtUsername.SearchAutoCompleteAllow = False
        Me.txtUsername.Size = New System.Drawing.Size(170, 23)
        Me.txtUsername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUsername.SQLStore = ""
        Me.txtUsername.SQLTag = ""
        Me.txtUsername.TabIndex = 0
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
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 18)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Enter Web Password:"
        '
        'txtPassword
        '
        Me.txtPassword.AllowCaption = False
        Me.txtPassword.AllowFormating = False
        Me.txtPassword.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.txtPassword.HoverControl = Me.lblHoverControl
        Me.txtPassword.HoverMessage = "Enter your secured web password"
        Me.txtPassword.HoverMessageLeave = "Create New Account"
        Me.txtPassword.Location = New System.Drawing.Point(184, 57)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.NoClearStatus = False
        Me.txtPassword.PasswordCaption = "Enter Password"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.SaveOnPressEnter = False
        Me.txtPassword.SearchAutoComplete = ""
        Me.txtPassword.SearchAutoCompleteAllow = False
        Me.txtPassword.Size = New System.Drawing.Size(170, 23)
        Me.txtPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtPassword.SQLStore = ""
        Me.txtPassword.SQLTag = ""
        Me.txtPassword.TabIndex = 1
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
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 115)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 18)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Company's Name:"
        '
        'txtCompName
        '
        Me.txtCompName.AllowCaption = False
        Me.txtCompName.AllowFormating = False
        Me.txtCompName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtCompName.Authenticate = False
        Me.txtCompName.AuthenticateMsg = "Required data have not being entered"
        Me.txtCompName.AutoSeachSeperator = "///???\\\"
        Me.txtCompName.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtCompName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCompName.BaseField = ""
        Me.txtCompName.BaseSQL4Unique = ""
        Me.txtCompName.BaseSQL4UniqueRestricted = ""
        Me.txtCompName.BaseSQL4UniqueTabbed = False
        Me.txtCompName.CaptionMsg = ""
        Me.txtCompName.Control2Change = Nothing
        Me.txtCompName.ControlObjectDisplayCaption = Nothing
        Me.txtCompName.ConvertToDisplayWord = Nothing
        Me.txtCompName.Currency = ""
        Me.txtCompName.DecryptPassword = False
        Me.txtCompName.dotSide = ""
        Me.txtCompName.EnableEnterSearch = False
        Me.txtCompName.EncryptPassword = False
        Me.txtCompName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCompName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompName.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompName.FontOnPassword = Nothing
        Me.txtCompName.FontOnUsername = Nothing
        Me.txtCompName.FormatString = "{0:N}"
        Me.txtCompName.GrdView = Nothing
        Me.txtCompName.HoldingFilePath = False
        Me.txtCompName.HoverControl = Me.lblHoverControl
        Me.txtCompName.HoverMessage = "enter your company's name"
        Me.txtCompName.HoverMessageLeave = "Create New Account"
        Me.txtCompName.Location = New System.Drawing.Point(184, 112)
        Me.txtCompName.MaxLength = 250
        Me.txtCompName.Name = "txtCompName"
        Me.txtCompName.NoClearStatus = False
        Me.txtCompName.PasswordCaption = "Enter Password"
        Me.txtCompName.SaveOnPressEnter = False
        Me.txtCompName.SearchAutoComplete = ""
        Me.txtCompName.SearchAutoCompleteAllow = False
        Me.txtCompName.Size = New System.Drawing.Size(282, 23)
        Me.txtCompName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCompName.SQLStore = ""
        Me.txtCompName.SQLTag = ""
        Me.txtCompName.TabIndex = 3
        Me.txtCompName.Tag = "CompName"
        Me.txtCompName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCompName.ToolTipBallon = True
        Me.txtCompName.ToolTipValue = ""
        Me.txtCompName.UndoCurrencyFormat = False
        Me.txtCompName.UseEnterKey4Tab = False
        Me.txtCompName.UsernameCaption = "Enter Username"
        Me.txtCompName.ValueErrorMsg = ""
        Me.txtCompName.ValueIsUnique = False
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(132, 18)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Company's Address:"
        '
        'txtCompAddress
        '
        Me.txtCompAddress.AllowCaption = False
        Me.txtCompAddress.AllowFormating = False
        Me.txtCompAddress.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtCompAddress.Authenticate = False
        Me.txtCompAddress.AuthenticateMsg = "Required data have not being entered"
        Me.txtCompAddress.AutoSeachSeperator = "///???\\\"
        Me.txtCompAddress.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtCompAddress.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCompAddress.BaseField = ""
        Me.txtCompAddress.BaseSQL4Unique = ""
        Me.txtCompAddress.BaseSQL4UniqueRestricted = ""
        Me.txtCompAddress.BaseSQL4UniqueTabbed = False
        Me.txtCompAddress.CaptionMsg = ""
        Me.txtCompAddress.Control2Change = Nothing
        Me.txtCompAddress.ControlObjectDisplayCaption = Nothing
        Me.txtCompAddress.ConvertToDisplayWord = Nothing
        Me.txtCompAddress.Currency = ""
        Me.txtCompAddress.DecryptPassword = False
        Me.txtCompAddress.dotSide = ""
        Me.txtCompAddress.EnableEnterSearch = False
        Me.txtCompAddress.EncryptPassword = False
        Me.txtCompAddress.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCompAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompAddress.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompAddress.FontOnPassword = Nothing
        Me.txtCompAddress.FontOnUsername = Nothing
        Me.txtCompAddress.FormatString = "{0:N}"
        Me.txtCompAddress.GrdView = Nothing
        Me.txtCompAddress.HoldingFilePath = False
        Me.txtCompAddress.HoverControl = Me.lblHoverControl
        Me.txtCompAddress.HoverMessage = "enter your company address"
        Me.txtCompAddress.HoverMessageLeave = "Create New Account"
        Me.txtCompAddress.Location = New System.Drawing.Point(184, 140)
        Me.txtCompAddress.MaxLength = 250
        Me.txtCompAddress.Multiline = True
        Me.txtCompAddress.Name = "txtCompAddress"
        Me.txtCompAddress.NoClearStatus = False
        Me.txtCompAddress.PasswordCaption = "Enter Password"
        Me.txtCompAddress.SaveOnPressEnter = False
        Me.txtCompAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCompAddress.SearchAutoComplete = ""
        Me.txtCompAddress.SearchAutoCompleteAllow = False
        Me.txtCompAddress.Size = New System.Drawing.Size(282, 36)
        Me.txtCompAddress.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCompAddress.SQLStore = ""
        Me.txtCompAddress.SQLTag = ""
        Me.txtCompAddress.TabIndex = 4
        Me.txtCompAddress.Tag = "CompAddress"
        Me.txtCompAddress.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCompAddress.ToolTipBallon = True
        Me.txtCompAddress.ToolTipValue = ""
        Me.txtCompAddress.UndoCurrencyFormat = False
        Me.txtCompAddress.UseEnterKey4Tab = False
        Me.txtCompAddress.UsernameCaption = "Enter Username"
        Me.txtCompAddress.ValueErrorMsg = ""
        Me.txtCompAddress.ValueIsUnique = False
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 212)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 18)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Contact E-mail Address:"
        '
        'txtContactEmail
        '
        Me.txtContactEmail.AllowCaption = False
        Me.txtContactEmail.AllowFormating = False
        Me.txtContactEmail.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtContactEmail.Authenticate = False
        Me.txtContactEmail.AuthenticateMsg = "Required data have not being entered"
        Me.txtContactEmail.AutoSeachSeperator = "///???\\\"
        Me.txtContactEmail.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtContactEmail.BackColorLostFocus = System.Drawing.Color.White
        Me.txtContactEmail.BaseField = ""
        Me.txtContactEmail.BaseSQL4Unique = ""
        Me.txtContactEmail.BaseSQL4UniqueRestricted = ""
        Me.txtContactEmail.BaseSQL4UniqueTabbed = False
        Me.txtContactEmail.CaptionMsg = ""
        Me.txtContactEmail.Control2Change = Nothing
        Me.txtContactEmail.ControlObjectDisplayCaption = Nothing
        Me.txtContactEmail.ConvertToDisplayWord = Nothing
        Me.txtContactEmail.Currency = ""
        Me.txtContactEmail.DecryptPassword = False
        Me.txtContactEmail.dotSide = ""
        Me.txtContactEmail.EnableEnterSearch = False
        Me.txtContactEmail.EncryptPassword = False
        Me.txtContactEmail.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtContactEmail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactEmail.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactEmail.FontOnPassword = Nothing
        Me.txtContactEmail.FontOnUsername = Nothing
        Me.txtContactEmail.FormatString = "{0:N}"
        Me.txtContactEmail.GrdView = Nothing
        Me.txtContactEmail.HoldingFilePath = False
        Me.txtContactEmail.HoverControl = Me.lblHoverControl
        Me.txtContactEmail.HoverMessage = "enter your secure email address"
        Me.txtContactEmail.HoverMessageLeave = "Create New Account"
        Me.txtContactEmail.Location = New System.Drawing.Point(184, 210)
        Me.txtContactEmail.MaxLength = 100
        Me.txtContactEmail.Name = "txtContactEmail"
        Me.txtContactEmail.NoClearStatus = False
        Me.txtContactEmail.PasswordCaption = "Enter Password"
        Me.txtContactEmail.SaveOnPressEnter = False
        Me.txtContactEmail.SearchAutoComplete = ""
        Me.txtContactEmail.SearchAutoCompleteAllow = False
        Me.txtContactEmail.Size = New System.Drawing.Size(282, 23)
        Me.txtContactEmail.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtContactEmail.SQLStore = ""
        Me.txtContactEmail.SQLTag = ""
        Me.txtContactEmail.TabIndex = 6
        Me.txtContactEmail.Tag = "ContactEmail"
        Me.txtContactEmail.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtContactEmail.ToolTipBallon = True
        Me.txtContactEmail.ToolTipValue = ""
        Me.txtContactEmail.UndoCurrencyFormat = False
        Me.txtContactEmail.UseEnterKey4Tab = False
        Me.txtContactEmail.UsernameCaption = "Enter Username"
        Me.txtContactEmail.ValueErrorMsg = ""
        Me.txtContactEmail.ValueIsUnique = False
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 183)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(111, 18)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Business Owner:"
        '
        'txtManager
        '
        Me.txtManager.AllowCaption = False
        Me.txtManager.AllowFormating = False
        Me.txtManager.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtManager.Authenticate = False
        Me.txtManager.AuthenticateMsg = "Required data have not being entered"
        Me.txtManager.AutoSeachSeperator = "///???\\\"
        Me.txtManager.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtManager.BackColorLostFocus = System.Drawing.Color.White
        Me.txtManager.BaseField = ""
        Me.txtManager.BaseSQL4Unique = ""
        Me.txtManager.BaseSQL4UniqueRestricted = ""
        Me.txtManager.BaseSQL4UniqueTabbed = False
        Me.txtManager.CaptionMsg = ""
        Me.txtManager.Control2Change = Nothing
        Me.txtManager.ControlObjectDisplayCaption = Nothing
        Me.txtManager.ConvertToDisplayWord = Nothing
        Me.txtManager.Currency = ""
        Me.txtManager.DecryptPassword = False
        Me.txtManager.dotSide = ""
        Me.txtManager.EnableEnterSearch = False
        Me.txtManager.EncryptPassword = False
        Me.txtManager.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtManager.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManager.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManager.FontOnPassword = Nothing
        Me.txtManager.FontOnUsername = Nothing
        Me.txtManager.FormatString = "{0:N}"
        Me.txtManager.GrdView = Nothing
        Me.txtManager.HoldingFilePath = False
        Me.txtManager.HoverControl = Me.lblHoverControl
        Me.txtManager.HoverMessage = "enter your company's contact person"
        Me.txtManager.HoverMessageLeave = "Create New Account"
        Me.txtManager.Location = New System.Drawing.Point(184, 181)
        Me.txtManager.Name = "txtManager"
        Me.txtManager.NoClearStatus = False
        Me.txtManager.PasswordCaption = "Enter Password"
        Me.txtManager.SaveOnPressEnter = False
        Me.txtManager.SearchAutoComplete = ""
        Me.txtManager.SearchAutoCompleteAllow = False
        Me.txtManager.Size = New System.Drawing.Size(282, 23)
        Me.txtManager.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtManager.SQLStore = ""
        Me.txtManager.SQLTag = ""
        Me.txtManager.TabIndex = 5
        Me.txtManager.Tag = "ContactPerson"
        Me.txtManager.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtManager.ToolTipBallon = True
        Me.txtManager.ToolTipValue = ""
        Me.txtManager.UndoCurrencyFormat = False
        Me.txtManager.UseEnterKey4Tab = False
        Me.txtManager.UsernameCaption = "Enter Username"
        Me.txtManager.ValueErrorMsg = ""
        Me.txtManager.ValueIsUnique = False
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 241)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 18)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Contact Phone:"
        '
        'txtContactPhone
        '
        Me.txtContactPhone.AllowCaption = False
        Me.txtContactPhone.AllowFormating = False
        Me.txtContactPhone.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtContactPhone.Authenticate = False
        Me.txtContactPhone.AuthenticateMsg = "Required data have not being entered"
        Me.txtContactPhone.AutoSeachSeperator = "///???\\\"
        Me.txtContactPhone.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtContactPhone.BackColorLostFocus = System.Drawing.Color.White
        Me.txtContactPhone.BaseField = ""
        Me.txtContactPhone.BaseSQL4Unique = ""
        Me.txtContactPhone.BaseSQL4UniqueRestricted = ""
        Me.txtContactPhone.BaseSQL4UniqueTabbed = False
        Me.txtContactPhone.CaptionMsg = ""
        Me.txtContactPhone.Control2Change = Nothing
        Me.txtContactPhone.ControlObjectDisplayCaption = Nothing
        Me.txtContactPhone.ConvertToDisplayWord = Nothing
        Me.txtContactPhone.Currency = ""
        Me.txtContactPhone.DecryptPassword = False
        Me.txtContactPhone.dotSide = ""
        Me.txtContactPhone.EnableEnterSearch = False
        Me.txtContactPhone.EncryptPassword = False
        Me.txtContactPhone.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtContactPhone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactPhone.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactPhone.FontOnPassword = Nothing
        Me.txtContactPhone.FontOnUsername = Nothing
        Me.txtContactPhone.FormatString = "{0:N}"
        Me.txtContactPhone.GrdView = Nothing
        Me.txtContactPhone.HoldingFilePath = False
        Me.txtContactPhone.HoverControl = Me.lblHoverControl
        Me.txtContactPhone.HoverMessage = "enter your contact phone number"
        Me.txtContactPhone.HoverMessageLeave = "Create New Account"
        Me.txtContactPhone.Location = New System.Drawing.Point(184, 239)
        Me.txtContactPhone.MaxLength = 100
        Me.txtContactPhone.Name = "txtContactPhone"
        Me.txtContactPhone.NoClearStatus = False
        Me.txtContactPhone.PasswordCaption = "Enter Password"
        Me.txtContactPhone.SaveOnPressEnter = False
        Me.txtContactPhone.SearchAutoComplete = ""
        Me.txtContactPhone.SearchAutoCompleteAllow = False
        Me.txtContactPhone.Size = New System.Drawing.Size(282, 23)
        Me.txtContactPhone.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtContactPhone.SQLStore = ""
        Me.txtContactPhone.SQLTag = ""
        Me.txtContactPhone.TabIndex = 7
        Me.txtContactPhone.Tag = "ContactPhone"
        Me.txtContactPhone.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtContactPhone.ToolTipBallon = True
        Me.txtContactPhone.ToolTipValue = ""
        Me.txtContactPhone.UndoCurrencyFormat = False
        Me.txtContactPhone.UseEnterKey4Tab = False
        Me.txtContactPhone.UsernameCaption = "Enter Username"
        Me.txtContactPhone.ValueErrorMsg = ""
        Me.txtContactPhone.ValueIsUnique = False
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.NorvinixButton1.ControlCaption = ""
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
        Me.NorvinixButton1.HoverControl = Me.lblHoverControl
        Me.NorvinixButton1.HoverImage = Nothing
        Me.NorvinixButton1.HoverMessage = "click to close the form"
        Me.NorvinixButton1.HoverMessageLeave = "Create New Account"
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(379, 475)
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
        Me.NorvinixButton1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.ButtonUsingBAckground
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(91, 50)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 17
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
        'btnUpload
        '
        Me.btnUpload.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.btnUpload.ControlCaption = ""
        Me.btnUpload.DeleteSQL = ""
        Me.btnUpload.DeleteSQLClauseControl = Nothing
        Me.btnUpload.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnUpload.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpload.ForeColor = System.Drawing.Color.White
        Me.btnUpload.frmContainingFunction = Nothing
        Me.btnUpload.GenSQLUsingTable = ""
        Me.btnUpload.GrdView = Nothing
        Me.btnUpload.HistoryBook = ""
        Me.btnUpload.HoverControl = Me.lblHoverControl
        Me.btnUpload.HoverImage = Nothing
        Me.btnUpload.HoverMessage = "click to create new account"
        Me.btnUpload.HoverMessageLeave = "Create New Account"
        Me.btnUpload.InsertOrUpdate = False
        Me.btnUpload.LeaveImage = Nothing
        Me.btnUpload.Location = New System.Drawing.Point(130, 475)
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
        Me.btnUpload.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.ButtonUsingBAckground
        Me.btnUpload.ShowGridFillStatus = False
        Me.btnUpload.Size = New System.Drawing.Size(225, 50)
        Me.btnUpload.SQL4DataManipulation = Nothing
        Me.btnUpload.TabIndex = 14
        Me.btnUpload.TableName = ""
        Me.btnUpload.TestB4InsertSQL = False
        Me.btnUpload.Text = "&Create New Registration"
        Me.btnUpload.ToolTipBallon = True
        Me.btnUpload.ToolTipValue = ""
        Me.btnUpload.UpdateCaption = "&Update Record"
        Me.btnUpload.UserWhereClauseFromGrid4Delete = False
        Me.btnUpload.UseVisualStyleBackColor = False
        Me.btnUpload.WhereClause4Update = ""
        '
        'NorvinixButton3
        '
        Me.NorvinixButton3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton3.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton3.AutoNumberGrid = True
        Me.NorvinixButton3.BackColor = System.Drawing.Color.White
        Me.NorvinixButton3.BackgroundImage = CType(resources.GetObject("NorvinixButton3.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton3.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton3.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton3.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.ClearType
        Me.NorvinixButton3.CanGenerate = False
        Me.NorvinixButton3.ClearAfterSaving = True
        Me.NorvinixButton3.CommandText = ""
        Me.NorvinixButton3.ControlCaption = ""
        Me.NorvinixButton3.DeleteSQL = ""
        Me.NorvinixButton3.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton3.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton3.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton3.frm = Me
        Me.NorvinixButton3.frmContainingFunction = Nothing
        Me.NorvinixButton3.GenSQLUsingTable = ""
        Me.NorvinixButton3.GrdView = Nothing
        Me.NorvinixButton3.HistoryBook = ""
        Me.NorvinixButton3.HoverControl = Me.lblHoverControl
        Me.NorvinixButton3.HoverImage = Nothing
        Me.NorvinixButton3.HoverMessage = "click to clear the form"
        Me.NorvinixButton3.HoverMessageLeave = "Create New Account"
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(6, 475)
        Me.NorvinixButton3.Method2InvokeAfterDelete = ""
        Me.NorvinixButton3.Method2InvokeAfterInsert = "Print_Report"
        Me.NorvinixButton3.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton3.Method2InvokeOnDelete = ""
        Me.NorvinixButton3.Method2InvokeOnInsert = "Perform_Generate"
        Me.NorvinixButton3.Method2InvokeOnUpdate = ""
        Me.NorvinixButton3.Name = "NorvinixButton3"
        Me.NorvinixButton3.ProcessStatus = ""
        Me.NorvinixButton3.ReLoadData = True
        Me.NorvinixButton3.SetButton2Standard = True
        Me.NorvinixButton3.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.ButtonUsingBAckground
        Me.NorvinixButton3.ShowGridFillStatus = False
        Me.NorvinixButton3.Size = New System.Drawing.Size(100, 50)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 16
        Me.NorvinixButton3.TableName = ""
        Me.NorvinixButton3.TestB4InsertSQL = False
        Me.NorvinixButton3.Text = "&Clear"
        Me.NorvinixButton3.ToolTipBallon = True
        Me.NorvinixButton3.ToolTipValue = ""
        Me.NorvinixButton3.UpdateCaption = "&Update Record"
        Me.NorvinixButton3.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton3.UseVisualStyleBackColor = False
        Me.NorvinixButton3.WhereClause4Update = ""
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 269)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 18)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Country:"
        '
        'txtCountry
        '
        Me.txtCountry.AllowCaption = False
        Me.txtCountry.AllowFormating = False
        Me.txtCountry.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtCountry.Authenticate = False
        Me.txtCountry.AuthenticateMsg = "Required data have not being entered"
        Me.txtCountry.AutoSeachSeperator = "///???\\\"
        Me.txtCountry.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtCountry.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCountry.BaseField = ""
        Me.txtCountry.BaseSQL4Unique = ""
        Me.txtCountry.BaseSQL4UniqueRestricted = ""
        Me.txtCountry.BaseSQL4UniqueTabbed = False
        Me.txtCountry.CaptionMsg = ""
        Me.txtCountry.Control2Change = Nothing
        Me.txtCountry.ControlObjectDisplayCaption = Nothing
        Me.txtCountry.ConvertToDisplayWord = Nothing
        Me.txtCountry.Currency = ""
        Me.txtCountry.DecryptPassword = False
        Me.txtCountry.dotSide = ""
        Me.txtCountry.EnableEnterSearch = False
        Me.txtCountry.EncryptPassword = False
        Me.txtCountry.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCountry.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCountry.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCountry.FontOnPassword = Nothing
        Me.txtCountry.FontOnUsername = Nothing
        Me.txtCountry.FormatString = "{0:N}"
        Me.txtCountry.GrdView = Nothing
        Me.txtCountry.HoldingFilePath = False
        Me.txtCountry.HoverControl = Me.lblHoverControl
        Me.txtCountry.HoverMessage = "enter your country's name"
        Me.txtCountry.HoverMessageLeave = "Create New Account"
        Me.txtCountry.Location = New System.Drawing.Point(184, 267)
        Me.txtCountry.MaxLength = 100
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.NoClearStatus = False
        Me.txtCountry.PasswordCaption = "Enter Password"
        Me.txtCountry.SaveOnPressEnter = False
        Me.txtCountry.SearchAutoComplete = ""
        Me.txtCountry.SearchAutoCompleteAllow = False
        Me.txtCountry.Size = New System.Drawing.Size(282, 23)
        Me.txtCountry.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCountry.SQLStore = ""
        Me.txtCountry.SQLTag = ""
        Me.txtCountry.TabIndex = 8
        Me.txtCountry.Tag = "Country"
        Me.txtCountry.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCountry.ToolTipBallon = True
        Me.txtCountry.ToolTipValue = ""
        Me.txtCountry.UndoCurrencyFormat = False
        Me.txtCountry.UseEnterKey4Tab = False
        Me.txtCountry.UsernameCaption = "Enter Username"
        Me.txtCountry.ValueErrorMsg = ""
        Me.txtCountry.ValueIsUnique = False
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 297)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 18)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "Religion:"
        '
        'txtReligion
        '
        Me.txtReligion.AllowCaption = False
        Me.txtReligion.AllowFormating = False
        Me.txtReligion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtReligion.Authenticate = False
        Me.txtReligion.AuthenticateMsg = "Required data have not being entered"
        Me.txtReligion.AutoSeachSeperator = "///???\\\"
        Me.txtReligion.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtReligion.BackColorLostFocus = System.Drawing.Color.White
        Me.txtReligion.BaseField = ""
        Me.txtReligion.BaseSQL4Unique = ""
        Me.txtReligion.BaseSQL4UniqueRestricted = ""
        Me.txtReligion.BaseSQL4UniqueTabbed = False
        Me.txtReligion.CaptionMsg = ""
        Me.txtReligion.Control2Change = Nothing
        Me.txtReligion.ControlObjectDisplayCaption = Nothing
        Me.txtReligion.ConvertToDisplayWord = Nothing
        Me.txtReligion.Currency = ""
        Me.txtReligion.DecryptPassword = False
        Me.txtReligion.dotSide = ""
        Me.txtReligion.EnableEnterSearch = False
        Me.txtReligion.EncryptPassword = False
        Me.txtReligion.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtReligion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReligion.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReligion.FontOnPassword = Nothing
        Me.txtReligion.FontOnUsername = Nothing
        Me.txtReligion.FormatString = "{0:N}"
        Me.txtReligion.GrdView = Nothing
        Me.txtReligion.HoldingFilePath = False
        Me.txtReligion.HoverControl = Me.lblHoverControl
        Me.txtReligion.HoverMessage = "enter your religion"
        Me.txtReligion.HoverMessageLeave = "Create New Account"
        Me.txtReligion.Location = New System.Drawing.Point(184, 295)
        Me.txtReligion.MaxLength = 100
        Me.txtReligion.Name = "txtReligion"
        Me.txtReligion.NoClearStatus = False
        Me.txtReligion.PasswordCaption = "Enter Password"
        Me.txtReligion.SaveOnPressEnter = False
        Me.txtReligion.SearchAutoComplete = ""
        Me.txtReligion.SearchAutoCompleteAllow = False
        Me.txtReligion.Size = New System.Drawing.Size(282, 23)
        Me.txtReligion.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtReligion.SQLStore = ""
        Me.txtReligion.SQLTag = ""
        Me.txtReligion.TabIndex = 9
        Me.txtReligion.Tag = "Religion"
        Me.txtReligion.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtReligion.ToolTipBallon = True
        Me.txtReligion.ToolTipValue = ""
        Me.txtReligion.UndoCurrencyFormat = False
        Me.txtReligion.UseEnterKey4Tab = False
        Me.txtReligion.UsernameCaption = "Enter Username"
        Me.txtReligion.ValueErrorMsg = ""
        Me.txtReligion.ValueIsUnique = False
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 328)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(92, 18)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "Date Of Birth:"
        '
        'dptDOB
        '
        Me.dptDOB.AllowCaption = False
        Me.dptDOB.AllowFormating = False
        Me.dptDOB.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.dptDOB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dptDOB.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dptDOB.FontOnPassword = Nothing
        Me.dptDOB.FontOnUsername = Nothing
        Me.dptDOB.FormatString = "{0:N}"
        Me.dptDOB.GrdView = Nothing
        Me.dptDOB.HideAssociatedControl = True
        Me.dptDOB.HoldingFilePath = False
        Me.dptDOB.HoverControl = Me.lblHoverControl
        Me.dptDOB.HoverMessage = "choose\select\enter your date of birth"
        Me.dptDOB.HoverMessageLeave = "Create New Account"
        Me.dptDOB.Initialize2CurrentDate = True
        Me.dptDOB.Location = New System.Drawing.Point(184, 324)
        Me.dptDOB.Multiline = True
        Me.dptDOB.MySQL_DateType = True
        Me.dptDOB.Name = "dptDOB"
        Me.dptDOB.NoClearStatus = False
        Me.dptDOB.OnClearInitialize = True
        Me.dptDOB.PasswordCaption = "Enter Password"
        Me.dptDOB.SaveOnPressEnter = False
        Me.dptDOB.SearchAutoComplete = ""
        Me.dptDOB.SearchAutoCompleteAllow = False
        Me.dptDOB.Size = New System.Drawing.Size(148, 26)
        Me.dptDOB.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.dptDOB.SQLStore = ""
        Me.dptDOB.SQLTag = ""
        Me.dptDOB.TabIndex = 10
        Me.dptDOB.Tag = "DOB"
        Me.dptDOB.Text = "2012-05-23"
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
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(236, 419)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 18)
        Me.Label13.TabIndex = 46
        Me.Label13.Text = "Route:"
        '
        'txtpasswordHint
        '
        Me.txtpasswordHint.AllowCaption = False
        Me.txtpasswordHint.AllowFormating = False
        Me.txtpasswordHint.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.txtpasswordHint.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpasswordHint.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpasswordHint.FontOnPassword = Nothing
        Me.txtpasswordHint.FontOnUsername = Nothing
        Me.txtpasswordHint.FormatString = "{0:N}"
        Me.txtpasswordHint.GrdView = Nothing
        Me.txtpasswordHint.HoldingFilePath = False
        Me.txtpasswordHint.HoverControl = Me.lblHoverControl
        Me.txtpasswordHint.HoverMessage = "enter reminder to your password"
        Me.txtpasswordHint.HoverMessageLeave = "Create New Account"
        Me.txtpasswordHint.Location = New System.Drawing.Point(184, 383)
        Me.txtpasswordHint.MaxLength = 100
        Me.txtpasswordHint.Name = "txtpasswordHint"
        Me.txtpasswordHint.NoClearStatus = False
        Me.txtpasswordHint.PasswordCaption = "Enter Password"
        Me.txtpasswordHint.SaveOnPressEnter = False
        Me.txtpasswordHint.SearchAutoComplete = ""
        Me.txtpasswordHint.SearchAutoCompleteAllow = False
        Me.txtpasswordHint.Size = New System.Drawing.Size(282, 23)
        Me.txtpasswordHint.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtpasswordHint.SQLStore = ""
        Me.txtpasswordHint.SQLTag = ""
        Me.txtpasswordHint.TabIndex = 11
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
        'cboRoute
        '
        Me.cboRoute.AllowCaption = False
        Me.cboRoute.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboRoute.Authenticate = False
        Me.cboRoute.AuthenticateMsg = "Required data have not being entered"
        Me.cboRoute.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboRoute.BackColorLostFocused = System.Drawing.Color.White
        Me.cboRoute.BaseField = ""
        Me.cboRoute.BaseSQL4Unique = ""
        Me.cboRoute.BaseSQL4UniqueRestricted = ""
        Me.cboRoute.BaseSQL4UniqueTabbed = False
        Me.cboRoute.CaptionMsg = ""
        Me.cboRoute.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboRoute.ClearItemList = False
        Me.cboRoute.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.cboRoute.CommandText = Nothing
        Me.cboRoute.ControlObjectDisplayCaption = Nothing
        Me.cboRoute.EnableEnterSearch = False
        Me.cboRoute.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboRoute.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboRoute.FormattingEnabled = True
        Me.cboRoute.GrdView = Nothing
        Me.cboRoute.HideAsscoiatedControl = True
        Me.cboRoute.HoverControl = Me.lblHoverControl
        Me.cboRoute.HoverMessage = "select blast route"
        Me.cboRoute.HoverMessageLeave = "Create New Account"
        Me.cboRoute.Location = New System.Drawing.Point(284, 416)
        Me.cboRoute.Max_Number = 2147483647
        Me.cboRoute.Name = "cboRoute"
        Me.cboRoute.NoClearStatus = False
        Me.cboRoute.Number_Step = 1
        Me.cboRoute.PopulateControl = Nothing
        Me.cboRoute.PopulateControlx = Nothing
        Me.cboRoute.PopulateGridOnClick = False
        Me.cboRoute.RefreshAfterSave = False
        Me.cboRoute.RefreshAfterUpdate = False
        Me.cboRoute.SaveOnPressEnter = False
        Me.cboRoute.SelectOnly = True
        Me.cboRoute.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboRoute.Size = New System.Drawing.Size(182, 22)
        Me.cboRoute.SQLTag = ""
        Me.cboRoute.TabIndex = 13
        Me.cboRoute.Tag = "1"
        Me.cboRoute.ToolTipBallon = True
        Me.cboRoute.ToolTipValue = ""
        Me.cboRoute.UseEnterKey4Tab = False
        Me.cboRoute.UseFirstAssociatedControl = False
        Me.cboRoute.ValueErrorMsg = ""
        Me.cboRoute.ValueIsUnique = False
        '
        'btnCheckRoute
        '
        Me.btnCheckRoute.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnCheckRoute.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnCheckRoute.AutoNumberGrid = True
        Me.btnCheckRoute.BackColor = System.Drawing.Color.White
        Me.btnCheckRoute.BackgroundImage = CType(resources.GetObject("btnCheckRoute.BackgroundImage"), System.Drawing.Image)
        Me.btnCheckRoute.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCheckRoute.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnCheckRoute.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnCheckRoute.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnCheckRoute.CanGenerate = False
        Me.btnCheckRoute.ClearAfterSaving = True
        Me.btnCheckRoute.CommandText = ""
        Me.btnCheckRoute.ControlCaption = ""
        Me.btnCheckRoute.DeleteSQL = ""
        Me.btnCheckRoute.DeleteSQLClauseControl = Nothing
        Me.btnCheckRoute.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnCheckRoute.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckRoute.ForeColor = System.Drawing.Color.White
        Me.btnCheckRoute.frmContainingFunction = Nothing
        Me.btnCheckRoute.GenSQLUsingTable = ""
        Me.btnCheckRoute.GrdView = Nothing
        Me.btnCheckRoute.HistoryBook = ""
        Me.btnCheckRoute.HoverControl = Nothing
        Me.btnCheckRoute.HoverImage = Nothing
        Me.btnCheckRoute.HoverMessage = "click to download existing routes"
        Me.btnCheckRoute.HoverMessageLeave = "Create New Account"
        Me.btnCheckRoute.InsertOrUpdate = False
        Me.btnCheckRoute.LeaveImage = Nothing
        Me.btnCheckRoute.Location = New System.Drawing.Point(2, 411)
        Me.btnCheckRoute.Method2InvokeAfterDelete = ""
        Me.btnCheckRoute.Method2InvokeAfterInsert = "Print_Report"
        Me.btnCheckRoute.Method2InvokeAfterUpdate = ""
        Me.btnCheckRoute.Method2InvokeOnDelete = ""
        Me.btnCheckRoute.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnCheckRoute.Method2InvokeOnUpdate = ""
        Me.btnCheckRoute.Name = "btnCheckRoute"
        Me.btnCheckRoute.ProcessStatus = ""
        Me.btnCheckRoute.ReLoadData = True
        Me.btnCheckRoute.SetButton2Standard = True
        Me.btnCheckRoute.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.ButtonUsingBAckground
        Me.btnCheckRoute.ShowGridFillStatus = False
        Me.btnCheckRoute.Size = New System.Drawing.Size(232, 29)
        Me.btnCheckRoute.SQL4DataManipulation = Nothing
        Me.btnCheckRoute.TabIndex = 12
        Me.btnCheckRoute.TableName = ""
        Me.btnCheckRoute.TestB4InsertSQL = False
        Me.btnCheckRoute.Text = "Click When 'Route' Box is empty"
        Me.btnCheckRoute.ToolTipBallon = True
        Me.btnCheckRoute.ToolTipValue = ""
        Me.btnCheckRoute.UpdateCaption = "&Update Record"
        Me.btnCheckRoute.UserWhereClauseFromGrid4Delete = False
        Me.btnCheckRoute.UseVisualStyleBackColor = False
        Me.btnCheckRoute.WhereClause4Update = ""
        '
        'cboRouteID
        '
        Me.cboRouteID.AllowCaption = False
        Me.cboRouteID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboRouteID.Authenticate = False
        Me.cboRouteID.AuthenticateMsg = "Required data have not being entered"
        Me.cboRouteID.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboRouteID.BackColorLostFocused = System.Drawing.Color.White
        Me.cboRouteID.BaseField = ""
        Me.cboRouteID.BaseSQL4Unique = ""
        Me.cboRouteID.BaseSQL4UniqueRestricted = ""
        Me.cboRouteID.BaseSQL4UniqueTabbed = False
        Me.cboRouteID.CaptionMsg = ""
        Me.cboRouteID.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboRouteID.ClearItemList = False
        Me.cboRouteID.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.cboRouteID.CommandText = Nothing
        Me.cboRouteID.ControlObjectDisplayCaption = Nothing
        Me.cboRouteID.EnableEnterSearch = False
        Me.cboRouteID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboRouteID.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboRouteID.FormattingEnabled = True
        Me.cboRouteID.GrdView = Nothing
        Me.cboRouteID.HideAsscoiatedControl = True
        Me.cboRouteID.HoverControl = Nothing
        Me.cboRouteID.HoverMessage = ""
        Me.cboRouteID.HoverMessageLeave = ""
        Me.cboRouteID.Location = New System.Drawing.Point(360, 85)
        Me.cboRouteID.Max_Number = 2147483647
        Me.cboRouteID.Name = "cboRouteID"
        Me.cboRouteID.NoClearStatus = False
        Me.cboRouteID.Number_Step = 1
        Me.cboRouteID.PopulateControl = Nothing
        Me.cboRouteID.PopulateControlx = Nothing
        Me.cboRouteID.PopulateGridOnClick = False
        Me.cboRouteID.RefreshAfterSave = False
        Me.cboRouteID.RefreshAfterUpdate = False
        Me.cboRouteID.SaveOnPressEnter = False
        Me.cboRouteID.SelectOnly = False
        Me.cboRouteID.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboRouteID.Size = New System.Drawing.Size(109, 22)
        Me.cboRouteID.SQLTag = ""
        Me.cboRouteID.TabIndex = 13
        Me.cboRouteID.Tag = "route"
        Me.cboRouteID.ToolTipBallon = True
        Me.cboRouteID.ToolTipValue = ""
        Me.cboRouteID.UseEnterKey4Tab = False
        Me.cboRouteID.UseFirstAssociatedControl = False
        Me.cboRouteID.ValueErrorMsg = ""
        Me.cboRouteID.ValueIsUnique = False
        Me.cboRouteID.Visible = False
        '
        'chkWebLogin
        '
        Me.chkWebLogin.ActionControl = Nothing
        Me.chkWebLogin.ActionControl1 = Nothing
        Me.chkWebLogin.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkWebLogin.AutoSize = True
        Me.chkWebLogin.BackColor = System.Drawing.Color.Transparent
        Me.chkWebLogin.CheckedLabel = ""
        Me.chkWebLogin.Control2Enable1 = Nothing
        Me.chkWebLogin.Control2Enable2 = Nothing
        Me.chkWebLogin.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWebLogin.ForRadionNCheckBox = False
        Me.chkWebLogin.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkWebLogin.HoverControl = Me.lblHoverControl
        Me.chkWebLogin.HoverMessage = "determines if you will be accessing web client"
        Me.chkWebLogin.HoverMessageLeave = "Create New Account"
        Me.chkWebLogin.Location = New System.Drawing.Point(30, 449)
        Me.chkWebLogin.Name = "chkWebLogin"
        Me.chkWebLogin.NoClearStatus = False
        Me.chkWebLogin.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkWebLogin.SetOnCheckedControl1 = Nothing
        Me.chkWebLogin.SetOnCheckedControl2 = Nothing
        Me.chkWebLogin.SetOnCheckedTextValue = ""
        Me.chkWebLogin.SetOnUnCheckedControl1 = Nothing
        Me.chkWebLogin.SetOnUnCheckedControl2 = Nothing
        Me.chkWebLogin.SetOnUnCheckedTextValue = ""
        Me.chkWebLogin.Size = New System.Drawing.Size(379, 22)
        Me.chkWebLogin.TabIndex = 54
        Me.chkWebLogin.Tag = "1"
        Me.chkWebLogin.Text = "Setup This Account For Both Desktop & Internet Bulk SMS"
        Me.chkWebLogin.ToolTipBallon = True
        Me.chkWebLogin.ToolTipValue = ""
        Me.chkWebLogin.UnCheckedLabel = ""
        Me.chkWebLogin.UseEnterKey4Tab = False
        Me.chkWebLogin.UseMnemonic = False
        Me.chkWebLogin.UseVisualStyleBackColor = True
        '
        'ddlsQuestion
        '
        Me.ddlsQuestion.AllowCaption = False
        Me.ddlsQuestion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ddlsQuestion.Authenticate = False
        Me.ddlsQuestion.AuthenticateMsg = "Required data have not being entered"
        Me.ddlsQuestion.BackColorFocused = System.Drawing.Color.Yellow
        Me.ddlsQuestion.BackColorLostFocused = System.Drawing.Color.White
        Me.ddlsQuestion.BaseField = ""
        Me.ddlsQuestion.BaseSQL4Unique = ""
        Me.ddlsQuestion.BaseSQL4UniqueRestricted = ""
        Me.ddlsQuestion.BaseSQL4UniqueTabbed = False
        Me.ddlsQuestion.CaptionMsg = ""
        Me.ddlsQuestion.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.ddlsQuestion.ClearItemList = False
        Me.ddlsQuestion.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.ddlsQuestion.CommandText = Nothing
        Me.ddlsQuestion.ControlObjectDisplayCaption = Nothing
        Me.ddlsQuestion.EnableEnterSearch = False
        Me.ddlsQuestion.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.ddlsQuestion.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ddlsQuestion.FormattingEnabled = True
        Me.ddlsQuestion.GrdView = Nothing
        Me.ddlsQuestion.HideAsscoiatedControl = True
        Me.ddlsQuestion.HoverControl = Nothing
        Me.ddlsQuestion.HoverMessage = "select blast route"
        Me.ddlsQuestion.HoverMessageLeave = "Create New Account"
        Me.ddlsQuestion.Items.AddRange(New Object() {"Pet Name ", "Mother maiden ", "favourite Music ", "School Teacher ", "Favourite Quote ", "Favourite Site "})
        Me.ddlsQuestion.Location = New System.Drawing.Point(184, 355)
        Me.ddlsQuestion.Max_Number = 2147483647
        Me.ddlsQuestion.Name = "ddlsQuestion"
        Me.ddlsQuestion.NoClearStatus = False
        Me.ddlsQuestion.Number_Step = 1
        Me.ddlsQuestion.PopulateControl = Nothing
        Me.ddlsQuestion.PopulateControlx = Nothing
        Me.ddlsQuestion.PopulateGridOnClick = False
        Me.ddlsQuestion.RefreshAfterSave = False
        Me.ddlsQuestion.RefreshAfterUpdate = False
        Me.ddlsQuestion.SaveOnPressEnter = False
        Me.ddlsQuestion.SelectOnly = True
        Me.ddlsQuestion.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.ddlsQuestion.Size = New System.Drawing.Size(282, 22)
        Me.ddlsQuestion.SQLTag = ""
        Me.ddlsQuestion.TabIndex = 13
        Me.ddlsQuestion.Tag = "1"
        Me.ddlsQuestion.ToolTipBallon = True
        Me.ddlsQuestion.ToolTipValue = ""
        Me.ddlsQuestion.UseEnterKey4Tab = False
        Me.ddlsQuestion.UseFirstAssociatedControl = False
        Me.ddlsQuestion.ValueErrorMsg = ""
        Me.ddlsQuestion.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 359)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 18)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Select Security Question:"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(13, 388)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 18)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Answer:"
        '
        'WebRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Registration"
        Me.ClientSize = New System.Drawing.Size(474, 530)
        Me.Controls.Add(Me.chkWebLogin)
        Me.Controls.Add(Me.btnCheckRoute)
        Me.Controls.Add(Me.cboRouteID)
        Me.Controls.Add(Me.ddlsQuestion)
        Me.Controls.Add(Me.cboRoute)
        Me.Controls.Add(Me.lblHoverControl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.dptDOB)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtpasswordHint)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtReligion)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.NorvinixButton3)
        Me.Controls.Add(Me.btnUpload)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtContactPhone)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtContactEmail)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtManager)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCompAddress)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCompName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtReTypePassword)
        Me.Controls.Add(Me.txtUsername)
        Me.Name = "WebRegistration"
        Me.ShowNormalDisplay = True
        Me.Tag = "weblogin"
        Me.Text = "Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtReTypePassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtUsername As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCompName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCompAddress As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtContactEmail As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtManager As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtContactPhone As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnUpload As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtReligion As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCountry As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dptDOB As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtpasswordHint As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents lblHoverControl As System.Windows.Forms.Label
    Friend WithEvents cboRoute As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents btnCheckRoute As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents cboRouteID As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents chkWebLogin As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents ddlsQuestion As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
