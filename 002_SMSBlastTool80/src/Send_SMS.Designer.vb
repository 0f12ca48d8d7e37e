<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Send_SMS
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Send_SMS))
        Me.txtName = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.lblHoverControl = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtmsg = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtmobile = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.btnClear = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnDirectSMSBlast = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtUserName = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.btnLogin = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnDraft = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnImport = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnSchedule = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.lblCounter = New System.Windows.Forms.Label()
        Me.chkValidate = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.cboBlastSpeed = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.lblBlastSpeed = New System.Windows.Forms.Label()
        Me.SMSBlastTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkLive = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.chkFormatWithZip = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.chkmsgOption = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.btnSendViaModem = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnLoadText = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnExtract = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnWaitingApproval = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnImport4rmSystem = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtLast = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtFirst = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.chkLast = New SMS_Blast_Tool_8._0.NorvinixRadioButton()
        Me.chkFirst = New SMS_Blast_Tool_8._0.NorvinixRadioButton()
        Me.cnkWhole = New SMS_Blast_Tool_8._0.NorvinixRadioButton()
        Me.btnAutoSMSBlast = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.txtName.HoverMessage = "Enter Alpha Tag"
        Me.txtName.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.txtName.Location = New System.Drawing.Point(107, 83)
        Me.txtName.MaxLength = 11
        Me.txtName.Name = "txtName"
        Me.txtName.NoClearStatus = True
        Me.txtName.PasswordCaption = "Enter Password"
        Me.txtName.SaveOnPressEnter = False
        Me.txtName.SearchAutoComplete = ""
        Me.txtName.SearchAutoCompleteAllow = False
        Me.txtName.Size = New System.Drawing.Size(150, 22)
        Me.txtName.SQLStore = ""
        Me.txtName.SQLTag = ""
        Me.txtName.TabIndex = 9
        Me.txtName.ToolTipBallon = True
        Me.txtName.ToolTipValue = ""
        Me.txtName.UndoCurrencyFormat = False
        Me.txtName.UseEnterKey4Tab = False
        Me.txtName.UsernameCaption = "Enter Username"
        Me.txtName.ValueErrorMsg = ""
        Me.txtName.ValueIsUnique = False
        '
        'lblHoverControl
        '
        Me.lblHoverControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHoverControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoverControl.ForeColor = System.Drawing.Color.Black
        Me.lblHoverControl.Location = New System.Drawing.Point(14, 9)
        Me.lblHoverControl.Name = "lblHoverControl"
        Me.lblHoverControl.Size = New System.Drawing.Size(846, 19)
        Me.lblHoverControl.TabIndex = 0
        Me.lblHoverControl.Text = "Complete Bulk SMS Super Blaster Interface"
        Me.lblHoverControl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHoverControl.UseMnemonic = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 14)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Sender's Name"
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
        Me.txtmsg.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmsg.FontOnNone = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmsg.FontOnPassword = Nothing
        Me.txtmsg.FontOnUsername = Nothing
        Me.txtmsg.FormatString = "{0:N}"
        Me.txtmsg.GrdView = Nothing
        Me.txtmsg.HoldingFilePath = False
        Me.txtmsg.HoverControl = Me.lblHoverControl
        Me.txtmsg.HoverMessage = "Enter Your Message"
        Me.txtmsg.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.txtmsg.Location = New System.Drawing.Point(8, 198)
        Me.txtmsg.Multiline = True
        Me.txtmsg.Name = "txtmsg"
        Me.txtmsg.NoClearStatus = False
        Me.txtmsg.PasswordCaption = "Enter Password"
        Me.txtmsg.SaveOnPressEnter = False
        Me.txtmsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmsg.SearchAutoComplete = ""
        Me.txtmsg.SearchAutoCompleteAllow = False
        Me.txtmsg.Size = New System.Drawing.Size(488, 259)
        Me.txtmsg.SQLStore = ""
        Me.txtmsg.SQLTag = ""
        Me.txtmsg.TabIndex = 0
        Me.txtmsg.Tag = "1"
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
        Me.txtmobile.AutoSeachSeperator = "///???\\\\\\"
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
        Me.txtmobile.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobile.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobile.FontOnPassword = Nothing
        Me.txtmobile.FontOnUsername = Nothing
        Me.txtmobile.FormatString = "{0:N}"
        Me.txtmobile.GrdView = Nothing
        Me.txtmobile.HoldingFilePath = False
        Me.txtmobile.HoverControl = Me.lblHoverControl
        Me.txtmobile.HoverMessage = "Enter Mobile Numbers Seperated With Commas"
        Me.txtmobile.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.txtmobile.Location = New System.Drawing.Point(503, 198)
        Me.txtmobile.Multiline = True
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.NoClearStatus = False
        Me.txtmobile.PasswordCaption = "Enter Password"
        Me.txtmobile.SaveOnPressEnter = False
        Me.txtmobile.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmobile.SearchAutoComplete = ""
        Me.txtmobile.SearchAutoCompleteAllow = False
        Me.txtmobile.Size = New System.Drawing.Size(359, 372)
        Me.txtmobile.SQLStore = ""
        Me.txtmobile.SQLTag = ""
        Me.txtmobile.TabIndex = 1
        Me.txtmobile.Tag = "1"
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
        Me.btnClear.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnClear.InsertOrUpdate = True
        Me.btnClear.LeaveImage = Nothing
        Me.btnClear.Location = New System.Drawing.Point(5, 534)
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
        Me.btnClear.Size = New System.Drawing.Size(115, 36)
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
        'btnDirectSMSBlast
        '
        Me.btnDirectSMSBlast.AccessibleName = "1"
        Me.btnDirectSMSBlast.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnDirectSMSBlast.AutoNumberGrid = True
        Me.btnDirectSMSBlast.BackgroundImage = CType(resources.GetObject("btnDirectSMSBlast.BackgroundImage"), System.Drawing.Image)
        Me.btnDirectSMSBlast.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDirectSMSBlast.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDirectSMSBlast.CanGenerate = False
        Me.btnDirectSMSBlast.ClearAfterSaving = True
        Me.btnDirectSMSBlast.CommandText = ""
        Me.btnDirectSMSBlast.ControlCaption = "&Save Record"
        Me.btnDirectSMSBlast.DeleteSQL = ""
        Me.btnDirectSMSBlast.DeleteSQLClauseControl = Nothing
        Me.btnDirectSMSBlast.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDirectSMSBlast.ForeColor = System.Drawing.Color.White
        Me.btnDirectSMSBlast.frmContainingFunction = Nothing
        Me.btnDirectSMSBlast.GenSQLUsingTable = ""
        Me.btnDirectSMSBlast.GrdView = Nothing
        Me.btnDirectSMSBlast.HistoryBook = ""
        Me.btnDirectSMSBlast.HoverControl = Me.lblHoverControl
        Me.btnDirectSMSBlast.HoverImage = Nothing
        Me.btnDirectSMSBlast.HoverMessage = "Click to send sms."
        Me.btnDirectSMSBlast.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnDirectSMSBlast.InsertOrUpdate = True
        Me.btnDirectSMSBlast.LeaveImage = Nothing
        Me.btnDirectSMSBlast.Location = New System.Drawing.Point(126, 533)
        Me.btnDirectSMSBlast.Method2InvokeAfterDelete = ""
        Me.btnDirectSMSBlast.Method2InvokeAfterInsert = "Print_Report"
        Me.btnDirectSMSBlast.Method2InvokeAfterUpdate = ""
        Me.btnDirectSMSBlast.Method2InvokeOnDelete = ""
        Me.btnDirectSMSBlast.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnDirectSMSBlast.Method2InvokeOnUpdate = ""
        Me.btnDirectSMSBlast.Name = "btnDirectSMSBlast"
        Me.btnDirectSMSBlast.ProcessStatus = ""
        Me.btnDirectSMSBlast.ReLoadData = True
        Me.btnDirectSMSBlast.SetButton2Standard = True
        Me.btnDirectSMSBlast.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnDirectSMSBlast.ShowGridFillStatus = False
        Me.btnDirectSMSBlast.Size = New System.Drawing.Size(131, 36)
        Me.btnDirectSMSBlast.SQL4DataManipulation = Nothing
        Me.btnDirectSMSBlast.TabIndex = 2
        Me.btnDirectSMSBlast.TableName = ""
        Me.btnDirectSMSBlast.TestB4InsertSQL = False
        Me.btnDirectSMSBlast.Text = "Direct SMS Blast"
        Me.btnDirectSMSBlast.ToolTipBallon = True
        Me.btnDirectSMSBlast.ToolTipValue = ""
        Me.btnDirectSMSBlast.UpdateCaption = "&Update Record"
        Me.btnDirectSMSBlast.UserWhereClauseFromGrid4Delete = False
        Me.btnDirectSMSBlast.UseVisualStyleBackColor = True
        Me.btnDirectSMSBlast.WhereClause4Update = ""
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
        Me.btnClose.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnClose.InsertOrUpdate = True
        Me.btnClose.LeaveImage = Nothing
        Me.btnClose.Location = New System.Drawing.Point(383, 534)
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
        Me.btnClose.Size = New System.Drawing.Size(114, 36)
        Me.btnClose.SQL4DataManipulation = Nothing
        Me.btnClose.TabIndex = 12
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
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(420, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(438, 65)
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
        Me.Label3.Location = New System.Drawing.Point(179, 177)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 14)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Enter Message"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 13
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
        Me.txtUserName.BackColorGotFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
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
        Me.txtUserName.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.txtUserName.Location = New System.Drawing.Point(107, 44)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.NoClearStatus = True
        Me.txtUserName.PasswordCaption = "Enter Password"
        Me.txtUserName.ReadOnly = True
        Me.txtUserName.SaveOnPressEnter = False
        Me.txtUserName.SearchAutoComplete = ""
        Me.txtUserName.SearchAutoCompleteAllow = False
        Me.txtUserName.Size = New System.Drawing.Size(150, 22)
        Me.txtUserName.SQLStore = ""
        Me.txtUserName.SQLTag = ""
        Me.txtUserName.TabIndex = 0
        Me.txtUserName.ToolTipBallon = True
        Me.txtUserName.ToolTipValue = ""
        Me.txtUserName.UndoCurrencyFormat = False
        Me.txtUserName.UseEnterKey4Tab = False
        Me.txtUserName.UsernameCaption = "Enter Username"
        Me.txtUserName.ValueErrorMsg = ""
        Me.txtUserName.ValueIsUnique = False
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
        Me.btnLogin.HoverMessage = "Hit To Get Your Credit"
        Me.btnLogin.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnLogin.InsertOrUpdate = True
        Me.btnLogin.LeaveImage = Nothing
        Me.btnLogin.Location = New System.Drawing.Point(322, 38)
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
        Me.btnLogin.Size = New System.Drawing.Size(96, 36)
        Me.btnLogin.SQL4DataManipulation = Nothing
        Me.btnLogin.TabIndex = 2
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
        Me.btnDraft.HoverMessage = "Hit To Save/Update Record"
        Me.btnDraft.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnDraft.InsertOrUpdate = True
        Me.btnDraft.LeaveImage = Nothing
        Me.btnDraft.Location = New System.Drawing.Point(6, 497)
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
        Me.btnDraft.Size = New System.Drawing.Size(131, 36)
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
        'btnImport
        '
        Me.btnImport.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnImport.AutoNumberGrid = True
        Me.btnImport.AutoSize = True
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
        Me.btnImport.HoverMessage = "Hit to load sms from Address book"
        Me.btnImport.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnImport.InsertOrUpdate = True
        Me.btnImport.LeaveImage = Nothing
        Me.btnImport.Location = New System.Drawing.Point(515, 155)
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
        Me.btnImport.Size = New System.Drawing.Size(173, 40)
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
        Me.btnSchedule.HoverMessage = "Hit to schedule sms"
        Me.btnSchedule.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnSchedule.InsertOrUpdate = True
        Me.btnSchedule.LeaveImage = Nothing
        Me.btnSchedule.Location = New System.Drawing.Point(361, 497)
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
        Me.btnSchedule.TabIndex = 7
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
        Me.lblCounter.Location = New System.Drawing.Point(197, 460)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(90, 14)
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
        Me.chkValidate.HoverControl = Me.lblHoverControl
        Me.chkValidate.HoverMessage = ""
        Me.chkValidate.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.chkValidate.Location = New System.Drawing.Point(149, 504)
        Me.chkValidate.Name = "chkValidate"
        Me.chkValidate.NoClearStatus = False
        Me.chkValidate.SetOnCheckedControl1 = Nothing
        Me.chkValidate.SetOnCheckedControl2 = Nothing
        Me.chkValidate.SetOnCheckedTextValue = ""
        Me.chkValidate.SetOnUnCheckedControl1 = Nothing
        Me.chkValidate.SetOnUnCheckedControl2 = Nothing
        Me.chkValidate.SetOnUnCheckedTextValue = ""
        Me.chkValidate.Size = New System.Drawing.Size(127, 18)
        Me.chkValidate.TabIndex = 52
        Me.chkValidate.Text = "Validate My Mobile"
        Me.chkValidate.ToolTipBallon = True
        Me.chkValidate.ToolTipValue = ""
        Me.chkValidate.UnCheckedLabel = ""
        Me.chkValidate.UseEnterKey4Tab = False
        Me.chkValidate.UseVisualStyleBackColor = False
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
        Me.cboBlastSpeed.HoverMessage = "Select Blast/Second, That Depends On The Speed Of Your Internet"
        Me.cboBlastSpeed.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.cboBlastSpeed.Location = New System.Drawing.Point(350, 81)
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
        Me.cboBlastSpeed.Size = New System.Drawing.Size(65, 24)
        Me.cboBlastSpeed.SQLTag = ""
        Me.cboBlastSpeed.TabIndex = 10
        Me.cboBlastSpeed.ToolTipBallon = True
        Me.cboBlastSpeed.ToolTipValue = "This Depends on the speed of your internet connect. Please leave default if you a" & _
            "re not sure."
        Me.cboBlastSpeed.UseEnterKey4Tab = False
        Me.cboBlastSpeed.UseFirstAssociatedControl = False
        Me.cboBlastSpeed.ValueErrorMsg = ""
        Me.cboBlastSpeed.ValueIsUnique = False
        Me.cboBlastSpeed.Visible = False
        '
        'lblBlastSpeed
        '
        Me.lblBlastSpeed.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblBlastSpeed.AutoSize = True
        Me.lblBlastSpeed.BackColor = System.Drawing.Color.Transparent
        Me.lblBlastSpeed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlastSpeed.Location = New System.Drawing.Point(259, 87)
        Me.lblBlastSpeed.Name = "lblBlastSpeed"
        Me.lblBlastSpeed.Size = New System.Drawing.Size(85, 14)
        Me.lblBlastSpeed.TabIndex = 54
        Me.lblBlastSpeed.Text = "Blast Per Cycle"
        Me.lblBlastSpeed.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkLive)
        Me.GroupBox1.Controls.Add(Me.chkFormatWithZip)
        Me.GroupBox1.Controls.Add(Me.chkmsgOption)
        Me.GroupBox1.Controls.Add(Me.btnSendViaModem)
        Me.GroupBox1.Controls.Add(Me.lblHoverControl)
        Me.GroupBox1.Controls.Add(Me.btnLoadText)
        Me.GroupBox1.Controls.Add(Me.btnExtract)
        Me.GroupBox1.Controls.Add(Me.btnWaitingApproval)
        Me.GroupBox1.Controls.Add(Me.lblBlastSpeed)
        Me.GroupBox1.Controls.Add(Me.cboBlastSpeed)
        Me.GroupBox1.Controls.Add(Me.chkValidate)
        Me.GroupBox1.Controls.Add(Me.lblCounter)
        Me.GroupBox1.Controls.Add(Me.btnSchedule)
        Me.GroupBox1.Controls.Add(Me.btnImport4rmSystem)
        Me.GroupBox1.Controls.Add(Me.btnImport)
        Me.GroupBox1.Controls.Add(Me.btnDraft)
        Me.GroupBox1.Controls.Add(Me.btnLogin)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtUserName)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.btnAutoSMSBlast)
        Me.GroupBox1.Controls.Add(Me.btnDirectSMSBlast)
        Me.GroupBox1.Controls.Add(Me.btnClear)
        Me.GroupBox1.Controls.Add(Me.txtmobile)
        Me.GroupBox1.Controls.Add(Me.txtmsg)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(4, -3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(868, 573)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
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
        Me.chkLive.Location = New System.Drawing.Point(258, 46)
        Me.chkLive.Name = "chkLive"
        Me.chkLive.NoClearStatus = False
        Me.chkLive.SetOnCheckedControl1 = Nothing
        Me.chkLive.SetOnCheckedControl2 = Nothing
        Me.chkLive.SetOnCheckedTextValue = ""
        Me.chkLive.SetOnUnCheckedControl1 = Nothing
        Me.chkLive.SetOnUnCheckedControl2 = Nothing
        Me.chkLive.SetOnUnCheckedTextValue = ""
        Me.chkLive.Size = New System.Drawing.Size(63, 18)
        Me.chkLive.TabIndex = 72
        Me.chkLive.Text = "Stream"
        Me.chkLive.ToolTipBallon = True
        Me.chkLive.ToolTipValue = ""
        Me.chkLive.UnCheckedLabel = ""
        Me.chkLive.UseEnterKey4Tab = False
        Me.chkLive.UseVisualStyleBackColor = False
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
        Me.chkFormatWithZip.Location = New System.Drawing.Point(149, 480)
        Me.chkFormatWithZip.Name = "chkFormatWithZip"
        Me.chkFormatWithZip.NoClearStatus = False
        Me.chkFormatWithZip.SetOnCheckedControl1 = Nothing
        Me.chkFormatWithZip.SetOnCheckedControl2 = Nothing
        Me.chkFormatWithZip.SetOnCheckedTextValue = ""
        Me.chkFormatWithZip.SetOnUnCheckedControl1 = Nothing
        Me.chkFormatWithZip.SetOnUnCheckedControl2 = Nothing
        Me.chkFormatWithZip.SetOnUnCheckedTextValue = ""
        Me.chkFormatWithZip.Size = New System.Drawing.Size(208, 18)
        Me.chkFormatWithZip.TabIndex = 71
        Me.chkFormatWithZip.Text = "Format Mobile With Your Zipcode"
        Me.chkFormatWithZip.ToolTipBallon = True
        Me.chkFormatWithZip.ToolTipValue = ""
        Me.chkFormatWithZip.UnCheckedLabel = ""
        Me.chkFormatWithZip.UseEnterKey4Tab = False
        Me.chkFormatWithZip.UseVisualStyleBackColor = False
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
        Me.chkmsgOption.Location = New System.Drawing.Point(8, 167)
        Me.chkmsgOption.Name = "chkmsgOption"
        Me.chkmsgOption.NoClearStatus = False
        Me.chkmsgOption.SetOnCheckedControl1 = Nothing
        Me.chkmsgOption.SetOnCheckedControl2 = Nothing
        Me.chkmsgOption.SetOnCheckedTextValue = ""
        Me.chkmsgOption.SetOnUnCheckedControl1 = Nothing
        Me.chkmsgOption.SetOnUnCheckedControl2 = Nothing
        Me.chkmsgOption.SetOnUnCheckedTextValue = ""
        Me.chkmsgOption.Size = New System.Drawing.Size(53, 18)
        Me.chkmsgOption.TabIndex = 70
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
        Me.btnSendViaModem.HoverControl = Me.lblHoverControl
        Me.btnSendViaModem.HoverImage = Nothing
        Me.btnSendViaModem.HoverMessage = "Hit to send sms via modem"
        Me.btnSendViaModem.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnSendViaModem.InsertOrUpdate = True
        Me.btnSendViaModem.LeaveImage = Nothing
        Me.btnSendViaModem.Location = New System.Drawing.Point(8, 459)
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
        Me.btnSendViaModem.Size = New System.Drawing.Size(129, 36)
        Me.btnSendViaModem.SQL4DataManipulation = Nothing
        Me.btnSendViaModem.TabIndex = 5
        Me.btnSendViaModem.TableName = ""
        Me.btnSendViaModem.TestB4InsertSQL = False
        Me.btnSendViaModem.Text = "Send Via &Modem"
        Me.btnSendViaModem.ToolTipBallon = True
        Me.btnSendViaModem.ToolTipValue = ""
        Me.btnSendViaModem.UpdateCaption = "&Update Record"
        Me.btnSendViaModem.UserWhereClauseFromGrid4Delete = False
        Me.btnSendViaModem.UseVisualStyleBackColor = True
        Me.btnSendViaModem.WhereClause4Update = ""
        '
        'btnLoadText
        '
        Me.btnLoadText.AutoNumberGrid = True
        Me.btnLoadText.BackgroundImage = CType(resources.GetObject("btnLoadText.BackgroundImage"), System.Drawing.Image)
        Me.btnLoadText.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLoadText.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnLoadText.CanGenerate = False
        Me.btnLoadText.ClearAfterSaving = True
        Me.btnLoadText.CommandText = ""
        Me.btnLoadText.ControlCaption = "&Save Record"
        Me.btnLoadText.DeleteSQL = ""
        Me.btnLoadText.DeleteSQLClauseControl = Nothing
        Me.btnLoadText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadText.ForeColor = System.Drawing.Color.White
        Me.btnLoadText.frmContainingFunction = Nothing
        Me.btnLoadText.GenSQLUsingTable = ""
        Me.btnLoadText.GrdView = Nothing
        Me.btnLoadText.HistoryBook = ""
        Me.btnLoadText.HoverControl = Me.lblHoverControl
        Me.btnLoadText.HoverImage = Nothing
        Me.btnLoadText.HoverMessage = "Hit to load sms from text file"
        Me.btnLoadText.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnLoadText.InsertOrUpdate = True
        Me.btnLoadText.LeaveImage = Nothing
        Me.btnLoadText.Location = New System.Drawing.Point(294, 156)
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
        Me.btnLoadText.Size = New System.Drawing.Size(194, 39)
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
        'btnExtract
        '
        Me.btnExtract.AutoNumberGrid = True
        Me.btnExtract.BackgroundImage = CType(resources.GetObject("btnExtract.BackgroundImage"), System.Drawing.Image)
        Me.btnExtract.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExtract.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnExtract.CanGenerate = False
        Me.btnExtract.ClearAfterSaving = True
        Me.btnExtract.CommandText = ""
        Me.btnExtract.ControlCaption = "&Save Record"
        Me.btnExtract.DeleteSQL = ""
        Me.btnExtract.DeleteSQLClauseControl = Nothing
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
        Me.btnExtract.Location = New System.Drawing.Point(741, 109)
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
        Me.btnExtract.Size = New System.Drawing.Size(121, 39)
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
        Me.btnWaitingApproval.HoverMessage = "Hit to save the sms records for awaiting approval"
        Me.btnWaitingApproval.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnWaitingApproval.InsertOrUpdate = True
        Me.btnWaitingApproval.LeaveImage = Nothing
        Me.btnWaitingApproval.Location = New System.Drawing.Point(361, 460)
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
        Me.btnWaitingApproval.Size = New System.Drawing.Size(136, 36)
        Me.btnWaitingApproval.SQL4DataManipulation = Nothing
        Me.btnWaitingApproval.TabIndex = 8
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
        'btnImport4rmSystem
        '
        Me.btnImport4rmSystem.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnImport4rmSystem.AutoNumberGrid = True
        Me.btnImport4rmSystem.AutoSize = True
        Me.btnImport4rmSystem.BackgroundImage = CType(resources.GetObject("btnImport4rmSystem.BackgroundImage"), System.Drawing.Image)
        Me.btnImport4rmSystem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnImport4rmSystem.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnImport4rmSystem.CanGenerate = False
        Me.btnImport4rmSystem.ClearAfterSaving = True
        Me.btnImport4rmSystem.CommandText = ""
        Me.btnImport4rmSystem.ControlCaption = "&Save Record"
        Me.btnImport4rmSystem.DeleteSQL = ""
        Me.btnImport4rmSystem.DeleteSQLClauseControl = Nothing
        Me.btnImport4rmSystem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport4rmSystem.ForeColor = System.Drawing.Color.White
        Me.btnImport4rmSystem.frmContainingFunction = Nothing
        Me.btnImport4rmSystem.GenSQLUsingTable = ""
        Me.btnImport4rmSystem.GrdView = Nothing
        Me.btnImport4rmSystem.HistoryBook = ""
        Me.btnImport4rmSystem.HoverControl = Nothing
        Me.btnImport4rmSystem.HoverImage = Nothing
        Me.btnImport4rmSystem.HoverMessage = "Hit to load sms from system."
        Me.btnImport4rmSystem.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnImport4rmSystem.InsertOrUpdate = True
        Me.btnImport4rmSystem.LeaveImage = Nothing
        Me.btnImport4rmSystem.Location = New System.Drawing.Point(713, 155)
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
        Me.btnImport4rmSystem.Size = New System.Drawing.Size(149, 40)
        Me.btnImport4rmSystem.SQL4DataManipulation = Nothing
        Me.btnImport4rmSystem.TabIndex = 14
        Me.btnImport4rmSystem.TableName = ""
        Me.btnImport4rmSystem.TestB4InsertSQL = False
        Me.btnImport4rmSystem.Text = "&Import User Contacts"
        Me.btnImport4rmSystem.ToolTipBallon = True
        Me.btnImport4rmSystem.ToolTipValue = ""
        Me.btnImport4rmSystem.UpdateCaption = "&Update Record"
        Me.btnImport4rmSystem.UserWhereClauseFromGrid4Delete = False
        Me.btnImport4rmSystem.UseVisualStyleBackColor = True
        Me.btnImport4rmSystem.WhereClause4Update = ""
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
        Me.GroupBox2.Location = New System.Drawing.Point(11, 104)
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
        Me.txtLast.AutoSeachSeperator = "///???\\\\\\"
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
        Me.txtLast.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtLast.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtLast.FontOnPassword = Nothing
        Me.txtLast.FontOnUsername = Nothing
        Me.txtLast.FormatString = "{0:N}"
        Me.txtLast.GrdView = Nothing
        Me.txtLast.HoldingFilePath = False
        Me.txtLast.HoverControl = Me.lblHoverControl
        Me.txtLast.HoverMessage = "Enter Number To Extract"
        Me.txtLast.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.txtLast.Location = New System.Drawing.Point(670, 12)
        Me.txtLast.Name = "txtLast"
        Me.txtLast.NoClearStatus = False
        Me.txtLast.PasswordCaption = "Enter Password"
        Me.txtLast.SaveOnPressEnter = False
        Me.txtLast.SearchAutoComplete = ""
        Me.txtLast.SearchAutoCompleteAllow = False
        Me.txtLast.Size = New System.Drawing.Size(48, 22)
        Me.txtLast.SQLStore = ""
        Me.txtLast.SQLTag = ""
        Me.txtLast.TabIndex = 1
        Me.txtLast.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtLast.ToolTipBallon = True
        Me.txtLast.ToolTipValue = ""
        Me.txtLast.UndoCurrencyFormat = False
        Me.txtLast.UseEnterKey4Tab = False
        Me.txtLast.UsernameCaption = "Enter Username"
        Me.txtLast.ValueErrorMsg = ""
        Me.txtLast.ValueIsUnique = False
        '
        'txtFirst
        '
        Me.txtFirst.AllowCaption = False
        Me.txtFirst.AllowFormating = False
        Me.txtFirst.Authenticate = False
        Me.txtFirst.AuthenticateMsg = "Required data have not being entered"
        Me.txtFirst.AutoSeachSeperator = "///???\\\\\\"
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
        Me.txtFirst.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtFirst.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtFirst.FontOnPassword = Nothing
        Me.txtFirst.FontOnUsername = Nothing
        Me.txtFirst.FormatString = "{0:N}"
        Me.txtFirst.GrdView = Nothing
        Me.txtFirst.HoldingFilePath = False
        Me.txtFirst.HoverControl = Me.lblHoverControl
        Me.txtFirst.HoverMessage = "Enter Number To Extract"
        Me.txtFirst.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.txtFirst.Location = New System.Drawing.Point(368, 13)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.NoClearStatus = False
        Me.txtFirst.PasswordCaption = "Enter Password"
        Me.txtFirst.SaveOnPressEnter = False
        Me.txtFirst.SearchAutoComplete = ""
        Me.txtFirst.SearchAutoCompleteAllow = False
        Me.txtFirst.Size = New System.Drawing.Size(48, 22)
        Me.txtFirst.SQLStore = ""
        Me.txtFirst.SQLTag = ""
        Me.txtFirst.TabIndex = 0
        Me.txtFirst.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.cnkWhole.SetTextOnEnable = Nothing
        Me.cnkWhole.Size = New System.Drawing.Size(130, 17)
        Me.cnkWhole.TabIndex = 56
        Me.cnkWhole.TabStop = True
        Me.cnkWhole.Text = "Send To Whole Mobile"
        Me.cnkWhole.ToolTipBallon = True
        Me.cnkWhole.ToolTipValue = ""
        Me.cnkWhole.UnCheckedLabel = ""
        Me.cnkWhole.UseEnterKey4Tab = False
        Me.cnkWhole.UseVisualStyleBackColor = True
        '
        'btnAutoSMSBlast
        '
        Me.btnAutoSMSBlast.AccessibleName = "0"
        Me.btnAutoSMSBlast.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnAutoSMSBlast.AutoNumberGrid = True
        Me.btnAutoSMSBlast.BackgroundImage = CType(resources.GetObject("btnAutoSMSBlast.BackgroundImage"), System.Drawing.Image)
        Me.btnAutoSMSBlast.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAutoSMSBlast.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnAutoSMSBlast.CanGenerate = False
        Me.btnAutoSMSBlast.ClearAfterSaving = True
        Me.btnAutoSMSBlast.CommandText = ""
        Me.btnAutoSMSBlast.ControlCaption = "&Save Record"
        Me.btnAutoSMSBlast.DeleteSQL = ""
        Me.btnAutoSMSBlast.DeleteSQLClauseControl = Nothing
        Me.btnAutoSMSBlast.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAutoSMSBlast.ForeColor = System.Drawing.Color.White
        Me.btnAutoSMSBlast.frmContainingFunction = Nothing
        Me.btnAutoSMSBlast.GenSQLUsingTable = ""
        Me.btnAutoSMSBlast.GrdView = Nothing
        Me.btnAutoSMSBlast.HistoryBook = ""
        Me.btnAutoSMSBlast.HoverControl = Nothing
        Me.btnAutoSMSBlast.HoverImage = Nothing
        Me.btnAutoSMSBlast.HoverMessage = "Click to send sms."
        Me.btnAutoSMSBlast.HoverMessageLeave = "Complete Bulk SMS Super Blaster Interface"
        Me.btnAutoSMSBlast.InsertOrUpdate = True
        Me.btnAutoSMSBlast.LeaveImage = Nothing
        Me.btnAutoSMSBlast.Location = New System.Drawing.Point(262, 534)
        Me.btnAutoSMSBlast.Method2InvokeAfterDelete = ""
        Me.btnAutoSMSBlast.Method2InvokeAfterInsert = "Print_Report"
        Me.btnAutoSMSBlast.Method2InvokeAfterUpdate = ""
        Me.btnAutoSMSBlast.Method2InvokeOnDelete = ""
        Me.btnAutoSMSBlast.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnAutoSMSBlast.Method2InvokeOnUpdate = ""
        Me.btnAutoSMSBlast.Name = "btnAutoSMSBlast"
        Me.btnAutoSMSBlast.ProcessStatus = ""
        Me.btnAutoSMSBlast.ReLoadData = True
        Me.btnAutoSMSBlast.SetButton2Standard = True
        Me.btnAutoSMSBlast.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnAutoSMSBlast.ShowGridFillStatus = False
        Me.btnAutoSMSBlast.Size = New System.Drawing.Size(115, 36)
        Me.btnAutoSMSBlast.SQL4DataManipulation = Nothing
        Me.btnAutoSMSBlast.TabIndex = 2
        Me.btnAutoSMSBlast.TableName = ""
        Me.btnAutoSMSBlast.TestB4InsertSQL = False
        Me.btnAutoSMSBlast.Text = "Auto SMS Blast"
        Me.btnAutoSMSBlast.ToolTipBallon = True
        Me.btnAutoSMSBlast.ToolTipValue = ""
        Me.btnAutoSMSBlast.UpdateCaption = "&Update Record"
        Me.btnAutoSMSBlast.UserWhereClauseFromGrid4Delete = False
        Me.btnAutoSMSBlast.UseVisualStyleBackColor = True
        Me.btnAutoSMSBlast.WhereClause4Update = ""
        '
        'Send_SMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Bulk_SMS"
        Me.ClientSize = New System.Drawing.Size(874, 574)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = True
        Me.Name = "Send_SMS"
        Me.ShowIcon = True
        Me.Text = "Send Bulk SMS"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtmsg As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtmobile As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnClear As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDirectSMSBlast As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnClose As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtUserName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnLogin As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDraft As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnImport As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSchedule As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents lblCounter As System.Windows.Forms.Label
    Friend WithEvents chkValidate As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents cboBlastSpeed As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents lblBlastSpeed As System.Windows.Forms.Label
    Friend WithEvents SMSBlastTimer As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnWaitingApproval As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents cnkWhole As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents chkFirst As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents chkLast As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents txtFirst As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtLast As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnExtract As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnLoadText As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents lblHoverControl As System.Windows.Forms.Label
    Friend WithEvents btnImport4rmSystem As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSendViaModem As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents chkmsgOption As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents chkFormatWithZip As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents chkLive As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents btnAutoSMSBlast As SMS_Blast_Tool_8._0.NorvinixButton
End Class
