<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Send_Single_SMS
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Send_Single_SMS))
        Me.lblHoverControl = New System.Windows.Forms.Label()
        Me.btnLogin = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtUserName = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtmobile = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtmsg = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtName = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.btnImport = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.lblBlastSpeed = New System.Windows.Forms.Label()
        Me.cboBlastSpeed = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.chkValidate = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.lblCounter = New System.Windows.Forms.Label()
        Me.SMSBlastTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btnSchedule = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnDraft = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnSMS = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnClear = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkmsgOption = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.btnSendViaModem = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnWaitingApproval = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.chkFormatWithZip = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.chkLive = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHoverControl
        '
        Me.lblHoverControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHoverControl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoverControl.ForeColor = System.Drawing.Color.Black
        Me.lblHoverControl.Location = New System.Drawing.Point(3, 7)
        Me.lblHoverControl.Name = "lblHoverControl"
        Me.lblHoverControl.Size = New System.Drawing.Size(517, 19)
        Me.lblHoverControl.TabIndex = 68
        Me.lblHoverControl.Text = "Single/Few SMS Interface."
        Me.lblHoverControl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHoverControl.UseMnemonic = False
        '
        'btnLogin
        '
        Me.btnLogin.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnLogin.AutoNumberGrid = True
        Me.btnLogin.BackgroundImage = CType(resources.GetObject("btnLogin.BackgroundImage"), System.Drawing.Image)
        Me.btnLogin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLogin.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnLogin.CanGenerate = False
        Me.btnLogin.ClearAfterSaving = True
        Me.btnLogin.CommandText = ""
        Me.btnLogin.ControlCaption = "&Save Record"
        Me.btnLogin.DeleteSQL = ""
        Me.btnLogin.DeleteSQLClauseControl = Nothing
        Me.btnLogin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogin.ForeColor = System.Drawing.Color.White
        Me.btnLogin.frmContainingFunction = Nothing
        Me.btnLogin.GenSQLUsingTable = ""
        Me.btnLogin.GrdView = Nothing
        Me.btnLogin.HistoryBook = ""
        Me.btnLogin.HoverControl = Me.lblHoverControl
        Me.btnLogin.HoverImage = Nothing
        Me.btnLogin.HoverMessage = "Click To Get Credit Balance"
        Me.btnLogin.HoverMessageLeave = "Single/Few SMS Interface."
        Me.btnLogin.InsertOrUpdate = True
        Me.btnLogin.LeaveImage = Nothing
        Me.btnLogin.Location = New System.Drawing.Point(415, 29)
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
        Me.btnLogin.Size = New System.Drawing.Size(95, 36)
        Me.btnLogin.SQL4DataManipulation = Nothing
        Me.btnLogin.TabIndex = 9
        Me.btnLogin.TableName = ""
        Me.btnLogin.TestB4InsertSQL = False
        Me.btnLogin.Text = "Get &Balance"
        Me.btnLogin.ToolTipBallon = True
        Me.btnLogin.ToolTipValue = ""
        Me.btnLogin.UpdateCaption = "&Update Record"
        Me.btnLogin.UserWhereClauseFromGrid4Delete = False
        Me.btnLogin.UseVisualStyleBackColor = True
        Me.btnLogin.WhereClause4Update = ""
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Web Username"
        '
        'txtUserName
        '
        Me.txtUserName.AllowCaption = False
        Me.txtUserName.AllowFormating = False
        Me.txtUserName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtUserName.Authenticate = False
        Me.txtUserName.AuthenticateMsg = "Required data have not being entered"
        Me.txtUserName.AutoSeachSeperator = "///???\\\\\\"
        Me.txtUserName.BackColor = System.Drawing.Color.White
        Me.txtUserName.BackColorGotFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtUserName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUserName.BaseField = ""
        Me.txtUserName.BaseSQL4Unique = ""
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
        Me.txtUserName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.FontOnPassword = Nothing
        Me.txtUserName.FontOnUsername = Nothing
        Me.txtUserName.FormatString = "{0:N}"
        Me.txtUserName.GrdView = Nothing
        Me.txtUserName.HoldingFilePath = False
        Me.txtUserName.HoverControl = Me.lblHoverControl
        Me.txtUserName.HoverMessage = "Enter Web SMS Username"
        Me.txtUserName.HoverMessageLeave = "Single/Few SMS Interface."
        Me.txtUserName.Location = New System.Drawing.Point(110, 37)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.NoClearStatus = True
        Me.txtUserName.PasswordCaption = "Enter Password"
        Me.txtUserName.ReadOnly = True
        Me.txtUserName.SaveOnPressEnter = False
        Me.txtUserName.SearchAutoComplete = ""
        Me.txtUserName.SearchAutoCompleteAllow = False
        Me.txtUserName.Size = New System.Drawing.Size(193, 22)
        Me.txtUserName.SQLStore = ""
        Me.txtUserName.SQLTag = ""
        Me.txtUserName.TabIndex = 12
        Me.txtUserName.ToolTipBallon = True
        Me.txtUserName.ToolTipValue = ""
        Me.txtUserName.UndoCurrencyFormat = False
        Me.txtUserName.UseEnterKey4Tab = False
        Me.txtUserName.UsernameCaption = "Enter Username"
        Me.txtUserName.ValueErrorMsg = ""
        Me.txtUserName.ValueIsUnique = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(219, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 14)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Enter Message"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(499, 48)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtmobile
        '
        Me.txtmobile.AllowCaption = False
        Me.txtmobile.AllowFormating = False
        Me.txtmobile.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtmobile.Authenticate = False
        Me.txtmobile.AuthenticateMsg = "Required data have not being entered"
        Me.txtmobile.AutoSeachSeperator = "///???\\\\\\"
        Me.txtmobile.BackColor = System.Drawing.Color.White
        Me.txtmobile.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtmobile.BackColorLostFocus = System.Drawing.Color.White
        Me.txtmobile.BaseField = ""
        Me.txtmobile.BaseSQL4Unique = ""
        Me.txtmobile.BaseSQL4UniqueRestricted = ""
        Me.txtmobile.BaseSQL4UniqueTabbed = False
        Me.txtmobile.CaptionMsg = ""
        Me.txtmobile.Control2Change = Nothing
        Me.txtmobile.ControlObjectDisplayCaption = Nothing
        Me.txtmobile.ConvertToDisplayWord = Nothing
        Me.txtmobile.Currency = ""
        Me.txtmobile.DecryptPassword = False
        Me.txtmobile.dotSide = ""
        Me.txtmobile.EnableEnterSearch = False
        Me.txtmobile.EncryptPassword = False
        Me.txtmobile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobile.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobile.FontOnPassword = Nothing
        Me.txtmobile.FontOnUsername = Nothing
        Me.txtmobile.FormatString = "{0:N}"
        Me.txtmobile.GrdView = Nothing
        Me.txtmobile.HoldingFilePath = False
        Me.txtmobile.HoverControl = Me.lblHoverControl
        Me.txtmobile.HoverMessage = "Enter Your Mobile Numbers"
        Me.txtmobile.HoverMessageLeave = "Single/Few SMS Interface."
        Me.txtmobile.Location = New System.Drawing.Point(11, 150)
        Me.txtmobile.Multiline = True
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.NoClearStatus = False
        Me.txtmobile.PasswordCaption = "Enter Password"
        Me.txtmobile.SaveOnPressEnter = False
        Me.txtmobile.SearchAutoComplete = ""
        Me.txtmobile.SearchAutoCompleteAllow = False
        Me.txtmobile.Size = New System.Drawing.Size(375, 52)
        Me.txtmobile.SQLStore = ""
        Me.txtmobile.SQLTag = ""
        Me.txtmobile.TabIndex = 0
        Me.txtmobile.Tag = "1"
        Me.txtmobile.ToolTipBallon = True
        Me.txtmobile.ToolTipValue = ""
        Me.txtmobile.UndoCurrencyFormat = False
        Me.txtmobile.UseEnterKey4Tab = False
        Me.txtmobile.UsernameCaption = "Enter Username"
        Me.txtmobile.ValueErrorMsg = ""
        Me.txtmobile.ValueIsUnique = False
        '
        'txtmsg
        '
        Me.txtmsg.AllowCaption = False
        Me.txtmsg.AllowFormating = False
        Me.txtmsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.txtmsg.Authenticate = False
        Me.txtmsg.AuthenticateMsg = "Required data have not being entered"
        Me.txtmsg.AutoSeachSeperator = "///???\\\\\\"
        Me.txtmsg.BackColor = System.Drawing.Color.White
        Me.txtmsg.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtmsg.BackColorLostFocus = System.Drawing.Color.White
        Me.txtmsg.BaseField = ""
        Me.txtmsg.BaseSQL4Unique = ""
        Me.txtmsg.BaseSQL4UniqueRestricted = ""
        Me.txtmsg.BaseSQL4UniqueTabbed = False
        Me.txtmsg.CaptionMsg = ""
        Me.txtmsg.Control2Change = Nothing
        Me.txtmsg.ControlObjectDisplayCaption = Nothing
        Me.txtmsg.ConvertToDisplayWord = Nothing
        Me.txtmsg.Currency = ""
        Me.txtmsg.DecryptPassword = False
        Me.txtmsg.dotSide = ""
        Me.txtmsg.EnableEnterSearch = False
        Me.txtmsg.EncryptPassword = False
        Me.txtmsg.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmsg.FontOnNone = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmsg.FontOnPassword = Nothing
        Me.txtmsg.FontOnUsername = Nothing
        Me.txtmsg.FormatString = "{0:N}"
        Me.txtmsg.GrdView = Nothing
        Me.txtmsg.HoldingFilePath = False
        Me.txtmsg.HoverControl = Me.lblHoverControl
        Me.txtmsg.HoverMessage = "Enter Your Message"
        Me.txtmsg.HoverMessageLeave = "Single/Few SMS Interface."
        Me.txtmsg.Location = New System.Drawing.Point(10, 231)
        Me.txtmsg.Multiline = True
        Me.txtmsg.Name = "txtmsg"
        Me.txtmsg.NoClearStatus = False
        Me.txtmsg.PasswordCaption = "Enter Password"
        Me.txtmsg.SaveOnPressEnter = False
        Me.txtmsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmsg.SearchAutoComplete = ""
        Me.txtmsg.SearchAutoCompleteAllow = False
        Me.txtmsg.Size = New System.Drawing.Size(500, 228)
        Me.txtmsg.SQLStore = ""
        Me.txtmsg.SQLTag = ""
        Me.txtmsg.TabIndex = 1
        Me.txtmsg.Tag = "1"
        Me.txtmsg.ToolTipBallon = True
        Me.txtmsg.ToolTipValue = ""
        Me.txtmsg.UndoCurrencyFormat = False
        Me.txtmsg.UseEnterKey4Tab = False
        Me.txtmsg.UsernameCaption = "Enter Username"
        Me.txtmsg.ValueErrorMsg = ""
        Me.txtmsg.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(8, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 14)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Sender's Name"
        '
        'txtName
        '
        Me.txtName.AllowCaption = False
        Me.txtName.AllowFormating = False
        Me.txtName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtName.Authenticate = False
        Me.txtName.AuthenticateMsg = "Required data have not being entered"
        Me.txtName.AutoSeachSeperator = "///???\\\\\\"
        Me.txtName.BackColor = System.Drawing.Color.White
        Me.txtName.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtName.BaseField = ""
        Me.txtName.BaseSQL4Unique = ""
        Me.txtName.BaseSQL4UniqueRestricted = ""
        Me.txtName.BaseSQL4UniqueTabbed = False
        Me.txtName.CaptionMsg = ""
        Me.txtName.Control2Change = Nothing
        Me.txtName.ControlObjectDisplayCaption = Nothing
        Me.txtName.ConvertToDisplayWord = Nothing
        Me.txtName.Currency = ""
        Me.txtName.DecryptPassword = False
        Me.txtName.dotSide = ""
        Me.txtName.EnableEnterSearch = False
        Me.txtName.EncryptPassword = False
        Me.txtName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.FontOnPassword = Nothing
        Me.txtName.FontOnUsername = Nothing
        Me.txtName.FormatString = "{0:N}"
        Me.txtName.GrdView = Nothing
        Me.txtName.HoldingFilePath = False
        Me.txtName.HoverControl = Me.lblHoverControl
        Me.txtName.HoverMessage = "Enter Your Alpha Tag"
        Me.txtName.HoverMessageLeave = "Single/Few SMS Interface."
        Me.txtName.Location = New System.Drawing.Point(110, 71)
        Me.txtName.MaxLength = 11
        Me.txtName.Name = "txtName"
        Me.txtName.NoClearStatus = True
        Me.txtName.PasswordCaption = "Enter Password"
        Me.txtName.SaveOnPressEnter = False
        Me.txtName.SearchAutoComplete = ""
        Me.txtName.SearchAutoCompleteAllow = False
        Me.txtName.Size = New System.Drawing.Size(193, 22)
        Me.txtName.SQLStore = ""
        Me.txtName.SQLTag = ""
        Me.txtName.TabIndex = 11
        Me.txtName.ToolTipBallon = True
        Me.txtName.ToolTipValue = ""
        Me.txtName.UndoCurrencyFormat = False
        Me.txtName.UseEnterKey4Tab = False
        Me.txtName.UsernameCaption = "Enter Username"
        Me.txtName.ValueErrorMsg = ""
        Me.txtName.ValueIsUnique = False
        '
        'btnImport
        '
        Me.btnImport.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnImport.AutoNumberGrid = True
        Me.btnImport.BackgroundImage = CType(resources.GetObject("btnImport.BackgroundImage"), System.Drawing.Image)
        Me.btnImport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnImport.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnImport.CanGenerate = False
        Me.btnImport.ClearAfterSaving = True
        Me.btnImport.CommandText = ""
        Me.btnImport.ControlCaption = "&Save Record"
        Me.btnImport.DeleteSQL = ""
        Me.btnImport.DeleteSQLClauseControl = Nothing
        Me.btnImport.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport.ForeColor = System.Drawing.Color.White
        Me.btnImport.frmContainingFunction = Nothing
        Me.btnImport.GenSQLUsingTable = ""
        Me.btnImport.GrdView = Nothing
        Me.btnImport.HistoryBook = ""
        Me.btnImport.HoverControl = Me.lblHoverControl
        Me.btnImport.HoverImage = Nothing
        Me.btnImport.HoverMessage = "Import Mobile From Address Book"
        Me.btnImport.HoverMessageLeave = "Single/Few SMS Interface."
        Me.btnImport.InsertOrUpdate = True
        Me.btnImport.LeaveImage = Nothing
        Me.btnImport.Location = New System.Drawing.Point(392, 150)
        Me.btnImport.Method2InvokeAfterDelete = ""
        Me.btnImport.Method2InvokeAfterInsert = "Print_Report"
        Me.btnImport.Method2InvokeAfterUpdate = ""
        Me.btnImport.Method2InvokeOnDelete = ""
        Me.btnImport.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnImport.Method2InvokeOnUpdate = ""
        Me.btnImport.Name = "btnImport"
        Me.btnImport.ProcessStatus = ""
        Me.btnImport.ReLoadData = True
        Me.btnImport.SetButton2Standard = True
        Me.btnImport.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnImport.ShowGridFillStatus = False
        Me.btnImport.Size = New System.Drawing.Size(118, 52)
        Me.btnImport.SQL4DataManipulation = Nothing
        Me.btnImport.TabIndex = 8
        Me.btnImport.TableName = ""
        Me.btnImport.TestB4InsertSQL = False
        Me.btnImport.Text = "&Import Mobile From Address Book"
        Me.btnImport.ToolTipBallon = True
        Me.btnImport.ToolTipValue = ""
        Me.btnImport.UpdateCaption = "&Update Record"
        Me.btnImport.UserWhereClauseFromGrid4Delete = False
        Me.btnImport.UseVisualStyleBackColor = True
        Me.btnImport.WhereClause4Update = ""
        '
        'lblBlastSpeed
        '
        Me.lblBlastSpeed.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblBlastSpeed.AutoSize = True
        Me.lblBlastSpeed.BackColor = System.Drawing.Color.Transparent
        Me.lblBlastSpeed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlastSpeed.Location = New System.Drawing.Point(323, 74)
        Me.lblBlastSpeed.Name = "lblBlastSpeed"
        Me.lblBlastSpeed.Size = New System.Drawing.Size(85, 14)
        Me.lblBlastSpeed.TabIndex = 57
        Me.lblBlastSpeed.Text = "Blast Per Cycle"
        Me.lblBlastSpeed.Visible = False
        '
        'cboBlastSpeed
        '
        Me.cboBlastSpeed.AllowCaption = False
        Me.cboBlastSpeed.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboBlastSpeed.Authenticate = False
        Me.cboBlastSpeed.AuthenticateMsg = "Required data have not being entered"
        Me.cboBlastSpeed.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboBlastSpeed.BackColorLostFocused = System.Drawing.Color.White
        Me.cboBlastSpeed.BaseField = ""
        Me.cboBlastSpeed.BaseSQL4Unique = ""
        Me.cboBlastSpeed.BaseSQL4UniqueRestricted = ""
        Me.cboBlastSpeed.BaseSQL4UniqueTabbed = False
        Me.cboBlastSpeed.CaptionMsg = ""
        Me.cboBlastSpeed.ClearItemList = False
        Me.cboBlastSpeed.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Number_ComboBox
        Me.cboBlastSpeed.CommandText = Nothing
        Me.cboBlastSpeed.ControlObjectDisplayCaption = Nothing
        Me.cboBlastSpeed.EnableEnterSearch = False
        Me.cboBlastSpeed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBlastSpeed.FormattingEnabled = True
        Me.cboBlastSpeed.GrdView = Nothing
        Me.cboBlastSpeed.HideAsscoiatedControl = True
        Me.cboBlastSpeed.HoverControl = Me.lblHoverControl
        Me.cboBlastSpeed.HoverMessage = "Select Qty Blast/Seconds"
        Me.cboBlastSpeed.HoverMessageLeave = "Single/Few SMS Interface."
        Me.cboBlastSpeed.Location = New System.Drawing.Point(415, 69)
        Me.cboBlastSpeed.Max_Number = 450
        Me.cboBlastSpeed.Min_Number = 1
        Me.cboBlastSpeed.Name = "cboBlastSpeed"
        Me.cboBlastSpeed.NoClearStatus = False
        Me.cboBlastSpeed.Number_Step = 1
        Me.cboBlastSpeed.PopulateControl = Nothing
        Me.cboBlastSpeed.PopulateControlx = Nothing
        Me.cboBlastSpeed.PopulateGridOnClick = False
        Me.cboBlastSpeed.RefreshAfterSave = False
        Me.cboBlastSpeed.RefreshAfterUpdate = False
        Me.cboBlastSpeed.SaveOnPressEnter = False
        Me.cboBlastSpeed.SelectOnly = True
        Me.cboBlastSpeed.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboBlastSpeed.Size = New System.Drawing.Size(95, 24)
        Me.cboBlastSpeed.SQLTag = ""
        Me.cboBlastSpeed.TabIndex = 10
        Me.cboBlastSpeed.ToolTipBallon = True
        Me.cboBlastSpeed.ToolTipValue = "This Depends on the speed of your internet connect. Please leave defaulf if you a" & _
            "re not sure."
        Me.cboBlastSpeed.UseEnterKey4Tab = False
        Me.cboBlastSpeed.UseFirstAssociatedControl = False
        Me.cboBlastSpeed.ValueErrorMsg = ""
        Me.cboBlastSpeed.ValueIsUnique = False
        Me.cboBlastSpeed.Visible = False
        '
        'chkValidate
        '
        Me.chkValidate.ActionControl = Nothing
        Me.chkValidate.ActionControl1 = Nothing
        Me.chkValidate.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkValidate.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.chkValidate.AutoSize = True
        Me.chkValidate.BackColor = System.Drawing.Color.Transparent
        Me.chkValidate.Checked = True
        Me.chkValidate.CheckedLabel = ""
        Me.chkValidate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkValidate.Control2Enable1 = Nothing
        Me.chkValidate.Control2Enable2 = Nothing
        Me.chkValidate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkValidate.ForRadionNCheckBox = False
        Me.chkValidate.HoverControl = Me.lblHoverControl
        Me.chkValidate.HoverMessage = "Determines Whether Mobile Numbers Would Be Validated"
        Me.chkValidate.HoverMessageLeave = "Single/Few SMS Interface."
        Me.chkValidate.Location = New System.Drawing.Point(161, 519)
        Me.chkValidate.Name = "chkValidate"
        Me.chkValidate.NoClearStatus = False
        Me.chkValidate.SetOnCheckedControl1 = Nothing
        Me.chkValidate.SetOnCheckedControl2 = Nothing
        Me.chkValidate.SetOnCheckedTextValue = ""
        Me.chkValidate.SetOnUnCheckedControl1 = Nothing
        Me.chkValidate.SetOnUnCheckedControl2 = Nothing
        Me.chkValidate.SetOnUnCheckedTextValue = ""
        Me.chkValidate.Size = New System.Drawing.Size(127, 18)
        Me.chkValidate.TabIndex = 65
        Me.chkValidate.Text = "Validate My Mobile"
        Me.chkValidate.ToolTipBallon = True
        Me.chkValidate.ToolTipValue = ""
        Me.chkValidate.UnCheckedLabel = ""
        Me.chkValidate.UseEnterKey4Tab = False
        Me.chkValidate.UseVisualStyleBackColor = False
        '
        'lblCounter
        '
        Me.lblCounter.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblCounter.AutoSize = True
        Me.lblCounter.BackColor = System.Drawing.Color.Transparent
        Me.lblCounter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter.Location = New System.Drawing.Point(213, 465)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(90, 14)
        Me.lblCounter.TabIndex = 64
        Me.lblCounter.Text = "Message Details"
        '
        'SMSBlastTimer
        '
        '
        'btnSchedule
        '
        Me.btnSchedule.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSchedule.AutoNumberGrid = True
        Me.btnSchedule.BackgroundImage = CType(resources.GetObject("btnSchedule.BackgroundImage"), System.Drawing.Image)
        Me.btnSchedule.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSchedule.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSchedule.CanGenerate = False
        Me.btnSchedule.ClearAfterSaving = True
        Me.btnSchedule.CommandText = ""
        Me.btnSchedule.ControlCaption = "&Save Record"
        Me.btnSchedule.DeleteSQL = ""
        Me.btnSchedule.DeleteSQLClauseControl = Nothing
        Me.btnSchedule.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchedule.ForeColor = System.Drawing.Color.White
        Me.btnSchedule.frmContainingFunction = Nothing
        Me.btnSchedule.GenSQLUsingTable = ""
        Me.btnSchedule.GrdView = Nothing
        Me.btnSchedule.HistoryBook = ""
        Me.btnSchedule.HoverControl = Me.lblHoverControl
        Me.btnSchedule.HoverImage = Nothing
        Me.btnSchedule.HoverMessage = "Hit To Open Schedule Window"
        Me.btnSchedule.HoverMessageLeave = "Single/Few SMS Interface."
        Me.btnSchedule.InsertOrUpdate = True
        Me.btnSchedule.LeaveImage = Nothing
        Me.btnSchedule.Location = New System.Drawing.Point(376, 501)
        Me.btnSchedule.Method2InvokeAfterDelete = ""
        Me.btnSchedule.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSchedule.Method2InvokeAfterUpdate = ""
        Me.btnSchedule.Method2InvokeOnDelete = ""
        Me.btnSchedule.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSchedule.Method2InvokeOnUpdate = ""
        Me.btnSchedule.Name = "btnSchedule"
        Me.btnSchedule.ProcessStatus = ""
        Me.btnSchedule.ReLoadData = True
        Me.btnSchedule.SetButton2Standard = True
        Me.btnSchedule.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSchedule.ShowGridFillStatus = False
        Me.btnSchedule.Size = New System.Drawing.Size(138, 36)
        Me.btnSchedule.SQL4DataManipulation = Nothing
        Me.btnSchedule.TabIndex = 7
        Me.btnSchedule.TableName = ""
        Me.btnSchedule.TestB4InsertSQL = False
        Me.btnSchedule.Text = "Schedule &Message"
        Me.btnSchedule.ToolTipBallon = True
        Me.btnSchedule.ToolTipValue = ""
        Me.btnSchedule.UpdateCaption = "&Update Record"
        Me.btnSchedule.UserWhereClauseFromGrid4Delete = False
        Me.btnSchedule.UseVisualStyleBackColor = True
        Me.btnSchedule.WhereClause4Update = ""
        '
        'btnDraft
        '
        Me.btnDraft.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnDraft.AutoNumberGrid = True
        Me.btnDraft.BackgroundImage = CType(resources.GetObject("btnDraft.BackgroundImage"), System.Drawing.Image)
        Me.btnDraft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDraft.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDraft.CanGenerate = False
        Me.btnDraft.ClearAfterSaving = True
        Me.btnDraft.CommandText = ""
        Me.btnDraft.ControlCaption = "&Save Record"
        Me.btnDraft.DeleteSQL = ""
        Me.btnDraft.DeleteSQLClauseControl = Nothing
        Me.btnDraft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDraft.ForeColor = System.Drawing.Color.White
        Me.btnDraft.frmContainingFunction = Nothing
        Me.btnDraft.GenSQLUsingTable = ""
        Me.btnDraft.GrdView = Nothing
        Me.btnDraft.HistoryBook = ""
        Me.btnDraft.HoverControl = Me.lblHoverControl
        Me.btnDraft.HoverImage = Nothing
        Me.btnDraft.HoverMessage = "Hit To Save Draft"
        Me.btnDraft.HoverMessageLeave = "Single/Few SMS Interface."
        Me.btnDraft.InsertOrUpdate = True
        Me.btnDraft.LeaveImage = Nothing
        Me.btnDraft.Location = New System.Drawing.Point(10, 500)
        Me.btnDraft.Method2InvokeAfterDelete = ""
        Me.btnDraft.Method2InvokeAfterInsert = "Print_Report"
        Me.btnDraft.Method2InvokeAfterUpdate = ""
        Me.btnDraft.Method2InvokeOnDelete = ""
        Me.btnDraft.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnDraft.Method2InvokeOnUpdate = ""
        Me.btnDraft.Name = "btnDraft"
        Me.btnDraft.ProcessStatus = ""
        Me.btnDraft.ReLoadData = True
        Me.btnDraft.SetButton2Standard = True
        Me.btnDraft.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnDraft.ShowGridFillStatus = False
        Me.btnDraft.Size = New System.Drawing.Size(136, 36)
        Me.btnDraft.SQL4DataManipulation = Nothing
        Me.btnDraft.TabIndex = 4
        Me.btnDraft.TableName = ""
        Me.btnDraft.TestB4InsertSQL = False
        Me.btnDraft.Text = "S&ave As Draft"
        Me.btnDraft.ToolTipBallon = True
        Me.btnDraft.ToolTipValue = ""
        Me.btnDraft.UpdateCaption = "&Update Record"
        Me.btnDraft.UserWhereClauseFromGrid4Delete = False
        Me.btnDraft.UseVisualStyleBackColor = True
        Me.btnDraft.WhereClause4Update = ""
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnClose.AutoNumberGrid = True
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnClose.CanGenerate = False
        Me.btnClose.ClearAfterSaving = True
        Me.btnClose.CommandText = ""
        Me.btnClose.ControlCaption = "&Save Record"
        Me.btnClose.DeleteSQL = ""
        Me.btnClose.DeleteSQLClauseControl = Nothing
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.frmContainingFunction = Nothing
        Me.btnClose.GenSQLUsingTable = ""
        Me.btnClose.GrdView = Nothing
        Me.btnClose.HistoryBook = ""
        Me.btnClose.HoverControl = Me.lblHoverControl
        Me.btnClose.HoverImage = Nothing
        Me.btnClose.HoverMessage = "Hit To Close The Window"
        Me.btnClose.HoverMessageLeave = "Single/Few SMS Interface."
        Me.btnClose.InsertOrUpdate = True
        Me.btnClose.LeaveImage = Nothing
        Me.btnClose.Location = New System.Drawing.Point(377, 540)
        Me.btnClose.Method2InvokeAfterDelete = ""
        Me.btnClose.Method2InvokeAfterInsert = "Print_Report"
        Me.btnClose.Method2InvokeAfterUpdate = ""
        Me.btnClose.Method2InvokeOnDelete = ""
        Me.btnClose.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnClose.Method2InvokeOnUpdate = ""
        Me.btnClose.Name = "btnClose"
        Me.btnClose.ProcessStatus = ""
        Me.btnClose.ReLoadData = True
        Me.btnClose.SetButton2Standard = True
        Me.btnClose.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnClose.ShowGridFillStatus = False
        Me.btnClose.Size = New System.Drawing.Size(139, 36)
        Me.btnClose.SQL4DataManipulation = Nothing
        Me.btnClose.TabIndex = 13
        Me.btnClose.TableName = ""
        Me.btnClose.TestB4InsertSQL = False
        Me.btnClose.Text = "&Close"
        Me.btnClose.ToolTipBallon = True
        Me.btnClose.ToolTipValue = ""
        Me.btnClose.UpdateCaption = "&Update Record"
        Me.btnClose.UserWhereClauseFromGrid4Delete = False
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.WhereClause4Update = ""
        '
        'btnSMS
        '
        Me.btnSMS.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSMS.AutoNumberGrid = True
        Me.btnSMS.BackgroundImage = CType(resources.GetObject("btnSMS.BackgroundImage"), System.Drawing.Image)
        Me.btnSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSMS.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSMS.CanGenerate = False
        Me.btnSMS.ClearAfterSaving = True
        Me.btnSMS.CommandText = ""
        Me.btnSMS.ControlCaption = "&Save Record"
        Me.btnSMS.DeleteSQL = ""
        Me.btnSMS.DeleteSQLClauseControl = Nothing
        Me.btnSMS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMS.ForeColor = System.Drawing.Color.White
        Me.btnSMS.frmContainingFunction = Nothing
        Me.btnSMS.GenSQLUsingTable = ""
        Me.btnSMS.GrdView = Nothing
        Me.btnSMS.HistoryBook = ""
        Me.btnSMS.HoverControl = Me.lblHoverControl
        Me.btnSMS.HoverImage = Nothing
        Me.btnSMS.HoverMessage = "Hit To Send SMS"
        Me.btnSMS.HoverMessageLeave = "Single/Few SMS Interface."
        Me.btnSMS.InsertOrUpdate = True
        Me.btnSMS.LeaveImage = Nothing
        Me.btnSMS.Location = New System.Drawing.Point(161, 538)
        Me.btnSMS.Method2InvokeAfterDelete = ""
        Me.btnSMS.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSMS.Method2InvokeAfterUpdate = ""
        Me.btnSMS.Method2InvokeOnDelete = ""
        Me.btnSMS.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSMS.Method2InvokeOnUpdate = ""
        Me.btnSMS.Name = "btnSMS"
        Me.btnSMS.ProcessStatus = ""
        Me.btnSMS.ReLoadData = True
        Me.btnSMS.SetButton2Standard = True
        Me.btnSMS.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSMS.ShowGridFillStatus = False
        Me.btnSMS.Size = New System.Drawing.Size(209, 36)
        Me.btnSMS.SQL4DataManipulation = Nothing
        Me.btnSMS.TabIndex = 2
        Me.btnSMS.TableName = ""
        Me.btnSMS.TestB4InsertSQL = False
        Me.btnSMS.Text = "&Send SMS"
        Me.btnSMS.ToolTipBallon = True
        Me.btnSMS.ToolTipValue = ""
        Me.btnSMS.UpdateCaption = "&Update Record"
        Me.btnSMS.UserWhereClauseFromGrid4Delete = False
        Me.btnSMS.UseVisualStyleBackColor = True
        Me.btnSMS.WhereClause4Update = ""
        '
        'btnClear
        '
        Me.btnClear.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnClear.AutoNumberGrid = True
        Me.btnClear.BackgroundImage = CType(resources.GetObject("btnClear.BackgroundImage"), System.Drawing.Image)
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClear.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnClear.CanGenerate = False
        Me.btnClear.ClearAfterSaving = True
        Me.btnClear.CommandText = ""
        Me.btnClear.ControlCaption = "&Save Record"
        Me.btnClear.DeleteSQL = ""
        Me.btnClear.DeleteSQLClauseControl = Nothing
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.White
        Me.btnClear.frmContainingFunction = Nothing
        Me.btnClear.GenSQLUsingTable = ""
        Me.btnClear.GrdView = Nothing
        Me.btnClear.HistoryBook = ""
        Me.btnClear.HoverControl = Me.lblHoverControl
        Me.btnClear.HoverImage = Nothing
        Me.btnClear.HoverMessage = "Hit To Reset The Form"
        Me.btnClear.HoverMessageLeave = "Single/Few SMS Interface."
        Me.btnClear.InsertOrUpdate = True
        Me.btnClear.LeaveImage = Nothing
        Me.btnClear.Location = New System.Drawing.Point(9, 539)
        Me.btnClear.Method2InvokeAfterDelete = ""
        Me.btnClear.Method2InvokeAfterInsert = "Print_Report"
        Me.btnClear.Method2InvokeAfterUpdate = ""
        Me.btnClear.Method2InvokeOnDelete = ""
        Me.btnClear.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnClear.Method2InvokeOnUpdate = ""
        Me.btnClear.Name = "btnClear"
        Me.btnClear.ProcessStatus = ""
        Me.btnClear.ReLoadData = True
        Me.btnClear.SetButton2Standard = True
        Me.btnClear.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.btnClear.ShowGridFillStatus = False
        Me.btnClear.Size = New System.Drawing.Size(138, 36)
        Me.btnClear.SQL4DataManipulation = Nothing
        Me.btnClear.TabIndex = 3
        Me.btnClear.TableName = ""
        Me.btnClear.TestB4InsertSQL = False
        Me.btnClear.Text = "&Refresh"
        Me.btnClear.ToolTipBallon = True
        Me.btnClear.ToolTipValue = ""
        Me.btnClear.UpdateCaption = "&Update Record"
        Me.btnClear.UserWhereClauseFromGrid4Delete = False
        Me.btnClear.UseVisualStyleBackColor = True
        Me.btnClear.WhereClause4Update = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkLive)
        Me.GroupBox1.Controls.Add(Me.chkmsgOption)
        Me.GroupBox1.Controls.Add(Me.btnSendViaModem)
        Me.GroupBox1.Controls.Add(Me.lblHoverControl)
        Me.GroupBox1.Controls.Add(Me.btnWaitingApproval)
        Me.GroupBox1.Controls.Add(Me.chkFormatWithZip)
        Me.GroupBox1.Controls.Add(Me.chkValidate)
        Me.GroupBox1.Controls.Add(Me.lblCounter)
        Me.GroupBox1.Controls.Add(Me.btnSchedule)
        Me.GroupBox1.Controls.Add(Me.btnDraft)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.btnSMS)
        Me.GroupBox1.Controls.Add(Me.btnClear)
        Me.GroupBox1.Controls.Add(Me.lblBlastSpeed)
        Me.GroupBox1.Controls.Add(Me.cboBlastSpeed)
        Me.GroupBox1.Controls.Add(Me.btnImport)
        Me.GroupBox1.Controls.Add(Me.btnLogin)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtUserName)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtmobile)
        Me.GroupBox1.Controls.Add(Me.txtmsg)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Location = New System.Drawing.Point(2, -1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(520, 580)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        '
        'chkmsgOption
        '
        Me.chkmsgOption.ActionControl = Nothing
        Me.chkmsgOption.ActionControl1 = Nothing
        Me.chkmsgOption.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkmsgOption.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkmsgOption.AutoSize = True
        Me.chkmsgOption.BackColor = System.Drawing.Color.Transparent
        Me.chkmsgOption.Checked = True
        Me.chkmsgOption.CheckedLabel = ""
        Me.chkmsgOption.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkmsgOption.Control2Enable1 = Nothing
        Me.chkmsgOption.Control2Enable2 = Nothing
        Me.chkmsgOption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkmsgOption.ForRadionNCheckBox = False
        Me.chkmsgOption.HoverControl = Me.lblHoverControl
        Me.chkmsgOption.HoverMessage = "Determines whether you want normal or flash message"
        Me.chkmsgOption.HoverMessageLeave = "Single/Few SMS Interface."
        Me.chkmsgOption.Location = New System.Drawing.Point(56, 207)
        Me.chkmsgOption.Name = "chkmsgOption"
        Me.chkmsgOption.NoClearStatus = False
        Me.chkmsgOption.SetOnCheckedControl1 = Nothing
        Me.chkmsgOption.SetOnCheckedControl2 = Nothing
        Me.chkmsgOption.SetOnCheckedTextValue = ""
        Me.chkmsgOption.SetOnUnCheckedControl1 = Nothing
        Me.chkmsgOption.SetOnUnCheckedControl2 = Nothing
        Me.chkmsgOption.SetOnUnCheckedTextValue = ""
        Me.chkmsgOption.Size = New System.Drawing.Size(53, 18)
        Me.chkmsgOption.TabIndex = 69
        Me.chkmsgOption.Text = "Text"
        Me.chkmsgOption.ToolTipBallon = True
        Me.chkmsgOption.ToolTipValue = ""
        Me.chkmsgOption.UnCheckedLabel = ""
        Me.chkmsgOption.UseEnterKey4Tab = False
        Me.chkmsgOption.UseVisualStyleBackColor = False
        '
        'btnSendViaModem
        '
        Me.btnSendViaModem.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSendViaModem.AutoNumberGrid = True
        Me.btnSendViaModem.BackgroundImage = CType(resources.GetObject("btnSendViaModem.BackgroundImage"), System.Drawing.Image)
        Me.btnSendViaModem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSendViaModem.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSendViaModem.CanGenerate = False
        Me.btnSendViaModem.ClearAfterSaving = True
        Me.btnSendViaModem.CommandText = ""
        Me.btnSendViaModem.ControlCaption = "&Save Record"
        Me.btnSendViaModem.DeleteSQL = ""
        Me.btnSendViaModem.DeleteSQLClauseControl = Nothing
        Me.btnSendViaModem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendViaModem.ForeColor = System.Drawing.Color.White
        Me.btnSendViaModem.frmContainingFunction = Nothing
        Me.btnSendViaModem.GenSQLUsingTable = ""
        Me.btnSendViaModem.GrdView = Nothing
        Me.btnSendViaModem.HistoryBook = ""
        Me.btnSendViaModem.HoverControl = Nothing
        Me.btnSendViaModem.HoverImage = Nothing
        Me.btnSendViaModem.HoverMessage = "Hit to open modem sms route"
        Me.btnSendViaModem.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnSendViaModem.InsertOrUpdate = True
        Me.btnSendViaModem.LeaveImage = Nothing
        Me.btnSendViaModem.Location = New System.Drawing.Point(10, 463)
        Me.btnSendViaModem.Method2InvokeAfterDelete = ""
        Me.btnSendViaModem.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSendViaModem.Method2InvokeAfterUpdate = ""
        Me.btnSendViaModem.Method2InvokeOnDelete = ""
        Me.btnSendViaModem.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSendViaModem.Method2InvokeOnUpdate = ""
        Me.btnSendViaModem.Name = "btnSendViaModem"
        Me.btnSendViaModem.ProcessStatus = ""
        Me.btnSendViaModem.ReLoadData = True
        Me.btnSendViaModem.SetButton2Standard = True
        Me.btnSendViaModem.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSendViaModem.ShowGridFillStatus = False
        Me.btnSendViaModem.Size = New System.Drawing.Size(137, 36)
        Me.btnSendViaModem.SQL4DataManipulation = Nothing
        Me.btnSendViaModem.TabIndex = 5
        Me.btnSendViaModem.TableName = ""
        Me.btnSendViaModem.TestB4InsertSQL = False
        Me.btnSendViaModem.Text = "S&end Via Modem"
        Me.btnSendViaModem.ToolTipBallon = True
        Me.btnSendViaModem.ToolTipValue = ""
        Me.btnSendViaModem.UpdateCaption = "&Update Record"
        Me.btnSendViaModem.UserWhereClauseFromGrid4Delete = False
        Me.btnSendViaModem.UseVisualStyleBackColor = True
        Me.btnSendViaModem.WhereClause4Update = ""
        '
        'btnWaitingApproval
        '
        Me.btnWaitingApproval.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnWaitingApproval.AutoNumberGrid = True
        Me.btnWaitingApproval.BackgroundImage = CType(resources.GetObject("btnWaitingApproval.BackgroundImage"), System.Drawing.Image)
        Me.btnWaitingApproval.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWaitingApproval.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnWaitingApproval.CanGenerate = False
        Me.btnWaitingApproval.ClearAfterSaving = True
        Me.btnWaitingApproval.CommandText = ""
        Me.btnWaitingApproval.ControlCaption = "&Save Record"
        Me.btnWaitingApproval.DeleteSQL = ""
        Me.btnWaitingApproval.DeleteSQLClauseControl = Nothing
        Me.btnWaitingApproval.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWaitingApproval.ForeColor = System.Drawing.Color.White
        Me.btnWaitingApproval.frmContainingFunction = Nothing
        Me.btnWaitingApproval.GenSQLUsingTable = ""
        Me.btnWaitingApproval.GrdView = Nothing
        Me.btnWaitingApproval.HistoryBook = ""
        Me.btnWaitingApproval.HoverControl = Me.lblHoverControl
        Me.btnWaitingApproval.HoverImage = Nothing
        Me.btnWaitingApproval.HoverMessage = "Hit To Save Your Message Which Must Be View B/4 Sending"
        Me.btnWaitingApproval.HoverMessageLeave = "Single/Few SMS Interface."
        Me.btnWaitingApproval.InsertOrUpdate = True
        Me.btnWaitingApproval.LeaveImage = Nothing
        Me.btnWaitingApproval.Location = New System.Drawing.Point(376, 463)
        Me.btnWaitingApproval.Method2InvokeAfterDelete = ""
        Me.btnWaitingApproval.Method2InvokeAfterInsert = "Print_Report"
        Me.btnWaitingApproval.Method2InvokeAfterUpdate = ""
        Me.btnWaitingApproval.Method2InvokeOnDelete = ""
        Me.btnWaitingApproval.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnWaitingApproval.Method2InvokeOnUpdate = ""
        Me.btnWaitingApproval.Name = "btnWaitingApproval"
        Me.btnWaitingApproval.ProcessStatus = ""
        Me.btnWaitingApproval.ReLoadData = True
        Me.btnWaitingApproval.SetButton2Standard = True
        Me.btnWaitingApproval.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnWaitingApproval.ShowGridFillStatus = False
        Me.btnWaitingApproval.Size = New System.Drawing.Size(138, 36)
        Me.btnWaitingApproval.SQL4DataManipulation = Nothing
        Me.btnWaitingApproval.TabIndex = 6
        Me.btnWaitingApproval.TableName = ""
        Me.btnWaitingApproval.TestB4InsertSQL = False
        Me.btnWaitingApproval.Text = "&Waiting Approval"
        Me.btnWaitingApproval.ToolTipBallon = True
        Me.btnWaitingApproval.ToolTipValue = ""
        Me.btnWaitingApproval.UpdateCaption = "&Update Record"
        Me.btnWaitingApproval.UserWhereClauseFromGrid4Delete = False
        Me.btnWaitingApproval.UseVisualStyleBackColor = True
        Me.btnWaitingApproval.WhereClause4Update = ""
        '
        'chkFormatWithZip
        '
        Me.chkFormatWithZip.ActionControl = Nothing
        Me.chkFormatWithZip.ActionControl1 = Nothing
        Me.chkFormatWithZip.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkFormatWithZip.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.chkFormatWithZip.AutoSize = True
        Me.chkFormatWithZip.BackColor = System.Drawing.Color.Transparent
        Me.chkFormatWithZip.Checked = True
        Me.chkFormatWithZip.CheckedLabel = ""
        Me.chkFormatWithZip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFormatWithZip.Control2Enable1 = Nothing
        Me.chkFormatWithZip.Control2Enable2 = Nothing
        Me.chkFormatWithZip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFormatWithZip.ForRadionNCheckBox = False
        Me.chkFormatWithZip.HoverControl = Nothing
        Me.chkFormatWithZip.HoverMessage = "Determines Whether Mobile Numbers Would Be Validated"
        Me.chkFormatWithZip.HoverMessageLeave = "Single/Few SMS Interface."
        Me.chkFormatWithZip.Location = New System.Drawing.Point(161, 494)
        Me.chkFormatWithZip.Name = "chkFormatWithZip"
        Me.chkFormatWithZip.NoClearStatus = False
        Me.chkFormatWithZip.SetOnCheckedControl1 = Nothing
        Me.chkFormatWithZip.SetOnCheckedControl2 = Nothing
        Me.chkFormatWithZip.SetOnCheckedTextValue = ""
        Me.chkFormatWithZip.SetOnUnCheckedControl1 = Nothing
        Me.chkFormatWithZip.SetOnUnCheckedControl2 = Nothing
        Me.chkFormatWithZip.SetOnUnCheckedTextValue = ""
        Me.chkFormatWithZip.Size = New System.Drawing.Size(208, 18)
        Me.chkFormatWithZip.TabIndex = 65
        Me.chkFormatWithZip.Text = "Format Mobile With Your Zipcode"
        Me.chkFormatWithZip.ToolTipBallon = True
        Me.chkFormatWithZip.ToolTipValue = ""
        Me.chkFormatWithZip.UnCheckedLabel = ""
        Me.chkFormatWithZip.UseEnterKey4Tab = False
        Me.chkFormatWithZip.UseVisualStyleBackColor = False
        '
        'chkLive
        '
        Me.chkLive.ActionControl = Nothing
        Me.chkLive.ActionControl1 = Nothing
        Me.chkLive.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkLive.AutoSize = True
        Me.chkLive.BackColor = System.Drawing.Color.Transparent
        Me.chkLive.CheckedLabel = ""
        Me.chkLive.Control2Enable1 = Nothing
        Me.chkLive.Control2Enable2 = Nothing
        Me.chkLive.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkLive.ForRadionNCheckBox = False
        Me.chkLive.HoverControl = Me.lblHoverControl
        Me.chkLive.HoverMessage = "Get Live Credit Balance"
        Me.chkLive.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.chkLive.Location = New System.Drawing.Point(326, 39)
        Me.chkLive.Name = "chkLive"
        Me.chkLive.NoClearStatus = False
        Me.chkLive.SetOnCheckedControl1 = Nothing
        Me.chkLive.SetOnCheckedControl2 = Nothing
        Me.chkLive.SetOnCheckedTextValue = ""
        Me.chkLive.SetOnUnCheckedControl1 = Nothing
        Me.chkLive.SetOnUnCheckedControl2 = Nothing
        Me.chkLive.SetOnUnCheckedTextValue = ""
        Me.chkLive.Size = New System.Drawing.Size(63, 18)
        Me.chkLive.TabIndex = 73
        Me.chkLive.Text = "Stream"
        Me.chkLive.ToolTipBallon = True
        Me.chkLive.ToolTipValue = ""
        Me.chkLive.UnCheckedLabel = ""
        Me.chkLive.UseEnterKey4Tab = False
        Me.chkLive.UseVisualStyleBackColor = False
        '
        'Send_Single_SMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Single_SMS"
        Me.ClientSize = New System.Drawing.Size(524, 584)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Send_Single_SMS"
        Me.Text = "Send Single SMS"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnLogin As NorvinixButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtUserName As NorvinixTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtmobile As NorvinixTextBox
    Friend WithEvents txtmsg As NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtName As NorvinixTextBox
    Friend WithEvents btnImport As NorvinixButton
    Friend WithEvents lblBlastSpeed As System.Windows.Forms.Label
    Friend WithEvents cboBlastSpeed As NorvinixComboBox
    Friend WithEvents chkValidate As NorvinixCheckBox
    Friend WithEvents lblCounter As System.Windows.Forms.Label
    Friend WithEvents SMSBlastTimer As System.Windows.Forms.Timer
    Friend WithEvents btnSchedule As NorvinixButton
    Friend WithEvents btnDraft As NorvinixButton
    Friend WithEvents btnClose As NorvinixButton
    Friend WithEvents btnSMS As NorvinixButton
    Friend WithEvents btnClear As NorvinixButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnWaitingApproval As NorvinixButton
    Friend WithEvents lblHoverControl As System.Windows.Forms.Label
    Friend WithEvents btnSendViaModem As NorvinixButton
    Friend WithEvents chkmsgOption As NorvinixCheckBox
    Friend WithEvents chkFormatWithZip As NorvinixCheckBox
    Friend WithEvents chkLive As NorvinixCheckBox
End Class
