<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewReseller
    Inherits SMS_Blast_Tool_8._0.BaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewReseller))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCompName = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtWebsite = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtemail = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtMobile = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixLabel1 = New SMS_Blast_Tool_8._0.NorvinixLabel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtUniqueCode = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtAmt = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtToolType = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtPasswordRetry = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtBankName = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtAcountNumber = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtAccountName = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnUpload = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.NorvinixButton3 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.txtBankBranch = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPayNotice = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCurSymbol = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtCompanyAddress = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.picSplashScreen = New System.Windows.Forms.PictureBox()
        Me.PicAboutUS = New System.Windows.Forms.PictureBox()
        Me.btnSplashScreen = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnAboutUs = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.chkWebLogin = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.txtSplashScreen = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtAboutUS = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtQty = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtRellerusername = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSplashScreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAboutUS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(7, 110)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 16)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Company Name"
        '
        'txtCompName
        '
        Me.txtCompName.AllowCaption = False
        Me.txtCompName.AllowFormating = False
        Me.txtCompName.Authenticate = True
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
        Me.txtCompName.FontOnNone = Nothing
        Me.txtCompName.FontOnPassword = Nothing
        Me.txtCompName.FontOnUsername = Nothing
        Me.txtCompName.FormatString = "{0:N}"
        Me.txtCompName.GrdView = Nothing
        Me.txtCompName.HoldingFilePath = False
        Me.txtCompName.HoverControl = Nothing
        Me.txtCompName.HoverMessage = ""
        Me.txtCompName.HoverMessageLeave = ""
        Me.txtCompName.Location = New System.Drawing.Point(153, 108)
        Me.txtCompName.MaxLength = 250
        Me.txtCompName.Name = "txtCompName"
        Me.txtCompName.NoClearStatus = False
        Me.txtCompName.PasswordCaption = "Enter Password"
        Me.txtCompName.SaveOnPressEnter = False
        Me.txtCompName.SearchAutoComplete = ""
        Me.txtCompName.SearchAutoCompleteAllow = False
        Me.txtCompName.Size = New System.Drawing.Size(174, 21)
        Me.txtCompName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCompName.SQLStore = ""
        Me.txtCompName.SQLTag = ""
        Me.txtCompName.TabIndex = 2
        Me.txtCompName.Tag = "rCompanyName"
        Me.txtCompName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCompName.ToolTipBallon = True
        Me.txtCompName.ToolTipValue = ""
        Me.txtCompName.UndoCurrencyFormat = False
        Me.txtCompName.UseEnterKey4Tab = False
        Me.txtCompName.UsernameCaption = "Enter Username"
        Me.txtCompName.ValueErrorMsg = ""
        Me.txtCompName.ValueIsUnique = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(7, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 16)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Contact Website"
        '
        'txtWebsite
        '
        Me.txtWebsite.AllowCaption = False
        Me.txtWebsite.AllowFormating = False
        Me.txtWebsite.Authenticate = True
        Me.txtWebsite.AuthenticateMsg = "Required data have not being entered"
        Me.txtWebsite.AutoSeachSeperator = "///???\\\"
        Me.txtWebsite.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtWebsite.BackColorLostFocus = System.Drawing.Color.White
        Me.txtWebsite.BaseField = ""
        Me.txtWebsite.BaseSQL4Unique = ""
        Me.txtWebsite.BaseSQL4UniqueRestricted = ""
        Me.txtWebsite.BaseSQL4UniqueTabbed = False
        Me.txtWebsite.CaptionMsg = ""
        Me.txtWebsite.Control2Change = Nothing
        Me.txtWebsite.ControlObjectDisplayCaption = Nothing
        Me.txtWebsite.ConvertToDisplayWord = Nothing
        Me.txtWebsite.Currency = ""
        Me.txtWebsite.DecryptPassword = False
        Me.txtWebsite.dotSide = ""
        Me.txtWebsite.EnableEnterSearch = False
        Me.txtWebsite.EncryptPassword = False
        Me.txtWebsite.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtWebsite.FontOnNone = Nothing
        Me.txtWebsite.FontOnPassword = Nothing
        Me.txtWebsite.FontOnUsername = Nothing
        Me.txtWebsite.FormatString = "{0:N}"
        Me.txtWebsite.GrdView = Nothing
        Me.txtWebsite.HoldingFilePath = False
        Me.txtWebsite.HoverControl = Nothing
        Me.txtWebsite.HoverMessage = ""
        Me.txtWebsite.HoverMessageLeave = ""
        Me.txtWebsite.Location = New System.Drawing.Point(153, 136)
        Me.txtWebsite.MaxLength = 250
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.NoClearStatus = False
        Me.txtWebsite.PasswordCaption = "Enter Password"
        Me.txtWebsite.SaveOnPressEnter = False
        Me.txtWebsite.SearchAutoComplete = ""
        Me.txtWebsite.SearchAutoCompleteAllow = False
        Me.txtWebsite.Size = New System.Drawing.Size(174, 21)
        Me.txtWebsite.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtWebsite.SQLStore = ""
        Me.txtWebsite.SQLTag = ""
        Me.txtWebsite.TabIndex = 3
        Me.txtWebsite.Tag = "SystemWebSite"
        Me.txtWebsite.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtWebsite.ToolTipBallon = True
        Me.txtWebsite.ToolTipValue = ""
        Me.txtWebsite.UndoCurrencyFormat = False
        Me.txtWebsite.UseEnterKey4Tab = False
        Me.txtWebsite.UsernameCaption = "Enter Username"
        Me.txtWebsite.ValueErrorMsg = ""
        Me.txtWebsite.ValueIsUnique = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(7, 167)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 16)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Conatact Email"
        '
        'txtemail
        '
        Me.txtemail.AllowCaption = False
        Me.txtemail.AllowFormating = False
        Me.txtemail.Authenticate = True
        Me.txtemail.AuthenticateMsg = "Required data have not being entered"
        Me.txtemail.AutoSeachSeperator = "///???\\\"
        Me.txtemail.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtemail.BackColorLostFocus = System.Drawing.Color.White
        Me.txtemail.BaseField = ""
        Me.txtemail.BaseSQL4Unique = ""
        Me.txtemail.BaseSQL4UniqueRestricted = ""
        Me.txtemail.BaseSQL4UniqueTabbed = False
        Me.txtemail.CaptionMsg = ""
        Me.txtemail.Control2Change = Nothing
        Me.txtemail.ControlObjectDisplayCaption = Nothing
        Me.txtemail.ConvertToDisplayWord = Nothing
        Me.txtemail.Currency = ""
        Me.txtemail.DecryptPassword = False
        Me.txtemail.dotSide = ""
        Me.txtemail.EnableEnterSearch = False
        Me.txtemail.EncryptPassword = False
        Me.txtemail.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtemail.FontOnNone = Nothing
        Me.txtemail.FontOnPassword = Nothing
        Me.txtemail.FontOnUsername = Nothing
        Me.txtemail.FormatString = "{0:N}"
        Me.txtemail.GrdView = Nothing
        Me.txtemail.HoldingFilePath = False
        Me.txtemail.HoverControl = Nothing
        Me.txtemail.HoverMessage = ""
        Me.txtemail.HoverMessageLeave = ""
        Me.txtemail.Location = New System.Drawing.Point(153, 164)
        Me.txtemail.MaxLength = 250
        Me.txtemail.Name = "txtemail"
        Me.txtemail.NoClearStatus = False
        Me.txtemail.PasswordCaption = "Enter Password"
        Me.txtemail.SaveOnPressEnter = False
        Me.txtemail.SearchAutoComplete = ""
        Me.txtemail.SearchAutoCompleteAllow = False
        Me.txtemail.Size = New System.Drawing.Size(174, 21)
        Me.txtemail.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtemail.SQLStore = ""
        Me.txtemail.SQLTag = ""
        Me.txtemail.TabIndex = 4
        Me.txtemail.Tag = "SystemEmail"
        Me.txtemail.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtemail.ToolTipBallon = True
        Me.txtemail.ToolTipValue = ""
        Me.txtemail.UndoCurrencyFormat = False
        Me.txtemail.UseEnterKey4Tab = False
        Me.txtemail.UsernameCaption = "Enter Username"
        Me.txtemail.ValueErrorMsg = ""
        Me.txtemail.ValueIsUnique = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(7, 196)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(131, 16)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Contact Number(s)"
        '
        'txtMobile
        '
        Me.txtMobile.AllowCaption = False
        Me.txtMobile.AllowFormating = False
        Me.txtMobile.Authenticate = True
        Me.txtMobile.AuthenticateMsg = "Required data have not being entered"
        Me.txtMobile.AutoSeachSeperator = "///???\\\"
        Me.txtMobile.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtMobile.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMobile.BaseField = ""
        Me.txtMobile.BaseSQL4Unique = ""
        Me.txtMobile.BaseSQL4UniqueRestricted = ""
        Me.txtMobile.BaseSQL4UniqueTabbed = False
        Me.txtMobile.CaptionMsg = ""
        Me.txtMobile.Control2Change = Nothing
        Me.txtMobile.ControlObjectDisplayCaption = Nothing
        Me.txtMobile.ConvertToDisplayWord = Nothing
        Me.txtMobile.Currency = ""
        Me.txtMobile.DecryptPassword = False
        Me.txtMobile.dotSide = ""
        Me.txtMobile.EnableEnterSearch = False
        Me.txtMobile.EncryptPassword = False
        Me.txtMobile.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.SpecialNumbers
        Me.txtMobile.FontOnNone = Nothing
        Me.txtMobile.FontOnPassword = Nothing
        Me.txtMobile.FontOnUsername = Nothing
        Me.txtMobile.FormatString = "{0:N}"
        Me.txtMobile.GrdView = Nothing
        Me.txtMobile.HoldingFilePath = False
        Me.txtMobile.HoverControl = Nothing
        Me.txtMobile.HoverMessage = ""
        Me.txtMobile.HoverMessageLeave = ""
        Me.txtMobile.Location = New System.Drawing.Point(153, 192)
        Me.txtMobile.MaxLength = 250
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.NoClearStatus = False
        Me.txtMobile.PasswordCaption = "Enter Password"
        Me.txtMobile.SaveOnPressEnter = False
        Me.txtMobile.SearchAutoComplete = ""
        Me.txtMobile.SearchAutoCompleteAllow = False
        Me.txtMobile.Size = New System.Drawing.Size(174, 21)
        Me.txtMobile.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtMobile.SQLStore = ""
        Me.txtMobile.SQLTag = ""
        Me.txtMobile.TabIndex = 5
        Me.txtMobile.Tag = "SystemMobile"
        Me.txtMobile.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtMobile.ToolTipBallon = True
        Me.txtMobile.ToolTipValue = ""
        Me.txtMobile.UndoCurrencyFormat = False
        Me.txtMobile.UseEnterKey4Tab = False
        Me.txtMobile.UsernameCaption = "Enter Username"
        Me.txtMobile.ValueErrorMsg = ""
        Me.txtMobile.ValueIsUnique = False
        '
        'NorvinixLabel1
        '
        Me.NorvinixLabel1.AutoSize = True
        Me.NorvinixLabel1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.NorvinixLabel1.Interval = 100
        Me.NorvinixLabel1.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel1.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel1.Location = New System.Drawing.Point(428, 5)
        Me.NorvinixLabel1.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel1.MotionSpeed = 1
        Me.NorvinixLabel1.Name = "NorvinixLabel1"
        Me.NorvinixLabel1.Size = New System.Drawing.Size(138, 16)
        Me.NorvinixLabel1.StartLabelMotion = False
        Me.NorvinixLabel1.TabIndex = 46
        Me.NorvinixLabel1.Text = "Setup Your Charges"
        Me.NorvinixLabel1.ToolTipBallon = True
        Me.NorvinixLabel1.ToolTipValue = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(149, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 16)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Resellers Data"
        '
        'txtUniqueCode
        '
        Me.txtUniqueCode.AllowCaption = False
        Me.txtUniqueCode.AllowFormating = False
        Me.txtUniqueCode.Authenticate = True
        Me.txtUniqueCode.AuthenticateMsg = "Required data have not being entered"
        Me.txtUniqueCode.AutoSeachSeperator = "///???\\\"
        Me.txtUniqueCode.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtUniqueCode.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUniqueCode.BaseField = ""
        Me.txtUniqueCode.BaseSQL4Unique = ""
        Me.txtUniqueCode.BaseSQL4UniqueRestricted = ""
        Me.txtUniqueCode.BaseSQL4UniqueTabbed = False
        Me.txtUniqueCode.CaptionMsg = ""
        Me.txtUniqueCode.Control2Change = Nothing
        Me.txtUniqueCode.ControlObjectDisplayCaption = Nothing
        Me.txtUniqueCode.ConvertToDisplayWord = Nothing
        Me.txtUniqueCode.Currency = ""
        Me.txtUniqueCode.DecryptPassword = False
        Me.txtUniqueCode.dotSide = ""
        Me.txtUniqueCode.EnableEnterSearch = False
        Me.txtUniqueCode.EncryptPassword = False
        Me.txtUniqueCode.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtUniqueCode.FontOnNone = Nothing
        Me.txtUniqueCode.FontOnPassword = Nothing
        Me.txtUniqueCode.FontOnUsername = Nothing
        Me.txtUniqueCode.FormatString = "{0:N}"
        Me.txtUniqueCode.GrdView = Nothing
        Me.txtUniqueCode.HoldingFilePath = False
        Me.txtUniqueCode.HoverControl = Nothing
        Me.txtUniqueCode.HoverMessage = ""
        Me.txtUniqueCode.HoverMessageLeave = ""
        Me.txtUniqueCode.Location = New System.Drawing.Point(111, 470)
        Me.txtUniqueCode.MaxLength = 250
        Me.txtUniqueCode.Name = "txtUniqueCode"
        Me.txtUniqueCode.NoClearStatus = False
        Me.txtUniqueCode.PasswordCaption = "Enter Password"
        Me.txtUniqueCode.SaveOnPressEnter = False
        Me.txtUniqueCode.SearchAutoComplete = ""
        Me.txtUniqueCode.SearchAutoCompleteAllow = False
        Me.txtUniqueCode.Size = New System.Drawing.Size(23, 21)
        Me.txtUniqueCode.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUniqueCode.SQLStore = ""
        Me.txtUniqueCode.SQLTag = ""
        Me.txtUniqueCode.TabIndex = 12
        Me.txtUniqueCode.Tag = "UniqueCode"
        Me.txtUniqueCode.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtUniqueCode.ToolTipBallon = True
        Me.txtUniqueCode.ToolTipValue = ""
        Me.txtUniqueCode.UndoCurrencyFormat = False
        Me.txtUniqueCode.UseEnterKey4Tab = False
        Me.txtUniqueCode.UsernameCaption = "Enter Username"
        Me.txtUniqueCode.ValueErrorMsg = ""
        Me.txtUniqueCode.ValueIsUnique = False
        Me.txtUniqueCode.Visible = False
        '
        'txtAmt
        '
        Me.txtAmt.AllowCaption = False
        Me.txtAmt.AllowFormating = False
        Me.txtAmt.Authenticate = True
        Me.txtAmt.AuthenticateMsg = "Required data have not being entered"
        Me.txtAmt.AutoSeachSeperator = "///???\\\"
        Me.txtAmt.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtAmt.BackColorLostFocus = System.Drawing.Color.White
        Me.txtAmt.BaseField = ""
        Me.txtAmt.BaseSQL4Unique = ""
        Me.txtAmt.BaseSQL4UniqueRestricted = ""
        Me.txtAmt.BaseSQL4UniqueTabbed = False
        Me.txtAmt.CaptionMsg = ""
        Me.txtAmt.Control2Change = Nothing
        Me.txtAmt.ControlObjectDisplayCaption = Nothing
        Me.txtAmt.ConvertToDisplayWord = Nothing
        Me.txtAmt.Currency = ""
        Me.txtAmt.DecryptPassword = False
        Me.txtAmt.dotSide = ""
        Me.txtAmt.EnableEnterSearch = False
        Me.txtAmt.EncryptPassword = False
        Me.txtAmt.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtAmt.FontOnNone = Nothing
        Me.txtAmt.FontOnPassword = Nothing
        Me.txtAmt.FontOnUsername = Nothing
        Me.txtAmt.FormatString = "{0:N}"
        Me.txtAmt.GrdView = Nothing
        Me.txtAmt.HoldingFilePath = False
        Me.txtAmt.HoverControl = Nothing
        Me.txtAmt.HoverMessage = ""
        Me.txtAmt.HoverMessageLeave = ""
        Me.txtAmt.Location = New System.Drawing.Point(80, 444)
        Me.txtAmt.MaxLength = 250
        Me.txtAmt.Name = "txtAmt"
        Me.txtAmt.NoClearStatus = False
        Me.txtAmt.PasswordCaption = "Enter Password"
        Me.txtAmt.SaveOnPressEnter = False
        Me.txtAmt.SearchAutoComplete = ""
        Me.txtAmt.SearchAutoCompleteAllow = False
        Me.txtAmt.Size = New System.Drawing.Size(16, 21)
        Me.txtAmt.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtAmt.SQLStore = ""
        Me.txtAmt.SQLTag = ""
        Me.txtAmt.TabIndex = 13
        Me.txtAmt.Tag = "GroupPrice"
        Me.txtAmt.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtAmt.ToolTipBallon = True
        Me.txtAmt.ToolTipValue = ""
        Me.txtAmt.UndoCurrencyFormat = False
        Me.txtAmt.UseEnterKey4Tab = False
        Me.txtAmt.UsernameCaption = "Enter Username"
        Me.txtAmt.ValueErrorMsg = ""
        Me.txtAmt.ValueIsUnique = False
        Me.txtAmt.Visible = False
        '
        'txtToolType
        '
        Me.txtToolType.AllowCaption = False
        Me.txtToolType.AllowFormating = False
        Me.txtToolType.Authenticate = True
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
        Me.txtToolType.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtToolType.FontOnNone = Nothing
        Me.txtToolType.FontOnPassword = Nothing
        Me.txtToolType.FontOnUsername = Nothing
        Me.txtToolType.FormatString = "{0:N}"
        Me.txtToolType.GrdView = Nothing
        Me.txtToolType.HoldingFilePath = False
        Me.txtToolType.HoverControl = Nothing
        Me.txtToolType.HoverMessage = ""
        Me.txtToolType.HoverMessageLeave = ""
        Me.txtToolType.Location = New System.Drawing.Point(50, 469)
        Me.txtToolType.MaxLength = 250
        Me.txtToolType.Name = "txtToolType"
        Me.txtToolType.NoClearStatus = False
        Me.txtToolType.PasswordCaption = "Enter Password"
        Me.txtToolType.SaveOnPressEnter = False
        Me.txtToolType.SearchAutoComplete = ""
        Me.txtToolType.SearchAutoCompleteAllow = False
        Me.txtToolType.Size = New System.Drawing.Size(22, 21)
        Me.txtToolType.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtToolType.SQLStore = ""
        Me.txtToolType.SQLTag = ""
        Me.txtToolType.TabIndex = 14
        Me.txtToolType.Tag = "ToolType"
        Me.txtToolType.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtToolType.ToolTipBallon = True
        Me.txtToolType.ToolTipValue = ""
        Me.txtToolType.UndoCurrencyFormat = False
        Me.txtToolType.UseEnterKey4Tab = False
        Me.txtToolType.UsernameCaption = "Enter Username"
        Me.txtToolType.ValueErrorMsg = ""
        Me.txtToolType.ValueIsUnique = False
        Me.txtToolType.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(7, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(138, 16)
        Me.Label13.TabIndex = 59
        Me.Label13.Text = "Reseller's Password"
        '
        'txtPassword
        '
        Me.txtPassword.AllowCaption = False
        Me.txtPassword.AllowFormating = False
        Me.txtPassword.Authenticate = True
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
        Me.txtPassword.FontOnNone = Nothing
        Me.txtPassword.FontOnPassword = Nothing
        Me.txtPassword.FontOnUsername = Nothing
        Me.txtPassword.FormatString = "{0:N}"
        Me.txtPassword.GrdView = Nothing
        Me.txtPassword.HoldingFilePath = False
        Me.txtPassword.HoverControl = Nothing
        Me.txtPassword.HoverMessage = ""
        Me.txtPassword.HoverMessageLeave = ""
        Me.txtPassword.Location = New System.Drawing.Point(153, 52)
        Me.txtPassword.MaxLength = 250
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.NoClearStatus = False
        Me.txtPassword.PasswordCaption = "Enter Password"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(38)
        Me.txtPassword.SaveOnPressEnter = False
        Me.txtPassword.SearchAutoComplete = ""
        Me.txtPassword.SearchAutoCompleteAllow = False
        Me.txtPassword.Size = New System.Drawing.Size(174, 21)
        Me.txtPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtPassword.SQLStore = ""
        Me.txtPassword.SQLTag = ""
        Me.txtPassword.TabIndex = 0
        Me.txtPassword.Tag = "ResellerPassword"
        Me.txtPassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtPassword.ToolTipBallon = True
        Me.txtPassword.ToolTipValue = ""
        Me.txtPassword.UndoCurrencyFormat = False
        Me.txtPassword.UseEnterKey4Tab = False
        Me.txtPassword.UsernameCaption = "Enter Username"
        Me.txtPassword.ValueErrorMsg = ""
        Me.txtPassword.ValueIsUnique = False
        '
        'txtPasswordRetry
        '
        Me.txtPasswordRetry.AllowCaption = False
        Me.txtPasswordRetry.AllowFormating = False
        Me.txtPasswordRetry.Authenticate = True
        Me.txtPasswordRetry.AuthenticateMsg = "Required data have not being entered"
        Me.txtPasswordRetry.AutoSeachSeperator = "///???\\\"
        Me.txtPasswordRetry.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtPasswordRetry.BackColorLostFocus = System.Drawing.Color.White
        Me.txtPasswordRetry.BaseField = ""
        Me.txtPasswordRetry.BaseSQL4Unique = ""
        Me.txtPasswordRetry.BaseSQL4UniqueRestricted = ""
        Me.txtPasswordRetry.BaseSQL4UniqueTabbed = False
        Me.txtPasswordRetry.CaptionMsg = ""
        Me.txtPasswordRetry.Control2Change = Nothing
        Me.txtPasswordRetry.ControlObjectDisplayCaption = Nothing
        Me.txtPasswordRetry.ConvertToDisplayWord = Nothing
        Me.txtPasswordRetry.Currency = ""
        Me.txtPasswordRetry.DecryptPassword = False
        Me.txtPasswordRetry.dotSide = ""
        Me.txtPasswordRetry.EnableEnterSearch = False
        Me.txtPasswordRetry.EncryptPassword = False
        Me.txtPasswordRetry.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtPasswordRetry.FontOnNone = Nothing
        Me.txtPasswordRetry.FontOnPassword = Nothing
        Me.txtPasswordRetry.FontOnUsername = Nothing
        Me.txtPasswordRetry.FormatString = "{0:N}"
        Me.txtPasswordRetry.GrdView = Nothing
        Me.txtPasswordRetry.HoldingFilePath = False
        Me.txtPasswordRetry.HoverControl = Nothing
        Me.txtPasswordRetry.HoverMessage = ""
        Me.txtPasswordRetry.HoverMessageLeave = ""
        Me.txtPasswordRetry.Location = New System.Drawing.Point(153, 80)
        Me.txtPasswordRetry.MaxLength = 250
        Me.txtPasswordRetry.Name = "txtPasswordRetry"
        Me.txtPasswordRetry.NoClearStatus = False
        Me.txtPasswordRetry.PasswordCaption = "Enter Password"
        Me.txtPasswordRetry.PasswordChar = Global.Microsoft.VisualBasic.ChrW(38)
        Me.txtPasswordRetry.SaveOnPressEnter = False
        Me.txtPasswordRetry.SearchAutoComplete = ""
        Me.txtPasswordRetry.SearchAutoCompleteAllow = False
        Me.txtPasswordRetry.Size = New System.Drawing.Size(174, 21)
        Me.txtPasswordRetry.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtPasswordRetry.SQLStore = ""
        Me.txtPasswordRetry.SQLTag = ""
        Me.txtPasswordRetry.TabIndex = 1
        Me.txtPasswordRetry.Tag = ""
        Me.txtPasswordRetry.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtPasswordRetry.ToolTipBallon = True
        Me.txtPasswordRetry.ToolTipValue = ""
        Me.txtPasswordRetry.UndoCurrencyFormat = False
        Me.txtPasswordRetry.UseEnterKey4Tab = False
        Me.txtPasswordRetry.UsernameCaption = "Enter Username"
        Me.txtPasswordRetry.ValueErrorMsg = ""
        Me.txtPasswordRetry.ValueIsUnique = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(7, 82)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 16)
        Me.Label14.TabIndex = 61
        Me.Label14.Text = "Retry Password"
        '
        'Column2
        '
        Me.Column2.FillWeight = 78.17259!
        Me.Column2.HeaderText = "Price Per SMS"
        Me.Column2.Name = "Column2"
        '
        'Column1
        '
        Me.Column1.FillWeight = 121.8274!
        Me.Column1.HeaderText = "Quantity Range"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.AutoNumberFirstRows = True
        Me.grd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = ""
        Me.grd.Column2HideOption = False
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.grd.CommandText = "Select ID as SN,Carrier,UniqueNetworkID from GSMProviders order by carrier,UniqueNetworkID"
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd.DefaultCellStyle = DataGridViewCellStyle2
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.grd.FillControl = False
        Me.grd.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grd.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.grd.GridCellFont = Nothing
        Me.grd.GridHeaderPen = System.Drawing.Color.Black
        Me.grd.HeaderFont = Nothing
        Me.grd.HoverControl = Nothing
        Me.grd.HoverMessage = ""
        Me.grd.HoverMessageLeave = ""
        Me.grd.IsUniqueCol4WhereCluaseANumber = True
        Me.grd.IsUniqueCol4WhereCluaseANumberB = True
        Me.grd.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grd.Labelfont = Nothing
        Me.grd.LabelForeColor = System.Drawing.Color.Red
        Me.grd.LabelName = ""
        Me.grd.Location = New System.Drawing.Point(332, 22)
        Me.grd.LocationOfPageNo = 36
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersVisible = False
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(334, 248)
        Me.grd.Start = False
        Me.grd.TabIndex = 16
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(7, 344)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(115, 16)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Account Number"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(339, 302)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 16)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "Bank Name"
        '
        'txtBankName
        '
        Me.txtBankName.AllowCaption = False
        Me.txtBankName.AllowFormating = False
        Me.txtBankName.Authenticate = True
        Me.txtBankName.AuthenticateMsg = "Required data have not being entered"
        Me.txtBankName.AutoSeachSeperator = "///???\\\"
        Me.txtBankName.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtBankName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtBankName.BaseField = ""
        Me.txtBankName.BaseSQL4Unique = ""
        Me.txtBankName.BaseSQL4UniqueRestricted = ""
        Me.txtBankName.BaseSQL4UniqueTabbed = False
        Me.txtBankName.CaptionMsg = ""
        Me.txtBankName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBankName.Control2Change = Nothing
        Me.txtBankName.ControlObjectDisplayCaption = Nothing
        Me.txtBankName.ConvertToDisplayWord = Nothing
        Me.txtBankName.Currency = ""
        Me.txtBankName.DecryptPassword = False
        Me.txtBankName.dotSide = ""
        Me.txtBankName.EnableEnterSearch = False
        Me.txtBankName.EncryptPassword = False
        Me.txtBankName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtBankName.FontOnNone = Nothing
        Me.txtBankName.FontOnPassword = Nothing
        Me.txtBankName.FontOnUsername = Nothing
        Me.txtBankName.FormatString = "{0:N}"
        Me.txtBankName.GrdView = Nothing
        Me.txtBankName.HoldingFilePath = False
        Me.txtBankName.HoverControl = Nothing
        Me.txtBankName.HoverMessage = ""
        Me.txtBankName.HoverMessageLeave = ""
        Me.txtBankName.Location = New System.Drawing.Point(485, 297)
        Me.txtBankName.MaxLength = 250
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.NoClearStatus = False
        Me.txtBankName.PasswordCaption = "Enter Password"
        Me.txtBankName.SaveOnPressEnter = False
        Me.txtBankName.SearchAutoComplete = ""
        Me.txtBankName.SearchAutoCompleteAllow = False
        Me.txtBankName.Size = New System.Drawing.Size(174, 21)
        Me.txtBankName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtBankName.SQLStore = ""
        Me.txtBankName.SQLTag = ""
        Me.txtBankName.TabIndex = 9
        Me.txtBankName.Tag = "BankName"
        Me.txtBankName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtBankName.ToolTipBallon = True
        Me.txtBankName.ToolTipValue = ""
        Me.txtBankName.UndoCurrencyFormat = False
        Me.txtBankName.UseEnterKey4Tab = False
        Me.txtBankName.UsernameCaption = "Enter Username"
        Me.txtBankName.ValueErrorMsg = ""
        Me.txtBankName.ValueIsUnique = False
        '
        'txtAcountNumber
        '
        Me.txtAcountNumber.AllowCaption = False
        Me.txtAcountNumber.AllowFormating = False
        Me.txtAcountNumber.Authenticate = True
        Me.txtAcountNumber.AuthenticateMsg = "Required data have not being entered"
        Me.txtAcountNumber.AutoSeachSeperator = "///???\\\"
        Me.txtAcountNumber.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtAcountNumber.BackColorLostFocus = System.Drawing.Color.White
        Me.txtAcountNumber.BaseField = ""
        Me.txtAcountNumber.BaseSQL4Unique = ""
        Me.txtAcountNumber.BaseSQL4UniqueRestricted = ""
        Me.txtAcountNumber.BaseSQL4UniqueTabbed = False
        Me.txtAcountNumber.CaptionMsg = ""
        Me.txtAcountNumber.Control2Change = Nothing
        Me.txtAcountNumber.ControlObjectDisplayCaption = Nothing
        Me.txtAcountNumber.ConvertToDisplayWord = Nothing
        Me.txtAcountNumber.Currency = ""
        Me.txtAcountNumber.DecryptPassword = False
        Me.txtAcountNumber.dotSide = ""
        Me.txtAcountNumber.EnableEnterSearch = False
        Me.txtAcountNumber.EncryptPassword = False
        Me.txtAcountNumber.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtAcountNumber.FontOnNone = Nothing
        Me.txtAcountNumber.FontOnPassword = Nothing
        Me.txtAcountNumber.FontOnUsername = Nothing
        Me.txtAcountNumber.FormatString = "{0:N}"
        Me.txtAcountNumber.GrdView = Nothing
        Me.txtAcountNumber.HoldingFilePath = False
        Me.txtAcountNumber.HoverControl = Nothing
        Me.txtAcountNumber.HoverMessage = ""
        Me.txtAcountNumber.HoverMessageLeave = ""
        Me.txtAcountNumber.Location = New System.Drawing.Point(153, 338)
        Me.txtAcountNumber.MaxLength = 250
        Me.txtAcountNumber.Name = "txtAcountNumber"
        Me.txtAcountNumber.NoClearStatus = False
        Me.txtAcountNumber.PasswordCaption = "Enter Password"
        Me.txtAcountNumber.SaveOnPressEnter = False
        Me.txtAcountNumber.SearchAutoComplete = ""
        Me.txtAcountNumber.SearchAutoCompleteAllow = False
        Me.txtAcountNumber.Size = New System.Drawing.Size(174, 21)
        Me.txtAcountNumber.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtAcountNumber.SQLStore = ""
        Me.txtAcountNumber.SQLTag = ""
        Me.txtAcountNumber.TabIndex = 8
        Me.txtAcountNumber.Tag = "AccountNumber"
        Me.txtAcountNumber.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtAcountNumber.ToolTipBallon = True
        Me.txtAcountNumber.ToolTipValue = ""
        Me.txtAcountNumber.UndoCurrencyFormat = False
        Me.txtAcountNumber.UseEnterKey4Tab = False
        Me.txtAcountNumber.UsernameCaption = "Enter Username"
        Me.txtAcountNumber.ValueErrorMsg = ""
        Me.txtAcountNumber.ValueIsUnique = False
        '
        'txtAccountName
        '
        Me.txtAccountName.AllowCaption = False
        Me.txtAccountName.AllowFormating = False
        Me.txtAccountName.Authenticate = True
        Me.txtAccountName.AuthenticateMsg = "Required data have not being entered"
        Me.txtAccountName.AutoSeachSeperator = "///???\\\"
        Me.txtAccountName.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtAccountName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtAccountName.BaseField = ""
        Me.txtAccountName.BaseSQL4Unique = ""
        Me.txtAccountName.BaseSQL4UniqueRestricted = ""
        Me.txtAccountName.BaseSQL4UniqueTabbed = False
        Me.txtAccountName.CaptionMsg = ""
        Me.txtAccountName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAccountName.Control2Change = Nothing
        Me.txtAccountName.ControlObjectDisplayCaption = Nothing
        Me.txtAccountName.ConvertToDisplayWord = Nothing
        Me.txtAccountName.Currency = ""
        Me.txtAccountName.DecryptPassword = False
        Me.txtAccountName.dotSide = ""
        Me.txtAccountName.EnableEnterSearch = False
        Me.txtAccountName.EncryptPassword = False
        Me.txtAccountName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtAccountName.FontOnNone = Nothing
        Me.txtAccountName.FontOnPassword = Nothing
        Me.txtAccountName.FontOnUsername = Nothing
        Me.txtAccountName.FormatString = "{0:N}"
        Me.txtAccountName.GrdView = Nothing
        Me.txtAccountName.HoldingFilePath = False
        Me.txtAccountName.HoverControl = Nothing
        Me.txtAccountName.HoverMessage = ""
        Me.txtAccountName.HoverMessageLeave = ""
        Me.txtAccountName.Location = New System.Drawing.Point(153, 310)
        Me.txtAccountName.MaxLength = 250
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.NoClearStatus = False
        Me.txtAccountName.PasswordCaption = "Enter Password"
        Me.txtAccountName.SaveOnPressEnter = False
        Me.txtAccountName.SearchAutoComplete = ""
        Me.txtAccountName.SearchAutoCompleteAllow = False
        Me.txtAccountName.Size = New System.Drawing.Size(174, 21)
        Me.txtAccountName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtAccountName.SQLStore = ""
        Me.txtAccountName.SQLTag = ""
        Me.txtAccountName.TabIndex = 7
        Me.txtAccountName.Tag = "AccountName"
        Me.txtAccountName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtAccountName.ToolTipBallon = True
        Me.txtAccountName.ToolTipValue = ""
        Me.txtAccountName.UndoCurrencyFormat = False
        Me.txtAccountName.UseEnterKey4Tab = False
        Me.txtAccountName.UsernameCaption = "Enter Username"
        Me.txtAccountName.ValueErrorMsg = ""
        Me.txtAccountName.ValueIsUnique = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(114, 286)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(173, 16)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Resellers Account Details"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(7, 313)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 16)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "Account Name"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(339, 328)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 16)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "Currency Symbol"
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
        Me.btnUpload.Location = New System.Drawing.Point(318, 506)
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
        Me.btnUpload.Size = New System.Drawing.Size(215, 43)
        Me.btnUpload.SQL4DataManipulation = Nothing
        Me.btnUpload.TabIndex = 13
        Me.btnUpload.TableName = ""
        Me.btnUpload.TestB4InsertSQL = False
        Me.btnUpload.Text = "Create &New Reseller"
        Me.btnUpload.ToolTipBallon = True
        Me.btnUpload.ToolTipValue = ""
        Me.btnUpload.UpdateCaption = "&Update Record"
        Me.btnUpload.UserWhereClauseFromGrid4Delete = False
        Me.btnUpload.UseVisualStyleBackColor = False
        Me.btnUpload.WhereClause4Update = ""
        '
        'NorvinixButton3
        '
        Me.NorvinixButton3.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton3.AutoNumberGrid = True
        Me.NorvinixButton3.BackColor = System.Drawing.Color.White
        Me.NorvinixButton3.BackgroundImage = CType(resources.GetObject("NorvinixButton3.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton3.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton3.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton3.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.NorvinixButton3.CanGenerate = False
        Me.NorvinixButton3.ClearAfterSaving = True
        Me.NorvinixButton3.CommandText = ""
        Me.NorvinixButton3.ControlCaption = "&Save Record"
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
        Me.NorvinixButton3.HoverControl = Nothing
        Me.NorvinixButton3.HoverImage = Nothing
        Me.NorvinixButton3.HoverMessage = ""
        Me.NorvinixButton3.HoverMessageLeave = ""
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(7, 506)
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
        Me.NorvinixButton3.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.NorvinixButton3.ShowGridFillStatus = False
        Me.NorvinixButton3.Size = New System.Drawing.Size(124, 43)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 14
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
        'txtBankBranch
        '
        Me.txtBankBranch.AllowCaption = False
        Me.txtBankBranch.AllowFormating = False
        Me.txtBankBranch.Authenticate = True
        Me.txtBankBranch.AuthenticateMsg = "Required data have not being entered"
        Me.txtBankBranch.AutoSeachSeperator = "///???\\\"
        Me.txtBankBranch.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtBankBranch.BackColorLostFocus = System.Drawing.Color.White
        Me.txtBankBranch.BaseField = ""
        Me.txtBankBranch.BaseSQL4Unique = ""
        Me.txtBankBranch.BaseSQL4UniqueRestricted = ""
        Me.txtBankBranch.BaseSQL4UniqueTabbed = False
        Me.txtBankBranch.CaptionMsg = ""
        Me.txtBankBranch.Control2Change = Nothing
        Me.txtBankBranch.ControlObjectDisplayCaption = Nothing
        Me.txtBankBranch.ConvertToDisplayWord = Nothing
        Me.txtBankBranch.Currency = ""
        Me.txtBankBranch.DecryptPassword = False
        Me.txtBankBranch.dotSide = ""
        Me.txtBankBranch.EnableEnterSearch = False
        Me.txtBankBranch.EncryptPassword = False
        Me.txtBankBranch.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtBankBranch.FontOnNone = Nothing
        Me.txtBankBranch.FontOnPassword = Nothing
        Me.txtBankBranch.FontOnUsername = Nothing
        Me.txtBankBranch.FormatString = "{0:N}"
        Me.txtBankBranch.GrdView = Nothing
        Me.txtBankBranch.HoldingFilePath = False
        Me.txtBankBranch.HoverControl = Nothing
        Me.txtBankBranch.HoverMessage = ""
        Me.txtBankBranch.HoverMessageLeave = ""
        Me.txtBankBranch.Location = New System.Drawing.Point(153, 366)
        Me.txtBankBranch.MaxLength = 250
        Me.txtBankBranch.Multiline = True
        Me.txtBankBranch.Name = "txtBankBranch"
        Me.txtBankBranch.NoClearStatus = False
        Me.txtBankBranch.PasswordCaption = "Enter Password"
        Me.txtBankBranch.SaveOnPressEnter = False
        Me.txtBankBranch.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBankBranch.SearchAutoComplete = ""
        Me.txtBankBranch.SearchAutoCompleteAllow = False
        Me.txtBankBranch.Size = New System.Drawing.Size(512, 48)
        Me.txtBankBranch.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtBankBranch.SQLStore = ""
        Me.txtBankBranch.SQLTag = ""
        Me.txtBankBranch.TabIndex = 11
        Me.txtBankBranch.Tag = "Branch"
        Me.txtBankBranch.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtBankBranch.ToolTipBallon = True
        Me.txtBankBranch.ToolTipValue = ""
        Me.txtBankBranch.UndoCurrencyFormat = False
        Me.txtBankBranch.UseEnterKey4Tab = False
        Me.txtBankBranch.UsernameCaption = "Enter Username"
        Me.txtBankBranch.ValueErrorMsg = ""
        Me.txtBankBranch.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(7, 382)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Bank Branch"
        '
        'txtPayNotice
        '
        Me.txtPayNotice.AllowCaption = False
        Me.txtPayNotice.AllowFormating = False
        Me.txtPayNotice.Authenticate = True
        Me.txtPayNotice.AuthenticateMsg = "Required data have not being entered"
        Me.txtPayNotice.AutoSeachSeperator = "///???\\\"
        Me.txtPayNotice.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtPayNotice.BackColorLostFocus = System.Drawing.Color.White
        Me.txtPayNotice.BaseField = ""
        Me.txtPayNotice.BaseSQL4Unique = ""
        Me.txtPayNotice.BaseSQL4UniqueRestricted = ""
        Me.txtPayNotice.BaseSQL4UniqueTabbed = False
        Me.txtPayNotice.CaptionMsg = ""
        Me.txtPayNotice.Control2Change = Nothing
        Me.txtPayNotice.ControlObjectDisplayCaption = Nothing
        Me.txtPayNotice.ConvertToDisplayWord = Nothing
        Me.txtPayNotice.Currency = ""
        Me.txtPayNotice.DecryptPassword = False
        Me.txtPayNotice.dotSide = ""
        Me.txtPayNotice.EnableEnterSearch = False
        Me.txtPayNotice.EncryptPassword = False
        Me.txtPayNotice.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtPayNotice.FontOnNone = Nothing
        Me.txtPayNotice.FontOnPassword = Nothing
        Me.txtPayNotice.FontOnUsername = Nothing
        Me.txtPayNotice.FormatString = "{0:N}"
        Me.txtPayNotice.GrdView = Nothing
        Me.txtPayNotice.HoldingFilePath = False
        Me.txtPayNotice.HoverControl = Nothing
        Me.txtPayNotice.HoverMessage = ""
        Me.txtPayNotice.HoverMessageLeave = ""
        Me.txtPayNotice.Location = New System.Drawing.Point(153, 420)
        Me.txtPayNotice.MaxLength = 250
        Me.txtPayNotice.Multiline = True
        Me.txtPayNotice.Name = "txtPayNotice"
        Me.txtPayNotice.NoClearStatus = False
        Me.txtPayNotice.PasswordCaption = "Enter Password"
        Me.txtPayNotice.SaveOnPressEnter = False
        Me.txtPayNotice.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPayNotice.SearchAutoComplete = ""
        Me.txtPayNotice.SearchAutoCompleteAllow = False
        Me.txtPayNotice.Size = New System.Drawing.Size(514, 55)
        Me.txtPayNotice.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtPayNotice.SQLStore = ""
        Me.txtPayNotice.SQLTag = ""
        Me.txtPayNotice.TabIndex = 12
        Me.txtPayNotice.Tag = "Msg"
        Me.txtPayNotice.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtPayNotice.ToolTipBallon = True
        Me.txtPayNotice.ToolTipValue = ""
        Me.txtPayNotice.UndoCurrencyFormat = False
        Me.txtPayNotice.UseEnterKey4Tab = False
        Me.txtPayNotice.UsernameCaption = "Enter Username"
        Me.txtPayNotice.ValueErrorMsg = ""
        Me.txtPayNotice.ValueIsUnique = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(5, 420)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(109, 16)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Payment Notice"
        '
        'txtCurSymbol
        '
        Me.txtCurSymbol.AllowCaption = False
        Me.txtCurSymbol.AllowFormating = False
        Me.txtCurSymbol.Authenticate = True
        Me.txtCurSymbol.AuthenticateMsg = "Required data have not being entered"
        Me.txtCurSymbol.AutoSeachSeperator = "///???\\\"
        Me.txtCurSymbol.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtCurSymbol.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCurSymbol.BaseField = ""
        Me.txtCurSymbol.BaseSQL4Unique = ""
        Me.txtCurSymbol.BaseSQL4UniqueRestricted = ""
        Me.txtCurSymbol.BaseSQL4UniqueTabbed = False
        Me.txtCurSymbol.CaptionMsg = ""
        Me.txtCurSymbol.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCurSymbol.Control2Change = Nothing
        Me.txtCurSymbol.ControlObjectDisplayCaption = Nothing
        Me.txtCurSymbol.ConvertToDisplayWord = Nothing
        Me.txtCurSymbol.Currency = ""
        Me.txtCurSymbol.DecryptPassword = False
        Me.txtCurSymbol.dotSide = ""
        Me.txtCurSymbol.EnableEnterSearch = False
        Me.txtCurSymbol.EncryptPassword = False
        Me.txtCurSymbol.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCurSymbol.FontOnNone = Nothing
        Me.txtCurSymbol.FontOnPassword = Nothing
        Me.txtCurSymbol.FontOnUsername = Nothing
        Me.txtCurSymbol.FormatString = "{0:N}"
        Me.txtCurSymbol.GrdView = Nothing
        Me.txtCurSymbol.HoldingFilePath = False
        Me.txtCurSymbol.HoverControl = Nothing
        Me.txtCurSymbol.HoverMessage = ""
        Me.txtCurSymbol.HoverMessageLeave = ""
        Me.txtCurSymbol.Location = New System.Drawing.Point(485, 325)
        Me.txtCurSymbol.MaxLength = 5
        Me.txtCurSymbol.Name = "txtCurSymbol"
        Me.txtCurSymbol.NoClearStatus = False
        Me.txtCurSymbol.PasswordCaption = "Enter Password"
        Me.txtCurSymbol.SaveOnPressEnter = False
        Me.txtCurSymbol.SearchAutoComplete = ""
        Me.txtCurSymbol.SearchAutoCompleteAllow = False
        Me.txtCurSymbol.Size = New System.Drawing.Size(48, 21)
        Me.txtCurSymbol.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCurSymbol.SQLStore = ""
        Me.txtCurSymbol.SQLTag = ""
        Me.txtCurSymbol.TabIndex = 10
        Me.txtCurSymbol.Tag = "CurrencyName"
        Me.txtCurSymbol.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCurSymbol.ToolTipBallon = True
        Me.txtCurSymbol.ToolTipValue = ""
        Me.txtCurSymbol.UndoCurrencyFormat = False
        Me.txtCurSymbol.UseEnterKey4Tab = False
        Me.txtCurSymbol.UsernameCaption = "Enter Username"
        Me.txtCurSymbol.ValueErrorMsg = ""
        Me.txtCurSymbol.ValueIsUnique = False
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
        Me.NorvinixButton1.Location = New System.Drawing.Point(904, 506)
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
        Me.NorvinixButton1.Size = New System.Drawing.Size(106, 43)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 15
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
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(7, 224)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 16)
        Me.Label16.TabIndex = 69
        Me.Label16.Text = "Company Address"
        '
        'txtCompanyAddress
        '
        Me.txtCompanyAddress.AllowCaption = False
        Me.txtCompanyAddress.AllowFormating = False
        Me.txtCompanyAddress.Authenticate = True
        Me.txtCompanyAddress.AuthenticateMsg = "Required data have not being entered"
        Me.txtCompanyAddress.AutoSeachSeperator = "///???\\\"
        Me.txtCompanyAddress.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtCompanyAddress.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCompanyAddress.BaseField = ""
        Me.txtCompanyAddress.BaseSQL4Unique = ""
        Me.txtCompanyAddress.BaseSQL4UniqueRestricted = ""
        Me.txtCompanyAddress.BaseSQL4UniqueTabbed = False
        Me.txtCompanyAddress.CaptionMsg = ""
        Me.txtCompanyAddress.Control2Change = Nothing
        Me.txtCompanyAddress.ControlObjectDisplayCaption = Nothing
        Me.txtCompanyAddress.ConvertToDisplayWord = Nothing
        Me.txtCompanyAddress.Currency = ""
        Me.txtCompanyAddress.DecryptPassword = False
        Me.txtCompanyAddress.dotSide = ""
        Me.txtCompanyAddress.EnableEnterSearch = False
        Me.txtCompanyAddress.EncryptPassword = False
        Me.txtCompanyAddress.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCompanyAddress.FontOnNone = Nothing
        Me.txtCompanyAddress.FontOnPassword = Nothing
        Me.txtCompanyAddress.FontOnUsername = Nothing
        Me.txtCompanyAddress.FormatString = "{0:N}"
        Me.txtCompanyAddress.GrdView = Nothing
        Me.txtCompanyAddress.HoldingFilePath = False
        Me.txtCompanyAddress.HoverControl = Nothing
        Me.txtCompanyAddress.HoverMessage = ""
        Me.txtCompanyAddress.HoverMessageLeave = ""
        Me.txtCompanyAddress.Location = New System.Drawing.Point(153, 220)
        Me.txtCompanyAddress.MaxLength = 250
        Me.txtCompanyAddress.Multiline = True
        Me.txtCompanyAddress.Name = "txtCompanyAddress"
        Me.txtCompanyAddress.NoClearStatus = False
        Me.txtCompanyAddress.PasswordCaption = "Enter Password"
        Me.txtCompanyAddress.SaveOnPressEnter = False
        Me.txtCompanyAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCompanyAddress.SearchAutoComplete = ""
        Me.txtCompanyAddress.SearchAutoCompleteAllow = False
        Me.txtCompanyAddress.Size = New System.Drawing.Size(174, 52)
        Me.txtCompanyAddress.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCompanyAddress.SQLStore = ""
        Me.txtCompanyAddress.SQLTag = ""
        Me.txtCompanyAddress.TabIndex = 6
        Me.txtCompanyAddress.Tag = "rCompanyAddress"
        Me.txtCompanyAddress.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCompanyAddress.ToolTipBallon = True
        Me.txtCompanyAddress.ToolTipValue = ""
        Me.txtCompanyAddress.UndoCurrencyFormat = False
        Me.txtCompanyAddress.UseEnterKey4Tab = False
        Me.txtCompanyAddress.UsernameCaption = "Enter Username"
        Me.txtCompanyAddress.ValueErrorMsg = ""
        Me.txtCompanyAddress.ValueIsUnique = False
        '
        'picSplashScreen
        '
        Me.picSplashScreen.Location = New System.Drawing.Point(675, 23)
        Me.picSplashScreen.Name = "picSplashScreen"
        Me.picSplashScreen.Size = New System.Drawing.Size(335, 198)
        Me.picSplashScreen.TabIndex = 70
        Me.picSplashScreen.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSplashScreen, "Double Click To Zoom")
        '
        'PicAboutUS
        '
        Me.PicAboutUS.Location = New System.Drawing.Point(675, 273)
        Me.PicAboutUS.Name = "PicAboutUS"
        Me.PicAboutUS.Size = New System.Drawing.Size(335, 227)
        Me.PicAboutUS.TabIndex = 71
        Me.PicAboutUS.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicAboutUS, "Double Click To Zoom")
        '
        'btnSplashScreen
        '
        Me.btnSplashScreen.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSplashScreen.AutoNumberGrid = True
        Me.btnSplashScreen.BackColor = System.Drawing.Color.White
        Me.btnSplashScreen.BackgroundImage = CType(resources.GetObject("btnSplashScreen.BackgroundImage"), System.Drawing.Image)
        Me.btnSplashScreen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSplashScreen.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSplashScreen.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSplashScreen.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSplashScreen.CanGenerate = False
        Me.btnSplashScreen.ClearAfterSaving = True
        Me.btnSplashScreen.CommandText = ""
        Me.btnSplashScreen.ControlCaption = "&Save Record"
        Me.btnSplashScreen.DeleteSQL = ""
        Me.btnSplashScreen.DeleteSQLClauseControl = Nothing
        Me.btnSplashScreen.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSplashScreen.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSplashScreen.ForeColor = System.Drawing.Color.White
        Me.btnSplashScreen.frmContainingFunction = Nothing
        Me.btnSplashScreen.GenSQLUsingTable = ""
        Me.btnSplashScreen.GrdView = Nothing
        Me.btnSplashScreen.HistoryBook = ""
        Me.btnSplashScreen.HoverControl = Nothing
        Me.btnSplashScreen.HoverImage = Nothing
        Me.btnSplashScreen.HoverMessage = "Hit To Save/Update Record"
        Me.btnSplashScreen.HoverMessageLeave = ""
        Me.btnSplashScreen.InsertOrUpdate = False
        Me.btnSplashScreen.LeaveImage = Nothing
        Me.btnSplashScreen.Location = New System.Drawing.Point(672, 226)
        Me.btnSplashScreen.Method2InvokeAfterDelete = ""
        Me.btnSplashScreen.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSplashScreen.Method2InvokeAfterUpdate = ""
        Me.btnSplashScreen.Method2InvokeOnDelete = ""
        Me.btnSplashScreen.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSplashScreen.Method2InvokeOnUpdate = ""
        Me.btnSplashScreen.Name = "btnSplashScreen"
        Me.btnSplashScreen.ProcessStatus = ""
        Me.btnSplashScreen.ReLoadData = True
        Me.btnSplashScreen.SetButton2Standard = True
        Me.btnSplashScreen.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSplashScreen.ShowGridFillStatus = False
        Me.btnSplashScreen.Size = New System.Drawing.Size(195, 43)
        Me.btnSplashScreen.SQL4DataManipulation = Nothing
        Me.btnSplashScreen.TabIndex = 13
        Me.btnSplashScreen.TableName = ""
        Me.btnSplashScreen.TestB4InsertSQL = False
        Me.btnSplashScreen.Text = "Load Splash Screen Image"
        Me.btnSplashScreen.ToolTipBallon = True
        Me.btnSplashScreen.ToolTipValue = ""
        Me.btnSplashScreen.UpdateCaption = "&Update Record"
        Me.btnSplashScreen.UserWhereClauseFromGrid4Delete = False
        Me.btnSplashScreen.UseVisualStyleBackColor = False
        Me.btnSplashScreen.WhereClause4Update = ""
        '
        'btnAboutUs
        '
        Me.btnAboutUs.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnAboutUs.AutoNumberGrid = True
        Me.btnAboutUs.BackColor = System.Drawing.Color.White
        Me.btnAboutUs.BackgroundImage = CType(resources.GetObject("btnAboutUs.BackgroundImage"), System.Drawing.Image)
        Me.btnAboutUs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAboutUs.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnAboutUs.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnAboutUs.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnAboutUs.CanGenerate = False
        Me.btnAboutUs.ClearAfterSaving = True
        Me.btnAboutUs.CommandText = ""
        Me.btnAboutUs.ControlCaption = "&Save Record"
        Me.btnAboutUs.DeleteSQL = ""
        Me.btnAboutUs.DeleteSQLClauseControl = Nothing
        Me.btnAboutUs.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnAboutUs.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAboutUs.ForeColor = System.Drawing.Color.White
        Me.btnAboutUs.frmContainingFunction = Nothing
        Me.btnAboutUs.GenSQLUsingTable = ""
        Me.btnAboutUs.GrdView = Nothing
        Me.btnAboutUs.HistoryBook = ""
        Me.btnAboutUs.HoverControl = Nothing
        Me.btnAboutUs.HoverImage = Nothing
        Me.btnAboutUs.HoverMessage = "Hit To Save/Update Record"
        Me.btnAboutUs.HoverMessageLeave = ""
        Me.btnAboutUs.InsertOrUpdate = False
        Me.btnAboutUs.LeaveImage = Nothing
        Me.btnAboutUs.Location = New System.Drawing.Point(675, 506)
        Me.btnAboutUs.Method2InvokeAfterDelete = ""
        Me.btnAboutUs.Method2InvokeAfterInsert = "Print_Report"
        Me.btnAboutUs.Method2InvokeAfterUpdate = ""
        Me.btnAboutUs.Method2InvokeOnDelete = ""
        Me.btnAboutUs.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnAboutUs.Method2InvokeOnUpdate = ""
        Me.btnAboutUs.Name = "btnAboutUs"
        Me.btnAboutUs.ProcessStatus = ""
        Me.btnAboutUs.ReLoadData = True
        Me.btnAboutUs.SetButton2Standard = True
        Me.btnAboutUs.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnAboutUs.ShowGridFillStatus = False
        Me.btnAboutUs.Size = New System.Drawing.Size(195, 43)
        Me.btnAboutUs.SQL4DataManipulation = Nothing
        Me.btnAboutUs.TabIndex = 13
        Me.btnAboutUs.TableName = ""
        Me.btnAboutUs.TestB4InsertSQL = False
        Me.btnAboutUs.Text = "Load About US Image"
        Me.btnAboutUs.ToolTipBallon = True
        Me.btnAboutUs.ToolTipValue = ""
        Me.btnAboutUs.UpdateCaption = "&Update Record"
        Me.btnAboutUs.UserWhereClauseFromGrid4Delete = False
        Me.btnAboutUs.UseVisualStyleBackColor = False
        Me.btnAboutUs.WhereClause4Update = ""
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(672, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(149, 16)
        Me.Label15.TabIndex = 72
        Me.Label15.Text = "Splash Screen Picture"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(888, 237)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(117, 16)
        Me.Label17.TabIndex = 72
        Me.Label17.Text = "About Us Picture"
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
        Me.chkWebLogin.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkWebLogin.ForRadionNCheckBox = False
        Me.chkWebLogin.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkWebLogin.HoverControl = Nothing
        Me.chkWebLogin.HoverMessage = ""
        Me.chkWebLogin.HoverMessageLeave = ""
        Me.chkWebLogin.Location = New System.Drawing.Point(153, 482)
        Me.chkWebLogin.Name = "chkWebLogin"
        Me.chkWebLogin.NoClearStatus = False
        Me.chkWebLogin.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkWebLogin.SetOnCheckedControl1 = Nothing
        Me.chkWebLogin.SetOnCheckedControl2 = Nothing
        Me.chkWebLogin.SetOnCheckedTextValue = ""
        Me.chkWebLogin.SetOnUnCheckedControl1 = Nothing
        Me.chkWebLogin.SetOnUnCheckedControl2 = Nothing
        Me.chkWebLogin.SetOnUnCheckedTextValue = ""
        Me.chkWebLogin.Size = New System.Drawing.Size(479, 20)
        Me.chkWebLogin.TabIndex = 73
        Me.chkWebLogin.Tag = "1"
        Me.chkWebLogin.Text = "Allow Reseller Interface Modules To Appear On Your Clients Interface"
        Me.chkWebLogin.ToolTipBallon = True
        Me.chkWebLogin.ToolTipValue = ""
        Me.chkWebLogin.UnCheckedLabel = ""
        Me.chkWebLogin.UseEnterKey4Tab = False
        Me.chkWebLogin.UseMnemonic = False
        Me.chkWebLogin.UseVisualStyleBackColor = True
        '
        'txtSplashScreen
        '
        Me.txtSplashScreen.AllowCaption = False
        Me.txtSplashScreen.AllowFormating = False
        Me.txtSplashScreen.Authenticate = False
        Me.txtSplashScreen.AuthenticateMsg = "Required data have not being entered"
        Me.txtSplashScreen.AutoSeachSeperator = "///???\\\"
        Me.txtSplashScreen.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtSplashScreen.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSplashScreen.BaseField = ""
        Me.txtSplashScreen.BaseSQL4Unique = ""
        Me.txtSplashScreen.BaseSQL4UniqueRestricted = ""
        Me.txtSplashScreen.BaseSQL4UniqueTabbed = False
        Me.txtSplashScreen.CaptionMsg = ""
        Me.txtSplashScreen.Control2Change = Nothing
        Me.txtSplashScreen.ControlObjectDisplayCaption = Nothing
        Me.txtSplashScreen.ConvertToDisplayWord = Nothing
        Me.txtSplashScreen.Currency = ""
        Me.txtSplashScreen.DecryptPassword = False
        Me.txtSplashScreen.dotSide = ""
        Me.txtSplashScreen.EnableEnterSearch = False
        Me.txtSplashScreen.EncryptPassword = False
        Me.txtSplashScreen.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSplashScreen.FontOnNone = Nothing
        Me.txtSplashScreen.FontOnPassword = Nothing
        Me.txtSplashScreen.FontOnUsername = Nothing
        Me.txtSplashScreen.FormatString = "{0:N}"
        Me.txtSplashScreen.GrdView = Nothing
        Me.txtSplashScreen.HoldingFilePath = False
        Me.txtSplashScreen.HoverControl = Nothing
        Me.txtSplashScreen.HoverMessage = ""
        Me.txtSplashScreen.HoverMessageLeave = ""
        Me.txtSplashScreen.Location = New System.Drawing.Point(50, 443)
        Me.txtSplashScreen.MaxLength = 250
        Me.txtSplashScreen.Name = "txtSplashScreen"
        Me.txtSplashScreen.NoClearStatus = False
        Me.txtSplashScreen.PasswordCaption = "Enter Password"
        Me.txtSplashScreen.SaveOnPressEnter = False
        Me.txtSplashScreen.SearchAutoComplete = ""
        Me.txtSplashScreen.SearchAutoCompleteAllow = False
        Me.txtSplashScreen.Size = New System.Drawing.Size(26, 21)
        Me.txtSplashScreen.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSplashScreen.SQLStore = ""
        Me.txtSplashScreen.SQLTag = ""
        Me.txtSplashScreen.TabIndex = 62
        Me.txtSplashScreen.Tag = "ResellerCharges"
        Me.txtSplashScreen.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSplashScreen.ToolTipBallon = True
        Me.txtSplashScreen.ToolTipValue = ""
        Me.txtSplashScreen.UndoCurrencyFormat = False
        Me.txtSplashScreen.UseEnterKey4Tab = False
        Me.txtSplashScreen.UsernameCaption = "Enter Username"
        Me.txtSplashScreen.ValueErrorMsg = ""
        Me.txtSplashScreen.ValueIsUnique = False
        Me.txtSplashScreen.Visible = False
        '
        'txtAboutUS
        '
        Me.txtAboutUS.AllowCaption = False
        Me.txtAboutUS.AllowFormating = False
        Me.txtAboutUS.Authenticate = False
        Me.txtAboutUS.AuthenticateMsg = "Required data have not being entered"
        Me.txtAboutUS.AutoSeachSeperator = "///???\\\"
        Me.txtAboutUS.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtAboutUS.BackColorLostFocus = System.Drawing.Color.White
        Me.txtAboutUS.BaseField = ""
        Me.txtAboutUS.BaseSQL4Unique = ""
        Me.txtAboutUS.BaseSQL4UniqueRestricted = ""
        Me.txtAboutUS.BaseSQL4UniqueTabbed = False
        Me.txtAboutUS.CaptionMsg = ""
        Me.txtAboutUS.Control2Change = Nothing
        Me.txtAboutUS.ControlObjectDisplayCaption = Nothing
        Me.txtAboutUS.ConvertToDisplayWord = Nothing
        Me.txtAboutUS.Currency = ""
        Me.txtAboutUS.DecryptPassword = False
        Me.txtAboutUS.dotSide = ""
        Me.txtAboutUS.EnableEnterSearch = False
        Me.txtAboutUS.EncryptPassword = False
        Me.txtAboutUS.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtAboutUS.FontOnNone = Nothing
        Me.txtAboutUS.FontOnPassword = Nothing
        Me.txtAboutUS.FontOnUsername = Nothing
        Me.txtAboutUS.FormatString = "{0:N}"
        Me.txtAboutUS.GrdView = Nothing
        Me.txtAboutUS.HoldingFilePath = False
        Me.txtAboutUS.HoverControl = Nothing
        Me.txtAboutUS.HoverMessage = ""
        Me.txtAboutUS.HoverMessageLeave = ""
        Me.txtAboutUS.Location = New System.Drawing.Point(74, 470)
        Me.txtAboutUS.MaxLength = 250
        Me.txtAboutUS.Name = "txtAboutUS"
        Me.txtAboutUS.NoClearStatus = False
        Me.txtAboutUS.PasswordCaption = "Enter Password"
        Me.txtAboutUS.SaveOnPressEnter = False
        Me.txtAboutUS.SearchAutoComplete = ""
        Me.txtAboutUS.SearchAutoCompleteAllow = False
        Me.txtAboutUS.Size = New System.Drawing.Size(31, 21)
        Me.txtAboutUS.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtAboutUS.SQLStore = ""
        Me.txtAboutUS.SQLTag = ""
        Me.txtAboutUS.TabIndex = 62
        Me.txtAboutUS.Tag = "ResellerCharges"
        Me.txtAboutUS.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtAboutUS.ToolTipBallon = True
        Me.txtAboutUS.ToolTipValue = ""
        Me.txtAboutUS.UndoCurrencyFormat = False
        Me.txtAboutUS.UseEnterKey4Tab = False
        Me.txtAboutUS.UsernameCaption = "Enter Username"
        Me.txtAboutUS.ValueErrorMsg = ""
        Me.txtAboutUS.ValueIsUnique = False
        Me.txtAboutUS.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'txtQty
        '
        Me.txtQty.AllowCaption = False
        Me.txtQty.AllowFormating = False
        Me.txtQty.Authenticate = True
        Me.txtQty.AuthenticateMsg = "Required data have not being entered"
        Me.txtQty.AutoSeachSeperator = "///???\\\"
        Me.txtQty.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtQty.BackColorLostFocus = System.Drawing.Color.White
        Me.txtQty.BaseField = ""
        Me.txtQty.BaseSQL4Unique = ""
        Me.txtQty.BaseSQL4UniqueRestricted = ""
        Me.txtQty.BaseSQL4UniqueTabbed = False
        Me.txtQty.CaptionMsg = ""
        Me.txtQty.Control2Change = Nothing
        Me.txtQty.ControlObjectDisplayCaption = Nothing
        Me.txtQty.ConvertToDisplayWord = Nothing
        Me.txtQty.Currency = ""
        Me.txtQty.DecryptPassword = False
        Me.txtQty.dotSide = ""
        Me.txtQty.EnableEnterSearch = False
        Me.txtQty.EncryptPassword = False
        Me.txtQty.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtQty.FontOnNone = Nothing
        Me.txtQty.FontOnPassword = Nothing
        Me.txtQty.FontOnUsername = Nothing
        Me.txtQty.FormatString = "{0:N}"
        Me.txtQty.GrdView = Nothing
        Me.txtQty.HoldingFilePath = False
        Me.txtQty.HoverControl = Nothing
        Me.txtQty.HoverMessage = ""
        Me.txtQty.HoverMessageLeave = ""
        Me.txtQty.Location = New System.Drawing.Point(100, 444)
        Me.txtQty.MaxLength = 250
        Me.txtQty.Name = "txtQty"
        Me.txtQty.NoClearStatus = False
        Me.txtQty.PasswordCaption = "Enter Password"
        Me.txtQty.SaveOnPressEnter = False
        Me.txtQty.SearchAutoComplete = ""
        Me.txtQty.SearchAutoCompleteAllow = False
        Me.txtQty.Size = New System.Drawing.Size(16, 21)
        Me.txtQty.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtQty.SQLStore = ""
        Me.txtQty.SQLTag = ""
        Me.txtQty.TabIndex = 13
        Me.txtQty.Tag = "GroupPrice"
        Me.txtQty.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtQty.ToolTipBallon = True
        Me.txtQty.ToolTipValue = ""
        Me.txtQty.UndoCurrencyFormat = False
        Me.txtQty.UseEnterKey4Tab = False
        Me.txtQty.UsernameCaption = "Enter Username"
        Me.txtQty.ValueErrorMsg = ""
        Me.txtQty.ValueIsUnique = False
        Me.txtQty.Visible = False
        '
        'txtRellerusername
        '
        Me.txtRellerusername.AllowCaption = False
        Me.txtRellerusername.AllowFormating = False
        Me.txtRellerusername.Authenticate = True
        Me.txtRellerusername.AuthenticateMsg = "Required data have not being entered"
        Me.txtRellerusername.AutoSeachSeperator = "///???\\\"
        Me.txtRellerusername.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtRellerusername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtRellerusername.BaseField = ""
        Me.txtRellerusername.BaseSQL4Unique = ""
        Me.txtRellerusername.BaseSQL4UniqueRestricted = ""
        Me.txtRellerusername.BaseSQL4UniqueTabbed = False
        Me.txtRellerusername.CaptionMsg = ""
        Me.txtRellerusername.Control2Change = Nothing
        Me.txtRellerusername.ControlObjectDisplayCaption = Nothing
        Me.txtRellerusername.ConvertToDisplayWord = Nothing
        Me.txtRellerusername.Currency = ""
        Me.txtRellerusername.DecryptPassword = False
        Me.txtRellerusername.dotSide = ""
        Me.txtRellerusername.EnableEnterSearch = False
        Me.txtRellerusername.EncryptPassword = False
        Me.txtRellerusername.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtRellerusername.FontOnNone = Nothing
        Me.txtRellerusername.FontOnPassword = Nothing
        Me.txtRellerusername.FontOnUsername = Nothing
        Me.txtRellerusername.FormatString = "{0:N}"
        Me.txtRellerusername.GrdView = Nothing
        Me.txtRellerusername.HoldingFilePath = False
        Me.txtRellerusername.HoverControl = Nothing
        Me.txtRellerusername.HoverMessage = ""
        Me.txtRellerusername.HoverMessageLeave = ""
        Me.txtRellerusername.Location = New System.Drawing.Point(153, 24)
        Me.txtRellerusername.MaxLength = 250
        Me.txtRellerusername.Name = "txtRellerusername"
        Me.txtRellerusername.NoClearStatus = False
        Me.txtRellerusername.PasswordCaption = "Enter Password"
        Me.txtRellerusername.SaveOnPressEnter = False
        Me.txtRellerusername.SearchAutoComplete = ""
        Me.txtRellerusername.SearchAutoCompleteAllow = False
        Me.txtRellerusername.Size = New System.Drawing.Size(174, 21)
        Me.txtRellerusername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtRellerusername.SQLStore = ""
        Me.txtRellerusername.SQLTag = ""
        Me.txtRellerusername.TabIndex = 0
        Me.txtRellerusername.Tag = "ResellerPassword"
        Me.txtRellerusername.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtRellerusername.ToolTipBallon = True
        Me.txtRellerusername.ToolTipValue = ""
        Me.txtRellerusername.UndoCurrencyFormat = False
        Me.txtRellerusername.UseEnterKey4Tab = False
        Me.txtRellerusername.UsernameCaption = "Enter Username"
        Me.txtRellerusername.ValueErrorMsg = ""
        Me.txtRellerusername.ValueIsUnique = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(7, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(145, 16)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "Resellter's Username"
        '
        'NewReseller
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1017, 550)
        Me.Controls.Add(Me.chkWebLogin)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PicAboutUS)
        Me.Controls.Add(Me.picSplashScreen)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtCompanyAddress)
        Me.Controls.Add(Me.txtAboutUS)
        Me.Controls.Add(Me.txtSplashScreen)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtPasswordRetry)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtRellerusername)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtToolType)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.txtAmt)
        Me.Controls.Add(Me.txtUniqueCode)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtCurSymbol)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtPayNotice)
        Me.Controls.Add(Me.NorvinixLabel1)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtBankBranch)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtBankName)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtAcountNumber)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtAccountName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtMobile)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtemail)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtWebsite)
        Me.Controls.Add(Me.NorvinixButton3)
        Me.Controls.Add(Me.btnAboutUs)
        Me.Controls.Add(Me.btnSplashScreen)
        Me.Controls.Add(Me.btnUpload)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCompName)
        Me.Name = "NewReseller"
        Me.Text = "Reseller Registration"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSplashScreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAboutUS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCompName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtWebsite As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtemail As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMobile As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixLabel1 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtUniqueCode As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtAmt As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtToolType As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPasswordRetry As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtBankName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtAcountNumber As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtAccountName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnUpload As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtCurSymbol As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPayNotice As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBankBranch As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyAddress As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents PicAboutUS As System.Windows.Forms.PictureBox
    Friend WithEvents picSplashScreen As System.Windows.Forms.PictureBox
    Friend WithEvents btnAboutUs As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSplashScreen As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents chkWebLogin As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents txtAboutUS As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtSplashScreen As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtQty As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtRellerusername As SMS_Blast_Tool_8._0.NorvinixTextBox
End Class
