<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WebRegistrationModify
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WebRegistrationModify))
        Me.ddlsQuestion = New NorvinixComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtpasswordHint = New NorvinixTextBox()
        Me.lblHoverControl = New System.Windows.Forms.Label()
        Me.chkWebLogin = New NorvinixCheckBox()
        Me.txtRoute = New NorvinixTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dptDOB = New NorvinixDatePicker()
        Me.txtToolType = New NorvinixTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtReligion = New NorvinixTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtCountry = New NorvinixTextBox()
        Me.btnRetrieve = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.NorvinixButton3 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnUpload = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtContactPhone = New NorvinixTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtContactEmail = New NorvinixTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtManager = New NorvinixTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCompAddress = New NorvinixTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCompName = New NorvinixTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPassword = New NorvinixTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtReTypePassword = New NorvinixTextBox()
        Me.txtUsername = New NorvinixTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPassword1 = New NorvinixTextBox()
        Me.txtUsername1 = New NorvinixTextBox()
        Me.SuspendLayout()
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
        Me.ddlsQuestion.ClearItemList = False
        Me.ddlsQuestion.CommandText = Nothing
        Me.ddlsQuestion.ControlObjectDisplayCaption = Nothing
        Me.ddlsQuestion.EnableEnterSearch = False
        Me.ddlsQuestion.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ddlsQuestion.FormattingEnabled = True
        Me.ddlsQuestion.GrdView = Nothing
        Me.ddlsQuestion.HideAsscoiatedControl = True
        Me.ddlsQuestion.HoverControl = Nothing
        Me.ddlsQuestion.HoverMessage = "select blast route"
        Me.ddlsQuestion.HoverMessageLeave = "Create New Account"
        Me.ddlsQuestion.Items.AddRange(New Object() {"Pet Name ", "Mother maiden ", "favourite Music ", "School Teacher ", "Favourite Quote ", "Favourite Site "})
        Me.ddlsQuestion.Location = New System.Drawing.Point(211, 451)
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
        Me.ddlsQuestion.TabIndex = 55
        Me.ddlsQuestion.Tag = "1"
        Me.ddlsQuestion.ToolTipBallon = True
        Me.ddlsQuestion.ToolTipValue = ""
        Me.ddlsQuestion.UseEnterKey4Tab = False
        Me.ddlsQuestion.UseFirstAssociatedControl = False
        Me.ddlsQuestion.ValueErrorMsg = ""
        Me.ddlsQuestion.ValueIsUnique = False
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label13.Location = New System.Drawing.Point(10, 455)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(162, 18)
        Me.Label13.TabIndex = 56
        Me.Label13.Text = "Select Security Question:"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(13, 484)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 18)
        Me.Label15.TabIndex = 57
        Me.Label15.Text = "Answer:"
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
        Me.txtpasswordHint.Location = New System.Drawing.Point(211, 479)
        Me.txtpasswordHint.MaxLength = 100
        Me.txtpasswordHint.Name = "txtpasswordHint"
        Me.txtpasswordHint.NoClearStatus = False
        Me.txtpasswordHint.PasswordCaption = "Enter Password"
        Me.txtpasswordHint.SaveOnPressEnter = False
        Me.txtpasswordHint.SearchAutoComplete = ""
        Me.txtpasswordHint.SearchAutoCompleteAllow = False
        Me.txtpasswordHint.Size = New System.Drawing.Size(282, 23)
        Me.txtpasswordHint.SQLStore = ""
        Me.txtpasswordHint.SQLTag = ""
        Me.txtpasswordHint.TabIndex = 54
        Me.txtpasswordHint.Tag = "passwordhint"
        Me.txtpasswordHint.ToolTipBallon = True
        Me.txtpasswordHint.ToolTipValue = ""
        Me.txtpasswordHint.UndoCurrencyFormat = False
        Me.txtpasswordHint.UseEnterKey4Tab = False
        Me.txtpasswordHint.UsernameCaption = "Enter Username"
        Me.txtpasswordHint.ValueErrorMsg = ""
        Me.txtpasswordHint.ValueIsUnique = False
        '
        'lblHoverControl
        '
        Me.lblHoverControl.BackColor = System.Drawing.Color.Transparent
        Me.lblHoverControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHoverControl.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.lblHoverControl.ForeColor = System.Drawing.Color.Black
        Me.lblHoverControl.Location = New System.Drawing.Point(0, 0)
        Me.lblHoverControl.Name = "lblHoverControl"
        Me.lblHoverControl.Size = New System.Drawing.Size(534, 29)
        Me.lblHoverControl.TabIndex = 51
        Me.lblHoverControl.Text = "Modify Existing Account Information"
        Me.lblHoverControl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.chkWebLogin.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.chkWebLogin.ForRadionNCheckBox = False
        Me.chkWebLogin.HoverControl = Me.lblHoverControl
        Me.chkWebLogin.HoverMessage = "determines if you will be accessing web client"
        Me.chkWebLogin.HoverMessageLeave = "Modify Existing Account Information"
        Me.chkWebLogin.Location = New System.Drawing.Point(65, 96)
        Me.chkWebLogin.Name = "chkWebLogin"
        Me.chkWebLogin.NoClearStatus = False
        Me.chkWebLogin.SetOnCheckedControl1 = Nothing
        Me.chkWebLogin.SetOnCheckedControl2 = Nothing
        Me.chkWebLogin.SetOnCheckedTextValue = ""
        Me.chkWebLogin.SetOnUnCheckedControl1 = Nothing
        Me.chkWebLogin.SetOnUnCheckedControl2 = Nothing
        Me.chkWebLogin.SetOnUnCheckedTextValue = ""
        Me.chkWebLogin.Size = New System.Drawing.Size(379, 22)
        Me.chkWebLogin.TabIndex = 53
        Me.chkWebLogin.Tag = "1"
        Me.chkWebLogin.Text = "Setup This Account For Both Desktop & Internet Bulk SMS"
        Me.chkWebLogin.ToolTipBallon = True
        Me.chkWebLogin.ToolTipValue = ""
        Me.chkWebLogin.UnCheckedLabel = ""
        Me.chkWebLogin.UseEnterKey4Tab = False
        Me.chkWebLogin.UseMnemonic = False
        Me.chkWebLogin.UseVisualStyleBackColor = True
        '
        'txtRoute
        '
        Me.txtRoute.AllowCaption = False
        Me.txtRoute.AllowFormating = False
        Me.txtRoute.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtRoute.Authenticate = False
        Me.txtRoute.AuthenticateMsg = "Required data have not being entered"
        Me.txtRoute.AutoSeachSeperator = "///???\\\"
        Me.txtRoute.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtRoute.BackColorLostFocus = System.Drawing.Color.White
        Me.txtRoute.BaseField = ""
        Me.txtRoute.BaseSQL4Unique = ""
        Me.txtRoute.BaseSQL4UniqueRestricted = ""
        Me.txtRoute.BaseSQL4UniqueTabbed = False
        Me.txtRoute.CaptionMsg = ""
        Me.txtRoute.Control2Change = Nothing
        Me.txtRoute.ControlObjectDisplayCaption = Nothing
        Me.txtRoute.ConvertToDisplayWord = Nothing
        Me.txtRoute.Currency = ""
        Me.txtRoute.DecryptPassword = False
        Me.txtRoute.dotSide = ""
        Me.txtRoute.EnableEnterSearch = False
        Me.txtRoute.EncryptPassword = False
        Me.txtRoute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRoute.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRoute.FontOnPassword = Nothing
        Me.txtRoute.FontOnUsername = Nothing
        Me.txtRoute.FormatString = "{0:N}"
        Me.txtRoute.GrdView = Nothing
        Me.txtRoute.HoldingFilePath = False
        Me.txtRoute.HoverControl = Nothing
        Me.txtRoute.HoverMessage = ""
        Me.txtRoute.HoverMessageLeave = ""
        Me.txtRoute.Location = New System.Drawing.Point(569, 263)
        Me.txtRoute.Name = "txtRoute"
        Me.txtRoute.NoClearStatus = False
        Me.txtRoute.PasswordCaption = "Enter Password"
        Me.txtRoute.SaveOnPressEnter = False
        Me.txtRoute.SearchAutoComplete = ""
        Me.txtRoute.SearchAutoCompleteAllow = False
        Me.txtRoute.Size = New System.Drawing.Size(96, 20)
        Me.txtRoute.SQLStore = ""
        Me.txtRoute.SQLTag = ""
        Me.txtRoute.TabIndex = 52
        Me.txtRoute.Tag = "route"
        Me.txtRoute.ToolTipBallon = True
        Me.txtRoute.ToolTipValue = ""
        Me.txtRoute.UndoCurrencyFormat = False
        Me.txtRoute.UseEnterKey4Tab = False
        Me.txtRoute.UsernameCaption = "Enter Username"
        Me.txtRoute.ValueErrorMsg = ""
        Me.txtRoute.ValueIsUnique = False
        Me.txtRoute.Visible = False
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label14.Location = New System.Drawing.Point(9, 424)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(92, 18)
        Me.Label14.TabIndex = 44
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
        Me.dptDOB.DateTimeAlign = NorvinixDatePicker.AlignDateTime.DTPAlignRight
        Me.dptDOB.DecryptPassword = False
        Me.dptDOB.dotSide = ""
        Me.dptDOB.EnableEnterSearch = False
        Me.dptDOB.EncryptPassword = False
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
        Me.dptDOB.HoverMessage = "enter your date of birth"
        Me.dptDOB.HoverMessageLeave = "Modify Existing Account Information"
        Me.dptDOB.Initialize2CurrentDate = True
        Me.dptDOB.Location = New System.Drawing.Point(211, 419)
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
        Me.dptDOB.SQLStore = ""
        Me.dptDOB.SQLTag = ""
        Me.dptDOB.TabIndex = 11
        Me.dptDOB.Tag = "DOB"
        Me.dptDOB.Text = "2012-10-04"
        Me.dptDOB.ToolTipBallon = True
        Me.dptDOB.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.dptDOB.ToolTipValue = ""
        Me.dptDOB.UndoCurrencyFormat = False
        Me.dptDOB.UseEnterKey4Tab = False
        Me.dptDOB.UsernameCaption = "Enter Username"
        Me.dptDOB.ValueErrorMsg = ""
        Me.dptDOB.ValueIsUnique = False
        '
        'txtToolType
        '
        Me.txtToolType.AllowCaption = False
        Me.txtToolType.AllowFormating = False
        Me.txtToolType.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtToolType.Authenticate = False
        Me.txtToolType.AuthenticateMsg = "Required data have not being entered"
        Me.txtToolType.AutoSeachSeperator = "///???\\\"
        Me.txtToolType.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtToolType.BackColorLostFocus = System.Drawing.Color.White
        Me.txtToolType.BaseField = ""
        Me.txtToolType.BaseSQL4Unique = ""
        Me.txtToolType.BaseSQL4UniqueRestricted = ""
        Me.txtToolType.BaseSQL4UniqueTabbed = False
        Me.txtToolType.CaptionMsg = ""
        Me.txtToolType.Control2Change = Nothing
        Me.txtToolType.ControlObjectDisplayCaption = Nothing
        Me.txtToolType.ConvertToDisplayWord = Nothing
        Me.txtToolType.Currency = ""
        Me.txtToolType.DecryptPassword = False
        Me.txtToolType.dotSide = ""
        Me.txtToolType.EnableEnterSearch = False
        Me.txtToolType.EncryptPassword = False
        Me.txtToolType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtToolType.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtToolType.FontOnPassword = Nothing
        Me.txtToolType.FontOnUsername = Nothing
        Me.txtToolType.FormatString = "{0:N}"
        Me.txtToolType.GrdView = Nothing
        Me.txtToolType.HoldingFilePath = False
        Me.txtToolType.HoverControl = Nothing
        Me.txtToolType.HoverMessage = ""
        Me.txtToolType.HoverMessageLeave = ""
        Me.txtToolType.Location = New System.Drawing.Point(565, 153)
        Me.txtToolType.Name = "txtToolType"
        Me.txtToolType.NoClearStatus = False
        Me.txtToolType.PasswordCaption = "Enter Password"
        Me.txtToolType.SaveOnPressEnter = False
        Me.txtToolType.SearchAutoComplete = ""
        Me.txtToolType.SearchAutoCompleteAllow = False
        Me.txtToolType.Size = New System.Drawing.Size(100, 20)
        Me.txtToolType.SQLStore = ""
        Me.txtToolType.SQLTag = ""
        Me.txtToolType.TabIndex = 40
        Me.txtToolType.Tag = "ToolType"
        Me.txtToolType.Text = "180019990"
        Me.txtToolType.ToolTipBallon = True
        Me.txtToolType.ToolTipValue = ""
        Me.txtToolType.UndoCurrencyFormat = False
        Me.txtToolType.UseEnterKey4Tab = False
        Me.txtToolType.UsernameCaption = "Enter Username"
        Me.txtToolType.ValueErrorMsg = ""
        Me.txtToolType.ValueIsUnique = False
        Me.txtToolType.Visible = False
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label10.Location = New System.Drawing.Point(9, 392)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 18)
        Me.Label10.TabIndex = 39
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
        Me.txtReligion.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReligion.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReligion.FontOnPassword = Nothing
        Me.txtReligion.FontOnUsername = Nothing
        Me.txtReligion.FormatString = "{0:N}"
        Me.txtReligion.GrdView = Nothing
        Me.txtReligion.HoldingFilePath = False
        Me.txtReligion.HoverControl = Me.lblHoverControl
        Me.txtReligion.HoverMessage = "enter your religion"
        Me.txtReligion.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtReligion.Location = New System.Drawing.Point(211, 391)
        Me.txtReligion.MaxLength = 100
        Me.txtReligion.Name = "txtReligion"
        Me.txtReligion.NoClearStatus = False
        Me.txtReligion.PasswordCaption = "Enter Password"
        Me.txtReligion.SaveOnPressEnter = False
        Me.txtReligion.SearchAutoComplete = ""
        Me.txtReligion.SearchAutoCompleteAllow = False
        Me.txtReligion.Size = New System.Drawing.Size(315, 23)
        Me.txtReligion.SQLStore = ""
        Me.txtReligion.SQLTag = ""
        Me.txtReligion.TabIndex = 10
        Me.txtReligion.Tag = "Religion"
        Me.txtReligion.ToolTipBallon = True
        Me.txtReligion.ToolTipValue = ""
        Me.txtReligion.UndoCurrencyFormat = False
        Me.txtReligion.UseEnterKey4Tab = False
        Me.txtReligion.UsernameCaption = "Enter Username"
        Me.txtReligion.ValueErrorMsg = ""
        Me.txtReligion.ValueIsUnique = False
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label12.Location = New System.Drawing.Point(9, 364)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 18)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Country:"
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
        Me.txtCountry.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCountry.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCountry.FontOnPassword = Nothing
        Me.txtCountry.FontOnUsername = Nothing
        Me.txtCountry.FormatString = "{0:N}"
        Me.txtCountry.GrdView = Nothing
        Me.txtCountry.HoldingFilePath = False
        Me.txtCountry.HoverControl = Me.lblHoverControl
        Me.txtCountry.HoverMessage = "enter your country"
        Me.txtCountry.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtCountry.Location = New System.Drawing.Point(211, 363)
        Me.txtCountry.MaxLength = 100
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.NoClearStatus = False
        Me.txtCountry.PasswordCaption = "Enter Password"
        Me.txtCountry.SaveOnPressEnter = False
        Me.txtCountry.SearchAutoComplete = ""
        Me.txtCountry.SearchAutoCompleteAllow = False
        Me.txtCountry.Size = New System.Drawing.Size(315, 23)
        Me.txtCountry.SQLStore = ""
        Me.txtCountry.SQLTag = ""
        Me.txtCountry.TabIndex = 9
        Me.txtCountry.Tag = "Country"
        Me.txtCountry.ToolTipBallon = True
        Me.txtCountry.ToolTipValue = ""
        Me.txtCountry.UndoCurrencyFormat = False
        Me.txtCountry.UseEnterKey4Tab = False
        Me.txtCountry.UsernameCaption = "Enter Username"
        Me.txtCountry.ValueErrorMsg = ""
        Me.txtCountry.ValueIsUnique = False
        '
        'btnRetrieve
        '
        Me.btnRetrieve.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnRetrieve.AutoNumberGrid = True
        Me.btnRetrieve.BackColor = System.Drawing.Color.White
        Me.btnRetrieve.BackgroundImage = CType(resources.GetObject("btnRetrieve.BackgroundImage"), System.Drawing.Image)
        Me.btnRetrieve.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRetrieve.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnRetrieve.CanGenerate = False
        Me.btnRetrieve.ClearAfterSaving = True
        Me.btnRetrieve.CommandText = ""
        Me.btnRetrieve.ControlCaption = ""
        Me.btnRetrieve.DeleteSQL = ""
        Me.btnRetrieve.DeleteSQLClauseControl = Nothing
        Me.btnRetrieve.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetrieve.ForeColor = System.Drawing.Color.White
        Me.btnRetrieve.frmContainingFunction = Nothing
        Me.btnRetrieve.GenSQLUsingTable = ""
        Me.btnRetrieve.GrdView = Nothing
        Me.btnRetrieve.HistoryBook = ""
        Me.btnRetrieve.HoverControl = Nothing
        Me.btnRetrieve.HoverImage = Nothing
        Me.btnRetrieve.HoverMessage = "click to download your details"
        Me.btnRetrieve.HoverMessageLeave = "Modify Existing Account Information"
        Me.btnRetrieve.InsertOrUpdate = False
        Me.btnRetrieve.LeaveImage = Nothing
        Me.btnRetrieve.Location = New System.Drawing.Point(392, 32)
        Me.btnRetrieve.Method2InvokeAfterDelete = ""
        Me.btnRetrieve.Method2InvokeAfterInsert = "Print_Report"
        Me.btnRetrieve.Method2InvokeAfterUpdate = ""
        Me.btnRetrieve.Method2InvokeOnDelete = ""
        Me.btnRetrieve.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnRetrieve.Method2InvokeOnUpdate = ""
        Me.btnRetrieve.Name = "btnRetrieve"
        Me.btnRetrieve.ProcessStatus = ""
        Me.btnRetrieve.ReLoadData = True
        Me.btnRetrieve.SetButton2Standard = True
        Me.btnRetrieve.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnRetrieve.ShowGridFillStatus = False
        Me.btnRetrieve.Size = New System.Drawing.Size(134, 52)
        Me.btnRetrieve.SQL4DataManipulation = Nothing
        Me.btnRetrieve.TabIndex = 0
        Me.btnRetrieve.TableName = ""
        Me.btnRetrieve.TestB4InsertSQL = False
        Me.btnRetrieve.Text = "&Retrieve Record"
        Me.btnRetrieve.ToolTipBallon = True
        Me.btnRetrieve.ToolTipValue = ""
        Me.btnRetrieve.UpdateCaption = "&Update Record"
        Me.btnRetrieve.UserWhereClauseFromGrid4Delete = False
        Me.btnRetrieve.UseVisualStyleBackColor = False
        Me.btnRetrieve.WhereClause4Update = ""
        '
        'NorvinixButton3
        '
        Me.NorvinixButton3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton3.AutoNumberGrid = True
        Me.NorvinixButton3.BackColor = System.Drawing.Color.White
        Me.NorvinixButton3.BackgroundImage = CType(resources.GetObject("NorvinixButton3.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton3.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.ClearType
        Me.NorvinixButton3.CanGenerate = False
        Me.NorvinixButton3.ClearAfterSaving = True
        Me.NorvinixButton3.CommandText = ""
        Me.NorvinixButton3.ControlCaption = ""
        Me.NorvinixButton3.DeleteSQL = ""
        Me.NorvinixButton3.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton3.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton3.frm = Me
        Me.NorvinixButton3.frmContainingFunction = Nothing
        Me.NorvinixButton3.GenSQLUsingTable = ""
        Me.NorvinixButton3.GrdView = Nothing
        Me.NorvinixButton3.HistoryBook = ""
        Me.NorvinixButton3.HoverControl = Me.lblHoverControl
        Me.NorvinixButton3.HoverImage = Nothing
        Me.NorvinixButton3.HoverMessage = "Hit To Reset The Form"
        Me.NorvinixButton3.HoverMessageLeave = "Modify Existing Account Information"
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(8, 505)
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
        Me.NorvinixButton3.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.NorvinixButton3.ShowGridFillStatus = False
        Me.NorvinixButton3.Size = New System.Drawing.Size(107, 43)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 20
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
        'btnUpload
        '
        Me.btnUpload.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnUpload.AutoNumberGrid = True
        Me.btnUpload.BackColor = System.Drawing.Color.White
        Me.btnUpload.BackgroundImage = CType(resources.GetObject("btnUpload.BackgroundImage"), System.Drawing.Image)
        Me.btnUpload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUpload.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnUpload.CanGenerate = False
        Me.btnUpload.ClearAfterSaving = True
        Me.btnUpload.CommandText = ""
        Me.btnUpload.ControlCaption = ""
        Me.btnUpload.DeleteSQL = ""
        Me.btnUpload.DeleteSQLClauseControl = Nothing
        Me.btnUpload.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpload.ForeColor = System.Drawing.Color.White
        Me.btnUpload.frmContainingFunction = Nothing
        Me.btnUpload.GenSQLUsingTable = ""
        Me.btnUpload.GrdView = Nothing
        Me.btnUpload.HistoryBook = ""
        Me.btnUpload.HoverControl = Me.lblHoverControl
        Me.btnUpload.HoverImage = Nothing
        Me.btnUpload.HoverMessage = "click to modify your existing information"
        Me.btnUpload.HoverMessageLeave = "Modify Existing Account Information"
        Me.btnUpload.InsertOrUpdate = False
        Me.btnUpload.LeaveImage = Nothing
        Me.btnUpload.Location = New System.Drawing.Point(169, 506)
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
        Me.btnUpload.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnUpload.ShowGridFillStatus = False
        Me.btnUpload.Size = New System.Drawing.Size(217, 42)
        Me.btnUpload.SQL4DataManipulation = Nothing
        Me.btnUpload.TabIndex = 15
        Me.btnUpload.TableName = ""
        Me.btnUpload.TestB4InsertSQL = False
        Me.btnUpload.Text = "Update Web Account"
        Me.btnUpload.ToolTipBallon = True
        Me.btnUpload.ToolTipValue = ""
        Me.btnUpload.UpdateCaption = "&Update Record"
        Me.btnUpload.UserWhereClauseFromGrid4Delete = False
        Me.btnUpload.UseVisualStyleBackColor = False
        Me.btnUpload.WhereClause4Update = ""
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton1.AutoNumberGrid = True
        Me.NorvinixButton1.BackColor = System.Drawing.Color.White
        Me.NorvinixButton1.BackgroundImage = CType(resources.GetObject("NorvinixButton1.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton1.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton1.CanGenerate = False
        Me.NorvinixButton1.ClearAfterSaving = True
        Me.NorvinixButton1.CommandText = ""
        Me.NorvinixButton1.ControlCaption = ""
        Me.NorvinixButton1.DeleteSQL = ""
        Me.NorvinixButton1.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton1.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton1.frm = Me
        Me.NorvinixButton1.frmContainingFunction = Nothing
        Me.NorvinixButton1.GenSQLUsingTable = ""
        Me.NorvinixButton1.GrdView = Nothing
        Me.NorvinixButton1.HistoryBook = ""
        Me.NorvinixButton1.HoverControl = Me.lblHoverControl
        Me.NorvinixButton1.HoverImage = Nothing
        Me.NorvinixButton1.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton1.HoverMessageLeave = "Modify Existing Account Information"
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(425, 506)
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
        Me.NorvinixButton1.Size = New System.Drawing.Size(101, 42)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 21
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
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label11.Location = New System.Drawing.Point(9, 333)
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
        Me.txtContactPhone.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactPhone.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactPhone.FontOnPassword = Nothing
        Me.txtContactPhone.FontOnUsername = Nothing
        Me.txtContactPhone.FormatString = "{0:N}"
        Me.txtContactPhone.GrdView = Nothing
        Me.txtContactPhone.HoldingFilePath = False
        Me.txtContactPhone.HoverControl = Me.lblHoverControl
        Me.txtContactPhone.HoverMessage = "enter contact person"
        Me.txtContactPhone.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtContactPhone.Location = New System.Drawing.Point(211, 335)
        Me.txtContactPhone.MaxLength = 100
        Me.txtContactPhone.Name = "txtContactPhone"
        Me.txtContactPhone.NoClearStatus = False
        Me.txtContactPhone.PasswordCaption = "Enter Password"
        Me.txtContactPhone.SaveOnPressEnter = False
        Me.txtContactPhone.SearchAutoComplete = ""
        Me.txtContactPhone.SearchAutoCompleteAllow = False
        Me.txtContactPhone.Size = New System.Drawing.Size(315, 23)
        Me.txtContactPhone.SQLStore = ""
        Me.txtContactPhone.SQLTag = ""
        Me.txtContactPhone.TabIndex = 8
        Me.txtContactPhone.Tag = "ContactPhone"
        Me.txtContactPhone.ToolTipBallon = True
        Me.txtContactPhone.ToolTipValue = ""
        Me.txtContactPhone.UndoCurrencyFormat = False
        Me.txtContactPhone.UseEnterKey4Tab = False
        Me.txtContactPhone.UsernameCaption = "Enter Username"
        Me.txtContactPhone.ValueErrorMsg = ""
        Me.txtContactPhone.ValueIsUnique = False
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label8.Location = New System.Drawing.Point(9, 302)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(149, 18)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Contact Email Address:"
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
        Me.txtContactEmail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactEmail.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactEmail.FontOnPassword = Nothing
        Me.txtContactEmail.FontOnUsername = Nothing
        Me.txtContactEmail.FormatString = "{0:N}"
        Me.txtContactEmail.GrdView = Nothing
        Me.txtContactEmail.HoldingFilePath = False
        Me.txtContactEmail.HoverControl = Me.lblHoverControl
        Me.txtContactEmail.HoverMessage = "enter your email address"
        Me.txtContactEmail.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtContactEmail.Location = New System.Drawing.Point(211, 306)
        Me.txtContactEmail.MaxLength = 100
        Me.txtContactEmail.Name = "txtContactEmail"
        Me.txtContactEmail.NoClearStatus = False
        Me.txtContactEmail.PasswordCaption = "Enter Password"
        Me.txtContactEmail.SaveOnPressEnter = False
        Me.txtContactEmail.SearchAutoComplete = ""
        Me.txtContactEmail.SearchAutoCompleteAllow = False
        Me.txtContactEmail.Size = New System.Drawing.Size(315, 23)
        Me.txtContactEmail.SQLStore = ""
        Me.txtContactEmail.SQLTag = ""
        Me.txtContactEmail.TabIndex = 7
        Me.txtContactEmail.Tag = "ContactEmail"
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
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label9.Location = New System.Drawing.Point(8, 277)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(111, 18)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Business Onwer:"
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
        Me.txtManager.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManager.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManager.FontOnPassword = Nothing
        Me.txtManager.FontOnUsername = Nothing
        Me.txtManager.FormatString = "{0:N}"
        Me.txtManager.GrdView = Nothing
        Me.txtManager.HoldingFilePath = False
        Me.txtManager.HoverControl = Me.lblHoverControl
        Me.txtManager.HoverMessage = "enter company's contact person"
        Me.txtManager.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtManager.Location = New System.Drawing.Point(211, 279)
        Me.txtManager.Name = "txtManager"
        Me.txtManager.NoClearStatus = False
        Me.txtManager.PasswordCaption = "Enter Password"
        Me.txtManager.SaveOnPressEnter = False
        Me.txtManager.SearchAutoComplete = ""
        Me.txtManager.SearchAutoCompleteAllow = False
        Me.txtManager.Size = New System.Drawing.Size(315, 23)
        Me.txtManager.SQLStore = ""
        Me.txtManager.SQLTag = ""
        Me.txtManager.TabIndex = 6
        Me.txtManager.Tag = "Manager"
        Me.txtManager.ToolTipBallon = True
        Me.txtManager.ToolTipValue = ""
        Me.txtManager.UndoCurrencyFormat = False
        Me.txtManager.UseEnterKey4Tab = False
        Me.txtManager.UsernameCaption = "Enter Username"
        Me.txtManager.ValueErrorMsg = ""
        Me.txtManager.ValueIsUnique = False
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label7.Location = New System.Drawing.Point(9, 246)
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
        Me.txtCompAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompAddress.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompAddress.FontOnPassword = Nothing
        Me.txtCompAddress.FontOnUsername = Nothing
        Me.txtCompAddress.FormatString = "{0:N}"
        Me.txtCompAddress.GrdView = Nothing
        Me.txtCompAddress.HoldingFilePath = False
        Me.txtCompAddress.HoverControl = Me.lblHoverControl
        Me.txtCompAddress.HoverMessage = "enter your company's address"
        Me.txtCompAddress.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtCompAddress.Location = New System.Drawing.Point(211, 239)
        Me.txtCompAddress.MaxLength = 250
        Me.txtCompAddress.Multiline = True
        Me.txtCompAddress.Name = "txtCompAddress"
        Me.txtCompAddress.NoClearStatus = False
        Me.txtCompAddress.PasswordCaption = "Enter Password"
        Me.txtCompAddress.SaveOnPressEnter = False
        Me.txtCompAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCompAddress.SearchAutoComplete = ""
        Me.txtCompAddress.SearchAutoCompleteAllow = False
        Me.txtCompAddress.Size = New System.Drawing.Size(315, 34)
        Me.txtCompAddress.SQLStore = ""
        Me.txtCompAddress.SQLTag = ""
        Me.txtCompAddress.TabIndex = 5
        Me.txtCompAddress.Tag = "CompAddress"
        Me.txtCompAddress.ToolTipBallon = True
        Me.txtCompAddress.ToolTipValue = ""
        Me.txtCompAddress.UndoCurrencyFormat = False
        Me.txtCompAddress.UseEnterKey4Tab = False
        Me.txtCompAddress.UsernameCaption = "Enter Username"
        Me.txtCompAddress.ValueErrorMsg = ""
        Me.txtCompAddress.ValueIsUnique = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label6.Location = New System.Drawing.Point(8, 212)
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
        Me.txtCompName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompName.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompName.FontOnPassword = Nothing
        Me.txtCompName.FontOnUsername = Nothing
        Me.txtCompName.FormatString = "{0:N}"
        Me.txtCompName.GrdView = Nothing
        Me.txtCompName.HoldingFilePath = False
        Me.txtCompName.HoverControl = Me.lblHoverControl
        Me.txtCompName.HoverMessage = "enter your company's name"
        Me.txtCompName.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtCompName.Location = New System.Drawing.Point(211, 211)
        Me.txtCompName.MaxLength = 250
        Me.txtCompName.Name = "txtCompName"
        Me.txtCompName.NoClearStatus = False
        Me.txtCompName.PasswordCaption = "Enter Password"
        Me.txtCompName.SaveOnPressEnter = False
        Me.txtCompName.SearchAutoComplete = ""
        Me.txtCompName.SearchAutoCompleteAllow = False
        Me.txtCompName.Size = New System.Drawing.Size(315, 23)
        Me.txtCompName.SQLStore = ""
        Me.txtCompName.SQLTag = ""
        Me.txtCompName.TabIndex = 4
        Me.txtCompName.Tag = "CompName"
        Me.txtCompName.ToolTipBallon = True
        Me.txtCompName.ToolTipValue = ""
        Me.txtCompName.UndoCurrencyFormat = False
        Me.txtCompName.UseEnterKey4Tab = False
        Me.txtCompName.UsernameCaption = "Enter Username"
        Me.txtCompName.ValueErrorMsg = ""
        Me.txtCompName.ValueIsUnique = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label5.Location = New System.Drawing.Point(8, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 18)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Enter New Web Password:"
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
        Me.txtPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.FontOnPassword = Nothing
        Me.txtPassword.FontOnUsername = Nothing
        Me.txtPassword.FormatString = "{0:N}"
        Me.txtPassword.GrdView = Nothing
        Me.txtPassword.HoldingFilePath = False
        Me.txtPassword.HoverControl = Me.lblHoverControl
        Me.txtPassword.HoverMessage = "enter your new secured password"
        Me.txtPassword.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtPassword.Location = New System.Drawing.Point(212, 155)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.NoClearStatus = False
        Me.txtPassword.PasswordCaption = "Enter Password"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.SaveOnPressEnter = False
        Me.txtPassword.SearchAutoComplete = ""
        Me.txtPassword.SearchAutoCompleteAllow = False
        Me.txtPassword.Size = New System.Drawing.Size(176, 23)
        Me.txtPassword.SQLStore = ""
        Me.txtPassword.SQLTag = ""
        Me.txtPassword.TabIndex = 2
        Me.txtPassword.Tag = "passwordNew"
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
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label3.Location = New System.Drawing.Point(7, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(174, 18)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Enter New Web Username:"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label4.Location = New System.Drawing.Point(7, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 18)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Re-enter New Web Password:"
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
        Me.txtReTypePassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReTypePassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReTypePassword.FontOnPassword = Nothing
        Me.txtReTypePassword.FontOnUsername = Nothing
        Me.txtReTypePassword.FormatString = "{0:N}"
        Me.txtReTypePassword.GrdView = Nothing
        Me.txtReTypePassword.HoldingFilePath = False
        Me.txtReTypePassword.HoverControl = Me.lblHoverControl
        Me.txtReTypePassword.HoverMessage = "re-enter your secured password"
        Me.txtReTypePassword.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtReTypePassword.Location = New System.Drawing.Point(212, 183)
        Me.txtReTypePassword.Name = "txtReTypePassword"
        Me.txtReTypePassword.NoClearStatus = False
        Me.txtReTypePassword.PasswordCaption = "Enter Password"
        Me.txtReTypePassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtReTypePassword.SaveOnPressEnter = False
        Me.txtReTypePassword.SearchAutoComplete = ""
        Me.txtReTypePassword.SearchAutoCompleteAllow = False
        Me.txtReTypePassword.Size = New System.Drawing.Size(176, 23)
        Me.txtReTypePassword.SQLStore = ""
        Me.txtReTypePassword.SQLTag = ""
        Me.txtReTypePassword.TabIndex = 3
        Me.txtReTypePassword.Tag = "1"
        Me.txtReTypePassword.ToolTipBallon = True
        Me.txtReTypePassword.ToolTipValue = ""
        Me.txtReTypePassword.UndoCurrencyFormat = False
        Me.txtReTypePassword.UseEnterKey4Tab = False
        Me.txtReTypePassword.UsernameCaption = "Enter Username"
        Me.txtReTypePassword.ValueErrorMsg = ""
        Me.txtReTypePassword.ValueIsUnique = False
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
        Me.txtUsername.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnPassword = Nothing
        Me.txtUsername.FontOnUsername = Nothing
        Me.txtUsername.FormatString = "{0:N}"
        Me.txtUsername.GrdView = Nothing
        Me.txtUsername.HoldingFilePath = False
        Me.txtUsername.HoverControl = Me.lblHoverControl
        Me.txtUsername.HoverMessage = "enter your new secured username"
        Me.txtUsername.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtUsername.Location = New System.Drawing.Point(212, 126)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.NoClearStatus = False
        Me.txtUsername.PasswordCaption = "Enter Password"
        Me.txtUsername.SaveOnPressEnter = False
        Me.txtUsername.SearchAutoComplete = ""
        Me.txtUsername.SearchAutoCompleteAllow = False
        Me.txtUsername.Size = New System.Drawing.Size(176, 23)
        Me.txtUsername.SQLStore = ""
        Me.txtUsername.SQLTag = ""
        Me.txtUsername.TabIndex = 1
        Me.txtUsername.Tag = "usernameNew"
        Me.txtUsername.ToolTipBallon = True
        Me.txtUsername.ToolTipValue = ""
        Me.txtUsername.UndoCurrencyFormat = False
        Me.txtUsername.UseEnterKey4Tab = False
        Me.txtUsername.UsernameCaption = "Enter Username"
        Me.txtUsername.ValueErrorMsg = ""
        Me.txtUsername.ValueIsUnique = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label2.Location = New System.Drawing.Point(10, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 18)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Enter Existing Web Username:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.Label1.Location = New System.Drawing.Point(9, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 18)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Enter Existing Web Password:"
        '
        'txtPassword1
        '
        Me.txtPassword1.AllowCaption = False
        Me.txtPassword1.AllowFormating = False
        Me.txtPassword1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtPassword1.Authenticate = False
        Me.txtPassword1.AuthenticateMsg = "Required data have not being entered"
        Me.txtPassword1.AutoSeachSeperator = "///???\\\"
        Me.txtPassword1.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtPassword1.BackColorLostFocus = System.Drawing.Color.White
        Me.txtPassword1.BaseField = ""
        Me.txtPassword1.BaseSQL4Unique = ""
        Me.txtPassword1.BaseSQL4UniqueRestricted = ""
        Me.txtPassword1.BaseSQL4UniqueTabbed = False
        Me.txtPassword1.CaptionMsg = ""
        Me.txtPassword1.Control2Change = Nothing
        Me.txtPassword1.ControlObjectDisplayCaption = Nothing
        Me.txtPassword1.ConvertToDisplayWord = Nothing
        Me.txtPassword1.Currency = ""
        Me.txtPassword1.DecryptPassword = False
        Me.txtPassword1.dotSide = ""
        Me.txtPassword1.EnableEnterSearch = False
        Me.txtPassword1.EncryptPassword = False
        Me.txtPassword1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword1.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword1.FontOnPassword = Nothing
        Me.txtPassword1.FontOnUsername = Nothing
        Me.txtPassword1.FormatString = "{0:N}"
        Me.txtPassword1.GrdView = Nothing
        Me.txtPassword1.HoldingFilePath = False
        Me.txtPassword1.HoverControl = Me.lblHoverControl
        Me.txtPassword1.HoverMessage = "enter existing password"
        Me.txtPassword1.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtPassword1.Location = New System.Drawing.Point(212, 61)
        Me.txtPassword1.Name = "txtPassword1"
        Me.txtPassword1.NoClearStatus = False
        Me.txtPassword1.PasswordCaption = "Enter Password"
        Me.txtPassword1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword1.SaveOnPressEnter = False
        Me.txtPassword1.SearchAutoComplete = ""
        Me.txtPassword1.SearchAutoCompleteAllow = False
        Me.txtPassword1.Size = New System.Drawing.Size(174, 23)
        Me.txtPassword1.SQLStore = ""
        Me.txtPassword1.SQLTag = ""
        Me.txtPassword1.TabIndex = 17
        Me.txtPassword1.Tag = "password"
        Me.txtPassword1.ToolTipBallon = True
        Me.txtPassword1.ToolTipValue = ""
        Me.txtPassword1.UndoCurrencyFormat = False
        Me.txtPassword1.UseEnterKey4Tab = False
        Me.txtPassword1.UsernameCaption = "Enter Username"
        Me.txtPassword1.ValueErrorMsg = ""
        Me.txtPassword1.ValueIsUnique = False
        '
        'txtUsername1
        '
        Me.txtUsername1.AllowCaption = False
        Me.txtUsername1.AllowFormating = False
        Me.txtUsername1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtUsername1.Authenticate = False
        Me.txtUsername1.AuthenticateMsg = "Required data have not being entered"
        Me.txtUsername1.AutoSeachSeperator = "///???\\\"
        Me.txtUsername1.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtUsername1.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUsername1.BaseField = ""
        Me.txtUsername1.BaseSQL4Unique = ""
        Me.txtUsername1.BaseSQL4UniqueRestricted = ""
        Me.txtUsername1.BaseSQL4UniqueTabbed = False
        Me.txtUsername1.CaptionMsg = ""
        Me.txtUsername1.Control2Change = Nothing
        Me.txtUsername1.ControlObjectDisplayCaption = Nothing
        Me.txtUsername1.ConvertToDisplayWord = Nothing
        Me.txtUsername1.Currency = ""
        Me.txtUsername1.DecryptPassword = False
        Me.txtUsername1.dotSide = ""
        Me.txtUsername1.EnableEnterSearch = False
        Me.txtUsername1.EncryptPassword = False
        Me.txtUsername1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername1.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername1.FontOnPassword = Nothing
        Me.txtUsername1.FontOnUsername = Nothing
        Me.txtUsername1.FormatString = "{0:N}"
        Me.txtUsername1.GrdView = Nothing
        Me.txtUsername1.HoldingFilePath = False
        Me.txtUsername1.HoverControl = Me.lblHoverControl
        Me.txtUsername1.HoverMessage = "enter existing username"
        Me.txtUsername1.HoverMessageLeave = "Modify Existing Account Information"
        Me.txtUsername1.Location = New System.Drawing.Point(212, 32)
        Me.txtUsername1.Name = "txtUsername1"
        Me.txtUsername1.NoClearStatus = False
        Me.txtUsername1.PasswordCaption = "Enter Password"
        Me.txtUsername1.SaveOnPressEnter = False
        Me.txtUsername1.SearchAutoComplete = ""
        Me.txtUsername1.SearchAutoCompleteAllow = False
        Me.txtUsername1.Size = New System.Drawing.Size(174, 23)
        Me.txtUsername1.SQLStore = ""
        Me.txtUsername1.SQLTag = ""
        Me.txtUsername1.TabIndex = 16
        Me.txtUsername1.Tag = "username"
        Me.txtUsername1.ToolTipBallon = True
        Me.txtUsername1.ToolTipValue = ""
        Me.txtUsername1.UndoCurrencyFormat = False
        Me.txtUsername1.UseEnterKey4Tab = False
        Me.txtUsername1.UsernameCaption = "Enter Username"
        Me.txtUsername1.ValueErrorMsg = ""
        Me.txtUsername1.ValueIsUnique = False
        '
        'WebRegistrationModify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Web_Security"
        Me.ClientSize = New System.Drawing.Size(534, 547)
        Me.Controls.Add(Me.ddlsQuestion)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtpasswordHint)
        Me.Controls.Add(Me.chkWebLogin)
        Me.Controls.Add(Me.txtRoute)
        Me.Controls.Add(Me.lblHoverControl)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.dptDOB)
        Me.Controls.Add(Me.txtToolType)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtReligion)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.btnRetrieve)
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
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPassword1)
        Me.Controls.Add(Me.txtUsername1)
        Me.Name = "WebRegistrationModify"
        Me.ShowNormalDisplay = True
        Me.Text = "Edit Personal Record"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtUsername1 As NorvinixTextBox
    Friend WithEvents txtPassword1 As NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtReTypePassword As NorvinixTextBox
    Friend WithEvents txtUsername As NorvinixTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As NorvinixTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCompName As NorvinixTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCompAddress As NorvinixTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtContactEmail As NorvinixTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtManager As NorvinixTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtContactPhone As NorvinixTextBox
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnUpload As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnRetrieve As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtReligion As NorvinixTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtCountry As NorvinixTextBox
    Friend WithEvents txtToolType As NorvinixTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dptDOB As NorvinixDatePicker
    Friend WithEvents lblHoverControl As System.Windows.Forms.Label
    Friend WithEvents txtRoute As NorvinixTextBox
    Friend WithEvents chkWebLogin As NorvinixCheckBox
    Friend WithEvents ddlsQuestion As NorvinixComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtpasswordHint As NorvinixTextBox
End Class
