<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SMSViaModem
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SMSViaModem))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtLast = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.lblHoverControl = New System.Windows.Forms.Label
        Me.txtFirst = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.chkLast = New SMS_Blast_Tool_8._0.NorvinixRadioButton
        Me.chkFirst = New SMS_Blast_Tool_8._0.NorvinixRadioButton
        Me.cnkWhole = New SMS_Blast_Tool_8._0.NorvinixRadioButton
        Me.txtmsg = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtmobile = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnClear = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSMS = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnDraft = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnImport = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnImport4rmSystem = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSchedule = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.lblCounter = New System.Windows.Forms.Label
        Me.chkValidate = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.btnExtract = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnLoadText = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSendViaModem = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkFormatWithZip = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.txtSimNumber = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.cboPortname = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.txtLast)
        Me.GroupBox2.Controls.Add(Me.txtFirst)
        Me.GroupBox2.Controls.Add(Me.chkLast)
        Me.GroupBox2.Controls.Add(Me.chkFirst)
        Me.GroupBox2.Controls.Add(Me.cnkWhole)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(11, 81)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(724, 43)
        Me.GroupBox2.TabIndex = 62
        Me.GroupBox2.TabStop = False
        '
        'txtLast
        '
        Me.txtLast.AllowCaption = False
        Me.txtLast.AllowFormating = False
        Me.txtLast.Authenticate = False
        Me.txtLast.AuthenticateMsg = "Required data have not being entered"
        Me.txtLast.AutoSeachSeperator = "///???\\\"
        Me.txtLast.BackColor = System.Drawing.Color.White
        Me.txtLast.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtLast.BackColorLostFocus = System.Drawing.Color.White
        Me.txtLast.BaseField = ""
        Me.txtLast.BaseSQL4Unique = ""
        Me.txtLast.BaseSQL4UniqueRestricted = ""
        Me.txtLast.BaseSQL4UniqueTabbed = False
        Me.txtLast.CaptionMsg = ""
        Me.txtLast.Control2Change = Nothing
        Me.txtLast.ControlObjectDisplayCaption = Nothing
        Me.txtLast.ConvertToDisplayWord = Nothing
        Me.txtLast.Currency = ""
        Me.txtLast.DecryptPassword = False
        Me.txtLast.dotSide = ""
        Me.txtLast.EnableEnterSearch = False
        Me.txtLast.EncryptPassword = False
        Me.txtLast.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtLast.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtLast.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtLast.FontOnPassword = Nothing
        Me.txtLast.FontOnUsername = Nothing
        Me.txtLast.FormatString = "{0:N}"
        Me.txtLast.GrdView = Nothing
        Me.txtLast.HoldingFilePath = False
        Me.txtLast.HoverControl = Me.lblHoverControl
        Me.txtLast.HoverMessage = "Enter Number To Extract"
        Me.txtLast.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.txtLast.Location = New System.Drawing.Point(670, 12)
        Me.txtLast.Name = "txtLast"
        Me.txtLast.NoClearStatus = False
        Me.txtLast.PasswordCaption = "Enter Password"
        Me.txtLast.SaveOnPressEnter = False
        Me.txtLast.SearchAutoComplete = ""
        Me.txtLast.SearchAutoCompleteAllow = False
        Me.txtLast.Size = New System.Drawing.Size(48, 22)
        Me.txtLast.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtLast.SQLStore = ""
        Me.txtLast.SQLTag = ""
        Me.txtLast.TabIndex = 1
        Me.txtLast.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLast.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtLast.ToolTipBallon = True
        Me.txtLast.ToolTipValue = ""
        Me.txtLast.UndoCurrencyFormat = False
        Me.txtLast.UseEnterKey4Tab = False
        Me.txtLast.UsernameCaption = "Enter Username"
        Me.txtLast.ValueErrorMsg = ""
        Me.txtLast.ValueIsUnique = False
        '
        'lblHoverControl
        '
        Me.lblHoverControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHoverControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoverControl.ForeColor = System.Drawing.Color.Black
        Me.lblHoverControl.Location = New System.Drawing.Point(14, 9)
        Me.lblHoverControl.Name = "lblHoverControl"
        Me.lblHoverControl.Size = New System.Drawing.Size(791, 19)
        Me.lblHoverControl.TabIndex = 69
        Me.lblHoverControl.Text = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.lblHoverControl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHoverControl.UseMnemonic = False
        '
        'txtFirst
        '
        Me.txtFirst.AllowCaption = False
        Me.txtFirst.AllowFormating = False
        Me.txtFirst.Authenticate = False
        Me.txtFirst.AuthenticateMsg = "Required data have not being entered"
        Me.txtFirst.AutoSeachSeperator = "///???\\\"
        Me.txtFirst.BackColor = System.Drawing.Color.White
        Me.txtFirst.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtFirst.BackColorLostFocus = System.Drawing.Color.White
        Me.txtFirst.BaseField = ""
        Me.txtFirst.BaseSQL4Unique = ""
        Me.txtFirst.BaseSQL4UniqueRestricted = ""
        Me.txtFirst.BaseSQL4UniqueTabbed = False
        Me.txtFirst.CaptionMsg = ""
        Me.txtFirst.Control2Change = Nothing
        Me.txtFirst.ControlObjectDisplayCaption = Nothing
        Me.txtFirst.ConvertToDisplayWord = Nothing
        Me.txtFirst.Currency = ""
        Me.txtFirst.DecryptPassword = False
        Me.txtFirst.dotSide = ""
        Me.txtFirst.EnableEnterSearch = False
        Me.txtFirst.EncryptPassword = False
        Me.txtFirst.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtFirst.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtFirst.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtFirst.FontOnPassword = Nothing
        Me.txtFirst.FontOnUsername = Nothing
        Me.txtFirst.FormatString = "{0:N}"
        Me.txtFirst.GrdView = Nothing
        Me.txtFirst.HoldingFilePath = False
        Me.txtFirst.HoverControl = Me.lblHoverControl
        Me.txtFirst.HoverMessage = "Enter Number To Extract"
        Me.txtFirst.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.txtFirst.Location = New System.Drawing.Point(368, 13)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.NoClearStatus = False
        Me.txtFirst.PasswordCaption = "Enter Password"
        Me.txtFirst.ReadOnly = True
        Me.txtFirst.SaveOnPressEnter = False
        Me.txtFirst.SearchAutoComplete = ""
        Me.txtFirst.SearchAutoCompleteAllow = False
        Me.txtFirst.Size = New System.Drawing.Size(48, 22)
        Me.txtFirst.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtFirst.SQLStore = ""
        Me.txtFirst.SQLTag = ""
        Me.txtFirst.TabIndex = 0
        Me.txtFirst.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFirst.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtFirst.ToolTipBallon = True
        Me.txtFirst.ToolTipValue = ""
        Me.txtFirst.UndoCurrencyFormat = False
        Me.txtFirst.UseEnterKey4Tab = False
        Me.txtFirst.UsernameCaption = "Enter Username"
        Me.txtFirst.ValueErrorMsg = ""
        Me.txtFirst.ValueIsUnique = False
        '
        'chkLast
        '
        Me.chkLast.AutoSize = True
        Me.chkLast.BackColor = System.Drawing.Color.Transparent
        Me.chkLast.CheckedLabel = ""
        Me.chkLast.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.chkLast.Control2Disable1 = Nothing
        Me.chkLast.Control2Disable2 = Nothing
        Me.chkLast.Control2Enable = Nothing
        Me.chkLast.Control2EnableSecond = Nothing
        Me.chkLast.Control2HideOnChecked = Nothing
        Me.chkLast.Control2UnHideOnChecked = Nothing
        Me.chkLast.ControlNormalColor = System.Drawing.Color.White
        Me.chkLast.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLast.HoverControl = Me.lblHoverControl
        Me.chkLast.HoverMessage = "Allows You To Cut From Bottom Numbers You Want To Send Message To"
        Me.chkLast.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.chkLast.Location = New System.Drawing.Point(455, 14)
        Me.chkLast.Name = "chkLast"
        Me.chkLast.NoClearStatus = False
        Me.chkLast.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.chkLast.SetTextOnEnable = Nothing
        Me.chkLast.Size = New System.Drawing.Size(209, 17)
        Me.chkLast.TabIndex = 58
        Me.chkLast.Text = "Enter Mobile Qty 2 Extract From Down"
        Me.chkLast.ToolTipBallon = True
        Me.chkLast.ToolTipValue = "Should incase you don't want to send to all the mobile numbers selected, you can " & _
            "extract from down by entering qunatity you want"
        Me.chkLast.UnCheckedLabel = ""
        Me.chkLast.UseEnterKey4Tab = False
        Me.chkLast.UseVisualStyleBackColor = True
        '
        'chkFirst
        '
        Me.chkFirst.AutoSize = True
        Me.chkFirst.BackColor = System.Drawing.Color.Transparent
        Me.chkFirst.CheckedLabel = ""
        Me.chkFirst.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.chkFirst.Control2Disable1 = Nothing
        Me.chkFirst.Control2Disable2 = Nothing
        Me.chkFirst.Control2Enable = Nothing
        Me.chkFirst.Control2EnableSecond = Nothing
        Me.chkFirst.Control2HideOnChecked = Nothing
        Me.chkFirst.Control2UnHideOnChecked = Nothing
        Me.chkFirst.ControlNormalColor = System.Drawing.Color.White
        Me.chkFirst.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFirst.HoverControl = Me.lblHoverControl
        Me.chkFirst.HoverMessage = "Allows You To Cut From Begining Numbers You Want To Send Message To"
        Me.chkFirst.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.chkFirst.Location = New System.Drawing.Point(171, 16)
        Me.chkFirst.Name = "chkFirst"
        Me.chkFirst.NoClearStatus = False
        Me.chkFirst.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.chkFirst.SetTextOnEnable = Nothing
        Me.chkFirst.Size = New System.Drawing.Size(195, 17)
        Me.chkFirst.TabIndex = 57
        Me.chkFirst.Text = "Enter Mobile Qty 2 Extract From UP"
        Me.chkFirst.ToolTipBallon = True
        Me.chkFirst.ToolTipValue = "Should incase you don't want to send to all the mobile numbers selected, you can " & _
            "extract from the begining by entering qunatity you want"
        Me.chkFirst.UnCheckedLabel = ""
        Me.chkFirst.UseEnterKey4Tab = False
        Me.chkFirst.UseVisualStyleBackColor = True
        '
        'cnkWhole
        '
        Me.cnkWhole.AutoSize = True
        Me.cnkWhole.BackColor = System.Drawing.Color.Transparent
        Me.cnkWhole.Checked = True
        Me.cnkWhole.CheckedLabel = ""
        Me.cnkWhole.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.cnkWhole.Control2Disable1 = Nothing
        Me.cnkWhole.Control2Disable2 = Nothing
        Me.cnkWhole.Control2Enable = Nothing
        Me.cnkWhole.Control2EnableSecond = Nothing
        Me.cnkWhole.Control2HideOnChecked = Nothing
        Me.cnkWhole.Control2UnHideOnChecked = Nothing
        Me.cnkWhole.ControlNormalColor = System.Drawing.Color.White
        Me.cnkWhole.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cnkWhole.HoverControl = Me.lblHoverControl
        Me.cnkWhole.HoverMessage = "Allow You To Send Message To The Entire Mobile Number"
        Me.cnkWhole.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.cnkWhole.Location = New System.Drawing.Point(9, 15)
        Me.cnkWhole.Name = "cnkWhole"
        Me.cnkWhole.NoClearStatus = False
        Me.cnkWhole.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.cnkWhole.SetTextOnEnable = Nothing
        Me.cnkWhole.Size = New System.Drawing.Size(115, 17)
        Me.cnkWhole.TabIndex = 56
        Me.cnkWhole.TabStop = True
        Me.cnkWhole.Text = "Send Whole Mobile"
        Me.cnkWhole.ToolTipBallon = True
        Me.cnkWhole.ToolTipValue = ""
        Me.cnkWhole.UnCheckedLabel = ""
        Me.cnkWhole.UseEnterKey4Tab = False
        Me.cnkWhole.UseVisualStyleBackColor = True
        '
        'txtmsg
        '
        Me.txtmsg.AllowCaption = False
        Me.txtmsg.AllowFormating = False
        Me.txtmsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.txtmsg.Authenticate = False
        Me.txtmsg.AuthenticateMsg = "Required data have not being entered"
        Me.txtmsg.AutoSeachSeperator = "///???\\\"
        Me.txtmsg.BackColor = System.Drawing.Color.White
        Me.txtmsg.BackColorGotFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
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
        Me.txtmsg.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtmsg.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmsg.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmsg.FontOnPassword = Nothing
        Me.txtmsg.FontOnUsername = Nothing
        Me.txtmsg.FormatString = "{0:N}"
        Me.txtmsg.GrdView = Nothing
        Me.txtmsg.HoldingFilePath = False
        Me.txtmsg.HoverControl = Me.lblHoverControl
        Me.txtmsg.HoverMessage = "Enter Your Message"
        Me.txtmsg.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.txtmsg.Location = New System.Drawing.Point(6, 172)
        Me.txtmsg.Multiline = True
        Me.txtmsg.Name = "txtmsg"
        Me.txtmsg.NoClearStatus = False
        Me.txtmsg.PasswordCaption = "Enter Password"
        Me.txtmsg.SaveOnPressEnter = False
        Me.txtmsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmsg.SearchAutoComplete = ""
        Me.txtmsg.SearchAutoCompleteAllow = False
        Me.txtmsg.Size = New System.Drawing.Size(405, 283)
        Me.txtmsg.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtmsg.SQLStore = ""
        Me.txtmsg.SQLTag = ""
        Me.txtmsg.TabIndex = 0
        Me.txtmsg.Tag = "1"
        Me.txtmsg.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtmsg.ToolTipBallon = True
        Me.txtmsg.ToolTipValue = ""
        Me.txtmsg.UndoCurrencyFormat = False
        Me.txtmsg.UseEnterKey4Tab = False
        Me.txtmsg.UsernameCaption = "Enter Username"
        Me.txtmsg.ValueErrorMsg = ""
        Me.txtmsg.ValueIsUnique = False
        '
        'txtmobile
        '
        Me.txtmobile.AllowCaption = False
        Me.txtmobile.AllowFormating = False
        Me.txtmobile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.txtmobile.Authenticate = False
        Me.txtmobile.AuthenticateMsg = "Required data have not being entered"
        Me.txtmobile.AutoSeachSeperator = "///???\\\"
        Me.txtmobile.BackColor = System.Drawing.Color.White
        Me.txtmobile.BackColorGotFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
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
        Me.txtmobile.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtmobile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobile.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobile.FontOnPassword = Nothing
        Me.txtmobile.FontOnUsername = Nothing
        Me.txtmobile.FormatString = "{0:N}"
        Me.txtmobile.GrdView = Nothing
        Me.txtmobile.HoldingFilePath = False
        Me.txtmobile.HoverControl = Me.lblHoverControl
        Me.txtmobile.HoverMessage = "Enter Mobile Numbers Seperated With Commas"
        Me.txtmobile.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.txtmobile.Location = New System.Drawing.Point(419, 171)
        Me.txtmobile.Multiline = True
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.NoClearStatus = False
        Me.txtmobile.PasswordCaption = "Enter Password"
        Me.txtmobile.SaveOnPressEnter = False
        Me.txtmobile.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmobile.SearchAutoComplete = ""
        Me.txtmobile.SearchAutoCompleteAllow = False
        Me.txtmobile.Size = New System.Drawing.Size(386, 407)
        Me.txtmobile.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtmobile.SQLStore = ""
        Me.txtmobile.SQLTag = ""
        Me.txtmobile.TabIndex = 1
        Me.txtmobile.Tag = "1"
        Me.txtmobile.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtmobile.ToolTipBallon = True
        Me.txtmobile.ToolTipValue = ""
        Me.txtmobile.UndoCurrencyFormat = False
        Me.txtmobile.UseEnterKey4Tab = False
        Me.txtmobile.UsernameCaption = "Enter Username"
        Me.txtmobile.ValueErrorMsg = ""
        Me.txtmobile.ValueIsUnique = False
        '
        'btnClear
        '
        Me.btnClear.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnClear.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnClear.AutoNumberGrid = True
        Me.btnClear.BackgroundImage = CType(resources.GetObject("btnClear.BackgroundImage"), System.Drawing.Image)
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClear.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnClear.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnClear.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnClear.CanGenerate = False
        Me.btnClear.ClearAfterSaving = True
        Me.btnClear.CommandText = ""
        Me.btnClear.ControlCaption = "&Save Record"
        Me.btnClear.DeleteSQL = ""
        Me.btnClear.DeleteSQLClauseControl = Nothing
        Me.btnClear.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.White
        Me.btnClear.frmContainingFunction = Nothing
        Me.btnClear.GenSQLUsingTable = ""
        Me.btnClear.GrdView = Nothing
        Me.btnClear.HistoryBook = ""
        Me.btnClear.HoverControl = Me.lblHoverControl
        Me.btnClear.HoverImage = Nothing
        Me.btnClear.HoverMessage = "Hit To Reset The Form"
        Me.btnClear.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.btnClear.InsertOrUpdate = True
        Me.btnClear.LeaveImage = Nothing
        Me.btnClear.Location = New System.Drawing.Point(6, 542)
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
        Me.btnClear.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnClear.ShowGridFillStatus = False
        Me.btnClear.Size = New System.Drawing.Size(130, 36)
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
        'btnSMS
        '
        Me.btnSMS.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSMS.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSMS.AutoNumberGrid = True
        Me.btnSMS.BackgroundImage = CType(resources.GetObject("btnSMS.BackgroundImage"), System.Drawing.Image)
        Me.btnSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSMS.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSMS.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSMS.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSMS.CanGenerate = False
        Me.btnSMS.ClearAfterSaving = True
        Me.btnSMS.CommandText = ""
        Me.btnSMS.ControlCaption = "&Save Record"
        Me.btnSMS.DeleteSQL = ""
        Me.btnSMS.DeleteSQLClauseControl = Nothing
        Me.btnSMS.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSMS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMS.ForeColor = System.Drawing.Color.White
        Me.btnSMS.frmContainingFunction = Nothing
        Me.btnSMS.GenSQLUsingTable = ""
        Me.btnSMS.GrdView = Nothing
        Me.btnSMS.HistoryBook = ""
        Me.btnSMS.HoverControl = Me.lblHoverControl
        Me.btnSMS.HoverImage = Nothing
        Me.btnSMS.HoverMessage = "Click to send sms."
        Me.btnSMS.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.btnSMS.InsertOrUpdate = True
        Me.btnSMS.LeaveImage = Nothing
        Me.btnSMS.Location = New System.Drawing.Point(141, 525)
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
        Me.btnSMS.Size = New System.Drawing.Size(128, 53)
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
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnClose.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnClose.AutoNumberGrid = True
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnClose.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnClose.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.btnClose.CanGenerate = False
        Me.btnClose.ClearAfterSaving = True
        Me.btnClose.CommandText = ""
        Me.btnClose.ControlCaption = "&Save Record"
        Me.btnClose.DeleteSQL = ""
        Me.btnClose.DeleteSQLClauseControl = Nothing
        Me.btnClose.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.frm = Me
        Me.btnClose.frmContainingFunction = Nothing
        Me.btnClose.GenSQLUsingTable = ""
        Me.btnClose.GrdView = Nothing
        Me.btnClose.HistoryBook = ""
        Me.btnClose.HoverControl = Me.lblHoverControl
        Me.btnClose.HoverImage = Nothing
        Me.btnClose.HoverMessage = "Hit To Close The Window"
        Me.btnClose.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.btnClose.InsertOrUpdate = True
        Me.btnClose.LeaveImage = Nothing
        Me.btnClose.Location = New System.Drawing.Point(276, 543)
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
        Me.btnClose.Size = New System.Drawing.Size(135, 36)
        Me.btnClose.SQL4DataManipulation = Nothing
        Me.btnClose.TabIndex = 4
        Me.btnClose.TableName = ""
        Me.btnClose.TestB4InsertSQL = False
        Me.btnClose.Text = "C&lose"
        Me.btnClose.ToolTipBallon = True
        Me.btnClose.ToolTipValue = ""
        Me.btnClose.UpdateCaption = "&Update Record"
        Me.btnClose.UserWhereClauseFromGrid4Delete = False
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.WhereClause4Update = ""
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(362, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(443, 46)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(162, 146)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 14)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Enter Message"
        '
        'btnDraft
        '
        Me.btnDraft.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnDraft.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnDraft.AutoNumberGrid = True
        Me.btnDraft.BackgroundImage = CType(resources.GetObject("btnDraft.BackgroundImage"), System.Drawing.Image)
        Me.btnDraft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDraft.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnDraft.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnDraft.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDraft.CanGenerate = False
        Me.btnDraft.ClearAfterSaving = True
        Me.btnDraft.CommandText = ""
        Me.btnDraft.ControlCaption = "&Save Record"
        Me.btnDraft.DeleteSQL = ""
        Me.btnDraft.DeleteSQLClauseControl = Nothing
        Me.btnDraft.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnDraft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDraft.ForeColor = System.Drawing.Color.White
        Me.btnDraft.frmContainingFunction = Nothing
        Me.btnDraft.GenSQLUsingTable = ""
        Me.btnDraft.GrdView = Nothing
        Me.btnDraft.HistoryBook = ""
        Me.btnDraft.HoverControl = Me.lblHoverControl
        Me.btnDraft.HoverImage = Nothing
        Me.btnDraft.HoverMessage = "Hit to save message as draft"
        Me.btnDraft.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.btnDraft.InsertOrUpdate = True
        Me.btnDraft.LeaveImage = Nothing
        Me.btnDraft.Location = New System.Drawing.Point(8, 502)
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
        Me.btnDraft.Size = New System.Drawing.Size(127, 36)
        Me.btnDraft.SQL4DataManipulation = Nothing
        Me.btnDraft.TabIndex = 5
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
        'btnImport
        '
        Me.btnImport.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnImport.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnImport.AutoNumberGrid = True
        Me.btnImport.AutoSize = True
        Me.btnImport.BackgroundImage = CType(resources.GetObject("btnImport.BackgroundImage"), System.Drawing.Image)
        Me.btnImport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnImport.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnImport.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnImport.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnImport.CanGenerate = False
        Me.btnImport.ClearAfterSaving = True
        Me.btnImport.CommandText = ""
        Me.btnImport.ControlCaption = "&Save Record"
        Me.btnImport.DeleteSQL = ""
        Me.btnImport.DeleteSQLClauseControl = Nothing
        Me.btnImport.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnImport.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport.ForeColor = System.Drawing.Color.White
        Me.btnImport.frmContainingFunction = Nothing
        Me.btnImport.GenSQLUsingTable = ""
        Me.btnImport.GrdView = Nothing
        Me.btnImport.HistoryBook = ""
        Me.btnImport.HoverControl = Me.lblHoverControl
        Me.btnImport.HoverImage = Nothing
        Me.btnImport.HoverMessage = "Hit to load sms from Address book"
        Me.btnImport.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.btnImport.InsertOrUpdate = True
        Me.btnImport.LeaveImage = Nothing
        Me.btnImport.Location = New System.Drawing.Point(505, 131)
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
        Me.btnImport.Size = New System.Drawing.Size(148, 36)
        Me.btnImport.SQL4DataManipulation = Nothing
        Me.btnImport.TabIndex = 13
        Me.btnImport.TableName = ""
        Me.btnImport.TestB4InsertSQL = False
        Me.btnImport.Text = "&Import Address book"
        Me.btnImport.ToolTipBallon = True
        Me.btnImport.ToolTipValue = ""
        Me.btnImport.UpdateCaption = "&Update Record"
        Me.btnImport.UserWhereClauseFromGrid4Delete = False
        Me.btnImport.UseVisualStyleBackColor = True
        Me.btnImport.WhereClause4Update = ""
        '
        'btnImport4rmSystem
        '
        Me.btnImport4rmSystem.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnImport4rmSystem.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnImport4rmSystem.AutoNumberGrid = True
        Me.btnImport4rmSystem.AutoSize = True
        Me.btnImport4rmSystem.BackgroundImage = CType(resources.GetObject("btnImport4rmSystem.BackgroundImage"), System.Drawing.Image)
        Me.btnImport4rmSystem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnImport4rmSystem.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnImport4rmSystem.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnImport4rmSystem.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnImport4rmSystem.CanGenerate = False
        Me.btnImport4rmSystem.ClearAfterSaving = True
        Me.btnImport4rmSystem.CommandText = ""
        Me.btnImport4rmSystem.ControlCaption = "&Save Record"
        Me.btnImport4rmSystem.DeleteSQL = ""
        Me.btnImport4rmSystem.DeleteSQLClauseControl = Nothing
        Me.btnImport4rmSystem.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnImport4rmSystem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport4rmSystem.ForeColor = System.Drawing.Color.White
        Me.btnImport4rmSystem.frmContainingFunction = Nothing
        Me.btnImport4rmSystem.GenSQLUsingTable = ""
        Me.btnImport4rmSystem.GrdView = Nothing
        Me.btnImport4rmSystem.HistoryBook = ""
        Me.btnImport4rmSystem.HoverControl = Nothing
        Me.btnImport4rmSystem.HoverImage = Nothing
        Me.btnImport4rmSystem.HoverMessage = "Hit to load sms from system."
        Me.btnImport4rmSystem.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.btnImport4rmSystem.InsertOrUpdate = True
        Me.btnImport4rmSystem.LeaveImage = Nothing
        Me.btnImport4rmSystem.Location = New System.Drawing.Point(656, 131)
        Me.btnImport4rmSystem.Method2InvokeAfterDelete = ""
        Me.btnImport4rmSystem.Method2InvokeAfterInsert = "Print_Report"
        Me.btnImport4rmSystem.Method2InvokeAfterUpdate = ""
        Me.btnImport4rmSystem.Method2InvokeOnDelete = ""
        Me.btnImport4rmSystem.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnImport4rmSystem.Method2InvokeOnUpdate = ""
        Me.btnImport4rmSystem.Name = "btnImport4rmSystem"
        Me.btnImport4rmSystem.ProcessStatus = ""
        Me.btnImport4rmSystem.ReLoadData = True
        Me.btnImport4rmSystem.SetButton2Standard = True
        Me.btnImport4rmSystem.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnImport4rmSystem.ShowGridFillStatus = False
        Me.btnImport4rmSystem.Size = New System.Drawing.Size(149, 36)
        Me.btnImport4rmSystem.SQL4DataManipulation = Nothing
        Me.btnImport4rmSystem.TabIndex = 14
        Me.btnImport4rmSystem.TableName = ""
        Me.btnImport4rmSystem.TestB4InsertSQL = False
        Me.btnImport4rmSystem.Text = "Import &User Contacts"
        Me.btnImport4rmSystem.ToolTipBallon = True
        Me.btnImport4rmSystem.ToolTipValue = ""
        Me.btnImport4rmSystem.UpdateCaption = "&Update Record"
        Me.btnImport4rmSystem.UserWhereClauseFromGrid4Delete = False
        Me.btnImport4rmSystem.UseVisualStyleBackColor = True
        Me.btnImport4rmSystem.WhereClause4Update = ""
        '
        'btnSchedule
        '
        Me.btnSchedule.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSchedule.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSchedule.AutoNumberGrid = True
        Me.btnSchedule.BackgroundImage = CType(resources.GetObject("btnSchedule.BackgroundImage"), System.Drawing.Image)
        Me.btnSchedule.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSchedule.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSchedule.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSchedule.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSchedule.CanGenerate = False
        Me.btnSchedule.ClearAfterSaving = True
        Me.btnSchedule.CommandText = ""
        Me.btnSchedule.ControlCaption = "&Save Record"
        Me.btnSchedule.DeleteSQL = ""
        Me.btnSchedule.DeleteSQLClauseControl = Nothing
        Me.btnSchedule.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSchedule.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSchedule.ForeColor = System.Drawing.Color.White
        Me.btnSchedule.frmContainingFunction = Nothing
        Me.btnSchedule.GenSQLUsingTable = ""
        Me.btnSchedule.GrdView = Nothing
        Me.btnSchedule.HistoryBook = ""
        Me.btnSchedule.HoverControl = Me.lblHoverControl
        Me.btnSchedule.HoverImage = Nothing
        Me.btnSchedule.HoverMessage = "Hit to schedule sms"
        Me.btnSchedule.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.btnSchedule.InsertOrUpdate = True
        Me.btnSchedule.LeaveImage = Nothing
        Me.btnSchedule.Location = New System.Drawing.Point(276, 461)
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
        Me.btnSchedule.Size = New System.Drawing.Size(135, 36)
        Me.btnSchedule.SQL4DataManipulation = Nothing
        Me.btnSchedule.TabIndex = 8
        Me.btnSchedule.TableName = ""
        Me.btnSchedule.TestB4InsertSQL = False
        Me.btnSchedule.Text = "Sc&hedule  Message"
        Me.btnSchedule.ToolTipBallon = True
        Me.btnSchedule.ToolTipValue = ""
        Me.btnSchedule.UpdateCaption = "&Update Record"
        Me.btnSchedule.UserWhereClauseFromGrid4Delete = False
        Me.btnSchedule.UseVisualStyleBackColor = True
        Me.btnSchedule.WhereClause4Update = ""
        '
        'lblCounter
        '
        Me.lblCounter.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblCounter.AutoSize = True
        Me.lblCounter.BackColor = System.Drawing.Color.Transparent
        Me.lblCounter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter.Location = New System.Drawing.Point(157, 461)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(92, 14)
        Me.lblCounter.TabIndex = 51
        Me.lblCounter.Text = "Message Details"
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
        Me.chkValidate.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkValidate.HoverControl = Me.lblHoverControl
        Me.chkValidate.HoverMessage = ""
        Me.chkValidate.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.chkValidate.Location = New System.Drawing.Point(145, 482)
        Me.chkValidate.Name = "chkValidate"
        Me.chkValidate.NoClearStatus = False
        Me.chkValidate.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkValidate.SetOnCheckedControl1 = Nothing
        Me.chkValidate.SetOnCheckedControl2 = Nothing
        Me.chkValidate.SetOnCheckedTextValue = ""
        Me.chkValidate.SetOnUnCheckedControl1 = Nothing
        Me.chkValidate.SetOnUnCheckedControl2 = Nothing
        Me.chkValidate.SetOnUnCheckedTextValue = ""
        Me.chkValidate.Size = New System.Drawing.Size(126, 18)
        Me.chkValidate.TabIndex = 52
        Me.chkValidate.Text = "Validate My Mobile"
        Me.chkValidate.ToolTipBallon = True
        Me.chkValidate.ToolTipValue = ""
        Me.chkValidate.UnCheckedLabel = ""
        Me.chkValidate.UseEnterKey4Tab = False
        Me.chkValidate.UseVisualStyleBackColor = False
        '
        'btnExtract
        '
        Me.btnExtract.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnExtract.AutoNumberGrid = True
        Me.btnExtract.BackgroundImage = CType(resources.GetObject("btnExtract.BackgroundImage"), System.Drawing.Image)
        Me.btnExtract.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExtract.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnExtract.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnExtract.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnExtract.CanGenerate = False
        Me.btnExtract.ClearAfterSaving = True
        Me.btnExtract.CommandText = ""
        Me.btnExtract.ControlCaption = "&Save Record"
        Me.btnExtract.DeleteSQL = ""
        Me.btnExtract.DeleteSQLClauseControl = Nothing
        Me.btnExtract.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnExtract.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExtract.ForeColor = System.Drawing.Color.White
        Me.btnExtract.frmContainingFunction = Nothing
        Me.btnExtract.GenSQLUsingTable = ""
        Me.btnExtract.GrdView = Nothing
        Me.btnExtract.HistoryBook = ""
        Me.btnExtract.HoverControl = Me.lblHoverControl
        Me.btnExtract.HoverImage = Nothing
        Me.btnExtract.HoverMessage = "Hit To Find Record"
        Me.btnExtract.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnExtract.InsertOrUpdate = True
        Me.btnExtract.LeaveImage = Nothing
        Me.btnExtract.Location = New System.Drawing.Point(740, 84)
        Me.btnExtract.Method2InvokeAfterDelete = ""
        Me.btnExtract.Method2InvokeAfterInsert = "Print_Report"
        Me.btnExtract.Method2InvokeAfterUpdate = ""
        Me.btnExtract.Method2InvokeOnDelete = ""
        Me.btnExtract.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnExtract.Method2InvokeOnUpdate = ""
        Me.btnExtract.Name = "btnExtract"
        Me.btnExtract.ProcessStatus = ""
        Me.btnExtract.ReLoadData = True
        Me.btnExtract.SetButton2Standard = True
        Me.btnExtract.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SearchImageButton
        Me.btnExtract.ShowGridFillStatus = False
        Me.btnExtract.Size = New System.Drawing.Size(67, 44)
        Me.btnExtract.SQL4DataManipulation = Nothing
        Me.btnExtract.TabIndex = 11
        Me.btnExtract.TableName = ""
        Me.btnExtract.TestB4InsertSQL = False
        Me.btnExtract.Text = "&Extract"
        Me.btnExtract.ToolTipBallon = True
        Me.btnExtract.ToolTipValue = ""
        Me.btnExtract.UpdateCaption = "&Update Record"
        Me.btnExtract.UserWhereClauseFromGrid4Delete = False
        Me.btnExtract.UseVisualStyleBackColor = True
        Me.btnExtract.WhereClause4Update = ""
        '
        'btnLoadText
        '
        Me.btnLoadText.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnLoadText.AutoNumberGrid = True
        Me.btnLoadText.BackgroundImage = CType(resources.GetObject("btnLoadText.BackgroundImage"), System.Drawing.Image)
        Me.btnLoadText.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLoadText.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnLoadText.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnLoadText.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnLoadText.CanGenerate = False
        Me.btnLoadText.ClearAfterSaving = True
        Me.btnLoadText.CommandText = ""
        Me.btnLoadText.ControlCaption = "&Save Record"
        Me.btnLoadText.DeleteSQL = ""
        Me.btnLoadText.DeleteSQLClauseControl = Nothing
        Me.btnLoadText.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnLoadText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadText.ForeColor = System.Drawing.Color.White
        Me.btnLoadText.frmContainingFunction = Nothing
        Me.btnLoadText.GenSQLUsingTable = ""
        Me.btnLoadText.GrdView = Nothing
        Me.btnLoadText.HistoryBook = ""
        Me.btnLoadText.HoverControl = Me.lblHoverControl
        Me.btnLoadText.HoverImage = Nothing
        Me.btnLoadText.HoverMessage = "Hit to load sms from text file"
        Me.btnLoadText.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.btnLoadText.InsertOrUpdate = True
        Me.btnLoadText.LeaveImage = Nothing
        Me.btnLoadText.Location = New System.Drawing.Point(311, 132)
        Me.btnLoadText.Method2InvokeAfterDelete = ""
        Me.btnLoadText.Method2InvokeAfterInsert = "Print_Report"
        Me.btnLoadText.Method2InvokeAfterUpdate = ""
        Me.btnLoadText.Method2InvokeOnDelete = ""
        Me.btnLoadText.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnLoadText.Method2InvokeOnUpdate = ""
        Me.btnLoadText.Name = "btnLoadText"
        Me.btnLoadText.ProcessStatus = ""
        Me.btnLoadText.ReLoadData = True
        Me.btnLoadText.SetButton2Standard = True
        Me.btnLoadText.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnLoadText.ShowGridFillStatus = False
        Me.btnLoadText.Size = New System.Drawing.Size(189, 35)
        Me.btnLoadText.SQL4DataManipulation = Nothing
        Me.btnLoadText.TabIndex = 12
        Me.btnLoadText.TableName = ""
        Me.btnLoadText.TestB4InsertSQL = False
        Me.btnLoadText.Text = "&Load Mobile From Text File"
        Me.btnLoadText.ToolTipBallon = True
        Me.btnLoadText.ToolTipValue = ""
        Me.btnLoadText.UpdateCaption = "&Update Record"
        Me.btnLoadText.UserWhereClauseFromGrid4Delete = False
        Me.btnLoadText.UseVisualStyleBackColor = True
        Me.btnLoadText.WhereClause4Update = ""
        '
        'btnSendViaModem
        '
        Me.btnSendViaModem.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSendViaModem.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSendViaModem.AutoNumberGrid = True
        Me.btnSendViaModem.BackgroundImage = CType(resources.GetObject("btnSendViaModem.BackgroundImage"), System.Drawing.Image)
        Me.btnSendViaModem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSendViaModem.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSendViaModem.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSendViaModem.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSendViaModem.CanGenerate = False
        Me.btnSendViaModem.ClearAfterSaving = True
        Me.btnSendViaModem.CommandText = ""
        Me.btnSendViaModem.ControlCaption = "&Save Record"
        Me.btnSendViaModem.DeleteSQL = ""
        Me.btnSendViaModem.DeleteSQLClauseControl = Nothing
        Me.btnSendViaModem.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSendViaModem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendViaModem.ForeColor = System.Drawing.Color.White
        Me.btnSendViaModem.frmContainingFunction = Nothing
        Me.btnSendViaModem.GenSQLUsingTable = ""
        Me.btnSendViaModem.GrdView = Nothing
        Me.btnSendViaModem.HistoryBook = ""
        Me.btnSendViaModem.HoverControl = Me.lblHoverControl
        Me.btnSendViaModem.HoverImage = Nothing
        Me.btnSendViaModem.HoverMessage = "Hit to send sms via internet route"
        Me.btnSendViaModem.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface Using GSM Modem"
        Me.btnSendViaModem.InsertOrUpdate = True
        Me.btnSendViaModem.LeaveImage = Nothing
        Me.btnSendViaModem.Location = New System.Drawing.Point(8, 461)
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
        Me.btnSendViaModem.Size = New System.Drawing.Size(127, 36)
        Me.btnSendViaModem.SQL4DataManipulation = Nothing
        Me.btnSendViaModem.TabIndex = 9
        Me.btnSendViaModem.TableName = ""
        Me.btnSendViaModem.TestB4InsertSQL = False
        Me.btnSendViaModem.Text = "Send Via I&nternet"
        Me.btnSendViaModem.ToolTipBallon = True
        Me.btnSendViaModem.ToolTipValue = ""
        Me.btnSendViaModem.UpdateCaption = "&Update Record"
        Me.btnSendViaModem.UserWhereClauseFromGrid4Delete = False
        Me.btnSendViaModem.UseVisualStyleBackColor = True
        Me.btnSendViaModem.WhereClause4Update = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkFormatWithZip)
        Me.GroupBox1.Controls.Add(Me.txtSimNumber)
        Me.GroupBox1.Controls.Add(Me.cboPortname)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnSendViaModem)
        Me.GroupBox1.Controls.Add(Me.lblHoverControl)
        Me.GroupBox1.Controls.Add(Me.btnLoadText)
        Me.GroupBox1.Controls.Add(Me.btnExtract)
        Me.GroupBox1.Controls.Add(Me.chkValidate)
        Me.GroupBox1.Controls.Add(Me.lblCounter)
        Me.GroupBox1.Controls.Add(Me.btnSchedule)
        Me.GroupBox1.Controls.Add(Me.btnImport4rmSystem)
        Me.GroupBox1.Controls.Add(Me.btnImport)
        Me.GroupBox1.Controls.Add(Me.btnDraft)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.btnSMS)
        Me.GroupBox1.Controls.Add(Me.btnClear)
        Me.GroupBox1.Controls.Add(Me.txtmobile)
        Me.GroupBox1.Controls.Add(Me.txtmsg)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(813, 584)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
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
        Me.chkFormatWithZip.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkFormatWithZip.HoverControl = Nothing
        Me.chkFormatWithZip.HoverMessage = "Determines Whether Mobile Numbers Would Be Validated"
        Me.chkFormatWithZip.HoverMessageLeave = "Single/Few SMS Interface."
        Me.chkFormatWithZip.Location = New System.Drawing.Point(145, 506)
        Me.chkFormatWithZip.Name = "chkFormatWithZip"
        Me.chkFormatWithZip.NoClearStatus = False
        Me.chkFormatWithZip.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkFormatWithZip.SetOnCheckedControl1 = Nothing
        Me.chkFormatWithZip.SetOnCheckedControl2 = Nothing
        Me.chkFormatWithZip.SetOnCheckedTextValue = ""
        Me.chkFormatWithZip.SetOnUnCheckedControl1 = Nothing
        Me.chkFormatWithZip.SetOnUnCheckedControl2 = Nothing
        Me.chkFormatWithZip.SetOnUnCheckedTextValue = ""
        Me.chkFormatWithZip.Size = New System.Drawing.Size(209, 18)
        Me.chkFormatWithZip.TabIndex = 74
        Me.chkFormatWithZip.Text = "Format Mobile With Your Zipcode"
        Me.chkFormatWithZip.ToolTipBallon = True
        Me.chkFormatWithZip.ToolTipValue = ""
        Me.chkFormatWithZip.UnCheckedLabel = ""
        Me.chkFormatWithZip.UseEnterKey4Tab = False
        Me.chkFormatWithZip.UseVisualStyleBackColor = False
        '
        'txtSimNumber
        '
        Me.txtSimNumber.AllowCaption = False
        Me.txtSimNumber.AllowFormating = False
        Me.txtSimNumber.Authenticate = False
        Me.txtSimNumber.AuthenticateMsg = "Required data have not being entered"
        Me.txtSimNumber.AutoSeachSeperator = "///???\\\"
        Me.txtSimNumber.BackColor = System.Drawing.Color.White
        Me.txtSimNumber.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSimNumber.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSimNumber.BaseField = ""
        Me.txtSimNumber.BaseSQL4Unique = ""
        Me.txtSimNumber.BaseSQL4UniqueRestricted = ""
        Me.txtSimNumber.BaseSQL4UniqueTabbed = False
        Me.txtSimNumber.CaptionMsg = ""
        Me.txtSimNumber.Control2Change = Nothing
        Me.txtSimNumber.ControlObjectDisplayCaption = Nothing
        Me.txtSimNumber.ConvertToDisplayWord = Nothing
        Me.txtSimNumber.Currency = ""
        Me.txtSimNumber.DecryptPassword = False
        Me.txtSimNumber.dotSide = ""
        Me.txtSimNumber.EnableEnterSearch = False
        Me.txtSimNumber.EncryptPassword = False
        Me.txtSimNumber.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSimNumber.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtSimNumber.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtSimNumber.FontOnPassword = Nothing
        Me.txtSimNumber.FontOnUsername = Nothing
        Me.txtSimNumber.FormatString = "{0:N}"
        Me.txtSimNumber.GrdView = Nothing
        Me.txtSimNumber.HoldingFilePath = False
        Me.txtSimNumber.HoverControl = Me.lblHoverControl
        Me.txtSimNumber.HoverMessage = "Enter Number To Extract"
        Me.txtSimNumber.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.txtSimNumber.Location = New System.Drawing.Point(29, 63)
        Me.txtSimNumber.Name = "txtSimNumber"
        Me.txtSimNumber.NoClearStatus = False
        Me.txtSimNumber.PasswordCaption = "Enter Password"
        Me.txtSimNumber.ReadOnly = True
        Me.txtSimNumber.SaveOnPressEnter = False
        Me.txtSimNumber.SearchAutoComplete = ""
        Me.txtSimNumber.SearchAutoCompleteAllow = False
        Me.txtSimNumber.Size = New System.Drawing.Size(48, 22)
        Me.txtSimNumber.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSimNumber.SQLStore = ""
        Me.txtSimNumber.SQLTag = ""
        Me.txtSimNumber.TabIndex = 73
        Me.txtSimNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSimNumber.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSimNumber.ToolTipBallon = True
        Me.txtSimNumber.ToolTipValue = ""
        Me.txtSimNumber.UndoCurrencyFormat = False
        Me.txtSimNumber.UseEnterKey4Tab = False
        Me.txtSimNumber.UsernameCaption = "Enter Username"
        Me.txtSimNumber.ValueErrorMsg = ""
        Me.txtSimNumber.ValueIsUnique = False
        '
        'cboPortname
        '
        Me.cboPortname.AllowCaption = False
        Me.cboPortname.AssociateControl = Me.txtSimNumber
        Me.cboPortname.Authenticate = True
        Me.cboPortname.AuthenticateMsg = "You have not selected GSM PORT"
        Me.cboPortname.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboPortname.BackColorLostFocused = System.Drawing.Color.White
        Me.cboPortname.BaseField = ""
        Me.cboPortname.BaseSQL4Unique = ""
        Me.cboPortname.BaseSQL4UniqueRestricted = ""
        Me.cboPortname.BaseSQL4UniqueTabbed = False
        Me.cboPortname.CaptionMsg = ""
        Me.cboPortname.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboPortname.ClearItemList = False
        Me.cboPortname.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboPortname.CommandText = "select portname,simNumber from gsmports where recordStatus=0"
        Me.cboPortname.ControlObjectDisplayCaption = Nothing
        Me.cboPortname.EnableEnterSearch = False
        Me.cboPortname.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboPortname.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPortname.FormattingEnabled = True
        Me.cboPortname.GrdView = Nothing
        Me.cboPortname.HideAsscoiatedControl = True
        Me.cboPortname.HoverControl = Nothing
        Me.cboPortname.HoverMessage = ""
        Me.cboPortname.HoverMessageLeave = ""
        Me.cboPortname.Location = New System.Drawing.Point(129, 39)
        Me.cboPortname.Max_Number = 2147483647
        Me.cboPortname.Name = "cboPortname"
        Me.cboPortname.NoClearStatus = False
        Me.cboPortname.Number_Step = 1
        Me.cboPortname.PopulateControl = Nothing
        Me.cboPortname.PopulateControlx = Nothing
        Me.cboPortname.PopulateGridOnClick = False
        Me.cboPortname.RefreshAfterSave = False
        Me.cboPortname.RefreshAfterUpdate = False
        Me.cboPortname.SaveOnPressEnter = False
        Me.cboPortname.SelectOnly = True
        Me.cboPortname.SelectOnlyColor = System.Drawing.Color.WhiteSmoke
        Me.cboPortname.Size = New System.Drawing.Size(150, 22)
        Me.cboPortname.SQLTag = ""
        Me.cboPortname.TabIndex = 10
        Me.cboPortname.Tag = "portname"
        Me.cboPortname.ToolTipBallon = True
        Me.cboPortname.ToolTipValue = ""
        Me.cboPortname.UseEnterKey4Tab = False
        Me.cboPortname.UseFirstAssociatedControl = False
        Me.cboPortname.ValueErrorMsg = ""
        Me.cboPortname.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 15)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "GSM Portname *:"
        '
        'SMSViaModem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 587)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = True
        Me.Name = "SMSViaModem"
        Me.ShowIcon = True
        Me.Text = "SMS Via GSM Modem"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLast As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents lblHoverControl As System.Windows.Forms.Label
    Friend WithEvents txtFirst As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents chkLast As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents chkFirst As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents cnkWhole As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents txtmsg As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtmobile As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnClear As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSMS As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnClose As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnDraft As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnImport As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnImport4rmSystem As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSchedule As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents lblCounter As System.Windows.Forms.Label
    Friend WithEvents chkValidate As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents btnExtract As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnLoadText As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSendViaModem As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboPortname As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSimNumber As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents chkFormatWithZip As SMS_Blast_Tool_8._0.NorvinixCheckBox
End Class
