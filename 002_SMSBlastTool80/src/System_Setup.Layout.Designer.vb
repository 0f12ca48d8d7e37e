Partial Class System_Setup
    Inherits BaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(System_Setup))
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.lblHoverControl = New System.Windows.Forms.Label
        Me.btnSave = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtVersionName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnBackupRestore = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnTestEmail = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtDisplayedEmail = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtSMPTPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtSMPTUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtSMPTAddress = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnLANTest = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtftpLANPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtftpLANUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtftpLANAddress = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnClientFiles = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnErrorViewer = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnBrowse = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtBackupPaths = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.cboBackupFreq = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.chkAutoBackup = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.txtUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSender = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.NorvinixCheckBox1 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.txtUniqueCode = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixCheckBox2 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.NorvinixCheckBox3 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.txtZipCode = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboBlastSpeed = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.lblBlastSpeed = New System.Windows.Forms.Label
        Me.cboMaxDigit = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.NorvinixCheckBox4 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.cboAbnormalDigit = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtID = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.cboClientVersion = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.CboUploadSeekTime = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblActivate = New System.Windows.Forms.Label
        Me.txtServiceType = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtCompanyName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.chkAutoUpload = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkEnableSMSMessaging = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.chkEnableTwoWayMessagin = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.chkEmailBlastSupport = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.chkEmailreadSupport = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.cboMailRetryTime = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.cboSMSBlastTime = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.NorvinixButton1.ControlCaption = "&Save Record"
        Me.NorvinixButton1.DeleteSQL = ""
        Me.NorvinixButton1.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton1.FillGridType = CLVar.FillGridTypeOption.Normal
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
        Me.NorvinixButton1.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(675, 504)
        Me.NorvinixButton1.Method2InvokeAfterDelete = ""
        Me.NorvinixButton1.Method2InvokeAfterInsert = ""
        Me.NorvinixButton1.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton1.Method2InvokeOnDelete = ""
        Me.NorvinixButton1.Method2InvokeOnInsert = ""
        Me.NorvinixButton1.Method2InvokeOnUpdate = ""
        Me.NorvinixButton1.Name = "NorvinixButton1"
        Me.NorvinixButton1.ProcessStatus = ""
        Me.NorvinixButton1.ReLoadData = True
        Me.NorvinixButton1.SetButton2Standard = True
        Me.NorvinixButton1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(97, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 11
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
        'lblHoverControl
        '
        Me.lblHoverControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHoverControl.BackColor = System.Drawing.Color.Transparent
        Me.lblHoverControl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoverControl.ForeColor = System.Drawing.Color.Black
        Me.lblHoverControl.Location = New System.Drawing.Point(12, 5)
        Me.lblHoverControl.Name = "lblHoverControl"
        Me.lblHoverControl.Size = New System.Drawing.Size(757, 20)
        Me.lblHoverControl.TabIndex = 108
        Me.lblHoverControl.Text = "System Configuration,Press F3 To Save Record"
        Me.lblHoverControl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSave.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSave.AutoNumberGrid = True
        Me.btnSave.BackColor = System.Drawing.Color.White
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSave.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSave.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSave.CanGenerate = False
        Me.btnSave.ClearAfterSaving = True
        Me.btnSave.CommandText = ""
        Me.btnSave.ControlCaption = "&Save Record"
        Me.btnSave.DeleteSQL = ""
        Me.btnSave.DeleteSQLClauseControl = Nothing
        Me.btnSave.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.frmContainingFunction = Nothing
        Me.btnSave.GenSQLUsingTable = ""
        Me.btnSave.GrdView = Nothing
        Me.btnSave.HistoryBook = ""
        Me.btnSave.HoverControl = Me.lblHoverControl
        Me.btnSave.HoverImage = Nothing
        Me.btnSave.HoverMessage = "Hit To Save/Update Record"
        Me.btnSave.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.btnSave.InsertOrUpdate = False
        Me.btnSave.LeaveImage = Nothing
        Me.btnSave.Location = New System.Drawing.Point(330, 506)
        Me.btnSave.Method2InvokeAfterDelete = ""
        Me.btnSave.Method2InvokeAfterInsert = ""
        Me.btnSave.Method2InvokeAfterUpdate = ""
        Me.btnSave.Method2InvokeOnDelete = ""
        Me.btnSave.Method2InvokeOnInsert = ""
        Me.btnSave.Method2InvokeOnUpdate = ""
        Me.btnSave.Name = "btnSave"
        Me.btnSave.ProcessStatus = ""
        Me.btnSave.ReLoadData = True
        Me.btnSave.SetButton2Standard = True
        Me.btnSave.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnSave.ShowGridFillStatus = False
        Me.btnSave.Size = New System.Drawing.Size(161, 36)
        Me.btnSave.SQL4DataManipulation = Nothing
        Me.btnSave.TabIndex = 8
        Me.btnSave.TableName = ""
        Me.btnSave.TestB4InsertSQL = False
        Me.btnSave.Text = "&Update Record"
        Me.btnSave.ToolTipBallon = True
        Me.btnSave.ToolTipValue = ""
        Me.btnSave.UpdateCaption = "&Update Record"
        Me.btnSave.UserWhereClauseFromGrid4Delete = False
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnSave.WhereClause4Update = ""
        '
        'txtVersionName
        '
        Me.txtVersionName.AccessibleName = "1"
        Me.txtVersionName.AllowCaption = False
        Me.txtVersionName.AllowFormating = False
        Me.txtVersionName.Authenticate = False
        Me.txtVersionName.AuthenticateMsg = "Required data have not being entered"
        Me.txtVersionName.AutoSeachSeperator = "///???\\\"
        Me.txtVersionName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtVersionName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtVersionName.BaseField = ""
        Me.txtVersionName.BaseSQL4Unique = ""
        Me.txtVersionName.BaseSQL4UniqueRestricted = ""
        Me.txtVersionName.BaseSQL4UniqueTabbed = False
        Me.txtVersionName.CaptionMsg = ""
        Me.txtVersionName.Control2Change = Nothing
        Me.txtVersionName.ControlObjectDisplayCaption = Nothing
        Me.txtVersionName.ConvertToDisplayWord = Nothing
        Me.txtVersionName.Currency = ""
        Me.txtVersionName.DecryptPassword = False
        Me.txtVersionName.dotSide = ""
        Me.txtVersionName.EnableEnterSearch = False
        Me.txtVersionName.EncryptPassword = False
        Me.txtVersionName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtVersionName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersionName.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersionName.FontOnPassword = Nothing
        Me.txtVersionName.FontOnUsername = Nothing
        Me.txtVersionName.FormatString = "{0:N}"
        Me.txtVersionName.GrdView = Nothing
        Me.txtVersionName.HoldingFilePath = False
        Me.txtVersionName.HoverControl = Nothing
        Me.txtVersionName.HoverMessage = ""
        Me.txtVersionName.HoverMessageLeave = ""
        Me.txtVersionName.Location = New System.Drawing.Point(798, 213)
        Me.txtVersionName.Name = "txtVersionName"
        Me.txtVersionName.NoClearStatus = False
        Me.txtVersionName.PasswordCaption = "Enter Password"
        Me.txtVersionName.SaveOnPressEnter = False
        Me.txtVersionName.SearchAutoComplete = ""
        Me.txtVersionName.SearchAutoCompleteAllow = False
        Me.txtVersionName.Size = New System.Drawing.Size(52, 20)
        Me.txtVersionName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtVersionName.SQLStore = ""
        Me.txtVersionName.SQLTag = ""
        Me.txtVersionName.TabIndex = 86
        Me.txtVersionName.Tag = "VersionNumber"
        Me.txtVersionName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtVersionName.ToolTipBallon = True
        Me.txtVersionName.ToolTipValue = ""
        Me.txtVersionName.UndoCurrencyFormat = False
        Me.txtVersionName.UseEnterKey4Tab = False
        Me.txtVersionName.UsernameCaption = "Enter Username"
        Me.txtVersionName.ValueErrorMsg = ""
        Me.txtVersionName.ValueIsUnique = False
        '
        'btnBackupRestore
        '
        Me.btnBackupRestore.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBackupRestore.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBackupRestore.AutoNumberGrid = True
        Me.btnBackupRestore.BackColor = System.Drawing.Color.White
        Me.btnBackupRestore.BackgroundImage = CType(resources.GetObject("btnBackupRestore.BackgroundImage"), System.Drawing.Image)
        Me.btnBackupRestore.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackupRestore.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnBackupRestore.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBackupRestore.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnBackupRestore.CanGenerate = False
        Me.btnBackupRestore.ClearAfterSaving = True
        Me.btnBackupRestore.CommandText = ""
        Me.btnBackupRestore.ControlCaption = "&Save Record"
        Me.btnBackupRestore.DeleteSQL = ""
        Me.btnBackupRestore.DeleteSQLClauseControl = Nothing
        Me.btnBackupRestore.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnBackupRestore.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackupRestore.ForeColor = System.Drawing.Color.White
        Me.btnBackupRestore.frmContainingFunction = Nothing
        Me.btnBackupRestore.GenSQLUsingTable = ""
        Me.btnBackupRestore.GrdView = Nothing
        Me.btnBackupRestore.HistoryBook = ""
        Me.btnBackupRestore.HoverControl = Me.lblHoverControl
        Me.btnBackupRestore.HoverImage = Nothing
        Me.btnBackupRestore.HoverMessage = "Hit To Save/Update Record"
        Me.btnBackupRestore.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.btnBackupRestore.InsertOrUpdate = False
        Me.btnBackupRestore.LeaveImage = Nothing
        Me.btnBackupRestore.Location = New System.Drawing.Point(4, 506)
        Me.btnBackupRestore.Method2InvokeAfterDelete = ""
        Me.btnBackupRestore.Method2InvokeAfterInsert = ""
        Me.btnBackupRestore.Method2InvokeAfterUpdate = ""
        Me.btnBackupRestore.Method2InvokeOnDelete = ""
        Me.btnBackupRestore.Method2InvokeOnInsert = ""
        Me.btnBackupRestore.Method2InvokeOnUpdate = ""
        Me.btnBackupRestore.Name = "btnBackupRestore"
        Me.btnBackupRestore.ProcessStatus = ""
        Me.btnBackupRestore.ReLoadData = True
        Me.btnBackupRestore.SetButton2Standard = True
        Me.btnBackupRestore.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnBackupRestore.ShowGridFillStatus = False
        Me.btnBackupRestore.Size = New System.Drawing.Size(149, 36)
        Me.btnBackupRestore.SQL4DataManipulation = Nothing
        Me.btnBackupRestore.TabIndex = 88
        Me.btnBackupRestore.TableName = ""
        Me.btnBackupRestore.TestB4InsertSQL = False
        Me.btnBackupRestore.Text = "&Backup Database"
        Me.btnBackupRestore.ToolTipBallon = True
        Me.btnBackupRestore.ToolTipValue = ""
        Me.btnBackupRestore.UpdateCaption = "&Update Record"
        Me.btnBackupRestore.UserWhereClauseFromGrid4Delete = False
        Me.btnBackupRestore.UseVisualStyleBackColor = False
        Me.btnBackupRestore.WhereClause4Update = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.btnTestEmail)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtDisplayedEmail)
        Me.GroupBox2.Controls.Add(Me.txtSMPTPassword)
        Me.GroupBox2.Controls.Add(Me.txtSMPTUsername)
        Me.GroupBox2.Controls.Add(Me.txtSMPTAddress)
        Me.GroupBox2.Controls.Add(Me.btnLANTest)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtftpLANPassword)
        Me.GroupBox2.Controls.Add(Me.txtftpLANUsername)
        Me.GroupBox2.Controls.Add(Me.txtftpLANAddress)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(419, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 218)
        Me.GroupBox2.TabIndex = 106
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Network"
        '
        'btnTestEmail
        '
        Me.btnTestEmail.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnTestEmail.AutoNumberGrid = True
        Me.btnTestEmail.BackgroundImage = CType(resources.GetObject("btnTestEmail.BackgroundImage"), System.Drawing.Image)
        Me.btnTestEmail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTestEmail.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnTestEmail.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnTestEmail.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnTestEmail.CanGenerate = False
        Me.btnTestEmail.ClearAfterSaving = True
        Me.btnTestEmail.CommandText = ""
        Me.btnTestEmail.ControlCaption = "&Save Record"
        Me.btnTestEmail.DeleteSQL = ""
        Me.btnTestEmail.DeleteSQLClauseControl = Nothing
        Me.btnTestEmail.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnTestEmail.FlatAppearance.BorderSize = 0
        Me.btnTestEmail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTestEmail.ForeColor = System.Drawing.Color.White
        Me.btnTestEmail.frmContainingFunction = Nothing
        Me.btnTestEmail.GenSQLUsingTable = ""
        Me.btnTestEmail.GrdView = Nothing
        Me.btnTestEmail.HistoryBook = ""
        Me.btnTestEmail.HoverControl = Me.lblHoverControl
        Me.btnTestEmail.HoverImage = Nothing
        Me.btnTestEmail.HoverMessage = "Hit To Test The ftp URL"
        Me.btnTestEmail.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.btnTestEmail.InsertOrUpdate = True
        Me.btnTestEmail.LeaveImage = Nothing
        Me.btnTestEmail.Location = New System.Drawing.Point(297, 184)
        Me.btnTestEmail.Method2InvokeAfterDelete = ""
        Me.btnTestEmail.Method2InvokeAfterInsert = "Print_Report"
        Me.btnTestEmail.Method2InvokeAfterUpdate = ""
        Me.btnTestEmail.Method2InvokeOnDelete = ""
        Me.btnTestEmail.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnTestEmail.Method2InvokeOnUpdate = ""
        Me.btnTestEmail.Name = "btnTestEmail"
        Me.btnTestEmail.ProcessStatus = ""
        Me.btnTestEmail.ReLoadData = True
        Me.btnTestEmail.SetButton2Standard = True
        Me.btnTestEmail.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnTestEmail.ShowGridFillStatus = False
        Me.btnTestEmail.Size = New System.Drawing.Size(49, 27)
        Me.btnTestEmail.SQL4DataManipulation = Nothing
        Me.btnTestEmail.TabIndex = 102
        Me.btnTestEmail.TableName = ""
        Me.btnTestEmail.TestB4InsertSQL = False
        Me.btnTestEmail.Text = "Test"
        Me.btnTestEmail.ToolTipBallon = True
        Me.btnTestEmail.ToolTipValue = ""
        Me.btnTestEmail.UpdateCaption = "&Update Record"
        Me.btnTestEmail.UserWhereClauseFromGrid4Delete = False
        Me.btnTestEmail.UseVisualStyleBackColor = True
        Me.btnTestEmail.WhereClause4Update = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(6, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 13)
        Me.Label8.TabIndex = 101
        Me.Label8.Text = "SMTP  Username:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(6, 191)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(126, 13)
        Me.Label17.TabIndex = 100
        Me.Label17.Text = "Dispalyed Email Address:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(6, 161)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 13)
        Me.Label12.TabIndex = 100
        Me.Label12.Text = "SMTP  Password:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(6, 105)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 13)
        Me.Label13.TabIndex = 99
        Me.Label13.Text = "SMTP Address:"
        '
        'txtDisplayedEmail
        '
        Me.txtDisplayedEmail.AllowCaption = False
        Me.txtDisplayedEmail.AllowFormating = False
        Me.txtDisplayedEmail.Authenticate = False
        Me.txtDisplayedEmail.AuthenticateMsg = "Required data have not being entered"
        Me.txtDisplayedEmail.AutoSeachSeperator = "///???\\\"
        Me.txtDisplayedEmail.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtDisplayedEmail.BackColorLostFocus = System.Drawing.Color.White
        Me.txtDisplayedEmail.BaseField = ""
        Me.txtDisplayedEmail.BaseSQL4Unique = ""
        Me.txtDisplayedEmail.BaseSQL4UniqueRestricted = ""
        Me.txtDisplayedEmail.BaseSQL4UniqueTabbed = False
        Me.txtDisplayedEmail.CaptionMsg = ""
        Me.txtDisplayedEmail.Control2Change = Nothing
        Me.txtDisplayedEmail.ControlObjectDisplayCaption = Nothing
        Me.txtDisplayedEmail.ConvertToDisplayWord = Nothing
        Me.txtDisplayedEmail.Currency = ""
        Me.txtDisplayedEmail.DecryptPassword = False
        Me.txtDisplayedEmail.dotSide = ""
        Me.txtDisplayedEmail.EnableEnterSearch = False
        Me.txtDisplayedEmail.EncryptPassword = False
        Me.txtDisplayedEmail.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtDisplayedEmail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplayedEmail.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplayedEmail.FontOnPassword = Nothing
        Me.txtDisplayedEmail.FontOnUsername = Nothing
        Me.txtDisplayedEmail.FormatString = "{0:N}"
        Me.txtDisplayedEmail.GrdView = Nothing
        Me.txtDisplayedEmail.HoldingFilePath = False
        Me.txtDisplayedEmail.HoverControl = Nothing
        Me.txtDisplayedEmail.HoverMessage = "Enter FTP Password"
        Me.txtDisplayedEmail.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtDisplayedEmail.Location = New System.Drawing.Point(138, 187)
        Me.txtDisplayedEmail.Name = "txtDisplayedEmail"
        Me.txtDisplayedEmail.NoClearStatus = False
        Me.txtDisplayedEmail.PasswordCaption = "Enter Password"
        Me.txtDisplayedEmail.SaveOnPressEnter = False
        Me.txtDisplayedEmail.SearchAutoComplete = ""
        Me.txtDisplayedEmail.SearchAutoCompleteAllow = False
        Me.txtDisplayedEmail.Size = New System.Drawing.Size(155, 22)
        Me.txtDisplayedEmail.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtDisplayedEmail.SQLStore = ""
        Me.txtDisplayedEmail.SQLTag = ""
        Me.txtDisplayedEmail.TabIndex = 98
        Me.txtDisplayedEmail.Tag = "SMTPEmail"
        Me.txtDisplayedEmail.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtDisplayedEmail.ToolTipBallon = True
        Me.txtDisplayedEmail.ToolTipValue = ""
        Me.txtDisplayedEmail.UndoCurrencyFormat = False
        Me.txtDisplayedEmail.UseEnterKey4Tab = False
        Me.txtDisplayedEmail.UsernameCaption = "Enter Username"
        Me.txtDisplayedEmail.ValueErrorMsg = ""
        Me.txtDisplayedEmail.ValueIsUnique = False
        '
        'txtSMPTPassword
        '
        Me.txtSMPTPassword.AllowCaption = False
        Me.txtSMPTPassword.AllowFormating = False
        Me.txtSMPTPassword.Authenticate = False
        Me.txtSMPTPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtSMPTPassword.AutoSeachSeperator = "///???\\\"
        Me.txtSMPTPassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSMPTPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSMPTPassword.BaseField = ""
        Me.txtSMPTPassword.BaseSQL4Unique = ""
        Me.txtSMPTPassword.BaseSQL4UniqueRestricted = ""
        Me.txtSMPTPassword.BaseSQL4UniqueTabbed = False
        Me.txtSMPTPassword.CaptionMsg = ""
        Me.txtSMPTPassword.Control2Change = Nothing
        Me.txtSMPTPassword.ControlObjectDisplayCaption = Nothing
        Me.txtSMPTPassword.ConvertToDisplayWord = Nothing
        Me.txtSMPTPassword.Currency = ""
        Me.txtSMPTPassword.DecryptPassword = False
        Me.txtSMPTPassword.dotSide = ""
        Me.txtSMPTPassword.EnableEnterSearch = False
        Me.txtSMPTPassword.EncryptPassword = False
        Me.txtSMPTPassword.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSMPTPassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMPTPassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMPTPassword.FontOnPassword = Nothing
        Me.txtSMPTPassword.FontOnUsername = Nothing
        Me.txtSMPTPassword.FormatString = "{0:N}"
        Me.txtSMPTPassword.GrdView = Nothing
        Me.txtSMPTPassword.HoldingFilePath = False
        Me.txtSMPTPassword.HoverControl = Me.lblHoverControl
        Me.txtSMPTPassword.HoverMessage = "Enter FTP Password"
        Me.txtSMPTPassword.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtSMPTPassword.Location = New System.Drawing.Point(138, 158)
        Me.txtSMPTPassword.Name = "txtSMPTPassword"
        Me.txtSMPTPassword.NoClearStatus = False
        Me.txtSMPTPassword.PasswordCaption = "Enter Password"
        Me.txtSMPTPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtSMPTPassword.SaveOnPressEnter = False
        Me.txtSMPTPassword.SearchAutoComplete = ""
        Me.txtSMPTPassword.SearchAutoCompleteAllow = False
        Me.txtSMPTPassword.Size = New System.Drawing.Size(208, 22)
        Me.txtSMPTPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSMPTPassword.SQLStore = ""
        Me.txtSMPTPassword.SQLTag = ""
        Me.txtSMPTPassword.TabIndex = 98
        Me.txtSMPTPassword.Tag = "SMTPPassword"
        Me.txtSMPTPassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSMPTPassword.ToolTipBallon = True
        Me.txtSMPTPassword.ToolTipValue = ""
        Me.txtSMPTPassword.UndoCurrencyFormat = False
        Me.txtSMPTPassword.UseEnterKey4Tab = False
        Me.txtSMPTPassword.UsernameCaption = "Enter Username"
        Me.txtSMPTPassword.ValueErrorMsg = ""
        Me.txtSMPTPassword.ValueIsUnique = False
        '
        'txtSMPTUsername
        '
        Me.txtSMPTUsername.AllowCaption = False
        Me.txtSMPTUsername.AllowFormating = False
        Me.txtSMPTUsername.Authenticate = False
        Me.txtSMPTUsername.AuthenticateMsg = "Required data have not being entered"
        Me.txtSMPTUsername.AutoSeachSeperator = "///???\\\"
        Me.txtSMPTUsername.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSMPTUsername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSMPTUsername.BaseField = ""
        Me.txtSMPTUsername.BaseSQL4Unique = ""
        Me.txtSMPTUsername.BaseSQL4UniqueRestricted = ""
        Me.txtSMPTUsername.BaseSQL4UniqueTabbed = False
        Me.txtSMPTUsername.CaptionMsg = ""
        Me.txtSMPTUsername.Control2Change = Nothing
        Me.txtSMPTUsername.ControlObjectDisplayCaption = Nothing
        Me.txtSMPTUsername.ConvertToDisplayWord = Nothing
        Me.txtSMPTUsername.Currency = ""
        Me.txtSMPTUsername.DecryptPassword = False
        Me.txtSMPTUsername.dotSide = ""
        Me.txtSMPTUsername.EnableEnterSearch = False
        Me.txtSMPTUsername.EncryptPassword = False
        Me.txtSMPTUsername.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSMPTUsername.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMPTUsername.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMPTUsername.FontOnPassword = Nothing
        Me.txtSMPTUsername.FontOnUsername = Nothing
        Me.txtSMPTUsername.FormatString = "{0:N}"
        Me.txtSMPTUsername.GrdView = Nothing
        Me.txtSMPTUsername.HoldingFilePath = False
        Me.txtSMPTUsername.HoverControl = Me.lblHoverControl
        Me.txtSMPTUsername.HoverMessage = "Enter FTP Username"
        Me.txtSMPTUsername.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtSMPTUsername.Location = New System.Drawing.Point(138, 131)
        Me.txtSMPTUsername.Name = "txtSMPTUsername"
        Me.txtSMPTUsername.NoClearStatus = False
        Me.txtSMPTUsername.PasswordCaption = "Enter Password"
        Me.txtSMPTUsername.SaveOnPressEnter = False
        Me.txtSMPTUsername.SearchAutoComplete = ""
        Me.txtSMPTUsername.SearchAutoCompleteAllow = False
        Me.txtSMPTUsername.Size = New System.Drawing.Size(208, 22)
        Me.txtSMPTUsername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSMPTUsername.SQLStore = ""
        Me.txtSMPTUsername.SQLTag = ""
        Me.txtSMPTUsername.TabIndex = 97
        Me.txtSMPTUsername.Tag = "SMTPUsername"
        Me.txtSMPTUsername.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSMPTUsername.ToolTipBallon = True
        Me.txtSMPTUsername.ToolTipValue = ""
        Me.txtSMPTUsername.UndoCurrencyFormat = False
        Me.txtSMPTUsername.UseEnterKey4Tab = False
        Me.txtSMPTUsername.UsernameCaption = "Enter Username"
        Me.txtSMPTUsername.ValueErrorMsg = ""
        Me.txtSMPTUsername.ValueIsUnique = False
        '
        'txtSMPTAddress
        '
        Me.txtSMPTAddress.AllowCaption = False
        Me.txtSMPTAddress.AllowFormating = False
        Me.txtSMPTAddress.Authenticate = False
        Me.txtSMPTAddress.AuthenticateMsg = "Required data have not being entered"
        Me.txtSMPTAddress.AutoSeachSeperator = "///???\\\"
        Me.txtSMPTAddress.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSMPTAddress.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSMPTAddress.BaseField = ""
        Me.txtSMPTAddress.BaseSQL4Unique = ""
        Me.txtSMPTAddress.BaseSQL4UniqueRestricted = ""
        Me.txtSMPTAddress.BaseSQL4UniqueTabbed = False
        Me.txtSMPTAddress.CaptionMsg = ""
        Me.txtSMPTAddress.Control2Change = Nothing
        Me.txtSMPTAddress.ControlObjectDisplayCaption = Nothing
        Me.txtSMPTAddress.ConvertToDisplayWord = Nothing
        Me.txtSMPTAddress.Currency = ""
        Me.txtSMPTAddress.DecryptPassword = False
        Me.txtSMPTAddress.dotSide = ""
        Me.txtSMPTAddress.EnableEnterSearch = False
        Me.txtSMPTAddress.EncryptPassword = False
        Me.txtSMPTAddress.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSMPTAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMPTAddress.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMPTAddress.FontOnPassword = Nothing
        Me.txtSMPTAddress.FontOnUsername = Nothing
        Me.txtSMPTAddress.FormatString = "{0:N}"
        Me.txtSMPTAddress.GrdView = Nothing
        Me.txtSMPTAddress.HoldingFilePath = False
        Me.txtSMPTAddress.HoverControl = Me.lblHoverControl
        Me.txtSMPTAddress.HoverMessage = "Enter FTP Address"
        Me.txtSMPTAddress.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtSMPTAddress.Location = New System.Drawing.Point(138, 103)
        Me.txtSMPTAddress.Name = "txtSMPTAddress"
        Me.txtSMPTAddress.NoClearStatus = False
        Me.txtSMPTAddress.PasswordCaption = "Enter Password"
        Me.txtSMPTAddress.SaveOnPressEnter = False
        Me.txtSMPTAddress.SearchAutoComplete = ""
        Me.txtSMPTAddress.SearchAutoCompleteAllow = False
        Me.txtSMPTAddress.Size = New System.Drawing.Size(208, 22)
        Me.txtSMPTAddress.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSMPTAddress.SQLStore = ""
        Me.txtSMPTAddress.SQLTag = ""
        Me.txtSMPTAddress.TabIndex = 96
        Me.txtSMPTAddress.Tag = "SMTPAddress"
        Me.txtSMPTAddress.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSMPTAddress.ToolTipBallon = True
        Me.txtSMPTAddress.ToolTipValue = ""
        Me.txtSMPTAddress.UndoCurrencyFormat = False
        Me.txtSMPTAddress.UseEnterKey4Tab = False
        Me.txtSMPTAddress.UsernameCaption = "Enter Username"
        Me.txtSMPTAddress.ValueErrorMsg = ""
        Me.txtSMPTAddress.ValueIsUnique = False
        '
        'btnLANTest
        '
        Me.btnLANTest.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnLANTest.AutoNumberGrid = True
        Me.btnLANTest.BackgroundImage = CType(resources.GetObject("btnLANTest.BackgroundImage"), System.Drawing.Image)
        Me.btnLANTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLANTest.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnLANTest.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnLANTest.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnLANTest.CanGenerate = False
        Me.btnLANTest.ClearAfterSaving = True
        Me.btnLANTest.CommandText = ""
        Me.btnLANTest.ControlCaption = "&Save Record"
        Me.btnLANTest.DeleteSQL = ""
        Me.btnLANTest.DeleteSQLClauseControl = Nothing
        Me.btnLANTest.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnLANTest.FlatAppearance.BorderSize = 0
        Me.btnLANTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLANTest.ForeColor = System.Drawing.Color.White
        Me.btnLANTest.frmContainingFunction = Nothing
        Me.btnLANTest.GenSQLUsingTable = ""
        Me.btnLANTest.GrdView = Nothing
        Me.btnLANTest.HistoryBook = ""
        Me.btnLANTest.HoverControl = Me.lblHoverControl
        Me.btnLANTest.HoverImage = Nothing
        Me.btnLANTest.HoverMessage = "Hit To Test The ftp URL"
        Me.btnLANTest.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.btnLANTest.InsertOrUpdate = True
        Me.btnLANTest.LeaveImage = Nothing
        Me.btnLANTest.Location = New System.Drawing.Point(297, 74)
        Me.btnLANTest.Method2InvokeAfterDelete = ""
        Me.btnLANTest.Method2InvokeAfterInsert = "Print_Report"
        Me.btnLANTest.Method2InvokeAfterUpdate = ""
        Me.btnLANTest.Method2InvokeOnDelete = ""
        Me.btnLANTest.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnLANTest.Method2InvokeOnUpdate = ""
        Me.btnLANTest.Name = "btnLANTest"
        Me.btnLANTest.ProcessStatus = ""
        Me.btnLANTest.ReLoadData = True
        Me.btnLANTest.SetButton2Standard = True
        Me.btnLANTest.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnLANTest.ShowGridFillStatus = False
        Me.btnLANTest.Size = New System.Drawing.Size(49, 27)
        Me.btnLANTest.SQL4DataManipulation = Nothing
        Me.btnLANTest.TabIndex = 95
        Me.btnLANTest.TableName = ""
        Me.btnLANTest.TestB4InsertSQL = False
        Me.btnLANTest.Text = "Test"
        Me.btnLANTest.ToolTipBallon = True
        Me.btnLANTest.ToolTipValue = ""
        Me.btnLANTest.UpdateCaption = "&Update Record"
        Me.btnLANTest.UserWhereClauseFromGrid4Delete = False
        Me.btnLANTest.UseVisualStyleBackColor = True
        Me.btnLANTest.WhereClause4Update = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(6, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(105, 13)
        Me.Label14.TabIndex = 94
        Me.Label14.Text = "LAN FTP  Username:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(6, 79)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 13)
        Me.Label15.TabIndex = 93
        Me.Label15.Text = "LAN FTP Password:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(6, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 13)
        Me.Label11.TabIndex = 92
        Me.Label11.Text = "LAN FTP Address:"
        '
        'txtftpLANPassword
        '
        Me.txtftpLANPassword.AllowCaption = False
        Me.txtftpLANPassword.AllowFormating = False
        Me.txtftpLANPassword.Authenticate = False
        Me.txtftpLANPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtftpLANPassword.AutoSeachSeperator = "///???\\\"
        Me.txtftpLANPassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtftpLANPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtftpLANPassword.BaseField = ""
        Me.txtftpLANPassword.BaseSQL4Unique = ""
        Me.txtftpLANPassword.BaseSQL4UniqueRestricted = ""
        Me.txtftpLANPassword.BaseSQL4UniqueTabbed = False
        Me.txtftpLANPassword.CaptionMsg = ""
        Me.txtftpLANPassword.Control2Change = Nothing
        Me.txtftpLANPassword.ControlObjectDisplayCaption = Nothing
        Me.txtftpLANPassword.ConvertToDisplayWord = Nothing
        Me.txtftpLANPassword.Currency = ""
        Me.txtftpLANPassword.DecryptPassword = False
        Me.txtftpLANPassword.dotSide = ""
        Me.txtftpLANPassword.EnableEnterSearch = False
        Me.txtftpLANPassword.EncryptPassword = False
        Me.txtftpLANPassword.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtftpLANPassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftpLANPassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftpLANPassword.FontOnPassword = Nothing
        Me.txtftpLANPassword.FontOnUsername = Nothing
        Me.txtftpLANPassword.FormatString = "{0:N}"
        Me.txtftpLANPassword.GrdView = Nothing
        Me.txtftpLANPassword.HoldingFilePath = False
        Me.txtftpLANPassword.HoverControl = Me.lblHoverControl
        Me.txtftpLANPassword.HoverMessage = "Enter FTP Password"
        Me.txtftpLANPassword.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtftpLANPassword.Location = New System.Drawing.Point(138, 76)
        Me.txtftpLANPassword.Name = "txtftpLANPassword"
        Me.txtftpLANPassword.NoClearStatus = False
        Me.txtftpLANPassword.PasswordCaption = "Enter Password"
        Me.txtftpLANPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtftpLANPassword.SaveOnPressEnter = False
        Me.txtftpLANPassword.SearchAutoComplete = ""
        Me.txtftpLANPassword.SearchAutoCompleteAllow = False
        Me.txtftpLANPassword.Size = New System.Drawing.Size(155, 22)
        Me.txtftpLANPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtftpLANPassword.SQLStore = ""
        Me.txtftpLANPassword.SQLTag = ""
        Me.txtftpLANPassword.TabIndex = 91
        Me.txtftpLANPassword.Tag = "ftpLANPassword"
        Me.txtftpLANPassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtftpLANPassword.ToolTipBallon = True
        Me.txtftpLANPassword.ToolTipValue = ""
        Me.txtftpLANPassword.UndoCurrencyFormat = False
        Me.txtftpLANPassword.UseEnterKey4Tab = False
        Me.txtftpLANPassword.UsernameCaption = "Enter Username"
        Me.txtftpLANPassword.ValueErrorMsg = ""
        Me.txtftpLANPassword.ValueIsUnique = False
        '
        'txtftpLANUsername
        '
        Me.txtftpLANUsername.AllowCaption = False
        Me.txtftpLANUsername.AllowFormating = False
        Me.txtftpLANUsername.Authenticate = False
        Me.txtftpLANUsername.AuthenticateMsg = "Required data have not being entered"
        Me.txtftpLANUsername.AutoSeachSeperator = "///???\\\"
        Me.txtftpLANUsername.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtftpLANUsername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtftpLANUsername.BaseField = ""
        Me.txtftpLANUsername.BaseSQL4Unique = ""
        Me.txtftpLANUsername.BaseSQL4UniqueRestricted = ""
        Me.txtftpLANUsername.BaseSQL4UniqueTabbed = False
        Me.txtftpLANUsername.CaptionMsg = ""
        Me.txtftpLANUsername.Control2Change = Nothing
        Me.txtftpLANUsername.ControlObjectDisplayCaption = Nothing
        Me.txtftpLANUsername.ConvertToDisplayWord = Nothing
        Me.txtftpLANUsername.Currency = ""
        Me.txtftpLANUsername.DecryptPassword = False
        Me.txtftpLANUsername.dotSide = ""
        Me.txtftpLANUsername.EnableEnterSearch = False
        Me.txtftpLANUsername.EncryptPassword = False
        Me.txtftpLANUsername.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtftpLANUsername.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftpLANUsername.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftpLANUsername.FontOnPassword = Nothing
        Me.txtftpLANUsername.FontOnUsername = Nothing
        Me.txtftpLANUsername.FormatString = "{0:N}"
        Me.txtftpLANUsername.GrdView = Nothing
        Me.txtftpLANUsername.HoldingFilePath = False
        Me.txtftpLANUsername.HoverControl = Me.lblHoverControl
        Me.txtftpLANUsername.HoverMessage = "Enter FTP Username"
        Me.txtftpLANUsername.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtftpLANUsername.Location = New System.Drawing.Point(138, 49)
        Me.txtftpLANUsername.Name = "txtftpLANUsername"
        Me.txtftpLANUsername.NoClearStatus = False
        Me.txtftpLANUsername.PasswordCaption = "Enter Password"
        Me.txtftpLANUsername.SaveOnPressEnter = False
        Me.txtftpLANUsername.SearchAutoComplete = ""
        Me.txtftpLANUsername.SearchAutoCompleteAllow = False
        Me.txtftpLANUsername.Size = New System.Drawing.Size(208, 22)
        Me.txtftpLANUsername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtftpLANUsername.SQLStore = ""
        Me.txtftpLANUsername.SQLTag = ""
        Me.txtftpLANUsername.TabIndex = 90
        Me.txtftpLANUsername.Tag = "ftpLANUsername"
        Me.txtftpLANUsername.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtftpLANUsername.ToolTipBallon = True
        Me.txtftpLANUsername.ToolTipValue = ""
        Me.txtftpLANUsername.UndoCurrencyFormat = False
        Me.txtftpLANUsername.UseEnterKey4Tab = False
        Me.txtftpLANUsername.UsernameCaption = "Enter Username"
        Me.txtftpLANUsername.ValueErrorMsg = ""
        Me.txtftpLANUsername.ValueIsUnique = False
        '
        'txtftpLANAddress
        '
        Me.txtftpLANAddress.AllowCaption = False
        Me.txtftpLANAddress.AllowFormating = False
        Me.txtftpLANAddress.Authenticate = False
        Me.txtftpLANAddress.AuthenticateMsg = "Required data have not being entered"
        Me.txtftpLANAddress.AutoSeachSeperator = "///???\\\"
        Me.txtftpLANAddress.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtftpLANAddress.BackColorLostFocus = System.Drawing.Color.White
        Me.txtftpLANAddress.BaseField = ""
        Me.txtftpLANAddress.BaseSQL4Unique = ""
        Me.txtftpLANAddress.BaseSQL4UniqueRestricted = ""
        Me.txtftpLANAddress.BaseSQL4UniqueTabbed = False
        Me.txtftpLANAddress.CaptionMsg = ""
        Me.txtftpLANAddress.Control2Change = Nothing
        Me.txtftpLANAddress.ControlObjectDisplayCaption = Nothing
        Me.txtftpLANAddress.ConvertToDisplayWord = Nothing
        Me.txtftpLANAddress.Currency = ""
        Me.txtftpLANAddress.DecryptPassword = False
        Me.txtftpLANAddress.dotSide = ""
        Me.txtftpLANAddress.EnableEnterSearch = False
        Me.txtftpLANAddress.EncryptPassword = False
        Me.txtftpLANAddress.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtftpLANAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftpLANAddress.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtftpLANAddress.FontOnPassword = Nothing
        Me.txtftpLANAddress.FontOnUsername = Nothing
        Me.txtftpLANAddress.FormatString = "{0:N}"
        Me.txtftpLANAddress.GrdView = Nothing
        Me.txtftpLANAddress.HoldingFilePath = False
        Me.txtftpLANAddress.HoverControl = Me.lblHoverControl
        Me.txtftpLANAddress.HoverMessage = "Enter FTP Address"
        Me.txtftpLANAddress.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtftpLANAddress.Location = New System.Drawing.Point(138, 21)
        Me.txtftpLANAddress.Name = "txtftpLANAddress"
        Me.txtftpLANAddress.NoClearStatus = False
        Me.txtftpLANAddress.PasswordCaption = "Enter Password"
        Me.txtftpLANAddress.SaveOnPressEnter = False
        Me.txtftpLANAddress.SearchAutoComplete = ""
        Me.txtftpLANAddress.SearchAutoCompleteAllow = False
        Me.txtftpLANAddress.Size = New System.Drawing.Size(208, 22)
        Me.txtftpLANAddress.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtftpLANAddress.SQLStore = ""
        Me.txtftpLANAddress.SQLTag = ""
        Me.txtftpLANAddress.TabIndex = 89
        Me.txtftpLANAddress.Tag = "ftpLANAddress"
        Me.txtftpLANAddress.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtftpLANAddress.ToolTipBallon = True
        Me.txtftpLANAddress.ToolTipValue = ""
        Me.txtftpLANAddress.UndoCurrencyFormat = False
        Me.txtftpLANAddress.UseEnterKey4Tab = False
        Me.txtftpLANAddress.UsernameCaption = "Enter Username"
        Me.txtftpLANAddress.ValueErrorMsg = ""
        Me.txtftpLANAddress.ValueIsUnique = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.btnClientFiles)
        Me.GroupBox3.Controls.Add(Me.btnErrorViewer)
        Me.GroupBox3.Controls.Add(Me.NorvinixButton2)
        Me.GroupBox3.Controls.Add(Me.btnBrowse)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txtBackupPaths)
        Me.GroupBox3.Controls.Add(Me.cboBackupFreq)
        Me.GroupBox3.Controls.Add(Me.chkAutoBackup)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(419, 250)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(352, 248)
        Me.GroupBox3.TabIndex = 107
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "System"
        '
        'btnClientFiles
        '
        Me.btnClientFiles.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnClientFiles.AutoNumberGrid = True
        Me.btnClientFiles.BackgroundImage = CType(resources.GetObject("btnClientFiles.BackgroundImage"), System.Drawing.Image)
        Me.btnClientFiles.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClientFiles.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnClientFiles.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnClientFiles.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnClientFiles.CanGenerate = False
        Me.btnClientFiles.ClearAfterSaving = True
        Me.btnClientFiles.CommandText = ""
        Me.btnClientFiles.ControlCaption = "&Save Record"
        Me.btnClientFiles.DeleteSQL = ""
        Me.btnClientFiles.DeleteSQLClauseControl = Nothing
        Me.btnClientFiles.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnClientFiles.FlatAppearance.BorderSize = 0
        Me.btnClientFiles.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClientFiles.ForeColor = System.Drawing.Color.White
        Me.btnClientFiles.frmContainingFunction = Nothing
        Me.btnClientFiles.GenSQLUsingTable = ""
        Me.btnClientFiles.GrdView = Nothing
        Me.btnClientFiles.HistoryBook = ""
        Me.btnClientFiles.HoverControl = Me.lblHoverControl
        Me.btnClientFiles.HoverImage = Nothing
        Me.btnClientFiles.HoverMessage = "Hit To Display Window For Setting Up Files For Client Machines."
        Me.btnClientFiles.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.btnClientFiles.InsertOrUpdate = True
        Me.btnClientFiles.LeaveImage = Nothing
        Me.btnClientFiles.Location = New System.Drawing.Point(266, 183)
        Me.btnClientFiles.Method2InvokeAfterDelete = ""
        Me.btnClientFiles.Method2InvokeAfterInsert = "Print_Report"
        Me.btnClientFiles.Method2InvokeAfterUpdate = ""
        Me.btnClientFiles.Method2InvokeOnDelete = ""
        Me.btnClientFiles.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnClientFiles.Method2InvokeOnUpdate = ""
        Me.btnClientFiles.Name = "btnClientFiles"
        Me.btnClientFiles.ProcessStatus = ""
        Me.btnClientFiles.ReLoadData = True
        Me.btnClientFiles.SetButton2Standard = True
        Me.btnClientFiles.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnClientFiles.ShowGridFillStatus = False
        Me.btnClientFiles.Size = New System.Drawing.Size(82, 57)
        Me.btnClientFiles.SQL4DataManipulation = Nothing
        Me.btnClientFiles.TabIndex = 113
        Me.btnClientFiles.TableName = ""
        Me.btnClientFiles.TestB4InsertSQL = False
        Me.btnClientFiles.Text = "U&pload Client Files"
        Me.btnClientFiles.ToolTipBallon = True
        Me.btnClientFiles.ToolTipValue = ""
        Me.btnClientFiles.UpdateCaption = "&Update Record"
        Me.btnClientFiles.UserWhereClauseFromGrid4Delete = False
        Me.btnClientFiles.UseVisualStyleBackColor = True
        Me.btnClientFiles.WhereClause4Update = ""
        '
        'btnErrorViewer
        '
        Me.btnErrorViewer.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnErrorViewer.AutoNumberGrid = True
        Me.btnErrorViewer.BackgroundImage = CType(resources.GetObject("btnErrorViewer.BackgroundImage"), System.Drawing.Image)
        Me.btnErrorViewer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnErrorViewer.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnErrorViewer.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnErrorViewer.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnErrorViewer.CanGenerate = False
        Me.btnErrorViewer.ClearAfterSaving = True
        Me.btnErrorViewer.CommandText = ""
        Me.btnErrorViewer.ControlCaption = "&Save Record"
        Me.btnErrorViewer.DeleteSQL = ""
        Me.btnErrorViewer.DeleteSQLClauseControl = Nothing
        Me.btnErrorViewer.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnErrorViewer.FlatAppearance.BorderSize = 0
        Me.btnErrorViewer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnErrorViewer.ForeColor = System.Drawing.Color.White
        Me.btnErrorViewer.frmContainingFunction = Nothing
        Me.btnErrorViewer.GenSQLUsingTable = ""
        Me.btnErrorViewer.GrdView = Nothing
        Me.btnErrorViewer.HistoryBook = ""
        Me.btnErrorViewer.HoverControl = Me.lblHoverControl
        Me.btnErrorViewer.HoverImage = Nothing
        Me.btnErrorViewer.HoverMessage = "Hit To Viewer Errors From Your Software.You Can Export And Mail It To Us."
        Me.btnErrorViewer.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.btnErrorViewer.InsertOrUpdate = True
        Me.btnErrorViewer.LeaveImage = Nothing
        Me.btnErrorViewer.Location = New System.Drawing.Point(267, 130)
        Me.btnErrorViewer.Method2InvokeAfterDelete = ""
        Me.btnErrorViewer.Method2InvokeAfterInsert = "Print_Report"
        Me.btnErrorViewer.Method2InvokeAfterUpdate = ""
        Me.btnErrorViewer.Method2InvokeOnDelete = ""
        Me.btnErrorViewer.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnErrorViewer.Method2InvokeOnUpdate = ""
        Me.btnErrorViewer.Name = "btnErrorViewer"
        Me.btnErrorViewer.ProcessStatus = ""
        Me.btnErrorViewer.ReLoadData = True
        Me.btnErrorViewer.SetButton2Standard = True
        Me.btnErrorViewer.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnErrorViewer.ShowGridFillStatus = False
        Me.btnErrorViewer.Size = New System.Drawing.Size(81, 48)
        Me.btnErrorViewer.SQL4DataManipulation = Nothing
        Me.btnErrorViewer.TabIndex = 81
        Me.btnErrorViewer.TableName = ""
        Me.btnErrorViewer.TestB4InsertSQL = False
        Me.btnErrorViewer.Text = "Error Viewer"
        Me.btnErrorViewer.ToolTipBallon = True
        Me.btnErrorViewer.ToolTipValue = ""
        Me.btnErrorViewer.UpdateCaption = "&Update Record"
        Me.btnErrorViewer.UserWhereClauseFromGrid4Delete = False
        Me.btnErrorViewer.UseVisualStyleBackColor = True
        Me.btnErrorViewer.WhereClause4Update = ""
        '
        'NorvinixButton2
        '
        Me.NorvinixButton2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton2.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton2.AutoNumberGrid = True
        Me.NorvinixButton2.BackColor = System.Drawing.Color.White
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
        Me.NorvinixButton2.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton2.FlatAppearance.BorderSize = 0
        Me.NorvinixButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton2.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton2.frmContainingFunction = Nothing
        Me.NorvinixButton2.GenSQLUsingTable = ""
        Me.NorvinixButton2.GrdView = Nothing
        Me.NorvinixButton2.HistoryBook = ""
        Me.NorvinixButton2.HoverControl = Me.lblHoverControl
        Me.NorvinixButton2.HoverImage = Nothing
        Me.NorvinixButton2.HoverMessage = "Hit To Reset The Form"
        Me.NorvinixButton2.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.NorvinixButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(267, 88)
        Me.NorvinixButton2.Method2InvokeAfterDelete = ""
        Me.NorvinixButton2.Method2InvokeAfterInsert = ""
        Me.NorvinixButton2.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton2.Method2InvokeOnDelete = ""
        Me.NorvinixButton2.Method2InvokeOnInsert = ""
        Me.NorvinixButton2.Method2InvokeOnUpdate = ""
        Me.NorvinixButton2.Name = "NorvinixButton2"
        Me.NorvinixButton2.ProcessStatus = ""
        Me.NorvinixButton2.ReLoadData = True
        Me.NorvinixButton2.SetButton2Standard = True
        Me.NorvinixButton2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(81, 36)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 189
        Me.NorvinixButton2.TableName = "documentdata"
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "Clear"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = False
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBrowse.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBrowse.AutoNumberGrid = True
        Me.btnBrowse.BackColor = System.Drawing.Color.White
        Me.btnBrowse.BackgroundImage = CType(resources.GetObject("btnBrowse.BackgroundImage"), System.Drawing.Image)
        Me.btnBrowse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBrowse.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnBrowse.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBrowse.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnBrowse.CanGenerate = False
        Me.btnBrowse.ClearAfterSaving = True
        Me.btnBrowse.CommandText = ""
        Me.btnBrowse.ControlCaption = "&Save Record"
        Me.btnBrowse.DeleteSQL = ""
        Me.btnBrowse.DeleteSQLClauseControl = Nothing
        Me.btnBrowse.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnBrowse.FlatAppearance.BorderSize = 0
        Me.btnBrowse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowse.ForeColor = System.Drawing.Color.White
        Me.btnBrowse.frmContainingFunction = Nothing
        Me.btnBrowse.GenSQLUsingTable = ""
        Me.btnBrowse.GrdView = Nothing
        Me.btnBrowse.HistoryBook = ""
        Me.btnBrowse.HoverControl = Me.lblHoverControl
        Me.btnBrowse.HoverImage = Nothing
        Me.btnBrowse.HoverMessage = "Hit To Enable You Select Backup Path"
        Me.btnBrowse.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.btnBrowse.Image = CType(resources.GetObject("btnBrowse.Image"), System.Drawing.Image)
        Me.btnBrowse.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBrowse.InsertOrUpdate = False
        Me.btnBrowse.LeaveImage = Nothing
        Me.btnBrowse.Location = New System.Drawing.Point(267, 38)
        Me.btnBrowse.Method2InvokeAfterDelete = ""
        Me.btnBrowse.Method2InvokeAfterInsert = ""
        Me.btnBrowse.Method2InvokeAfterUpdate = ""
        Me.btnBrowse.Method2InvokeOnDelete = ""
        Me.btnBrowse.Method2InvokeOnInsert = ""
        Me.btnBrowse.Method2InvokeOnUpdate = ""
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.ProcessStatus = ""
        Me.btnBrowse.ReLoadData = True
        Me.btnBrowse.SetButton2Standard = True
        Me.btnBrowse.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnBrowse.ShowGridFillStatus = False
        Me.btnBrowse.Size = New System.Drawing.Size(81, 45)
        Me.btnBrowse.SQL4DataManipulation = Nothing
        Me.btnBrowse.TabIndex = 188
        Me.btnBrowse.TableName = "documentdata"
        Me.btnBrowse.TestB4InsertSQL = False
        Me.btnBrowse.Text = "Browse Folder"
        Me.btnBrowse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBrowse.ToolTipBallon = True
        Me.btnBrowse.ToolTipValue = ""
        Me.btnBrowse.UpdateCaption = "&Update Record"
        Me.btnBrowse.UserWhereClauseFromGrid4Delete = False
        Me.btnBrowse.UseVisualStyleBackColor = False
        Me.btnBrowse.WhereClause4Update = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(159, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 14)
        Me.Label10.TabIndex = 104
        Me.Label10.Text = "Frequency(Hrs)"
        '
        'txtBackupPaths
        '
        Me.txtBackupPaths.AllowCaption = False
        Me.txtBackupPaths.AllowFormating = False
        Me.txtBackupPaths.Authenticate = False
        Me.txtBackupPaths.AuthenticateMsg = "Required data have not being entered"
        Me.txtBackupPaths.AutoSeachSeperator = "///???\\\"
        Me.txtBackupPaths.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtBackupPaths.BackColorLostFocus = System.Drawing.Color.White
        Me.txtBackupPaths.BaseField = ""
        Me.txtBackupPaths.BaseSQL4Unique = ""
        Me.txtBackupPaths.BaseSQL4UniqueRestricted = ""
        Me.txtBackupPaths.BaseSQL4UniqueTabbed = False
        Me.txtBackupPaths.CaptionMsg = ""
        Me.txtBackupPaths.Control2Change = Nothing
        Me.txtBackupPaths.ControlObjectDisplayCaption = Nothing
        Me.txtBackupPaths.ConvertToDisplayWord = Nothing
        Me.txtBackupPaths.Currency = ""
        Me.txtBackupPaths.DecryptPassword = False
        Me.txtBackupPaths.dotSide = ""
        Me.txtBackupPaths.EnableEnterSearch = False
        Me.txtBackupPaths.EncryptPassword = False
        Me.txtBackupPaths.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtBackupPaths.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackupPaths.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackupPaths.FontOnPassword = Nothing
        Me.txtBackupPaths.FontOnUsername = Nothing
        Me.txtBackupPaths.FormatString = "{0:N}"
        Me.txtBackupPaths.GrdView = Nothing
        Me.txtBackupPaths.HoldingFilePath = True
        Me.txtBackupPaths.HoverControl = Me.lblHoverControl
        Me.txtBackupPaths.HoverMessage = ""
        Me.txtBackupPaths.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtBackupPaths.Location = New System.Drawing.Point(6, 36)
        Me.txtBackupPaths.Multiline = True
        Me.txtBackupPaths.Name = "txtBackupPaths"
        Me.txtBackupPaths.NoClearStatus = False
        Me.txtBackupPaths.PasswordCaption = "Enter Password"
        Me.txtBackupPaths.SaveOnPressEnter = False
        Me.txtBackupPaths.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBackupPaths.SearchAutoComplete = ""
        Me.txtBackupPaths.SearchAutoCompleteAllow = False
        Me.txtBackupPaths.Size = New System.Drawing.Size(258, 205)
        Me.txtBackupPaths.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtBackupPaths.SQLStore = ""
        Me.txtBackupPaths.SQLTag = ""
        Me.txtBackupPaths.TabIndex = 103
        Me.txtBackupPaths.Tag = "BackupFolder"
        Me.txtBackupPaths.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtBackupPaths.ToolTipBallon = True
        Me.txtBackupPaths.ToolTipValue = ""
        Me.txtBackupPaths.UndoCurrencyFormat = False
        Me.txtBackupPaths.UseEnterKey4Tab = False
        Me.txtBackupPaths.UsernameCaption = "Enter Username"
        Me.txtBackupPaths.ValueErrorMsg = ""
        Me.txtBackupPaths.ValueIsUnique = False
        '
        'cboBackupFreq
        '
        Me.cboBackupFreq.AccessibleName = "1"
        Me.cboBackupFreq.AllowCaption = False
        Me.cboBackupFreq.Authenticate = False
        Me.cboBackupFreq.AuthenticateMsg = "Required data have not being entered"
        Me.cboBackupFreq.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboBackupFreq.BackColorLostFocused = System.Drawing.Color.White
        Me.cboBackupFreq.BaseField = ""
        Me.cboBackupFreq.BaseSQL4Unique = ""
        Me.cboBackupFreq.BaseSQL4UniqueRestricted = ""
        Me.cboBackupFreq.BaseSQL4UniqueTabbed = False
        Me.cboBackupFreq.CaptionMsg = ""
        Me.cboBackupFreq.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboBackupFreq.ClearItemList = False
        Me.cboBackupFreq.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Number_ComboBox
        Me.cboBackupFreq.CommandText = Nothing
        Me.cboBackupFreq.ControlObjectDisplayCaption = Nothing
        Me.cboBackupFreq.EnableEnterSearch = False
        Me.cboBackupFreq.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboBackupFreq.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBackupFreq.FormattingEnabled = True
        Me.cboBackupFreq.GrdView = Nothing
        Me.cboBackupFreq.HideAsscoiatedControl = True
        Me.cboBackupFreq.HoverControl = Me.lblHoverControl
        Me.cboBackupFreq.HoverMessage = "Select/Enter Number Of Hours You Need The Backup"
        Me.cboBackupFreq.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.cboBackupFreq.Location = New System.Drawing.Point(256, 13)
        Me.cboBackupFreq.Max_Number = 360
        Me.cboBackupFreq.Min_Number = 1
        Me.cboBackupFreq.Name = "cboBackupFreq"
        Me.cboBackupFreq.NoClearStatus = False
        Me.cboBackupFreq.Number_Step = 1
        Me.cboBackupFreq.PopulateControl = Nothing
        Me.cboBackupFreq.PopulateControlx = Nothing
        Me.cboBackupFreq.PopulateGridOnClick = False
        Me.cboBackupFreq.RefreshAfterSave = False
        Me.cboBackupFreq.RefreshAfterUpdate = False
        Me.cboBackupFreq.SaveOnPressEnter = False
        Me.cboBackupFreq.SelectOnly = True
        Me.cboBackupFreq.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboBackupFreq.Size = New System.Drawing.Size(92, 22)
        Me.cboBackupFreq.SQLTag = ""
        Me.cboBackupFreq.TabIndex = 102
        Me.cboBackupFreq.Tag = "AutoBackUpFreqHour"
        Me.cboBackupFreq.ToolTipBallon = True
        Me.cboBackupFreq.ToolTipValue = "Backup frequency"
        Me.cboBackupFreq.UseEnterKey4Tab = False
        Me.cboBackupFreq.UseFirstAssociatedControl = False
        Me.cboBackupFreq.ValueErrorMsg = ""
        Me.cboBackupFreq.ValueIsUnique = False
        '
        'chkAutoBackup
        '
        Me.chkAutoBackup.AccessibleName = "1"
        Me.chkAutoBackup.ActionControl = Nothing
        Me.chkAutoBackup.ActionControl1 = Nothing
        Me.chkAutoBackup.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkAutoBackup.AutoSize = True
        Me.chkAutoBackup.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoBackup.Checked = True
        Me.chkAutoBackup.CheckedLabel = ""
        Me.chkAutoBackup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAutoBackup.Control2Enable1 = Me.Label10
        Me.chkAutoBackup.Control2Enable2 = Me.cboBackupFreq
        Me.chkAutoBackup.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkAutoBackup.ForRadionNCheckBox = False
        Me.chkAutoBackup.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.chkAutoBackup.HoverControl = Me.lblHoverControl
        Me.chkAutoBackup.HoverMessage = "Enables The System To Backup Your Database Automatically"
        Me.chkAutoBackup.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.chkAutoBackup.Location = New System.Drawing.Point(6, 15)
        Me.chkAutoBackup.Name = "chkAutoBackup"
        Me.chkAutoBackup.NoClearStatus = False
        Me.chkAutoBackup.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkAutoBackup.SetOnCheckedControl1 = Nothing
        Me.chkAutoBackup.SetOnCheckedControl2 = Nothing
        Me.chkAutoBackup.SetOnCheckedTextValue = ""
        Me.chkAutoBackup.SetOnUnCheckedControl1 = Nothing
        Me.chkAutoBackup.SetOnUnCheckedControl2 = Nothing
        Me.chkAutoBackup.SetOnUnCheckedTextValue = ""
        Me.chkAutoBackup.Size = New System.Drawing.Size(125, 18)
        Me.chkAutoBackup.TabIndex = 6
        Me.chkAutoBackup.Tag = "AutoBackup"
        Me.chkAutoBackup.Text = "Automatic Backup"
        Me.chkAutoBackup.ToolTipBallon = True
        Me.chkAutoBackup.ToolTipValue = ""
        Me.chkAutoBackup.UnCheckedLabel = ""
        Me.chkAutoBackup.UseEnterKey4Tab = False
        Me.chkAutoBackup.UseVisualStyleBackColor = True
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AutoNumberFirstRows = False
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = ""
        Me.grd.Column2HideOption = False
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = ""
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.FillControl = False
        Me.grd.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grd.Font = New System.Drawing.Font("Tahoma", 9.0!)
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
        Me.grd.Location = New System.Drawing.Point(303, 211)
        Me.grd.LocationOfPageNo = 36
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.RecieptFormat = False
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(63, 23)
        Me.grd.Start = False
        Me.grd.TabIndex = 82
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        Me.grd.Visible = False
        '
        'txtUsername
        '
        Me.txtUsername.AllowCaption = False
        Me.txtUsername.AllowFormating = False
        Me.txtUsername.Authenticate = False
        Me.txtUsername.AuthenticateMsg = "Required data have not being entered"
        Me.txtUsername.AutoSeachSeperator = "///???\\\"
        Me.txtUsername.BackColor = System.Drawing.Color.White
        Me.txtUsername.BackColorGotFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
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
        Me.txtUsername.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnPassword = Nothing
        Me.txtUsername.FontOnUsername = Nothing
        Me.txtUsername.FormatString = "{0:N}"
        Me.txtUsername.GrdView = Nothing
        Me.txtUsername.HoldingFilePath = False
        Me.txtUsername.HoverControl = Me.lblHoverControl
        Me.txtUsername.HoverMessage = " Username for securing your net credit"
        Me.txtUsername.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtUsername.Location = New System.Drawing.Point(207, 14)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.NoClearStatus = False
        Me.txtUsername.PasswordCaption = "Enter Password"
        Me.txtUsername.ReadOnly = True
        Me.txtUsername.SaveOnPressEnter = False
        Me.txtUsername.SearchAutoComplete = ""
        Me.txtUsername.SearchAutoCompleteAllow = False
        Me.txtUsername.Size = New System.Drawing.Size(174, 22)
        Me.txtUsername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUsername.SQLStore = ""
        Me.txtUsername.SQLTag = ""
        Me.txtUsername.TabIndex = 0
        Me.txtUsername.Tag = "WebUserName"
        Me.txtUsername.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtUsername.ToolTipBallon = True
        Me.txtUsername.ToolTipValue = ""
        Me.txtUsername.UndoCurrencyFormat = False
        Me.txtUsername.UseEnterKey4Tab = False
        Me.txtUsername.UsernameCaption = "Enter Username"
        Me.txtUsername.ValueErrorMsg = ""
        Me.txtUsername.ValueIsUnique = False
        '
        'txtPassword
        '
        Me.txtPassword.AllowCaption = False
        Me.txtPassword.AllowFormating = False
        Me.txtPassword.Authenticate = False
        Me.txtPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtPassword.AutoSeachSeperator = "///???\\\"
        Me.txtPassword.BackColor = System.Drawing.Color.White
        Me.txtPassword.BackColorGotFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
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
        Me.txtPassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.FontOnPassword = Nothing
        Me.txtPassword.FontOnUsername = Nothing
        Me.txtPassword.FormatString = "{0:N}"
        Me.txtPassword.GrdView = Nothing
        Me.txtPassword.HoldingFilePath = False
        Me.txtPassword.HoverControl = Me.lblHoverControl
        Me.txtPassword.HoverMessage = "password for securing your net credit"
        Me.txtPassword.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtPassword.Location = New System.Drawing.Point(207, 42)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.NoClearStatus = False
        Me.txtPassword.PasswordCaption = "Enter Password"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.ReadOnly = True
        Me.txtPassword.SaveOnPressEnter = False
        Me.txtPassword.SearchAutoComplete = ""
        Me.txtPassword.SearchAutoCompleteAllow = False
        Me.txtPassword.Size = New System.Drawing.Size(174, 22)
        Me.txtPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtPassword.SQLStore = ""
        Me.txtPassword.SQLTag = ""
        Me.txtPassword.TabIndex = 1
        Me.txtPassword.Tag = "WebPassword"
        Me.txtPassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtPassword.ToolTipBallon = True
        Me.txtPassword.ToolTipValue = ""
        Me.txtPassword.UndoCurrencyFormat = False
        Me.txtPassword.UseEnterKey4Tab = False
        Me.txtPassword.UsernameCaption = "Enter Username"
        Me.txtPassword.ValueErrorMsg = ""
        Me.txtPassword.ValueIsUnique = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(2, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(148, 14)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "Enter Web Sms Password"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(2, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 14)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Enter Web Sms Username "
        '
        'txtSender
        '
        Me.txtSender.AllowCaption = False
        Me.txtSender.AllowFormating = False
        Me.txtSender.Authenticate = False
        Me.txtSender.AuthenticateMsg = "Required data have not being entered"
        Me.txtSender.AutoSeachSeperator = "///???\\\"
        Me.txtSender.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSender.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSender.BaseField = ""
        Me.txtSender.BaseSQL4Unique = ""
        Me.txtSender.BaseSQL4UniqueRestricted = ""
        Me.txtSender.BaseSQL4UniqueTabbed = False
        Me.txtSender.CaptionMsg = ""
        Me.txtSender.Control2Change = Nothing
        Me.txtSender.ControlObjectDisplayCaption = Nothing
        Me.txtSender.ConvertToDisplayWord = Nothing
        Me.txtSender.Currency = ""
        Me.txtSender.DecryptPassword = False
        Me.txtSender.dotSide = ""
        Me.txtSender.EnableEnterSearch = False
        Me.txtSender.EncryptPassword = False
        Me.txtSender.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSender.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSender.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSender.FontOnPassword = Nothing
        Me.txtSender.FontOnUsername = Nothing
        Me.txtSender.FormatString = "{0:N}"
        Me.txtSender.GrdView = Nothing
        Me.txtSender.HoldingFilePath = False
        Me.txtSender.HoverControl = Me.lblHoverControl
        Me.txtSender.HoverMessage = "Alpha tag name that will be dislayed instead of your number"
        Me.txtSender.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtSender.Location = New System.Drawing.Point(207, 70)
        Me.txtSender.MaxLength = 11
        Me.txtSender.Name = "txtSender"
        Me.txtSender.NoClearStatus = False
        Me.txtSender.PasswordCaption = "Enter Password"
        Me.txtSender.SaveOnPressEnter = False
        Me.txtSender.SearchAutoComplete = ""
        Me.txtSender.SearchAutoCompleteAllow = False
        Me.txtSender.Size = New System.Drawing.Size(111, 22)
        Me.txtSender.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSender.SQLStore = ""
        Me.txtSender.SQLTag = ""
        Me.txtSender.TabIndex = 2
        Me.txtSender.Tag = "SenderName"
        Me.txtSender.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSender.ToolTipBallon = True
        Me.txtSender.ToolTipValue = ""
        Me.txtSender.UndoCurrencyFormat = False
        Me.txtSender.UseEnterKey4Tab = False
        Me.txtSender.UsernameCaption = "Enter Username"
        Me.txtSender.ValueErrorMsg = ""
        Me.txtSender.ValueIsUnique = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(2, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 14)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Enter Sendername"
        '
        'NorvinixCheckBox1
        '
        Me.NorvinixCheckBox1.AccessibleName = "1"
        Me.NorvinixCheckBox1.ActionControl = Nothing
        Me.NorvinixCheckBox1.ActionControl1 = Nothing
        Me.NorvinixCheckBox1.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox1.CheckedLabel = ""
        Me.NorvinixCheckBox1.Control2Enable1 = Nothing
        Me.NorvinixCheckBox1.Control2Enable2 = Nothing
        Me.NorvinixCheckBox1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixCheckBox1.ForRadionNCheckBox = False
        Me.NorvinixCheckBox1.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.NorvinixCheckBox1.HoverControl = Me.lblHoverControl
        Me.NorvinixCheckBox1.HoverMessage = "Make Your Username And Password Ready For SMS Blast"
        Me.NorvinixCheckBox1.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.NorvinixCheckBox1.Location = New System.Drawing.Point(303, 235)
        Me.NorvinixCheckBox1.Name = "NorvinixCheckBox1"
        Me.NorvinixCheckBox1.NoClearStatus = False
        Me.NorvinixCheckBox1.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox1.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox1.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox1.Size = New System.Drawing.Size(85, 71)
        Me.NorvinixCheckBox1.TabIndex = 7
        Me.NorvinixCheckBox1.Tag = "AutoRemember"
        Me.NorvinixCheckBox1.Text = "Remember My Username"
        Me.NorvinixCheckBox1.ToolTipBallon = True
        Me.NorvinixCheckBox1.ToolTipValue = "This automatically remembers your password whereever they are needed. If this so" & _
            "ftware is used with other person(s), allowing this might be risky."
        Me.NorvinixCheckBox1.UnCheckedLabel = ""
        Me.NorvinixCheckBox1.UseEnterKey4Tab = False
        Me.NorvinixCheckBox1.UseVisualStyleBackColor = True
        '
        'txtUniqueCode
        '
        Me.txtUniqueCode.AllowCaption = False
        Me.txtUniqueCode.AllowFormating = False
        Me.txtUniqueCode.Authenticate = False
        Me.txtUniqueCode.AuthenticateMsg = "Required data have not being entered"
        Me.txtUniqueCode.AutoSeachSeperator = "///???\\\"
        Me.txtUniqueCode.BackColor = System.Drawing.Color.White
        Me.txtUniqueCode.BackColorGotFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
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
        Me.txtUniqueCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUniqueCode.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUniqueCode.FontOnPassword = Nothing
        Me.txtUniqueCode.FontOnUsername = Nothing
        Me.txtUniqueCode.FormatString = "{0:N}"
        Me.txtUniqueCode.GrdView = Nothing
        Me.txtUniqueCode.HoldingFilePath = False
        Me.txtUniqueCode.HoverControl = Me.lblHoverControl
        Me.txtUniqueCode.HoverMessage = "Your unique code for web indentification"
        Me.txtUniqueCode.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtUniqueCode.Location = New System.Drawing.Point(207, 98)
        Me.txtUniqueCode.Name = "txtUniqueCode"
        Me.txtUniqueCode.NoClearStatus = False
        Me.txtUniqueCode.PasswordCaption = "Enter Password"
        Me.txtUniqueCode.ReadOnly = True
        Me.txtUniqueCode.SaveOnPressEnter = False
        Me.txtUniqueCode.SearchAutoComplete = ""
        Me.txtUniqueCode.SearchAutoCompleteAllow = False
        Me.txtUniqueCode.Size = New System.Drawing.Size(174, 22)
        Me.txtUniqueCode.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUniqueCode.SQLStore = ""
        Me.txtUniqueCode.SQLTag = ""
        Me.txtUniqueCode.TabIndex = 4
        Me.txtUniqueCode.Tag = "UniqueCode"
        Me.txtUniqueCode.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtUniqueCode.ToolTipBallon = True
        Me.txtUniqueCode.ToolTipValue = ""
        Me.txtUniqueCode.UndoCurrencyFormat = False
        Me.txtUniqueCode.UseEnterKey4Tab = False
        Me.txtUniqueCode.UsernameCaption = "Enter Username"
        Me.txtUniqueCode.ValueErrorMsg = ""
        Me.txtUniqueCode.ValueIsUnique = False
        '
        'NorvinixCheckBox2
        '
        Me.NorvinixCheckBox2.AccessibleName = "1"
        Me.NorvinixCheckBox2.ActionControl = Nothing
        Me.NorvinixCheckBox2.ActionControl1 = Nothing
        Me.NorvinixCheckBox2.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox2.AutoSize = True
        Me.NorvinixCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox2.Checked = True
        Me.NorvinixCheckBox2.CheckedLabel = ""
        Me.NorvinixCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NorvinixCheckBox2.Control2Enable1 = Nothing
        Me.NorvinixCheckBox2.Control2Enable2 = Nothing
        Me.NorvinixCheckBox2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixCheckBox2.ForRadionNCheckBox = False
        Me.NorvinixCheckBox2.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.NorvinixCheckBox2.HoverControl = Me.lblHoverControl
        Me.NorvinixCheckBox2.HoverMessage = "Update Your Software Automatically"
        Me.NorvinixCheckBox2.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.NorvinixCheckBox2.Location = New System.Drawing.Point(7, 323)
        Me.NorvinixCheckBox2.Name = "NorvinixCheckBox2"
        Me.NorvinixCheckBox2.NoClearStatus = False
        Me.NorvinixCheckBox2.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox2.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox2.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox2.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox2.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox2.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox2.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox2.Size = New System.Drawing.Size(126, 18)
        Me.NorvinixCheckBox2.TabIndex = 5
        Me.NorvinixCheckBox2.Tag = "AutoUpdate"
        Me.NorvinixCheckBox2.Text = "Automatic Update"
        Me.NorvinixCheckBox2.ToolTipBallon = True
        Me.NorvinixCheckBox2.ToolTipValue = ""
        Me.NorvinixCheckBox2.UnCheckedLabel = ""
        Me.NorvinixCheckBox2.UseEnterKey4Tab = False
        Me.NorvinixCheckBox2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 14)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "Enter Unique Code"
        '
        'NorvinixCheckBox3
        '
        Me.NorvinixCheckBox3.AccessibleName = "1"
        Me.NorvinixCheckBox3.ActionControl = Nothing
        Me.NorvinixCheckBox3.ActionControl1 = Nothing
        Me.NorvinixCheckBox3.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox3.AutoSize = True
        Me.NorvinixCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox3.CheckedLabel = ""
        Me.NorvinixCheckBox3.Control2Enable1 = Nothing
        Me.NorvinixCheckBox3.Control2Enable2 = Nothing
        Me.NorvinixCheckBox3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixCheckBox3.ForRadionNCheckBox = False
        Me.NorvinixCheckBox3.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.NorvinixCheckBox3.HoverControl = Me.lblHoverControl
        Me.NorvinixCheckBox3.HoverMessage = "make the alpha tag fixed"
        Me.NorvinixCheckBox3.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.NorvinixCheckBox3.Location = New System.Drawing.Point(324, 74)
        Me.NorvinixCheckBox3.Name = "NorvinixCheckBox3"
        Me.NorvinixCheckBox3.NoClearStatus = False
        Me.NorvinixCheckBox3.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox3.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox3.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox3.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox3.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox3.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox3.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox3.Size = New System.Drawing.Size(60, 18)
        Me.NorvinixCheckBox3.TabIndex = 3
        Me.NorvinixCheckBox3.Tag = "FixIt"
        Me.NorvinixCheckBox3.Text = "Fixed?"
        Me.NorvinixCheckBox3.ToolTipBallon = True
        Me.NorvinixCheckBox3.ToolTipValue = "This makes sender's name unchangable."
        Me.NorvinixCheckBox3.UnCheckedLabel = ""
        Me.NorvinixCheckBox3.UseEnterKey4Tab = False
        Me.NorvinixCheckBox3.UseVisualStyleBackColor = True
        '
        'txtZipCode
        '
        Me.txtZipCode.AllowCaption = False
        Me.txtZipCode.AllowFormating = False
        Me.txtZipCode.Authenticate = False
        Me.txtZipCode.AuthenticateMsg = "Required data have not being entered"
        Me.txtZipCode.AutoSeachSeperator = "///???\\\"
        Me.txtZipCode.BackColor = System.Drawing.Color.White
        Me.txtZipCode.BackColorGotFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtZipCode.BackColorLostFocus = System.Drawing.Color.White
        Me.txtZipCode.BaseField = ""
        Me.txtZipCode.BaseSQL4Unique = ""
        Me.txtZipCode.BaseSQL4UniqueRestricted = ""
        Me.txtZipCode.BaseSQL4UniqueTabbed = False
        Me.txtZipCode.CaptionMsg = ""
        Me.txtZipCode.Control2Change = Nothing
        Me.txtZipCode.ControlObjectDisplayCaption = Nothing
        Me.txtZipCode.ConvertToDisplayWord = Nothing
        Me.txtZipCode.Currency = ""
        Me.txtZipCode.DecryptPassword = False
        Me.txtZipCode.dotSide = ""
        Me.txtZipCode.EnableEnterSearch = False
        Me.txtZipCode.EncryptPassword = False
        Me.txtZipCode.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtZipCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZipCode.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZipCode.FontOnPassword = Nothing
        Me.txtZipCode.FontOnUsername = Nothing
        Me.txtZipCode.FormatString = "{0:N}"
        Me.txtZipCode.GrdView = Nothing
        Me.txtZipCode.HoldingFilePath = False
        Me.txtZipCode.HoverControl = Me.lblHoverControl
        Me.txtZipCode.HoverMessage = "Enter Your Country's Zip Code"
        Me.txtZipCode.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtZipCode.Location = New System.Drawing.Point(207, 127)
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.NoClearStatus = False
        Me.txtZipCode.PasswordCaption = "Enter Password"
        Me.txtZipCode.SaveOnPressEnter = False
        Me.txtZipCode.SearchAutoComplete = ""
        Me.txtZipCode.SearchAutoCompleteAllow = False
        Me.txtZipCode.Size = New System.Drawing.Size(89, 22)
        Me.txtZipCode.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtZipCode.SQLStore = ""
        Me.txtZipCode.SQLTag = ""
        Me.txtZipCode.TabIndex = 91
        Me.txtZipCode.Tag = "ZipCode"
        Me.txtZipCode.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtZipCode.ToolTipBallon = True
        Me.txtZipCode.ToolTipValue = ""
        Me.txtZipCode.UndoCurrencyFormat = False
        Me.txtZipCode.UseEnterKey4Tab = False
        Me.txtZipCode.UsernameCaption = "Enter Username"
        Me.txtZipCode.ValueErrorMsg = ""
        Me.txtZipCode.ValueIsUnique = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(3, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 14)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "Enter Zip Code"
        '
        'cboBlastSpeed
        '
        Me.cboBlastSpeed.AccessibleName = "1"
        Me.cboBlastSpeed.AllowCaption = False
        Me.cboBlastSpeed.Authenticate = False
        Me.cboBlastSpeed.AuthenticateMsg = "Required data have not being entered"
        Me.cboBlastSpeed.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboBlastSpeed.BackColorLostFocused = System.Drawing.Color.White
        Me.cboBlastSpeed.BaseField = ""
        Me.cboBlastSpeed.BaseSQL4Unique = ""
        Me.cboBlastSpeed.BaseSQL4UniqueRestricted = ""
        Me.cboBlastSpeed.BaseSQL4UniqueTabbed = False
        Me.cboBlastSpeed.CaptionMsg = ""
        Me.cboBlastSpeed.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboBlastSpeed.ClearItemList = False
        Me.cboBlastSpeed.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Number_ComboBox
        Me.cboBlastSpeed.CommandText = Nothing
        Me.cboBlastSpeed.ControlObjectDisplayCaption = Nothing
        Me.cboBlastSpeed.EnableEnterSearch = False
        Me.cboBlastSpeed.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboBlastSpeed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBlastSpeed.FormattingEnabled = True
        Me.cboBlastSpeed.GrdView = Nothing
        Me.cboBlastSpeed.HideAsscoiatedControl = True
        Me.cboBlastSpeed.HoverControl = Me.lblHoverControl
        Me.cboBlastSpeed.HoverMessage = "Quantity Of SMS You Want To You System To Send/Spool"
        Me.cboBlastSpeed.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.cboBlastSpeed.Location = New System.Drawing.Point(207, 156)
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
        Me.cboBlastSpeed.Size = New System.Drawing.Size(89, 22)
        Me.cboBlastSpeed.SQLTag = ""
        Me.cboBlastSpeed.TabIndex = 93
        Me.cboBlastSpeed.Tag = "BlastOnce"
        Me.cboBlastSpeed.ToolTipBallon = True
        Me.cboBlastSpeed.ToolTipValue = "This Depends on the speed of your internet connection. Please leave defaulf if y" & _
            "ou are not sure."
        Me.cboBlastSpeed.UseEnterKey4Tab = False
        Me.cboBlastSpeed.UseFirstAssociatedControl = False
        Me.cboBlastSpeed.ValueErrorMsg = ""
        Me.cboBlastSpeed.ValueIsUnique = False
        '
        'lblBlastSpeed
        '
        Me.lblBlastSpeed.AutoSize = True
        Me.lblBlastSpeed.BackColor = System.Drawing.Color.Transparent
        Me.lblBlastSpeed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlastSpeed.Location = New System.Drawing.Point(2, 161)
        Me.lblBlastSpeed.Name = "lblBlastSpeed"
        Me.lblBlastSpeed.Size = New System.Drawing.Size(125, 14)
        Me.lblBlastSpeed.TabIndex = 94
        Me.lblBlastSpeed.Text = "Blast Speed Per Cycle"
        '
        'cboMaxDigit
        '
        Me.cboMaxDigit.AccessibleName = "1"
        Me.cboMaxDigit.AllowCaption = False
        Me.cboMaxDigit.Authenticate = False
        Me.cboMaxDigit.AuthenticateMsg = "Required data have not being entered"
        Me.cboMaxDigit.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboMaxDigit.BackColorLostFocused = System.Drawing.Color.White
        Me.cboMaxDigit.BaseField = ""
        Me.cboMaxDigit.BaseSQL4Unique = ""
        Me.cboMaxDigit.BaseSQL4UniqueRestricted = ""
        Me.cboMaxDigit.BaseSQL4UniqueTabbed = False
        Me.cboMaxDigit.CaptionMsg = ""
        Me.cboMaxDigit.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboMaxDigit.ClearItemList = False
        Me.cboMaxDigit.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Number_ComboBox
        Me.cboMaxDigit.CommandText = Nothing
        Me.cboMaxDigit.ControlObjectDisplayCaption = Nothing
        Me.cboMaxDigit.EnableEnterSearch = False
        Me.cboMaxDigit.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboMaxDigit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMaxDigit.FormattingEnabled = True
        Me.cboMaxDigit.GrdView = Nothing
        Me.cboMaxDigit.HideAsscoiatedControl = True
        Me.cboMaxDigit.HoverControl = Me.lblHoverControl
        Me.cboMaxDigit.HoverMessage = "Count Your Mobile Digit Without Zip Code"
        Me.cboMaxDigit.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.cboMaxDigit.Location = New System.Drawing.Point(208, 186)
        Me.cboMaxDigit.Max_Number = 30
        Me.cboMaxDigit.Min_Number = 1
        Me.cboMaxDigit.Name = "cboMaxDigit"
        Me.cboMaxDigit.NoClearStatus = False
        Me.cboMaxDigit.Number_Step = 1
        Me.cboMaxDigit.PopulateControl = Nothing
        Me.cboMaxDigit.PopulateControlx = Nothing
        Me.cboMaxDigit.PopulateGridOnClick = False
        Me.cboMaxDigit.RefreshAfterSave = False
        Me.cboMaxDigit.RefreshAfterUpdate = False
        Me.cboMaxDigit.SaveOnPressEnter = False
        Me.cboMaxDigit.SelectOnly = True
        Me.cboMaxDigit.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboMaxDigit.Size = New System.Drawing.Size(89, 22)
        Me.cboMaxDigit.SQLTag = ""
        Me.cboMaxDigit.TabIndex = 95
        Me.cboMaxDigit.Tag = "MobileMaxDigit"
        Me.cboMaxDigit.ToolTipBallon = True
        Me.cboMaxDigit.ToolTipValue = "Select Maximium Digit Mobile Number Of Your Country."
        Me.cboMaxDigit.UseEnterKey4Tab = False
        Me.cboMaxDigit.UseFirstAssociatedControl = False
        Me.cboMaxDigit.ValueErrorMsg = ""
        Me.cboMaxDigit.ValueIsUnique = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(2, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(175, 14)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Mobile Max. Digit(No Zip Code)"
        '
        'NorvinixCheckBox4
        '
        Me.NorvinixCheckBox4.AccessibleName = "1"
        Me.NorvinixCheckBox4.ActionControl = Nothing
        Me.NorvinixCheckBox4.ActionControl1 = Nothing
        Me.NorvinixCheckBox4.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox4.AutoSize = True
        Me.NorvinixCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox4.CheckedLabel = ""
        Me.NorvinixCheckBox4.Control2Enable1 = Nothing
        Me.NorvinixCheckBox4.Control2Enable2 = Nothing
        Me.NorvinixCheckBox4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixCheckBox4.ForRadionNCheckBox = False
        Me.NorvinixCheckBox4.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.NorvinixCheckBox4.HoverControl = Me.lblHoverControl
        Me.NorvinixCheckBox4.HoverMessage = "Alerts You Each Time You Have Birthday"
        Me.NorvinixCheckBox4.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.NorvinixCheckBox4.Location = New System.Drawing.Point(6, 375)
        Me.NorvinixCheckBox4.Name = "NorvinixCheckBox4"
        Me.NorvinixCheckBox4.NoClearStatus = False
        Me.NorvinixCheckBox4.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox4.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox4.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox4.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox4.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox4.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox4.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox4.Size = New System.Drawing.Size(126, 18)
        Me.NorvinixCheckBox4.TabIndex = 6
        Me.NorvinixCheckBox4.Tag = "Birthday"
        Me.NorvinixCheckBox4.Text = "Alert On Birthday?"
        Me.NorvinixCheckBox4.ToolTipBallon = True
        Me.NorvinixCheckBox4.ToolTipValue = "Alerts whenever there is birthday remembrance among the address book"
        Me.NorvinixCheckBox4.UnCheckedLabel = ""
        Me.NorvinixCheckBox4.UseEnterKey4Tab = False
        Me.NorvinixCheckBox4.UseVisualStyleBackColor = True
        '
        'cboAbnormalDigit
        '
        Me.cboAbnormalDigit.AccessibleName = "1"
        Me.cboAbnormalDigit.AllowCaption = False
        Me.cboAbnormalDigit.Authenticate = False
        Me.cboAbnormalDigit.AuthenticateMsg = "Required data have not being entered"
        Me.cboAbnormalDigit.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboAbnormalDigit.BackColorLostFocused = System.Drawing.Color.White
        Me.cboAbnormalDigit.BaseField = ""
        Me.cboAbnormalDigit.BaseSQL4Unique = ""
        Me.cboAbnormalDigit.BaseSQL4UniqueRestricted = ""
        Me.cboAbnormalDigit.BaseSQL4UniqueTabbed = False
        Me.cboAbnormalDigit.CaptionMsg = ""
        Me.cboAbnormalDigit.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboAbnormalDigit.ClearItemList = False
        Me.cboAbnormalDigit.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Number_ComboBox
        Me.cboAbnormalDigit.CommandText = Nothing
        Me.cboAbnormalDigit.ControlObjectDisplayCaption = Nothing
        Me.cboAbnormalDigit.EnableEnterSearch = False
        Me.cboAbnormalDigit.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboAbnormalDigit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAbnormalDigit.FormattingEnabled = True
        Me.cboAbnormalDigit.GrdView = Nothing
        Me.cboAbnormalDigit.HideAsscoiatedControl = True
        Me.cboAbnormalDigit.HoverControl = Me.lblHoverControl
        Me.cboAbnormalDigit.HoverMessage = "Specify That System Will know When You Have Entered Excess Digit"
        Me.cboAbnormalDigit.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.cboAbnormalDigit.Location = New System.Drawing.Point(208, 218)
        Me.cboAbnormalDigit.Max_Number = 30
        Me.cboAbnormalDigit.Min_Number = 1
        Me.cboAbnormalDigit.Name = "cboAbnormalDigit"
        Me.cboAbnormalDigit.NoClearStatus = False
        Me.cboAbnormalDigit.Number_Step = 1
        Me.cboAbnormalDigit.PopulateControl = Nothing
        Me.cboAbnormalDigit.PopulateControlx = Nothing
        Me.cboAbnormalDigit.PopulateGridOnClick = False
        Me.cboAbnormalDigit.RefreshAfterSave = False
        Me.cboAbnormalDigit.RefreshAfterUpdate = False
        Me.cboAbnormalDigit.SaveOnPressEnter = False
        Me.cboAbnormalDigit.SelectOnly = True
        Me.cboAbnormalDigit.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboAbnormalDigit.Size = New System.Drawing.Size(89, 22)
        Me.cboAbnormalDigit.SQLTag = ""
        Me.cboAbnormalDigit.TabIndex = 97
        Me.cboAbnormalDigit.Tag = "AbnormalMobileDigit"
        Me.cboAbnormalDigit.ToolTipBallon = True
        Me.cboAbnormalDigit.ToolTipValue = "Select Validate Number, The Digit That Will Enable Validator To Remind You Each " & _
            "Time Wrong Number(s) Are Entered."
        Me.cboAbnormalDigit.UseEnterKey4Tab = False
        Me.cboAbnormalDigit.UseFirstAssociatedControl = False
        Me.cboAbnormalDigit.ValueErrorMsg = ""
        Me.cboAbnormalDigit.ValueIsUnique = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(2, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(201, 14)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "Mobile Abnormal Digit(No Zip Code)"
        '
        'txtID
        '
        Me.txtID.AccessibleName = "1"
        Me.txtID.AllowCaption = False
        Me.txtID.AllowFormating = False
        Me.txtID.Authenticate = False
        Me.txtID.AuthenticateMsg = "Required data have not being entered"
        Me.txtID.AutoSeachSeperator = "///???\\\"
        Me.txtID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtID.BaseField = ""
        Me.txtID.BaseSQL4Unique = ""
        Me.txtID.BaseSQL4UniqueRestricted = ""
        Me.txtID.BaseSQL4UniqueTabbed = False
        Me.txtID.CaptionMsg = ""
        Me.txtID.Control2Change = Nothing
        Me.txtID.ControlObjectDisplayCaption = Nothing
        Me.txtID.ConvertToDisplayWord = Nothing
        Me.txtID.Currency = ""
        Me.txtID.DecryptPassword = False
        Me.txtID.dotSide = ""
        Me.txtID.EnableEnterSearch = False
        Me.txtID.EncryptPassword = False
        Me.txtID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.FontOnPassword = Nothing
        Me.txtID.FontOnUsername = Nothing
        Me.txtID.FormatString = "{0:N}"
        Me.txtID.GrdView = Nothing
        Me.txtID.HoldingFilePath = False
        Me.txtID.HoverControl = Nothing
        Me.txtID.HoverMessage = ""
        Me.txtID.HoverMessageLeave = ""
        Me.txtID.Location = New System.Drawing.Point(307, 193)
        Me.txtID.Name = "txtID"
        Me.txtID.NoClearStatus = False
        Me.txtID.PasswordCaption = "Enter Password"
        Me.txtID.SaveOnPressEnter = False
        Me.txtID.SearchAutoComplete = ""
        Me.txtID.SearchAutoCompleteAllow = False
        Me.txtID.Size = New System.Drawing.Size(52, 20)
        Me.txtID.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtID.SQLStore = ""
        Me.txtID.SQLTag = ""
        Me.txtID.TabIndex = 81
        Me.txtID.Tag = "sysID"
        Me.txtID.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtID.ToolTipBallon = True
        Me.txtID.ToolTipValue = ""
        Me.txtID.UndoCurrencyFormat = False
        Me.txtID.UseEnterKey4Tab = False
        Me.txtID.UsernameCaption = "Enter Username"
        Me.txtID.ValueErrorMsg = ""
        Me.txtID.ValueIsUnique = False
        Me.txtID.Visible = False
        '
        'cboClientVersion
        '
        Me.cboClientVersion.AccessibleName = "0"
        Me.cboClientVersion.AllowCaption = False
        Me.cboClientVersion.Authenticate = False
        Me.cboClientVersion.AuthenticateMsg = "Required data have not being entered"
        Me.cboClientVersion.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboClientVersion.BackColorLostFocused = System.Drawing.Color.White
        Me.cboClientVersion.BaseField = ""
        Me.cboClientVersion.BaseSQL4Unique = ""
        Me.cboClientVersion.BaseSQL4UniqueRestricted = ""
        Me.cboClientVersion.BaseSQL4UniqueTabbed = False
        Me.cboClientVersion.CaptionMsg = ""
        Me.cboClientVersion.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboClientVersion.ClearItemList = False
        Me.cboClientVersion.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Number_ComboBox
        Me.cboClientVersion.CommandText = Nothing
        Me.cboClientVersion.ControlObjectDisplayCaption = Nothing
        Me.cboClientVersion.EnableEnterSearch = False
        Me.cboClientVersion.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboClientVersion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClientVersion.FormattingEnabled = True
        Me.cboClientVersion.GrdView = Nothing
        Me.cboClientVersion.HideAsscoiatedControl = True
        Me.cboClientVersion.HoverControl = Me.lblHoverControl
        Me.cboClientVersion.HoverMessage = "Increase The Number Each Time You Want Client Machines To Get Files(s) Uploaded"
        Me.cboClientVersion.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.cboClientVersion.Location = New System.Drawing.Point(324, 373)
        Me.cboClientVersion.Max_Number = 360
        Me.cboClientVersion.Min_Number = 1
        Me.cboClientVersion.Name = "cboClientVersion"
        Me.cboClientVersion.NoClearStatus = False
        Me.cboClientVersion.Number_Step = 1
        Me.cboClientVersion.PopulateControl = Nothing
        Me.cboClientVersion.PopulateControlx = Nothing
        Me.cboClientVersion.PopulateGridOnClick = False
        Me.cboClientVersion.RefreshAfterSave = False
        Me.cboClientVersion.RefreshAfterUpdate = False
        Me.cboClientVersion.SaveOnPressEnter = False
        Me.cboClientVersion.SelectOnly = True
        Me.cboClientVersion.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboClientVersion.Size = New System.Drawing.Size(57, 22)
        Me.cboClientVersion.SQLTag = ""
        Me.cboClientVersion.TabIndex = 109
        Me.cboClientVersion.Tag = "SystemNewVersion"
        Me.cboClientVersion.ToolTipBallon = True
        Me.cboClientVersion.ToolTipValue = "This is changed each time new version is released to be distributed to client ma" & _
            "chines"
        Me.cboClientVersion.UseEnterKey4Tab = False
        Me.cboClientVersion.UseFirstAssociatedControl = False
        Me.cboClientVersion.ValueErrorMsg = ""
        Me.cboClientVersion.ValueIsUnique = False
        '
        'CboUploadSeekTime
        '
        Me.CboUploadSeekTime.AccessibleName = "1"
        Me.CboUploadSeekTime.AllowCaption = False
        Me.CboUploadSeekTime.Authenticate = False
        Me.CboUploadSeekTime.AuthenticateMsg = "Required data have not being entered"
        Me.CboUploadSeekTime.BackColorFocused = System.Drawing.Color.Yellow
        Me.CboUploadSeekTime.BackColorLostFocused = System.Drawing.Color.White
        Me.CboUploadSeekTime.BaseField = ""
        Me.CboUploadSeekTime.BaseSQL4Unique = ""
        Me.CboUploadSeekTime.BaseSQL4UniqueRestricted = ""
        Me.CboUploadSeekTime.BaseSQL4UniqueTabbed = False
        Me.CboUploadSeekTime.CaptionMsg = ""
        Me.CboUploadSeekTime.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.CboUploadSeekTime.ClearItemList = False
        Me.CboUploadSeekTime.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Number_ComboBox
        Me.CboUploadSeekTime.CommandText = Nothing
        Me.CboUploadSeekTime.ControlObjectDisplayCaption = Nothing
        Me.CboUploadSeekTime.EnableEnterSearch = False
        Me.CboUploadSeekTime.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.CboUploadSeekTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboUploadSeekTime.FormattingEnabled = True
        Me.CboUploadSeekTime.GrdView = Nothing
        Me.CboUploadSeekTime.HideAsscoiatedControl = True
        Me.CboUploadSeekTime.HoverControl = Me.lblHoverControl
        Me.CboUploadSeekTime.HoverMessage = "Query Seek Time For SMS Sending"
        Me.CboUploadSeekTime.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.CboUploadSeekTime.Location = New System.Drawing.Point(208, 245)
        Me.CboUploadSeekTime.Max_Number = 3600
        Me.CboUploadSeekTime.Min_Number = 10
        Me.CboUploadSeekTime.Name = "CboUploadSeekTime"
        Me.CboUploadSeekTime.NoClearStatus = False
        Me.CboUploadSeekTime.Number_Step = 1
        Me.CboUploadSeekTime.PopulateControl = Nothing
        Me.CboUploadSeekTime.PopulateControlx = Nothing
        Me.CboUploadSeekTime.PopulateGridOnClick = False
        Me.CboUploadSeekTime.RefreshAfterSave = False
        Me.CboUploadSeekTime.RefreshAfterUpdate = False
        Me.CboUploadSeekTime.SaveOnPressEnter = False
        Me.CboUploadSeekTime.SelectOnly = True
        Me.CboUploadSeekTime.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.CboUploadSeekTime.Size = New System.Drawing.Size(89, 22)
        Me.CboUploadSeekTime.SQLTag = ""
        Me.CboUploadSeekTime.TabIndex = 101
        Me.CboUploadSeekTime.Tag = "FetchTaskSecond"
        Me.CboUploadSeekTime.ToolTipBallon = True
        Me.CboUploadSeekTime.ToolTipValue = "This Depends on the speed of your internet connection. Please leave defaulf if y" & _
            "ou are not sure."
        Me.CboUploadSeekTime.UseEnterKey4Tab = False
        Me.CboUploadSeekTime.UseFirstAssociatedControl = False
        Me.CboUploadSeekTime.ValueErrorMsg = ""
        Me.CboUploadSeekTime.ValueIsUnique = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 250)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(179, 14)
        Me.Label9.TabIndex = 102
        Me.Label9.Text = "Modem Query Time(In second)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(202, 377)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(122, 14)
        Me.Label20.TabIndex = 110
        Me.Label20.Text = "Client Upload Version"
        '
        'lblActivate
        '
        Me.lblActivate.AutoSize = True
        Me.lblActivate.BackColor = System.Drawing.Color.Transparent
        Me.lblActivate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblActivate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActivate.ForeColor = System.Drawing.Color.Teal
        Me.lblActivate.Location = New System.Drawing.Point(205, 354)
        Me.lblActivate.Name = "lblActivate"
        Me.lblActivate.Size = New System.Drawing.Size(131, 13)
        Me.lblActivate.TabIndex = 104
        Me.lblActivate.Text = "Activate Existing User"
        '
        'txtServiceType
        '
        Me.txtServiceType.AllowCaption = False
        Me.txtServiceType.AllowFormating = False
        Me.txtServiceType.Authenticate = False
        Me.txtServiceType.AuthenticateMsg = "Required data have not being entered"
        Me.txtServiceType.AutoSeachSeperator = "///???\\\"
        Me.txtServiceType.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtServiceType.BackColorLostFocus = System.Drawing.Color.White
        Me.txtServiceType.BaseField = ""
        Me.txtServiceType.BaseSQL4Unique = ""
        Me.txtServiceType.BaseSQL4UniqueRestricted = ""
        Me.txtServiceType.BaseSQL4UniqueTabbed = False
        Me.txtServiceType.CaptionMsg = ""
        Me.txtServiceType.Control2Change = Nothing
        Me.txtServiceType.ControlObjectDisplayCaption = Nothing
        Me.txtServiceType.ConvertToDisplayWord = Nothing
        Me.txtServiceType.Currency = ""
        Me.txtServiceType.DecryptPassword = False
        Me.txtServiceType.dotSide = ""
        Me.txtServiceType.EnableEnterSearch = False
        Me.txtServiceType.EncryptPassword = False
        Me.txtServiceType.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtServiceType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServiceType.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServiceType.FontOnPassword = Nothing
        Me.txtServiceType.FontOnUsername = Nothing
        Me.txtServiceType.FormatString = "{0:N}"
        Me.txtServiceType.GrdView = Nothing
        Me.txtServiceType.HoldingFilePath = False
        Me.txtServiceType.HoverControl = Nothing
        Me.txtServiceType.HoverMessage = ""
        Me.txtServiceType.HoverMessageLeave = ""
        Me.txtServiceType.Location = New System.Drawing.Point(307, 167)
        Me.txtServiceType.Name = "txtServiceType"
        Me.txtServiceType.NoClearStatus = False
        Me.txtServiceType.PasswordCaption = "Enter Password"
        Me.txtServiceType.SaveOnPressEnter = False
        Me.txtServiceType.SearchAutoComplete = ""
        Me.txtServiceType.SearchAutoCompleteAllow = False
        Me.txtServiceType.Size = New System.Drawing.Size(52, 20)
        Me.txtServiceType.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtServiceType.SQLStore = ""
        Me.txtServiceType.SQLTag = ""
        Me.txtServiceType.TabIndex = 83
        Me.txtServiceType.Tag = "ServiceType"
        Me.txtServiceType.Text = "HALF"
        Me.txtServiceType.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtServiceType.ToolTipBallon = True
        Me.txtServiceType.ToolTipValue = ""
        Me.txtServiceType.UndoCurrencyFormat = False
        Me.txtServiceType.UseEnterKey4Tab = False
        Me.txtServiceType.UsernameCaption = "Enter Username"
        Me.txtServiceType.ValueErrorMsg = ""
        Me.txtServiceType.ValueIsUnique = False
        Me.txtServiceType.Visible = False
        '
        'txtCompanyName
        '
        Me.txtCompanyName.AllowCaption = False
        Me.txtCompanyName.AllowFormating = False
        Me.txtCompanyName.Authenticate = False
        Me.txtCompanyName.AuthenticateMsg = "Required data have not being entered"
        Me.txtCompanyName.AutoSeachSeperator = "///???\\\"
        Me.txtCompanyName.BackColor = System.Drawing.Color.White
        Me.txtCompanyName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtCompanyName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCompanyName.BaseField = ""
        Me.txtCompanyName.BaseSQL4Unique = ""
        Me.txtCompanyName.BaseSQL4UniqueRestricted = ""
        Me.txtCompanyName.BaseSQL4UniqueTabbed = False
        Me.txtCompanyName.CaptionMsg = ""
        Me.txtCompanyName.Control2Change = Nothing
        Me.txtCompanyName.ControlObjectDisplayCaption = Nothing
        Me.txtCompanyName.ConvertToDisplayWord = Nothing
        Me.txtCompanyName.Currency = ""
        Me.txtCompanyName.DecryptPassword = False
        Me.txtCompanyName.dotSide = ""
        Me.txtCompanyName.EnableEnterSearch = False
        Me.txtCompanyName.EncryptPassword = False
        Me.txtCompanyName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCompanyName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompanyName.FontOnPassword = Nothing
        Me.txtCompanyName.FontOnUsername = Nothing
        Me.txtCompanyName.FormatString = "{0:N}"
        Me.txtCompanyName.GrdView = Nothing
        Me.txtCompanyName.HoldingFilePath = False
        Me.txtCompanyName.HoverControl = Me.lblHoverControl
        Me.txtCompanyName.HoverMessage = "Represent Your Registered Company"
        Me.txtCompanyName.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.txtCompanyName.Location = New System.Drawing.Point(113, 419)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.NoClearStatus = False
        Me.txtCompanyName.PasswordCaption = "Enter Password"
        Me.txtCompanyName.SaveOnPressEnter = False
        Me.txtCompanyName.SearchAutoComplete = ""
        Me.txtCompanyName.SearchAutoCompleteAllow = False
        Me.txtCompanyName.Size = New System.Drawing.Size(272, 22)
        Me.txtCompanyName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCompanyName.SQLStore = ""
        Me.txtCompanyName.SQLTag = ""
        Me.txtCompanyName.TabIndex = 111
        Me.txtCompanyName.Tag = "RegisteredCompanyName"
        Me.txtCompanyName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCompanyName.ToolTipBallon = True
        Me.txtCompanyName.ToolTipValue = ""
        Me.txtCompanyName.UndoCurrencyFormat = False
        Me.txtCompanyName.UseEnterKey4Tab = False
        Me.txtCompanyName.UsernameCaption = "Enter Username"
        Me.txtCompanyName.ValueErrorMsg = ""
        Me.txtCompanyName.ValueIsUnique = False
        '
        'chkAutoUpload
        '
        Me.chkAutoUpload.AccessibleName = "1"
        Me.chkAutoUpload.ActionControl = Nothing
        Me.chkAutoUpload.ActionControl1 = Nothing
        Me.chkAutoUpload.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkAutoUpload.AutoSize = True
        Me.chkAutoUpload.BackColor = System.Drawing.Color.Transparent
        Me.chkAutoUpload.CheckedLabel = ""
        Me.chkAutoUpload.Control2Enable1 = Nothing
        Me.chkAutoUpload.Control2Enable2 = Nothing
        Me.chkAutoUpload.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkAutoUpload.ForRadionNCheckBox = False
        Me.chkAutoUpload.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkAutoUpload.HoverControl = Me.lblHoverControl
        Me.chkAutoUpload.HoverMessage = "Uploads You Address Book Contact Automatically"
        Me.chkAutoUpload.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.chkAutoUpload.Location = New System.Drawing.Point(6, 349)
        Me.chkAutoUpload.Name = "chkAutoUpload"
        Me.chkAutoUpload.NoClearStatus = False
        Me.chkAutoUpload.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkAutoUpload.SetOnCheckedControl1 = Nothing
        Me.chkAutoUpload.SetOnCheckedControl2 = Nothing
        Me.chkAutoUpload.SetOnCheckedTextValue = ""
        Me.chkAutoUpload.SetOnUnCheckedControl1 = Nothing
        Me.chkAutoUpload.SetOnUnCheckedControl2 = Nothing
        Me.chkAutoUpload.SetOnUnCheckedTextValue = ""
        Me.chkAutoUpload.Size = New System.Drawing.Size(141, 18)
        Me.chkAutoUpload.TabIndex = 103
        Me.chkAutoUpload.Tag = "AutomAticUpload"
        Me.chkAutoUpload.Text = "Auto Contact Upload"
        Me.chkAutoUpload.ToolTipBallon = False
        Me.chkAutoUpload.ToolTipValue = ""
        Me.chkAutoUpload.UnCheckedLabel = ""
        Me.chkAutoUpload.UseEnterKey4Tab = False
        Me.chkAutoUpload.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(7, 424)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 14)
        Me.Label21.TabIndex = 112
        Me.Label21.Text = "Company's Name"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkEnableSMSMessaging)
        Me.GroupBox1.Controls.Add(Me.chkEnableTwoWayMessagin)
        Me.GroupBox1.Controls.Add(Me.chkEmailBlastSupport)
        Me.GroupBox1.Controls.Add(Me.chkEmailreadSupport)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.chkAutoUpload)
        Me.GroupBox1.Controls.Add(Me.txtCompanyName)
        Me.GroupBox1.Controls.Add(Me.txtServiceType)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.lblActivate)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cboMailRetryTime)
        Me.GroupBox1.Controls.Add(Me.cboSMSBlastTime)
        Me.GroupBox1.Controls.Add(Me.CboUploadSeekTime)
        Me.GroupBox1.Controls.Add(Me.cboClientVersion)
        Me.GroupBox1.Controls.Add(Me.txtID)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cboAbnormalDigit)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cboMaxDigit)
        Me.GroupBox1.Controls.Add(Me.lblBlastSpeed)
        Me.GroupBox1.Controls.Add(Me.cboBlastSpeed)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtZipCode)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox2)
        Me.GroupBox1.Controls.Add(Me.txtUniqueCode)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtSender)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtPassword)
        Me.GroupBox1.Controls.Add(Me.txtUsername)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(6, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(407, 472)
        Me.GroupBox1.TabIndex = 105
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SMS"
        '
        'chkEnableSMSMessaging
        '
        Me.chkEnableSMSMessaging.AccessibleName = "1"
        Me.chkEnableSMSMessaging.ActionControl = Nothing
        Me.chkEnableSMSMessaging.ActionControl1 = Nothing
        Me.chkEnableSMSMessaging.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkEnableSMSMessaging.AutoSize = True
        Me.chkEnableSMSMessaging.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableSMSMessaging.Checked = True
        Me.chkEnableSMSMessaging.CheckedLabel = ""
        Me.chkEnableSMSMessaging.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEnableSMSMessaging.Control2Enable1 = Nothing
        Me.chkEnableSMSMessaging.Control2Enable2 = Nothing
        Me.chkEnableSMSMessaging.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkEnableSMSMessaging.ForRadionNCheckBox = False
        Me.chkEnableSMSMessaging.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkEnableSMSMessaging.HoverControl = Nothing
        Me.chkEnableSMSMessaging.HoverMessage = "Enable or disable sms message blasting"
        Me.chkEnableSMSMessaging.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.chkEnableSMSMessaging.Location = New System.Drawing.Point(203, 398)
        Me.chkEnableSMSMessaging.Name = "chkEnableSMSMessaging"
        Me.chkEnableSMSMessaging.NoClearStatus = False
        Me.chkEnableSMSMessaging.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkEnableSMSMessaging.SetOnCheckedControl1 = Nothing
        Me.chkEnableSMSMessaging.SetOnCheckedControl2 = Nothing
        Me.chkEnableSMSMessaging.SetOnCheckedTextValue = ""
        Me.chkEnableSMSMessaging.SetOnUnCheckedControl1 = Nothing
        Me.chkEnableSMSMessaging.SetOnUnCheckedControl2 = Nothing
        Me.chkEnableSMSMessaging.SetOnUnCheckedTextValue = ""
        Me.chkEnableSMSMessaging.Size = New System.Drawing.Size(139, 18)
        Me.chkEnableSMSMessaging.TabIndex = 115
        Me.chkEnableSMSMessaging.Tag = "enableSMSMessage"
        Me.chkEnableSMSMessaging.Text = "Enable SMS Message"
        Me.chkEnableSMSMessaging.ToolTipBallon = True
        Me.chkEnableSMSMessaging.ToolTipValue = ""
        Me.chkEnableSMSMessaging.UnCheckedLabel = ""
        Me.chkEnableSMSMessaging.UseEnterKey4Tab = False
        Me.chkEnableSMSMessaging.UseVisualStyleBackColor = True
        '
        'chkEnableTwoWayMessagin
        '
        Me.chkEnableTwoWayMessagin.AccessibleName = "1"
        Me.chkEnableTwoWayMessagin.ActionControl = Nothing
        Me.chkEnableTwoWayMessagin.ActionControl1 = Nothing
        Me.chkEnableTwoWayMessagin.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkEnableTwoWayMessagin.AutoSize = True
        Me.chkEnableTwoWayMessagin.BackColor = System.Drawing.Color.Transparent
        Me.chkEnableTwoWayMessagin.Checked = True
        Me.chkEnableTwoWayMessagin.CheckedLabel = ""
        Me.chkEnableTwoWayMessagin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEnableTwoWayMessagin.Control2Enable1 = Nothing
        Me.chkEnableTwoWayMessagin.Control2Enable2 = Nothing
        Me.chkEnableTwoWayMessagin.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkEnableTwoWayMessagin.ForRadionNCheckBox = False
        Me.chkEnableTwoWayMessagin.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkEnableTwoWayMessagin.HoverControl = Nothing
        Me.chkEnableTwoWayMessagin.HoverMessage = "Enable or disable sms message two way messaging"
        Me.chkEnableTwoWayMessagin.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.chkEnableTwoWayMessagin.Location = New System.Drawing.Point(6, 398)
        Me.chkEnableTwoWayMessagin.Name = "chkEnableTwoWayMessagin"
        Me.chkEnableTwoWayMessagin.NoClearStatus = False
        Me.chkEnableTwoWayMessagin.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkEnableTwoWayMessagin.SetOnCheckedControl1 = Nothing
        Me.chkEnableTwoWayMessagin.SetOnCheckedControl2 = Nothing
        Me.chkEnableTwoWayMessagin.SetOnCheckedTextValue = ""
        Me.chkEnableTwoWayMessagin.SetOnUnCheckedControl1 = Nothing
        Me.chkEnableTwoWayMessagin.SetOnUnCheckedControl2 = Nothing
        Me.chkEnableTwoWayMessagin.SetOnUnCheckedTextValue = ""
        Me.chkEnableTwoWayMessagin.Size = New System.Drawing.Size(178, 18)
        Me.chkEnableTwoWayMessagin.TabIndex = 114
        Me.chkEnableTwoWayMessagin.Tag = "enableTwowaymessaging"
        Me.chkEnableTwoWayMessagin.Text = "Enable Two Way Messaging"
        Me.chkEnableTwoWayMessagin.ToolTipBallon = True
        Me.chkEnableTwoWayMessagin.ToolTipValue = ""
        Me.chkEnableTwoWayMessagin.UnCheckedLabel = ""
        Me.chkEnableTwoWayMessagin.UseEnterKey4Tab = False
        Me.chkEnableTwoWayMessagin.UseVisualStyleBackColor = True
        '
        'chkEmailBlastSupport
        '
        Me.chkEmailBlastSupport.AccessibleName = "1"
        Me.chkEmailBlastSupport.ActionControl = Nothing
        Me.chkEmailBlastSupport.ActionControl1 = Nothing
        Me.chkEmailBlastSupport.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkEmailBlastSupport.AutoSize = True
        Me.chkEmailBlastSupport.BackColor = System.Drawing.Color.Transparent
        Me.chkEmailBlastSupport.Checked = True
        Me.chkEmailBlastSupport.CheckedLabel = ""
        Me.chkEmailBlastSupport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEmailBlastSupport.Control2Enable1 = Nothing
        Me.chkEmailBlastSupport.Control2Enable2 = Nothing
        Me.chkEmailBlastSupport.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkEmailBlastSupport.ForRadionNCheckBox = False
        Me.chkEmailBlastSupport.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkEmailBlastSupport.HoverControl = Me.lblHoverControl
        Me.chkEmailBlastSupport.HoverMessage = "Update Your Software Automatically"
        Me.chkEmailBlastSupport.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.chkEmailBlastSupport.Location = New System.Drawing.Point(6, 446)
        Me.chkEmailBlastSupport.Name = "chkEmailBlastSupport"
        Me.chkEmailBlastSupport.NoClearStatus = False
        Me.chkEmailBlastSupport.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkEmailBlastSupport.SetOnCheckedControl1 = Nothing
        Me.chkEmailBlastSupport.SetOnCheckedControl2 = Nothing
        Me.chkEmailBlastSupport.SetOnCheckedTextValue = ""
        Me.chkEmailBlastSupport.SetOnUnCheckedControl1 = Nothing
        Me.chkEmailBlastSupport.SetOnUnCheckedControl2 = Nothing
        Me.chkEmailBlastSupport.SetOnUnCheckedTextValue = ""
        Me.chkEmailBlastSupport.Size = New System.Drawing.Size(130, 18)
        Me.chkEmailBlastSupport.TabIndex = 114
        Me.chkEmailBlastSupport.Tag = "emailBlastSupport"
        Me.chkEmailBlastSupport.Text = "Email Blast Support"
        Me.chkEmailBlastSupport.ToolTipBallon = True
        Me.chkEmailBlastSupport.ToolTipValue = ""
        Me.chkEmailBlastSupport.UnCheckedLabel = ""
        Me.chkEmailBlastSupport.UseEnterKey4Tab = False
        Me.chkEmailBlastSupport.UseVisualStyleBackColor = True
        '
        'chkEmailreadSupport
        '
        Me.chkEmailreadSupport.AccessibleName = "1"
        Me.chkEmailreadSupport.ActionControl = Nothing
        Me.chkEmailreadSupport.ActionControl1 = Nothing
        Me.chkEmailreadSupport.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkEmailreadSupport.AutoSize = True
        Me.chkEmailreadSupport.BackColor = System.Drawing.Color.Transparent
        Me.chkEmailreadSupport.Checked = True
        Me.chkEmailreadSupport.CheckedLabel = ""
        Me.chkEmailreadSupport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEmailreadSupport.Control2Enable1 = Nothing
        Me.chkEmailreadSupport.Control2Enable2 = Nothing
        Me.chkEmailreadSupport.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkEmailreadSupport.ForRadionNCheckBox = False
        Me.chkEmailreadSupport.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkEmailreadSupport.HoverControl = Me.lblHoverControl
        Me.chkEmailreadSupport.HoverMessage = "Update Your Software Automatically"
        Me.chkEmailreadSupport.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.chkEmailreadSupport.Location = New System.Drawing.Point(259, 448)
        Me.chkEmailreadSupport.Name = "chkEmailreadSupport"
        Me.chkEmailreadSupport.NoClearStatus = False
        Me.chkEmailreadSupport.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkEmailreadSupport.SetOnCheckedControl1 = Nothing
        Me.chkEmailreadSupport.SetOnCheckedControl2 = Nothing
        Me.chkEmailreadSupport.SetOnCheckedTextValue = ""
        Me.chkEmailreadSupport.SetOnUnCheckedControl1 = Nothing
        Me.chkEmailreadSupport.SetOnUnCheckedControl2 = Nothing
        Me.chkEmailreadSupport.SetOnUnCheckedTextValue = ""
        Me.chkEmailreadSupport.Size = New System.Drawing.Size(132, 18)
        Me.chkEmailreadSupport.TabIndex = 113
        Me.chkEmailreadSupport.Tag = "emailReadSupport"
        Me.chkEmailreadSupport.Text = "Email Read Support"
        Me.chkEmailreadSupport.ToolTipBallon = True
        Me.chkEmailreadSupport.ToolTipValue = ""
        Me.chkEmailreadSupport.UnCheckedLabel = ""
        Me.chkEmailreadSupport.UseEnterKey4Tab = False
        Me.chkEmailreadSupport.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Teal
        Me.Label16.Location = New System.Drawing.Point(205, 332)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(182, 13)
        Me.Label16.TabIndex = 104
        Me.Label16.Text = "Forgottem My Web Credentials"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(7, 300)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 14)
        Me.Label19.TabIndex = 102
        Me.Label19.Text = "Email Retry Time:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 277)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(154, 14)
        Me.Label18.TabIndex = 102
        Me.Label18.Text = "SMS Blast Time(In second)"
        '
        'cboMailRetryTime
        '
        Me.cboMailRetryTime.AccessibleName = "1"
        Me.cboMailRetryTime.AllowCaption = False
        Me.cboMailRetryTime.Authenticate = False
        Me.cboMailRetryTime.AuthenticateMsg = "Required data have not being entered"
        Me.cboMailRetryTime.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboMailRetryTime.BackColorLostFocused = System.Drawing.Color.White
        Me.cboMailRetryTime.BaseField = ""
        Me.cboMailRetryTime.BaseSQL4Unique = ""
        Me.cboMailRetryTime.BaseSQL4UniqueRestricted = ""
        Me.cboMailRetryTime.BaseSQL4UniqueTabbed = False
        Me.cboMailRetryTime.CaptionMsg = ""
        Me.cboMailRetryTime.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboMailRetryTime.ClearItemList = False
        Me.cboMailRetryTime.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Number_ComboBox
        Me.cboMailRetryTime.CommandText = Nothing
        Me.cboMailRetryTime.ControlObjectDisplayCaption = Nothing
        Me.cboMailRetryTime.EnableEnterSearch = False
        Me.cboMailRetryTime.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboMailRetryTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMailRetryTime.FormattingEnabled = True
        Me.cboMailRetryTime.GrdView = Nothing
        Me.cboMailRetryTime.HideAsscoiatedControl = True
        Me.cboMailRetryTime.HoverControl = Nothing
        Me.cboMailRetryTime.HoverMessage = "Number Of Times You Would Want Server Try Email Before Marking It A Failed One"
        Me.cboMailRetryTime.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.cboMailRetryTime.Location = New System.Drawing.Point(208, 297)
        Me.cboMailRetryTime.Max_Number = 3600
        Me.cboMailRetryTime.Min_Number = 10
        Me.cboMailRetryTime.Name = "cboMailRetryTime"
        Me.cboMailRetryTime.NoClearStatus = False
        Me.cboMailRetryTime.Number_Step = 1
        Me.cboMailRetryTime.PopulateControl = Nothing
        Me.cboMailRetryTime.PopulateControlx = Nothing
        Me.cboMailRetryTime.PopulateGridOnClick = False
        Me.cboMailRetryTime.RefreshAfterSave = False
        Me.cboMailRetryTime.RefreshAfterUpdate = False
        Me.cboMailRetryTime.SaveOnPressEnter = False
        Me.cboMailRetryTime.SelectOnly = True
        Me.cboMailRetryTime.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboMailRetryTime.Size = New System.Drawing.Size(89, 22)
        Me.cboMailRetryTime.SQLTag = ""
        Me.cboMailRetryTime.TabIndex = 101
        Me.cboMailRetryTime.Tag = "MailRetryTime"
        Me.cboMailRetryTime.ToolTipBallon = True
        Me.cboMailRetryTime.ToolTipValue = ""
        Me.cboMailRetryTime.UseEnterKey4Tab = False
        Me.cboMailRetryTime.UseFirstAssociatedControl = False
        Me.cboMailRetryTime.ValueErrorMsg = ""
        Me.cboMailRetryTime.ValueIsUnique = False
        '
        'cboSMSBlastTime
        '
        Me.cboSMSBlastTime.AccessibleName = "1"
        Me.cboSMSBlastTime.AllowCaption = False
        Me.cboSMSBlastTime.Authenticate = False
        Me.cboSMSBlastTime.AuthenticateMsg = "Required data have not being entered"
        Me.cboSMSBlastTime.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboSMSBlastTime.BackColorLostFocused = System.Drawing.Color.White
        Me.cboSMSBlastTime.BaseField = ""
        Me.cboSMSBlastTime.BaseSQL4Unique = ""
        Me.cboSMSBlastTime.BaseSQL4UniqueRestricted = ""
        Me.cboSMSBlastTime.BaseSQL4UniqueTabbed = False
        Me.cboSMSBlastTime.CaptionMsg = ""
        Me.cboSMSBlastTime.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboSMSBlastTime.ClearItemList = False
        Me.cboSMSBlastTime.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Number_ComboBox
        Me.cboSMSBlastTime.CommandText = Nothing
        Me.cboSMSBlastTime.ControlObjectDisplayCaption = Nothing
        Me.cboSMSBlastTime.EnableEnterSearch = False
        Me.cboSMSBlastTime.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboSMSBlastTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSMSBlastTime.FormattingEnabled = True
        Me.cboSMSBlastTime.GrdView = Nothing
        Me.cboSMSBlastTime.HideAsscoiatedControl = True
        Me.cboSMSBlastTime.HoverControl = Nothing
        Me.cboSMSBlastTime.HoverMessage = "Query Seek Time For SMS Sending"
        Me.cboSMSBlastTime.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.cboSMSBlastTime.Location = New System.Drawing.Point(208, 272)
        Me.cboSMSBlastTime.Max_Number = 3600
        Me.cboSMSBlastTime.Min_Number = 10
        Me.cboSMSBlastTime.Name = "cboSMSBlastTime"
        Me.cboSMSBlastTime.NoClearStatus = False
        Me.cboSMSBlastTime.Number_Step = 1
        Me.cboSMSBlastTime.PopulateControl = Nothing
        Me.cboSMSBlastTime.PopulateControlx = Nothing
        Me.cboSMSBlastTime.PopulateGridOnClick = False
        Me.cboSMSBlastTime.RefreshAfterSave = False
        Me.cboSMSBlastTime.RefreshAfterUpdate = False
        Me.cboSMSBlastTime.SaveOnPressEnter = False
        Me.cboSMSBlastTime.SelectOnly = True
        Me.cboSMSBlastTime.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboSMSBlastTime.Size = New System.Drawing.Size(89, 22)
        Me.cboSMSBlastTime.SQLTag = ""
        Me.cboSMSBlastTime.TabIndex = 101
        Me.cboSMSBlastTime.Tag = "FetchSchedule"
        Me.cboSMSBlastTime.ToolTipBallon = True
        Me.cboSMSBlastTime.ToolTipValue = "This Depends on the speed of your internet connection. Please leave defaulf if y" & _
            "ou are not sure."
        Me.cboSMSBlastTime.UseEnterKey4Tab = False
        Me.cboSMSBlastTime.UseFirstAssociatedControl = False
        Me.cboSMSBlastTime.ValueErrorMsg = ""
        Me.cboSMSBlastTime.ValueIsUnique = False
        '
        'System_Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "System_Setup"
        Me.ClientSize = New System.Drawing.Size(781, 545)
        Me.Controls.Add(Me.lblHoverControl)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnBackupRestore)
        Me.Controls.Add(Me.txtVersionName)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.grd)
        Me.Name = "System_Setup"
        Me.Text = "System Setup"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
