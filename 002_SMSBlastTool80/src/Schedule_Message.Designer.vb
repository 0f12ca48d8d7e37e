<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Schedule_Message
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Schedule_Message))
        Me.btnImport = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.lblHoverControl = New System.Windows.Forms.Label
        Me.btnLogin = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtUserName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSMS = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnClear = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtmobile = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtmsg = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.lblCounter = New System.Windows.Forms.Label
        Me.schDate = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.NorvinixTextBox1 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.schTime = New SMS_Blast_Tool_8._0.NorvinixTimePicker
        Me.NorvinixTextBox2 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.chkValidate = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkmsgOption = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.chkFormatWithZip = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.cboPortname = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.sExpiresdate = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.btnGetServerDate = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnModify = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtWebTime = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnImport
        '
        Me.btnImport.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnImport.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnImport.AutoNumberGrid = True
        Me.btnImport.BackgroundImage = CType(resources.GetObject("btnImport.BackgroundImage"), System.Drawing.Image)
        Me.btnImport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnImport.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnImport.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnImport.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnImport.CanGenerate = False
        Me.btnImport.ClearAfterSaving = True
        Me.btnImport.CommandText = ""
        Me.btnImport.ControlCaption = ""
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
        Me.btnImport.HoverMessage = "Click to import mobile numbers"
        Me.btnImport.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.btnImport.InsertOrUpdate = True
        Me.btnImport.LeaveImage = Nothing
        Me.btnImport.Location = New System.Drawing.Point(480, 153)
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
        Me.btnImport.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.ButtonUsingBAckground
        Me.btnImport.ShowGridFillStatus = False
        Me.btnImport.Size = New System.Drawing.Size(143, 92)
        Me.btnImport.SQL4DataManipulation = Nothing
        Me.btnImport.TabIndex = 11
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
        'lblHoverControl
        '
        Me.lblHoverControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHoverControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoverControl.ForeColor = System.Drawing.Color.Black
        Me.lblHoverControl.Location = New System.Drawing.Point(10, 11)
        Me.lblHoverControl.Name = "lblHoverControl"
        Me.lblHoverControl.Size = New System.Drawing.Size(469, 19)
        Me.lblHoverControl.TabIndex = 74
        Me.lblHoverControl.Text = "Schedule Bulk SMS  Interface"
        Me.lblHoverControl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHoverControl.UseMnemonic = False
        '
        'btnLogin
        '
        Me.btnLogin.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnLogin.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnLogin.AutoNumberGrid = True
        Me.btnLogin.BackgroundImage = CType(resources.GetObject("btnLogin.BackgroundImage"), System.Drawing.Image)
        Me.btnLogin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLogin.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnLogin.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnLogin.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnLogin.CanGenerate = False
        Me.btnLogin.ClearAfterSaving = True
        Me.btnLogin.CommandText = ""
        Me.btnLogin.ControlCaption = ""
        Me.btnLogin.DeleteSQL = ""
        Me.btnLogin.DeleteSQLClauseControl = Nothing
        Me.btnLogin.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnLogin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogin.ForeColor = System.Drawing.Color.White
        Me.btnLogin.frmContainingFunction = Nothing
        Me.btnLogin.GenSQLUsingTable = ""
        Me.btnLogin.GrdView = Nothing
        Me.btnLogin.HistoryBook = ""
        Me.btnLogin.HoverControl = Me.lblHoverControl
        Me.btnLogin.HoverImage = Nothing
        Me.btnLogin.HoverMessage = "Click to fetch you account balance"
        Me.btnLogin.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.btnLogin.InsertOrUpdate = True
        Me.btnLogin.LeaveImage = Nothing
        Me.btnLogin.Location = New System.Drawing.Point(328, 38)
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
        Me.btnLogin.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.ButtonUsingBAckground
        Me.btnLogin.ShowGridFillStatus = False
        Me.btnLogin.Size = New System.Drawing.Size(65, 26)
        Me.btnLogin.SQL4DataManipulation = Nothing
        Me.btnLogin.TabIndex = 2
        Me.btnLogin.TableName = ""
        Me.btnLogin.TestB4InsertSQL = False
        Me.btnLogin.Text = "&Balance"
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
        Me.Label5.Location = New System.Drawing.Point(10, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Web Username"
        '
        'txtUserName
        '
        Me.txtUserName.AllowCaption = False
        Me.txtUserName.AllowFormating = False
        Me.txtUserName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtUserName.Authenticate = False
        Me.txtUserName.AuthenticateMsg = "Required data have not being entered"
        Me.txtUserName.AutoSeachSeperator = "///???\\\"
        Me.txtUserName.BackColor = System.Drawing.Color.White
        Me.txtUserName.BackColorGotFocus = System.Drawing.Color.LemonChiffon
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
        Me.txtUserName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtUserName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.FontOnPassword = Nothing
        Me.txtUserName.FontOnUsername = Nothing
        Me.txtUserName.FormatString = "{0:N}"
        Me.txtUserName.GrdView = Nothing
        Me.txtUserName.HoldingFilePath = False
        Me.txtUserName.HoverControl = Me.lblHoverControl
        Me.txtUserName.HoverMessage = "Displays the username"
        Me.txtUserName.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.txtUserName.Location = New System.Drawing.Point(113, 39)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.NoClearStatus = True
        Me.txtUserName.PasswordCaption = "Enter Password"
        Me.txtUserName.ReadOnly = True
        Me.txtUserName.SaveOnPressEnter = False
        Me.txtUserName.SearchAutoComplete = ""
        Me.txtUserName.SearchAutoCompleteAllow = False
        Me.txtUserName.Size = New System.Drawing.Size(214, 22)
        Me.txtUserName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUserName.SQLStore = ""
        Me.txtUserName.SQLTag = ""
        Me.txtUserName.TabIndex = 0
        Me.txtUserName.Tag = "webPassword"
        Me.txtUserName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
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
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(171, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 14)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Enter Message"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(383, 55)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.btnClose.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnClose.CanGenerate = False
        Me.btnClose.ClearAfterSaving = True
        Me.btnClose.CommandText = ""
        Me.btnClose.ControlCaption = ""
        Me.btnClose.DeleteSQL = ""
        Me.btnClose.DeleteSQLClauseControl = Nothing
        Me.btnClose.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.frmContainingFunction = Nothing
        Me.btnClose.GenSQLUsingTable = ""
        Me.btnClose.GrdView = Nothing
        Me.btnClose.HistoryBook = ""
        Me.btnClose.HoverControl = Me.lblHoverControl
        Me.btnClose.HoverImage = Nothing
        Me.btnClose.HoverMessage = "Hit To Close The Window"
        Me.btnClose.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.btnClose.InsertOrUpdate = True
        Me.btnClose.LeaveImage = Nothing
        Me.btnClose.Location = New System.Drawing.Point(513, 534)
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
        Me.btnClose.Size = New System.Drawing.Size(108, 36)
        Me.btnClose.SQL4DataManipulation = Nothing
        Me.btnClose.TabIndex = 10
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
        Me.btnSMS.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.btnSMS.ControlCaption = ""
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
        Me.btnSMS.HoverMessage = "Click to schedule the message"
        Me.btnSMS.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.btnSMS.InsertOrUpdate = True
        Me.btnSMS.LeaveImage = Nothing
        Me.btnSMS.Location = New System.Drawing.Point(399, 474)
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
        Me.btnSMS.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.ButtonUsingBAckground
        Me.btnSMS.ShowGridFillStatus = False
        Me.btnSMS.Size = New System.Drawing.Size(108, 36)
        Me.btnSMS.SQL4DataManipulation = Nothing
        Me.btnSMS.TabIndex = 8
        Me.btnSMS.TableName = ""
        Me.btnSMS.TestB4InsertSQL = False
        Me.btnSMS.Text = "&Schedule Now"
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
        Me.btnClear.ControlCaption = ""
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
        Me.btnClear.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.btnClear.InsertOrUpdate = True
        Me.btnClear.LeaveImage = Nothing
        Me.btnClear.Location = New System.Drawing.Point(399, 534)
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
        Me.btnClear.Size = New System.Drawing.Size(108, 36)
        Me.btnClear.SQL4DataManipulation = Nothing
        Me.btnClear.TabIndex = 9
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
        'txtmobile
        '
        Me.txtmobile.AllowCaption = False
        Me.txtmobile.AllowFormating = False
        Me.txtmobile.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtmobile.Authenticate = False
        Me.txtmobile.AuthenticateMsg = "Required data have not being entered"
        Me.txtmobile.AutoSeachSeperator = "///???\\\"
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
        Me.txtmobile.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtmobile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobile.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobile.FontOnPassword = Nothing
        Me.txtmobile.FontOnUsername = Nothing
        Me.txtmobile.FormatString = "{0:N}"
        Me.txtmobile.GrdView = Nothing
        Me.txtmobile.HoldingFilePath = False
        Me.txtmobile.HoverControl = Me.lblHoverControl
        Me.txtmobile.HoverMessage = "Displays mobile numbers"
        Me.txtmobile.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.txtmobile.Location = New System.Drawing.Point(10, 154)
        Me.txtmobile.Multiline = True
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.NoClearStatus = False
        Me.txtmobile.PasswordCaption = "Enter Password"
        Me.txtmobile.SaveOnPressEnter = False
        Me.txtmobile.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtmobile.SearchAutoComplete = ""
        Me.txtmobile.SearchAutoCompleteAllow = False
        Me.txtmobile.Size = New System.Drawing.Size(465, 91)
        Me.txtmobile.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtmobile.SQLStore = ""
        Me.txtmobile.SQLTag = ""
        Me.txtmobile.TabIndex = 4
        Me.txtmobile.Tag = "GSM"
        Me.txtmobile.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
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
        Me.txtmsg.AutoSeachSeperator = "///???\\\"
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
        Me.txtmsg.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtmsg.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmsg.FontOnNone = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmsg.FontOnPassword = Nothing
        Me.txtmsg.FontOnUsername = Nothing
        Me.txtmsg.FormatString = "{0:N}"
        Me.txtmsg.GrdView = Nothing
        Me.txtmsg.HoldingFilePath = False
        Me.txtmsg.HoverControl = Me.lblHoverControl
        Me.txtmsg.HoverMessage = "Enter message you want to schedule"
        Me.txtmsg.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.txtmsg.Location = New System.Drawing.Point(8, 265)
        Me.txtmsg.Multiline = True
        Me.txtmsg.Name = "txtmsg"
        Me.txtmsg.NoClearStatus = False
        Me.txtmsg.PasswordCaption = "Enter Password"
        Me.txtmsg.SaveOnPressEnter = False
        Me.txtmsg.SearchAutoComplete = ""
        Me.txtmsg.SearchAutoCompleteAllow = False
        Me.txtmsg.Size = New System.Drawing.Size(385, 302)
        Me.txtmsg.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtmsg.SQLStore = ""
        Me.txtmsg.SQLTag = ""
        Me.txtmsg.TabIndex = 5
        Me.txtmsg.Tag = "MessageBody"
        Me.txtmsg.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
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
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 16)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Sender's Name"
        '
        'txtName
        '
        Me.txtName.AllowCaption = False
        Me.txtName.AllowFormating = False
        Me.txtName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtName.Authenticate = False
        Me.txtName.AuthenticateMsg = "Required data have not being entered"
        Me.txtName.AutoSeachSeperator = "///???\\\"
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
        Me.txtName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.FontOnPassword = Nothing
        Me.txtName.FontOnUsername = Nothing
        Me.txtName.FormatString = "{0:N}"
        Me.txtName.GrdView = Nothing
        Me.txtName.HoldingFilePath = False
        Me.txtName.HoverControl = Me.lblHoverControl
        Me.txtName.HoverMessage = ""
        Me.txtName.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.txtName.Location = New System.Drawing.Point(113, 66)
        Me.txtName.MaxLength = 11
        Me.txtName.Name = "txtName"
        Me.txtName.NoClearStatus = True
        Me.txtName.PasswordCaption = "Enter Password"
        Me.txtName.SaveOnPressEnter = False
        Me.txtName.SearchAutoComplete = ""
        Me.txtName.SearchAutoCompleteAllow = False
        Me.txtName.Size = New System.Drawing.Size(280, 22)
        Me.txtName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtName.SQLStore = ""
        Me.txtName.SQLTag = ""
        Me.txtName.TabIndex = 3
        Me.txtName.Tag = "SenderName"
        Me.txtName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtName.ToolTipBallon = True
        Me.txtName.ToolTipValue = ""
        Me.txtName.UndoCurrencyFormat = False
        Me.txtName.UseEnterKey4Tab = False
        Me.txtName.UsernameCaption = "Enter Username"
        Me.txtName.ValueErrorMsg = ""
        Me.txtName.ValueIsUnique = False
        '
        'lblCounter
        '
        Me.lblCounter.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblCounter.AutoSize = True
        Me.lblCounter.BackColor = System.Drawing.Color.Transparent
        Me.lblCounter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter.Location = New System.Drawing.Point(467, 427)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(92, 14)
        Me.lblCounter.TabIndex = 50
        Me.lblCounter.Text = "Message Details"
        '
        'schDate
        '
        Me.schDate.AllowCaption = False
        Me.schDate.AllowFormating = False
        Me.schDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.schDate.Authenticate = False
        Me.schDate.AuthenticateMsg = "Required data have not being entered"
        Me.schDate.AutoSeachSeperator = "///???\\\"
        Me.schDate.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.schDate.BackColorLostFocus = System.Drawing.Color.White
        Me.schDate.BaseField = ""
        Me.schDate.BaseSQL4Unique = ""
        Me.schDate.BaseSQL4UniqueRestricted = ""
        Me.schDate.BaseSQL4UniqueTabbed = False
        Me.schDate.CaptionMsg = ""
        Me.schDate.Control2Change = Nothing
        Me.schDate.ControlObjectDisplayCaption = Nothing
        Me.schDate.ConvertToDisplayWord = Nothing
        Me.schDate.Currency = ""
        Me.schDate.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignRight
        Me.schDate.DecryptPassword = False
        Me.schDate.dotSide = ""
        Me.schDate.EnableEnterSearch = False
        Me.schDate.EncryptPassword = False
        Me.schDate.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.schDate.fixCurrentDate = False
        Me.schDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schDate.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schDate.FontOnPassword = Nothing
        Me.schDate.FontOnUsername = Nothing
        Me.schDate.FormatString = "{0:N}"
        Me.schDate.GrdView = Nothing
        Me.schDate.HideAssociatedControl = True
        Me.schDate.HoldingFilePath = False
        Me.schDate.HoverControl = Me.lblHoverControl
        Me.schDate.HoverMessage = "Select date you want message to be sent"
        Me.schDate.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.schDate.Initialize2CurrentDate = True
        Me.schDate.Location = New System.Drawing.Point(523, 67)
        Me.schDate.Multiline = True
        Me.schDate.MySQL_DateType = True
        Me.schDate.Name = "schDate"
        Me.schDate.NoClearStatus = False
        Me.schDate.OnClearInitialize = True
        Me.schDate.PasswordCaption = "Enter Password"
        Me.schDate.SaveOnPressEnter = False
        Me.schDate.SearchAutoComplete = ""
        Me.schDate.SearchAutoCompleteAllow = False
        Me.schDate.Size = New System.Drawing.Size(100, 25)
        Me.schDate.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.schDate.SQLStore = ""
        Me.schDate.SQLTag = ""
        Me.schDate.TabIndex = 6
        Me.schDate.Tag = "DateSaved"
        Me.schDate.Text = "2011-11-02"
        Me.schDate.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.schDate.ToolTipBallon = True
        Me.schDate.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.schDate.ToolTipValue = ""
        Me.schDate.UndoCurrencyFormat = False
        Me.schDate.UseEnterKey4Tab = False
        Me.schDate.UsernameCaption = "Enter Username"
        Me.schDate.ValueErrorMsg = ""
        Me.schDate.ValueIsUnique = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(400, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 16)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "Schedule Date"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(399, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 16)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "Schedule Time"
        '
        'NorvinixTextBox1
        '
        Me.NorvinixTextBox1.AllowCaption = False
        Me.NorvinixTextBox1.AllowFormating = False
        Me.NorvinixTextBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixTextBox1.Authenticate = False
        Me.NorvinixTextBox1.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox1.AutoSeachSeperator = "///???\\\"
        Me.NorvinixTextBox1.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox1.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox1.BaseField = ""
        Me.NorvinixTextBox1.BaseSQL4Unique = ""
        Me.NorvinixTextBox1.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox1.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox1.CaptionMsg = ""
        Me.NorvinixTextBox1.Control2Change = Nothing
        Me.NorvinixTextBox1.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox1.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox1.Currency = ""
        Me.NorvinixTextBox1.DecryptPassword = False
        Me.NorvinixTextBox1.dotSide = ""
        Me.NorvinixTextBox1.EnableEnterSearch = False
        Me.NorvinixTextBox1.EncryptPassword = False
        Me.NorvinixTextBox1.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox1.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox1.FontOnPassword = Nothing
        Me.NorvinixTextBox1.FontOnUsername = Nothing
        Me.NorvinixTextBox1.FormatString = "{0:N}"
        Me.NorvinixTextBox1.GrdView = Nothing
        Me.NorvinixTextBox1.HoldingFilePath = False
        Me.NorvinixTextBox1.HoverControl = Nothing
        Me.NorvinixTextBox1.HoverMessage = ""
        Me.NorvinixTextBox1.HoverMessageLeave = ""
        Me.NorvinixTextBox1.Location = New System.Drawing.Point(539, 366)
        Me.NorvinixTextBox1.Name = "NorvinixTextBox1"
        Me.NorvinixTextBox1.NoClearStatus = True
        Me.NorvinixTextBox1.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox1.SaveOnPressEnter = False
        Me.NorvinixTextBox1.SearchAutoComplete = ""
        Me.NorvinixTextBox1.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox1.Size = New System.Drawing.Size(47, 20)
        Me.NorvinixTextBox1.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox1.SQLStore = ""
        Me.NorvinixTextBox1.SQLTag = ""
        Me.NorvinixTextBox1.TabIndex = 63
        Me.NorvinixTextBox1.Tag = "Status"
        Me.NorvinixTextBox1.Text = "Schedule"
        Me.NorvinixTextBox1.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox1.ToolTipBallon = True
        Me.NorvinixTextBox1.ToolTipValue = ""
        Me.NorvinixTextBox1.UndoCurrencyFormat = False
        Me.NorvinixTextBox1.UseEnterKey4Tab = False
        Me.NorvinixTextBox1.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox1.ValueErrorMsg = ""
        Me.NorvinixTextBox1.ValueIsUnique = False
        Me.NorvinixTextBox1.Visible = False
        '
        'schTime
        '
        Me.schTime.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.schTime.Checked = False
        Me.schTime.fixCurrentDate = False
        Me.schTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.schTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.schTime.HoverControl = Me.lblHoverControl
        Me.schTime.HoverMessage = "Select time  you want message to be sent"
        Me.schTime.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.schTime.Initialize2CurrentDate = True
        Me.schTime.Location = New System.Drawing.Point(523, 128)
        Me.schTime.Name = "schTime"
        Me.schTime.ShowUpDown = True
        Me.schTime.Size = New System.Drawing.Size(100, 22)
        Me.schTime.TabIndex = 7
        Me.schTime.Tag = "TimeSave"
        Me.schTime.ToolTipBallon = True
        Me.schTime.ToolTipValue = ""
        Me.schTime.Value = New Date(2008, 9, 12, 22, 30, 48, 0)
        '
        'NorvinixTextBox2
        '
        Me.NorvinixTextBox2.AllowCaption = False
        Me.NorvinixTextBox2.AllowFormating = False
        Me.NorvinixTextBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixTextBox2.Authenticate = False
        Me.NorvinixTextBox2.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox2.AutoSeachSeperator = "///???\\\"
        Me.NorvinixTextBox2.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox2.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox2.BaseField = ""
        Me.NorvinixTextBox2.BaseSQL4Unique = ""
        Me.NorvinixTextBox2.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox2.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox2.CaptionMsg = ""
        Me.NorvinixTextBox2.Control2Change = Nothing
        Me.NorvinixTextBox2.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox2.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox2.Currency = ""
        Me.NorvinixTextBox2.DecryptPassword = False
        Me.NorvinixTextBox2.dotSide = ""
        Me.NorvinixTextBox2.EnableEnterSearch = False
        Me.NorvinixTextBox2.EncryptPassword = False
        Me.NorvinixTextBox2.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox2.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox2.FontOnPassword = Nothing
        Me.NorvinixTextBox2.FontOnUsername = Nothing
        Me.NorvinixTextBox2.FormatString = "{0:N}"
        Me.NorvinixTextBox2.GrdView = Nothing
        Me.NorvinixTextBox2.HoldingFilePath = False
        Me.NorvinixTextBox2.HoverControl = Nothing
        Me.NorvinixTextBox2.HoverMessage = ""
        Me.NorvinixTextBox2.HoverMessageLeave = ""
        Me.NorvinixTextBox2.Location = New System.Drawing.Point(460, 366)
        Me.NorvinixTextBox2.Name = "NorvinixTextBox2"
        Me.NorvinixTextBox2.NoClearStatus = True
        Me.NorvinixTextBox2.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox2.SaveOnPressEnter = False
        Me.NorvinixTextBox2.SearchAutoComplete = ""
        Me.NorvinixTextBox2.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox2.Size = New System.Drawing.Size(47, 20)
        Me.NorvinixTextBox2.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox2.SQLStore = ""
        Me.NorvinixTextBox2.SQLTag = ""
        Me.NorvinixTextBox2.TabIndex = 64
        Me.NorvinixTextBox2.Tag = "ReportLocation"
        Me.NorvinixTextBox2.Text = "schedule"
        Me.NorvinixTextBox2.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox2.ToolTipBallon = True
        Me.NorvinixTextBox2.ToolTipValue = ""
        Me.NorvinixTextBox2.UndoCurrencyFormat = False
        Me.NorvinixTextBox2.UseEnterKey4Tab = False
        Me.NorvinixTextBox2.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox2.ValueErrorMsg = ""
        Me.NorvinixTextBox2.ValueIsUnique = False
        Me.NorvinixTextBox2.Visible = False
        '
        'chkValidate
        '
        Me.chkValidate.ActionControl = Nothing
        Me.chkValidate.ActionControl1 = Nothing
        Me.chkValidate.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkValidate.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.chkValidate.HoverMessage = "Determines if you the mobile validated"
        Me.chkValidate.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.chkValidate.Location = New System.Drawing.Point(402, 265)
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
        Me.chkValidate.TabIndex = 65
        Me.chkValidate.Text = "Validate My Mobile"
        Me.chkValidate.ToolTipBallon = True
        Me.chkValidate.ToolTipValue = ""
        Me.chkValidate.UnCheckedLabel = ""
        Me.chkValidate.UseEnterKey4Tab = False
        Me.chkValidate.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkmsgOption)
        Me.GroupBox1.Controls.Add(Me.chkFormatWithZip)
        Me.GroupBox1.Controls.Add(Me.lblHoverControl)
        Me.GroupBox1.Controls.Add(Me.cboPortname)
        Me.GroupBox1.Controls.Add(Me.chkValidate)
        Me.GroupBox1.Controls.Add(Me.NorvinixTextBox2)
        Me.GroupBox1.Controls.Add(Me.schTime)
        Me.GroupBox1.Controls.Add(Me.NorvinixTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.sExpiresdate)
        Me.GroupBox1.Controls.Add(Me.schDate)
        Me.GroupBox1.Controls.Add(Me.btnImport)
        Me.GroupBox1.Controls.Add(Me.btnGetServerDate)
        Me.GroupBox1.Controls.Add(Me.btnLogin)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtUserName)
        Me.GroupBox1.Controls.Add(Me.lblCounter)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.btnModify)
        Me.GroupBox1.Controls.Add(Me.btnSMS)
        Me.GroupBox1.Controls.Add(Me.btnClear)
        Me.GroupBox1.Controls.Add(Me.txtmobile)
        Me.GroupBox1.Controls.Add(Me.txtmsg)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtWebTime)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Location = New System.Drawing.Point(8, -2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(627, 573)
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
        Me.chkmsgOption.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkmsgOption.HoverControl = Me.lblHoverControl
        Me.chkmsgOption.HoverMessage = "Determines whether you want normal or flash message"
        Me.chkmsgOption.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.chkmsgOption.Location = New System.Drawing.Point(402, 340)
        Me.chkmsgOption.Name = "chkmsgOption"
        Me.chkmsgOption.NoClearStatus = False
        Me.chkmsgOption.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkmsgOption.SetOnCheckedControl1 = Nothing
        Me.chkmsgOption.SetOnCheckedControl2 = Nothing
        Me.chkmsgOption.SetOnCheckedTextValue = ""
        Me.chkmsgOption.SetOnUnCheckedControl1 = Nothing
        Me.chkmsgOption.SetOnUnCheckedControl2 = Nothing
        Me.chkmsgOption.SetOnUnCheckedTextValue = ""
        Me.chkmsgOption.Size = New System.Drawing.Size(53, 18)
        Me.chkmsgOption.TabIndex = 76
        Me.chkmsgOption.Text = "Text"
        Me.chkmsgOption.ToolTipBallon = True
        Me.chkmsgOption.ToolTipValue = ""
        Me.chkmsgOption.UnCheckedLabel = ""
        Me.chkmsgOption.UseEnterKey4Tab = False
        Me.chkmsgOption.UseVisualStyleBackColor = False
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
        Me.chkFormatWithZip.HoverControl = Me.lblHoverControl
        Me.chkFormatWithZip.HoverMessage = "Determines Whether Mobile Numbers Would Be Formated"
        Me.chkFormatWithZip.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.chkFormatWithZip.Location = New System.Drawing.Point(402, 286)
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
        Me.chkFormatWithZip.TabIndex = 75
        Me.chkFormatWithZip.Text = "Format Mobile With Your Zipcode"
        Me.chkFormatWithZip.ToolTipBallon = True
        Me.chkFormatWithZip.ToolTipValue = ""
        Me.chkFormatWithZip.UnCheckedLabel = ""
        Me.chkFormatWithZip.UseEnterKey4Tab = False
        Me.chkFormatWithZip.UseVisualStyleBackColor = False
        '
        'cboPortname
        '
        Me.cboPortname.AllowCaption = False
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
        Me.cboPortname.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Single_ComboBox
        Me.cboPortname.CommandText = "select portname from gsmports where recordStatus=1"
        Me.cboPortname.ControlObjectDisplayCaption = Nothing
        Me.cboPortname.EnableEnterSearch = False
        Me.cboPortname.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboPortname.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPortname.FormattingEnabled = True
        Me.cboPortname.GrdView = Nothing
        Me.cboPortname.HideAsscoiatedControl = True
        Me.cboPortname.HoverControl = Me.lblHoverControl
        Me.cboPortname.HoverMessage = "Select modem port name"
        Me.cboPortname.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.cboPortname.Location = New System.Drawing.Point(466, 338)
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
        Me.cboPortname.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboPortname.Size = New System.Drawing.Size(150, 22)
        Me.cboPortname.SQLTag = ""
        Me.cboPortname.TabIndex = 73
        Me.cboPortname.Tag = "portname"
        Me.cboPortname.ToolTipBallon = True
        Me.cboPortname.ToolTipValue = ""
        Me.cboPortname.UseEnterKey4Tab = False
        Me.cboPortname.UseFirstAssociatedControl = False
        Me.cboPortname.ValueErrorMsg = ""
        Me.cboPortname.ValueIsUnique = False
        Me.cboPortname.Visible = False
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(399, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 16)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "Schedule Expires"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(398, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 16)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Server Date:"
        '
        'sExpiresdate
        '
        Me.sExpiresdate.AllowCaption = False
        Me.sExpiresdate.AllowFormating = False
        Me.sExpiresdate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.sExpiresdate.Authenticate = False
        Me.sExpiresdate.AuthenticateMsg = "Required data have not being entered"
        Me.sExpiresdate.AutoSeachSeperator = "///???\\\"
        Me.sExpiresdate.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.sExpiresdate.BackColorLostFocus = System.Drawing.Color.White
        Me.sExpiresdate.BaseField = ""
        Me.sExpiresdate.BaseSQL4Unique = ""
        Me.sExpiresdate.BaseSQL4UniqueRestricted = ""
        Me.sExpiresdate.BaseSQL4UniqueTabbed = False
        Me.sExpiresdate.CaptionMsg = ""
        Me.sExpiresdate.Control2Change = Nothing
        Me.sExpiresdate.ControlObjectDisplayCaption = Nothing
        Me.sExpiresdate.ConvertToDisplayWord = Nothing
        Me.sExpiresdate.Currency = ""
        Me.sExpiresdate.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignRight
        Me.sExpiresdate.DecryptPassword = False
        Me.sExpiresdate.dotSide = ""
        Me.sExpiresdate.EnableEnterSearch = False
        Me.sExpiresdate.EncryptPassword = False
        Me.sExpiresdate.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.sExpiresdate.fixCurrentDate = False
        Me.sExpiresdate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sExpiresdate.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sExpiresdate.FontOnPassword = Nothing
        Me.sExpiresdate.FontOnUsername = Nothing
        Me.sExpiresdate.FormatString = "{0:N}"
        Me.sExpiresdate.GrdView = Nothing
        Me.sExpiresdate.HideAssociatedControl = True
        Me.sExpiresdate.HoldingFilePath = False
        Me.sExpiresdate.HoverControl = Me.lblHoverControl
        Me.sExpiresdate.HoverMessage = "Select message expiry date"
        Me.sExpiresdate.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.sExpiresdate.Initialize2CurrentDate = True
        Me.sExpiresdate.Location = New System.Drawing.Point(523, 98)
        Me.sExpiresdate.Multiline = True
        Me.sExpiresdate.MySQL_DateType = True
        Me.sExpiresdate.Name = "sExpiresdate"
        Me.sExpiresdate.NoClearStatus = False
        Me.sExpiresdate.OnClearInitialize = True
        Me.sExpiresdate.PasswordCaption = "Enter Password"
        Me.sExpiresdate.SaveOnPressEnter = False
        Me.sExpiresdate.SearchAutoComplete = ""
        Me.sExpiresdate.SearchAutoCompleteAllow = False
        Me.sExpiresdate.Size = New System.Drawing.Size(100, 25)
        Me.sExpiresdate.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.sExpiresdate.SQLStore = ""
        Me.sExpiresdate.SQLTag = ""
        Me.sExpiresdate.TabIndex = 6
        Me.sExpiresdate.Tag = "expiryDate"
        Me.sExpiresdate.Text = "2011-11-02"
        Me.sExpiresdate.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.sExpiresdate.ToolTipBallon = True
        Me.sExpiresdate.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.sExpiresdate.ToolTipValue = ""
        Me.sExpiresdate.UndoCurrencyFormat = False
        Me.sExpiresdate.UseEnterKey4Tab = False
        Me.sExpiresdate.UsernameCaption = "Enter Username"
        Me.sExpiresdate.ValueErrorMsg = ""
        Me.sExpiresdate.ValueIsUnique = False
        '
        'btnGetServerDate
        '
        Me.btnGetServerDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnGetServerDate.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnGetServerDate.AutoNumberGrid = True
        Me.btnGetServerDate.BackgroundImage = CType(resources.GetObject("btnGetServerDate.BackgroundImage"), System.Drawing.Image)
        Me.btnGetServerDate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnGetServerDate.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnGetServerDate.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnGetServerDate.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnGetServerDate.CanGenerate = False
        Me.btnGetServerDate.ClearAfterSaving = True
        Me.btnGetServerDate.CommandText = ""
        Me.btnGetServerDate.ControlCaption = ""
        Me.btnGetServerDate.DeleteSQL = ""
        Me.btnGetServerDate.DeleteSQLClauseControl = Nothing
        Me.btnGetServerDate.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnGetServerDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetServerDate.ForeColor = System.Drawing.Color.White
        Me.btnGetServerDate.frmContainingFunction = Nothing
        Me.btnGetServerDate.GenSQLUsingTable = ""
        Me.btnGetServerDate.GrdView = Nothing
        Me.btnGetServerDate.HistoryBook = ""
        Me.btnGetServerDate.HoverControl = Me.lblHoverControl
        Me.btnGetServerDate.HoverImage = Nothing
        Me.btnGetServerDate.HoverMessage = "Click to get server time to know when you are scheduling"
        Me.btnGetServerDate.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.btnGetServerDate.InsertOrUpdate = True
        Me.btnGetServerDate.LeaveImage = Nothing
        Me.btnGetServerDate.Location = New System.Drawing.Point(480, 11)
        Me.btnGetServerDate.Method2InvokeAfterDelete = ""
        Me.btnGetServerDate.Method2InvokeAfterInsert = "Print_Report"
        Me.btnGetServerDate.Method2InvokeAfterUpdate = ""
        Me.btnGetServerDate.Method2InvokeOnDelete = ""
        Me.btnGetServerDate.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnGetServerDate.Method2InvokeOnUpdate = ""
        Me.btnGetServerDate.Name = "btnGetServerDate"
        Me.btnGetServerDate.ProcessStatus = ""
        Me.btnGetServerDate.ReLoadData = True
        Me.btnGetServerDate.SetButton2Standard = True
        Me.btnGetServerDate.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.ButtonUsingBAckground
        Me.btnGetServerDate.ShowGridFillStatus = False
        Me.btnGetServerDate.Size = New System.Drawing.Size(141, 26)
        Me.btnGetServerDate.SQL4DataManipulation = Nothing
        Me.btnGetServerDate.TabIndex = 2
        Me.btnGetServerDate.TableName = ""
        Me.btnGetServerDate.TestB4InsertSQL = False
        Me.btnGetServerDate.Text = "Get Server Time:"
        Me.btnGetServerDate.ToolTipBallon = True
        Me.btnGetServerDate.ToolTipValue = ""
        Me.btnGetServerDate.UpdateCaption = "&Update Record"
        Me.btnGetServerDate.UserWhereClauseFromGrid4Delete = False
        Me.btnGetServerDate.UseVisualStyleBackColor = True
        Me.btnGetServerDate.WhereClause4Update = ""
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(477, 321)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 14)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Select Route Modem"
        '
        'btnModify
        '
        Me.btnModify.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnModify.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnModify.AutoNumberGrid = True
        Me.btnModify.BackgroundImage = CType(resources.GetObject("btnModify.BackgroundImage"), System.Drawing.Image)
        Me.btnModify.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModify.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnModify.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnModify.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnModify.CanGenerate = False
        Me.btnModify.ClearAfterSaving = True
        Me.btnModify.CommandText = ""
        Me.btnModify.ControlCaption = ""
        Me.btnModify.DeleteSQL = ""
        Me.btnModify.DeleteSQLClauseControl = Nothing
        Me.btnModify.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnModify.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModify.ForeColor = System.Drawing.Color.White
        Me.btnModify.frmContainingFunction = Nothing
        Me.btnModify.GenSQLUsingTable = ""
        Me.btnModify.GrdView = Nothing
        Me.btnModify.HistoryBook = ""
        Me.btnModify.HoverControl = Nothing
        Me.btnModify.HoverImage = Nothing
        Me.btnModify.HoverMessage = "Click to schedule the message"
        Me.btnModify.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.btnModify.InsertOrUpdate = True
        Me.btnModify.LeaveImage = Nothing
        Me.btnModify.Location = New System.Drawing.Point(513, 473)
        Me.btnModify.Method2InvokeAfterDelete = ""
        Me.btnModify.Method2InvokeAfterInsert = "Print_Report"
        Me.btnModify.Method2InvokeAfterUpdate = ""
        Me.btnModify.Method2InvokeOnDelete = ""
        Me.btnModify.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnModify.Method2InvokeOnUpdate = ""
        Me.btnModify.Name = "btnModify"
        Me.btnModify.ProcessStatus = ""
        Me.btnModify.ReLoadData = True
        Me.btnModify.SetButton2Standard = True
        Me.btnModify.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.ButtonUsingBAckground
        Me.btnModify.ShowGridFillStatus = False
        Me.btnModify.Size = New System.Drawing.Size(108, 36)
        Me.btnModify.SQL4DataManipulation = Nothing
        Me.btnModify.TabIndex = 8
        Me.btnModify.TableName = ""
        Me.btnModify.TestB4InsertSQL = False
        Me.btnModify.Text = "Edit Schedule"
        Me.btnModify.ToolTipBallon = True
        Me.btnModify.ToolTipValue = ""
        Me.btnModify.UpdateCaption = "&Update Record"
        Me.btnModify.UserWhereClauseFromGrid4Delete = False
        Me.btnModify.UseVisualStyleBackColor = True
        Me.btnModify.WhereClause4Update = ""
        '
        'txtWebTime
        '
        Me.txtWebTime.AllowCaption = False
        Me.txtWebTime.AllowFormating = False
        Me.txtWebTime.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtWebTime.Authenticate = False
        Me.txtWebTime.AuthenticateMsg = "Required data have not being entered"
        Me.txtWebTime.AutoSeachSeperator = "///???\\\"
        Me.txtWebTime.BackColor = System.Drawing.Color.White
        Me.txtWebTime.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtWebTime.BackColorLostFocus = System.Drawing.Color.White
        Me.txtWebTime.BaseField = ""
        Me.txtWebTime.BaseSQL4Unique = ""
        Me.txtWebTime.BaseSQL4UniqueRestricted = ""
        Me.txtWebTime.BaseSQL4UniqueTabbed = False
        Me.txtWebTime.CaptionMsg = ""
        Me.txtWebTime.Control2Change = Nothing
        Me.txtWebTime.ControlObjectDisplayCaption = Nothing
        Me.txtWebTime.ConvertToDisplayWord = Nothing
        Me.txtWebTime.Currency = ""
        Me.txtWebTime.DecryptPassword = False
        Me.txtWebTime.dotSide = ""
        Me.txtWebTime.EnableEnterSearch = False
        Me.txtWebTime.EncryptPassword = False
        Me.txtWebTime.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtWebTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWebTime.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWebTime.FontOnPassword = Nothing
        Me.txtWebTime.FontOnUsername = Nothing
        Me.txtWebTime.FormatString = "{0:N}"
        Me.txtWebTime.GrdView = Nothing
        Me.txtWebTime.HoldingFilePath = False
        Me.txtWebTime.HoverControl = Me.lblHoverControl
        Me.txtWebTime.HoverMessage = "Displays server date/time"
        Me.txtWebTime.HoverMessageLeave = "Schedule Bulk SMS  Interface"
        Me.txtWebTime.Location = New System.Drawing.Point(480, 41)
        Me.txtWebTime.MaxLength = 11
        Me.txtWebTime.Name = "txtWebTime"
        Me.txtWebTime.NoClearStatus = True
        Me.txtWebTime.PasswordCaption = "Enter Password"
        Me.txtWebTime.ReadOnly = True
        Me.txtWebTime.SaveOnPressEnter = False
        Me.txtWebTime.SearchAutoComplete = ""
        Me.txtWebTime.SearchAutoCompleteAllow = False
        Me.txtWebTime.Size = New System.Drawing.Size(143, 22)
        Me.txtWebTime.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtWebTime.SQLStore = ""
        Me.txtWebTime.SQLTag = ""
        Me.txtWebTime.TabIndex = 3
        Me.txtWebTime.Tag = "1"
        Me.txtWebTime.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtWebTime.ToolTipBallon = True
        Me.txtWebTime.ToolTipValue = ""
        Me.txtWebTime.UndoCurrencyFormat = False
        Me.txtWebTime.UseEnterKey4Tab = False
        Me.txtWebTime.UsernameCaption = "Enter Username"
        Me.txtWebTime.ValueErrorMsg = ""
        Me.txtWebTime.ValueIsUnique = False
        '
        'Schedule_Message
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Schedule_Message"
        Me.ClientSize = New System.Drawing.Size(643, 575)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Schedule_Message"
        Me.Text = "Schedule Message"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnImport As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnLogin As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtUserName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnClose As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSMS As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnClear As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtmobile As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtmsg As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents lblCounter As System.Windows.Forms.Label
    Friend WithEvents schDate As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NorvinixTextBox1 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents schTime As SMS_Blast_Tool_8._0.NorvinixTimePicker
    Friend WithEvents NorvinixTextBox2 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents chkValidate As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboPortname As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblHoverControl As System.Windows.Forms.Label
    Friend WithEvents chkFormatWithZip As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents chkmsgOption As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sExpiresdate As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnGetServerDate As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtWebTime As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnModify As SMS_Blast_Tool_8._0.NorvinixButton
End Class
