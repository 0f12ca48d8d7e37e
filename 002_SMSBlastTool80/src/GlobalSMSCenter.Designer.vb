<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GlobalSMSCenter
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GlobalSMSCenter))
        Me.StriplblDisplayCompanyName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolCurrentUser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolProtect = New System.Windows.Forms.ToolStripStatusLabel()
        Me.mnubarBulkSMS = New System.Windows.Forms.ToolStripButton()
        Me.barBulksmsSeperator = New System.Windows.Forms.ToolStripSeparator()
        Me.mnubarOpinionPoll = New System.Windows.Forms.ToolStripButton()
        Me.barMsgReportSeperator = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuBarHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuBarSingleSMS = New System.Windows.Forms.ToolStripButton()
        Me.barsinglesmsSeperator = New System.Windows.Forms.ToolStripSeparator()
        Me.barOpinionSeperator = New System.Windows.Forms.ToolStripSeparator()
        Me.BarSMSMessageReport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnubarQuick = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMessageBlaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnnuBulkSMS = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSingleSMS = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuScheduleMSG = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMessageBlasterSMSViaGSMModem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMsgBlastEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSendRechargeCard = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlastMessageToEntireAddressBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuContactUs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAboutUs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpOnline = New System.Windows.Forms.ToolStripMenuItem()
        Me.mhuHopeActivate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpVersionMovement = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActivateEUser = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpAccountDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMSBlastToolsUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.mnuHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHomeSysSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHomeSysSecurityGroup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHomeSysSecurity = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHomeWebSecurity = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHomeAuditTrial = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHomeBackup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHomeArchiveMsg = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHomeNetBackup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHomeSetupGSMModemPorts = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHomeCodeSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHomeEnableCode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHomeLogOut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHomeExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAddressBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAddGroup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAddBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNetProvider = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMobileGenerator = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMobileExtrator = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuManageContact = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToollReseller = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsResellerNewRegistration = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsResellerMRegistration = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolResellerMoveAccount = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsResellerCManager = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportOpinionPoll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportComplaint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportInboundmsg = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMsgReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuContactReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMobileDIsplayer = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAccountDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblScrollMsg = New SMS_Blast_Tool_8._0.NorvinixLabel()
        Me.smsNotify = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StriplblDisplayCompanyName
        '
        Me.StriplblDisplayCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.StriplblDisplayCompanyName.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StriplblDisplayCompanyName.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.StriplblDisplayCompanyName.Name = "StriplblDisplayCompanyName"
        Me.StriplblDisplayCompanyName.Size = New System.Drawing.Size(16, 17)
        Me.StriplblDisplayCompanyName.Text = ":::"
        '
        'StatusStrip
        '
        Me.StatusStrip.BackgroundImage = My.Resources.Resources.Boarder
        Me.StatusStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StriplblDisplayCompanyName, Me.ToolCurrentUser, Me.ToolProtect})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 507)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(943, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolCurrentUser
        '
        Me.ToolCurrentUser.BackColor = System.Drawing.Color.Transparent
        Me.ToolCurrentUser.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolCurrentUser.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolCurrentUser.ForeColor = System.Drawing.Color.Gold
        Me.ToolCurrentUser.Name = "ToolCurrentUser"
        Me.ToolCurrentUser.Size = New System.Drawing.Size(45, 17)
        Me.ToolCurrentUser.Text = "::User::"
        '
        'ToolProtect
        '
        Me.ToolProtect.BackColor = System.Drawing.Color.Transparent
        Me.ToolProtect.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolProtect.ForeColor = System.Drawing.Color.White
        Me.ToolProtect.Name = "ToolProtect"
        Me.ToolProtect.Size = New System.Drawing.Size(69, 17)
        Me.ToolProtect.Text = "Protection:::"
        '
        'mnubarBulkSMS
        '
        Me.mnubarBulkSMS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubarBulkSMS.ForeColor = System.Drawing.Color.White
        Me.mnubarBulkSMS.Image = CType(resources.GetObject("mnubarBulkSMS.Image"), System.Drawing.Image)
        Me.mnubarBulkSMS.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnubarBulkSMS.Name = "mnubarBulkSMS"
        Me.mnubarBulkSMS.Size = New System.Drawing.Size(69, 33)
        Me.mnubarBulkSMS.Text = "Bulk SMS"
        Me.mnubarBulkSMS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'barBulksmsSeperator
        '
        Me.barBulksmsSeperator.Name = "barBulksmsSeperator"
        Me.barBulksmsSeperator.Size = New System.Drawing.Size(6, 36)
        '
        'mnubarOpinionPoll
        '
        Me.mnubarOpinionPoll.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubarOpinionPoll.ForeColor = System.Drawing.Color.White
        Me.mnubarOpinionPoll.Image = CType(resources.GetObject("mnubarOpinionPoll.Image"), System.Drawing.Image)
        Me.mnubarOpinionPoll.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnubarOpinionPoll.Name = "mnubarOpinionPoll"
        Me.mnubarOpinionPoll.Size = New System.Drawing.Size(88, 33)
        Me.mnubarOpinionPoll.Text = "Opinion Poll"
        Me.mnubarOpinionPoll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'barMsgReportSeperator
        '
        Me.barMsgReportSeperator.Name = "barMsgReportSeperator"
        Me.barMsgReportSeperator.Size = New System.Drawing.Size(6, 36)
        '
        'mnuBarHelp
        '
        Me.mnuBarHelp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuBarHelp.ForeColor = System.Drawing.Color.White
        Me.mnuBarHelp.Image = CType(resources.GetObject("mnuBarHelp.Image"), System.Drawing.Image)
        Me.mnuBarHelp.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuBarHelp.Name = "mnuBarHelp"
        Me.mnuBarHelp.Size = New System.Drawing.Size(40, 33)
        Me.mnuBarHelp.Text = "Help"
        Me.mnuBarHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStrip
        '
        Me.ToolStrip.BackgroundImage = My.Resources.Resources.Boarder
        Me.ToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator7, Me.mnubarBulkSMS, Me.barBulksmsSeperator, Me.mnuBarSingleSMS, Me.barsinglesmsSeperator, Me.mnubarOpinionPoll, Me.barOpinionSeperator, Me.BarSMSMessageReport, Me.barMsgReportSeperator, Me.mnuBarHelp, Me.ToolStripSeparator6, Me.mnubarQuick, Me.ToolStripSeparator9})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(943, 36)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 36)
        '
        'mnuBarSingleSMS
        '
        Me.mnuBarSingleSMS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuBarSingleSMS.ForeColor = System.Drawing.Color.White
        Me.mnuBarSingleSMS.Image = CType(resources.GetObject("mnuBarSingleSMS.Image"), System.Drawing.Image)
        Me.mnuBarSingleSMS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuBarSingleSMS.Name = "mnuBarSingleSMS"
        Me.mnuBarSingleSMS.Size = New System.Drawing.Size(81, 33)
        Me.mnuBarSingleSMS.Text = "Single SMS"
        Me.mnuBarSingleSMS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'barsinglesmsSeperator
        '
        Me.barsinglesmsSeperator.Name = "barsinglesmsSeperator"
        Me.barsinglesmsSeperator.Size = New System.Drawing.Size(6, 36)
        '
        'barOpinionSeperator
        '
        Me.barOpinionSeperator.Name = "barOpinionSeperator"
        Me.barOpinionSeperator.Size = New System.Drawing.Size(6, 36)
        '
        'BarSMSMessageReport
        '
        Me.BarSMSMessageReport.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarSMSMessageReport.ForeColor = System.Drawing.Color.White
        Me.BarSMSMessageReport.Image = CType(resources.GetObject("BarSMSMessageReport.Image"), System.Drawing.Image)
        Me.BarSMSMessageReport.ImageTransparentColor = System.Drawing.Color.Black
        Me.BarSMSMessageReport.Name = "BarSMSMessageReport"
        Me.BarSMSMessageReport.Size = New System.Drawing.Size(114, 33)
        Me.BarSMSMessageReport.Text = "Message Report"
        Me.BarSMSMessageReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 36)
        '
        'mnubarQuick
        '
        Me.mnubarQuick.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnubarQuick.ForeColor = System.Drawing.Color.White
        Me.mnubarQuick.Image = CType(resources.GetObject("mnubarQuick.Image"), System.Drawing.Image)
        Me.mnubarQuick.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnubarQuick.Name = "mnubarQuick"
        Me.mnubarQuick.Size = New System.Drawing.Size(37, 33)
        Me.mnubarQuick.Text = "Quit"
        Me.mnubarQuick.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 36)
        '
        'mnuMessageBlaster
        '
        Me.mnuMessageBlaster.BackColor = System.Drawing.Color.Transparent
        Me.mnuMessageBlaster.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnnuBulkSMS, Me.mnuSingleSMS, Me.mnuScheduleMSG, Me.mnuMessageBlasterSMSViaGSMModem, Me.mnuMsgBlastEmail, Me.mnuSendRechargeCard, Me.BlastMessageToEntireAddressBookToolStripMenuItem})
        Me.mnuMessageBlaster.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuMessageBlaster.ForeColor = System.Drawing.Color.Gold
        Me.mnuMessageBlaster.Name = "mnuMessageBlaster"
        Me.mnuMessageBlaster.Size = New System.Drawing.Size(113, 20)
        Me.mnuMessageBlaster.Text = "&Message Blast"
        '
        'mnnuBulkSMS
        '
        Me.mnnuBulkSMS.BackColor = System.Drawing.Color.Transparent
        Me.mnnuBulkSMS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnnuBulkSMS.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnnuBulkSMS.Name = "mnnuBulkSMS"
        Me.mnnuBulkSMS.Size = New System.Drawing.Size(324, 22)
        Me.mnnuBulkSMS.Text = "Bulk SMS Via Internet"
        '
        'mnuSingleSMS
        '
        Me.mnuSingleSMS.BackColor = System.Drawing.Color.Transparent
        Me.mnuSingleSMS.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSingleSMS.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuSingleSMS.Name = "mnuSingleSMS"
        Me.mnuSingleSMS.Size = New System.Drawing.Size(324, 22)
        Me.mnuSingleSMS.Text = "Single SMS Via Internet"
        '
        'mnuScheduleMSG
        '
        Me.mnuScheduleMSG.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuScheduleMSG.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuScheduleMSG.Name = "mnuScheduleMSG"
        Me.mnuScheduleMSG.Size = New System.Drawing.Size(324, 22)
        Me.mnuScheduleMSG.Text = "Schedule Messages For Both Systems"
        '
        'mnuMessageBlasterSMSViaGSMModem
        '
        Me.mnuMessageBlasterSMSViaGSMModem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuMessageBlasterSMSViaGSMModem.Name = "mnuMessageBlasterSMSViaGSMModem"
        Me.mnuMessageBlasterSMSViaGSMModem.Size = New System.Drawing.Size(324, 22)
        Me.mnuMessageBlasterSMSViaGSMModem.Text = "SMS Via GSM Modem"
        '
        'mnuMsgBlastEmail
        '
        Me.mnuMsgBlastEmail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuMsgBlastEmail.Name = "mnuMsgBlastEmail"
        Me.mnuMsgBlastEmail.Size = New System.Drawing.Size(324, 22)
        Me.mnuMsgBlastEmail.Text = "Email System"
        '
        'mnuSendRechargeCard
        '
        Me.mnuSendRechargeCard.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSendRechargeCard.Name = "mnuSendRechargeCard"
        Me.mnuSendRechargeCard.Size = New System.Drawing.Size(324, 22)
        Me.mnuSendRechargeCard.Text = "Send Recharge Card"
        '
        'BlastMessageToEntireAddressBookToolStripMenuItem
        '
        Me.BlastMessageToEntireAddressBookToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BlastMessageToEntireAddressBookToolStripMenuItem.Name = "BlastMessageToEntireAddressBookToolStripMenuItem"
        Me.BlastMessageToEntireAddressBookToolStripMenuItem.Size = New System.Drawing.Size(324, 22)
        Me.BlastMessageToEntireAddressBookToolStripMenuItem.Text = "Blast Message To Your Entire Address Book"
        '
        'mnuHelp
        '
        Me.mnuHelp.BackColor = System.Drawing.Color.Transparent
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuContactUs, Me.mnuHelpHelp, Me.mnuAboutUs, Me.ToolStripSeparator8, Me.mnuHelpOnline, Me.mhuHopeActivate, Me.mnuHelpVersionMovement, Me.mnuActivateEUser, Me.mnuRegister, Me.mnuHelpAccountDetails, Me.SMSBlastToolsUpdateToolStripMenuItem})
        Me.mnuHelp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHelp.ForeColor = System.Drawing.Color.Gold
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(48, 20)
        Me.mnuHelp.Text = "H&elp"
        '
        'mnuContactUs
        '
        Me.mnuContactUs.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuContactUs.Name = "mnuContactUs"
        Me.mnuContactUs.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.mnuContactUs.Size = New System.Drawing.Size(268, 22)
        Me.mnuContactUs.Text = "Contact Us"
        '
        'mnuHelpHelp
        '
        Me.mnuHelpHelp.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHelpHelp.Image = CType(resources.GetObject("mnuHelpHelp.Image"), System.Drawing.Image)
        Me.mnuHelpHelp.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuHelpHelp.Name = "mnuHelpHelp"
        Me.mnuHelpHelp.Size = New System.Drawing.Size(268, 22)
        Me.mnuHelpHelp.Text = "Local Help"
        '
        'mnuAboutUs
        '
        Me.mnuAboutUs.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAboutUs.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuAboutUs.Name = "mnuAboutUs"
        Me.mnuAboutUs.Size = New System.Drawing.Size(268, 22)
        Me.mnuAboutUs.Text = "About Us"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(265, 6)
        '
        'mnuHelpOnline
        '
        Me.mnuHelpOnline.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHelpOnline.Name = "mnuHelpOnline"
        Me.mnuHelpOnline.Size = New System.Drawing.Size(268, 22)
        Me.mnuHelpOnline.Text = "Online Help"
        '
        'mhuHopeActivate
        '
        Me.mhuHopeActivate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mhuHopeActivate.Name = "mhuHopeActivate"
        Me.mhuHopeActivate.Size = New System.Drawing.Size(268, 22)
        Me.mhuHopeActivate.Text = "Activate Software"
        Me.mhuHopeActivate.Visible = False
        '
        'mnuHelpVersionMovement
        '
        Me.mnuHelpVersionMovement.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHelpVersionMovement.Name = "mnuHelpVersionMovement"
        Me.mnuHelpVersionMovement.Size = New System.Drawing.Size(268, 22)
        Me.mnuHelpVersionMovement.Text = "Move Version 5 or 6 To Version 7"
        '
        'mnuActivateEUser
        '
        Me.mnuActivateEUser.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuActivateEUser.Name = "mnuActivateEUser"
        Me.mnuActivateEUser.Size = New System.Drawing.Size(268, 22)
        Me.mnuActivateEUser.Text = "Activate Existing Account"
        '
        'mnuRegister
        '
        Me.mnuRegister.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuRegister.Name = "mnuRegister"
        Me.mnuRegister.Size = New System.Drawing.Size(268, 22)
        Me.mnuRegister.Text = "Register"
        '
        'mnuHelpAccountDetails
        '
        Me.mnuHelpAccountDetails.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.mnuHelpAccountDetails.Name = "mnuHelpAccountDetails"
        Me.mnuHelpAccountDetails.Size = New System.Drawing.Size(268, 22)
        Me.mnuHelpAccountDetails.Text = "Account Details"
        '
        'SMSBlastToolsUpdateToolStripMenuItem
        '
        Me.SMSBlastToolsUpdateToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SMSBlastToolsUpdateToolStripMenuItem.Name = "SMSBlastToolsUpdateToolStripMenuItem"
        Me.SMSBlastToolsUpdateToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.SMSBlastToolsUpdateToolStripMenuItem.Text = "SMS Blast Tools Update"
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuStrip.BackgroundImage = My.Resources.Resources.Boarder
        Me.MenuStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHome, Me.mnuMessageBlaster, Me.mnuAddressBook, Me.mnuTool, Me.mnuReport, Me.mnuHelp})
        Me.MenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(943, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'mnuHome
        '
        Me.mnuHome.BackColor = System.Drawing.Color.Transparent
        Me.mnuHome.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHomeSysSetup, Me.mnuHomeSysSecurityGroup, Me.mnuHomeSysSecurity, Me.mnuHomeWebSecurity, Me.ToolStripSeparator3, Me.mnuHomeAuditTrial, Me.mnuHomeBackup, Me.mnuHomeArchiveMsg, Me.ToolStripMenuItem1, Me.mnuHomeNetBackup, Me.ToolStripSeparator10, Me.mnuHomeSetupGSMModemPorts, Me.mnuHomeCodeSetup, Me.mnuHomeEnableCode, Me.ToolStripSeparator4, Me.mnuHomeLogOut, Me.mnuHomeExit})
        Me.mnuHome.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHome.ForeColor = System.Drawing.Color.Gold
        Me.mnuHome.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.mnuHome.Name = "mnuHome"
        Me.mnuHome.Size = New System.Drawing.Size(56, 20)
        Me.mnuHome.Text = "&Home"
        '
        'mnuHomeSysSetup
        '
        Me.mnuHomeSysSetup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeSysSetup.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuHomeSysSetup.Name = "mnuHomeSysSetup"
        Me.mnuHomeSysSetup.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeSysSetup.Text = "System Setup"
        '
        'mnuHomeSysSecurityGroup
        '
        Me.mnuHomeSysSecurityGroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeSysSecurityGroup.Name = "mnuHomeSysSecurityGroup"
        Me.mnuHomeSysSecurityGroup.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeSysSecurityGroup.Text = "Application Usergroups"
        '
        'mnuHomeSysSecurity
        '
        Me.mnuHomeSysSecurity.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeSysSecurity.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuHomeSysSecurity.Name = "mnuHomeSysSecurity"
        Me.mnuHomeSysSecurity.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeSysSecurity.Text = "Application Users"
        '
        'mnuHomeWebSecurity
        '
        Me.mnuHomeWebSecurity.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeWebSecurity.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuHomeWebSecurity.Name = "mnuHomeWebSecurity"
        Me.mnuHomeWebSecurity.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeWebSecurity.Text = "Modify Web Account"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(305, 6)
        '
        'mnuHomeAuditTrial
        '
        Me.mnuHomeAuditTrial.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeAuditTrial.Name = "mnuHomeAuditTrial"
        Me.mnuHomeAuditTrial.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeAuditTrial.Text = "User Audit Report"
        '
        'mnuHomeBackup
        '
        Me.mnuHomeBackup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeBackup.Name = "mnuHomeBackup"
        Me.mnuHomeBackup.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeBackup.Text = "Backup Database"
        '
        'mnuHomeArchiveMsg
        '
        Me.mnuHomeArchiveMsg.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeArchiveMsg.Name = "mnuHomeArchiveMsg"
        Me.mnuHomeArchiveMsg.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeArchiveMsg.Text = "Archive Inbox Messages"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(308, 22)
        Me.ToolStripMenuItem1.Text = "Change Password"
        '
        'mnuHomeNetBackup
        '
        Me.mnuHomeNetBackup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeNetBackup.Name = "mnuHomeNetBackup"
        Me.mnuHomeNetBackup.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeNetBackup.Text = "System Utilities"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(305, 6)
        '
        'mnuHomeSetupGSMModemPorts
        '
        Me.mnuHomeSetupGSMModemPorts.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeSetupGSMModemPorts.Name = "mnuHomeSetupGSMModemPorts"
        Me.mnuHomeSetupGSMModemPorts.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeSetupGSMModemPorts.Text = "Setup GSM Modem Ports"
        '
        'mnuHomeCodeSetup
        '
        Me.mnuHomeCodeSetup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeCodeSetup.Name = "mnuHomeCodeSetup"
        Me.mnuHomeCodeSetup.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeCodeSetup.Text = "Setup Two Way Messaging Code"
        '
        'mnuHomeEnableCode
        '
        Me.mnuHomeEnableCode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeEnableCode.Name = "mnuHomeEnableCode"
        Me.mnuHomeEnableCode.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeEnableCode.Text = "Modify Two Way Messaging Code Status"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(305, 6)
        '
        'mnuHomeLogOut
        '
        Me.mnuHomeLogOut.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeLogOut.Name = "mnuHomeLogOut"
        Me.mnuHomeLogOut.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeLogOut.Text = "LogOff"
        '
        'mnuHomeExit
        '
        Me.mnuHomeExit.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuHomeExit.Name = "mnuHomeExit"
        Me.mnuHomeExit.Size = New System.Drawing.Size(308, 22)
        Me.mnuHomeExit.Text = "E&xit"
        '
        'mnuAddressBook
        '
        Me.mnuAddressBook.BackColor = System.Drawing.Color.Transparent
        Me.mnuAddressBook.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAddGroup, Me.mnuAddBook})
        Me.mnuAddressBook.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAddressBook.ForeColor = System.Drawing.Color.Gold
        Me.mnuAddressBook.Name = "mnuAddressBook"
        Me.mnuAddressBook.Size = New System.Drawing.Size(109, 20)
        Me.mnuAddressBook.Text = "&Address Book"
        '
        'mnuAddGroup
        '
        Me.mnuAddGroup.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAddGroup.Name = "mnuAddGroup"
        Me.mnuAddGroup.Size = New System.Drawing.Size(160, 22)
        Me.mnuAddGroup.Text = "Address Group"
        '
        'mnuAddBook
        '
        Me.mnuAddBook.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAddBook.Name = "mnuAddBook"
        Me.mnuAddBook.Size = New System.Drawing.Size(160, 22)
        Me.mnuAddBook.Text = "Address Book"
        '
        'mnuTool
        '
        Me.mnuTool.BackColor = System.Drawing.Color.Transparent
        Me.mnuTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNetProvider, Me.mnuMobileGenerator, Me.mnuMobileExtrator, Me.mnuManageContact, Me.mnuToollReseller})
        Me.mnuTool.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuTool.ForeColor = System.Drawing.Color.Gold
        Me.mnuTool.Name = "mnuTool"
        Me.mnuTool.Size = New System.Drawing.Size(53, 20)
        Me.mnuTool.Text = "&Tools"
        '
        'mnuNetProvider
        '
        Me.mnuNetProvider.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuNetProvider.Name = "mnuNetProvider"
        Me.mnuNetProvider.Size = New System.Drawing.Size(230, 22)
        Me.mnuNetProvider.Text = "Modify GSM Providers"
        '
        'mnuMobileGenerator
        '
        Me.mnuMobileGenerator.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuMobileGenerator.Name = "mnuMobileGenerator"
        Me.mnuMobileGenerator.Size = New System.Drawing.Size(230, 22)
        Me.mnuMobileGenerator.Text = "Mobile Generator"
        '
        'mnuMobileExtrator
        '
        Me.mnuMobileExtrator.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuMobileExtrator.Name = "mnuMobileExtrator"
        Me.mnuMobileExtrator.Size = New System.Drawing.Size(230, 22)
        Me.mnuMobileExtrator.Text = "Mobile Extractor"
        '
        'mnuManageContact
        '
        Me.mnuManageContact.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuManageContact.Name = "mnuManageContact"
        Me.mnuManageContact.Size = New System.Drawing.Size(230, 22)
        Me.mnuManageContact.Text = "Manage Duplicate Contacts"
        '
        'mnuToollReseller
        '
        Me.mnuToollReseller.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuToolsResellerNewRegistration, Me.mnuToolsResellerMRegistration, Me.mnuToolResellerMoveAccount, Me.mnuToolsResellerCManager})
        Me.mnuToollReseller.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuToollReseller.Name = "mnuToollReseller"
        Me.mnuToollReseller.Size = New System.Drawing.Size(230, 22)
        Me.mnuToollReseller.Text = "Reseller Package"
        '
        'mnuToolsResellerNewRegistration
        '
        Me.mnuToolsResellerNewRegistration.Name = "mnuToolsResellerNewRegistration"
        Me.mnuToolsResellerNewRegistration.Size = New System.Drawing.Size(250, 22)
        Me.mnuToolsResellerNewRegistration.Text = "New Registration"
        '
        'mnuToolsResellerMRegistration
        '
        Me.mnuToolsResellerMRegistration.Name = "mnuToolsResellerMRegistration"
        Me.mnuToolsResellerMRegistration.Size = New System.Drawing.Size(250, 22)
        Me.mnuToolsResellerMRegistration.Text = "Modify Registration"
        '
        'mnuToolResellerMoveAccount
        '
        Me.mnuToolResellerMoveAccount.Name = "mnuToolResellerMoveAccount"
        Me.mnuToolResellerMoveAccount.Size = New System.Drawing.Size(250, 22)
        Me.mnuToolResellerMoveAccount.Text = "Point A Client To Your Account"
        '
        'mnuToolsResellerCManager
        '
        Me.mnuToolsResellerCManager.Name = "mnuToolsResellerCManager"
        Me.mnuToolsResellerCManager.Size = New System.Drawing.Size(250, 22)
        Me.mnuToolsResellerCManager.Text = "Client Manager"
        '
        'mnuReport
        '
        Me.mnuReport.BackColor = System.Drawing.Color.Transparent
        Me.mnuReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripMenuItem7})
        Me.mnuReport.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuReport.ForeColor = System.Drawing.Color.Gold
        Me.mnuReport.Name = "mnuReport"
        Me.mnuReport.Size = New System.Drawing.Size(65, 20)
        Me.mnuReport.Text = "&Report"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReportOpinionPoll, Me.mnuReportComplaint, Me.mnuReportInboundmsg, Me.mnuReportRegister})
        Me.ToolStripMenuItem6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem6.Text = "Two Mesaging System Reports"
        '
        'mnuReportOpinionPoll
        '
        Me.mnuReportOpinionPoll.Name = "mnuReportOpinionPoll"
        Me.mnuReportOpinionPoll.Size = New System.Drawing.Size(182, 22)
        Me.mnuReportOpinionPoll.Text = "Opinion Poll"
        '
        'mnuReportComplaint
        '
        Me.mnuReportComplaint.Name = "mnuReportComplaint"
        Me.mnuReportComplaint.Size = New System.Drawing.Size(182, 22)
        Me.mnuReportComplaint.Text = "Complaints"
        '
        'mnuReportInboundmsg
        '
        Me.mnuReportInboundmsg.Name = "mnuReportInboundmsg"
        Me.mnuReportInboundmsg.Size = New System.Drawing.Size(182, 22)
        Me.mnuReportInboundmsg.Text = "Inbound Messages"
        '
        'mnuReportRegister
        '
        Me.mnuReportRegister.Name = "mnuReportRegister"
        Me.mnuReportRegister.Size = New System.Drawing.Size(182, 22)
        Me.mnuReportRegister.Text = "Register"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMsgReport, Me.mnuContactReport, Me.mnuMobileDIsplayer, Me.mnuAccountDetails})
        Me.ToolStripMenuItem7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem7.Text = "SMS Messaging System Reports"
        '
        'mnuMsgReport
        '
        Me.mnuMsgReport.Name = "mnuMsgReport"
        Me.mnuMsgReport.Size = New System.Drawing.Size(195, 22)
        Me.mnuMsgReport.Text = "Message Report"
        '
        'mnuContactReport
        '
        Me.mnuContactReport.Name = "mnuContactReport"
        Me.mnuContactReport.Size = New System.Drawing.Size(195, 22)
        Me.mnuContactReport.Text = "Address Book Report"
        '
        'mnuMobileDIsplayer
        '
        Me.mnuMobileDIsplayer.Name = "mnuMobileDIsplayer"
        Me.mnuMobileDIsplayer.Size = New System.Drawing.Size(195, 22)
        Me.mnuMobileDIsplayer.Text = "Mobile Report"
        '
        'mnuAccountDetails
        '
        Me.mnuAccountDetails.Name = "mnuAccountDetails"
        Me.mnuAccountDetails.Size = New System.Drawing.Size(195, 22)
        Me.mnuAccountDetails.Text = "Account Details"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BackgroundImage = My.Resources.Resources.Boarder
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lblScrollMsg)
        Me.Panel1.Location = New System.Drawing.Point(467, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(476, 29)
        Me.Panel1.TabIndex = 9
        '
        'lblScrollMsg
        '
        Me.lblScrollMsg.AutoSize = True
        Me.lblScrollMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblScrollMsg.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrollMsg.ForeColor = System.Drawing.Color.White
        Me.lblScrollMsg.frm = Me.Panel1
        Me.lblScrollMsg.Interval = 100
        Me.lblScrollMsg.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.lblScrollMsg.Location = New System.Drawing.Point(6, 7)
        Me.lblScrollMsg.MotionSpeed = 1
        Me.lblScrollMsg.Name = "lblScrollMsg"
        Me.lblScrollMsg.Size = New System.Drawing.Size(158, 13)
        Me.lblScrollMsg.StartLabelMotion = True
        Me.lblScrollMsg.TabIndex = 21
        Me.lblScrollMsg.Text = "Thanks for your patronage"
        Me.lblScrollMsg.ToolTipBallon = True
        Me.lblScrollMsg.ToolTipValue = ""
        '
        'smsNotify
        '
        Me.smsNotify.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'GlobalSMSCenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Boarder
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(943, 529)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "GlobalSMSCenter"
        Me.Text = "SMS Blast Tool 8.0"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents mnubarBulkSMS As System.Windows.Forms.ToolStripButton
    Friend WithEvents barBulksmsSeperator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnubarOpinionPoll As System.Windows.Forms.ToolStripButton
    Friend WithEvents barMsgReportSeperator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuBarHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuMessageBlaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnnuBulkSMS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSingleSMS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuScheduleMSG As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContactUs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAboutUs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents StriplblDisplayCompanyName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents mnuTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNetProvider As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMobileGenerator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMobileExtrator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAddressBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAddGroup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAddBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuManageContact As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBarSingleSMS As System.Windows.Forms.ToolStripButton
    Friend WithEvents barsinglesmsSeperator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHomeSysSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHomeSysSecurity As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHomeWebSecurity As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHomeExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblScrollMsg As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents mnuHomeCodeSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHomeEnableCode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportOpinionPoll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportComplaint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportInboundmsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContactReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAccountDetails As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMobileDIsplayer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMsgReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMsgBlastEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMessageBlasterSMSViaGSMModem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHomeSetupGSMModemPorts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolCurrentUser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuHomeSysSecurityGroup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnubarQuick As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHomeAuditTrial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHomeBackup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolProtect As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuHomeLogOut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHomeNetBackup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHomeArchiveMsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents barOpinionSeperator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BarSMSMessageReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuHelpOnline As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mhuHopeActivate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpVersionMovement As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToollReseller As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsResellerNewRegistration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsResellerMRegistration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolResellerMoveAccount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsResellerCManager As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActivateEUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRegister As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSendRechargeCard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpAccountDetails As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlastMessageToEntireAddressBookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SMSBlastToolsUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents smsNotify As System.Windows.Forms.NotifyIcon
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
