<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendBulkMail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SendBulkMail))
        Me.txtTo = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtBody = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtSubject = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCC = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtBcc = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dptSchDate = New SMS_Blast_Tool_8._0.NorvinixDatePicker()
        Me.btnSendMail = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.NorvinixButton3 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.NorvinixCheckBox1 = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.btnAttachment = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtAttach = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.cboPriority = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSelPriority = New System.Windows.Forms.TextBox()
        Me.txtUserID = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.btnSaveDraft = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.Pbar = New System.Windows.Forms.ProgressBar()
        Me.lblProcessing = New System.Windows.Forms.Label()
        Me.txtStatus = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtTransCode = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtTimeRecorded = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtRecordedeDate = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtTo
        '
        Me.txtTo.AllowCaption = False
        Me.txtTo.AllowFormating = False
        Me.txtTo.Authenticate = False
        Me.txtTo.AuthenticateMsg = "Required data have not being entered"
        Me.txtTo.AutoSeachSeperator = "///???\\\\\\"
        Me.txtTo.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtTo.BackColorLostFocus = System.Drawing.Color.White
        Me.txtTo.BaseField = ""
        Me.txtTo.BaseSQL4Unique = ""
        Me.txtTo.BaseSQL4UniqueRestricted = ""
        Me.txtTo.BaseSQL4UniqueTabbed = False
        Me.txtTo.CaptionMsg = ""
        Me.txtTo.Control2Change = Nothing
        Me.txtTo.ControlObjectDisplayCaption = Nothing
        Me.txtTo.ConvertToDisplayWord = Nothing
        Me.txtTo.Currency = ""
        Me.txtTo.DecryptPassword = False
        Me.txtTo.dotSide = ""
        Me.txtTo.EnableEnterSearch = False
        Me.txtTo.EncryptPassword = False
        Me.txtTo.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtTo.FontOnNone = Nothing
        Me.txtTo.FontOnPassword = Nothing
        Me.txtTo.FontOnUsername = Nothing
        Me.txtTo.FormatString = "{0:N}"
        Me.txtTo.GrdView = Nothing
        Me.txtTo.HoldingFilePath = False
        Me.txtTo.HoverControl = Nothing
        Me.txtTo.HoverMessage = ""
        Me.txtTo.HoverMessageLeave = ""
        Me.txtTo.Location = New System.Drawing.Point(84, 14)
        Me.txtTo.Multiline = True
        Me.txtTo.Name = "txtTo"
        Me.txtTo.NoClearStatus = False
        Me.txtTo.PasswordCaption = "Enter Password"
        Me.txtTo.SaveOnPressEnter = False
        Me.txtTo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTo.SearchAutoComplete = ""
        Me.txtTo.SearchAutoCompleteAllow = False
        Me.txtTo.Size = New System.Drawing.Size(604, 21)
        Me.txtTo.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtTo.SQLStore = ""
        Me.txtTo.SQLTag = ""
        Me.txtTo.TabIndex = 0
        Me.txtTo.Tag = "Recipient"
        Me.txtTo.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtTo.ToolTipBallon = True
        Me.txtTo.ToolTipValue = ""
        Me.txtTo.UndoCurrencyFormat = False
        Me.txtTo.UseEnterKey4Tab = False
        Me.txtTo.UsernameCaption = "Enter Username"
        Me.txtTo.ValueErrorMsg = ""
        Me.txtTo.ValueIsUnique = False
        '
        'txtBody
        '
        Me.txtBody.AllowCaption = False
        Me.txtBody.AllowFormating = False
        Me.txtBody.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBody.Authenticate = False
        Me.txtBody.AuthenticateMsg = "Required data have not being entered"
        Me.txtBody.AutoSeachSeperator = "///???\\\\\\"
        Me.txtBody.BackColorGotFocus = System.Drawing.Color.WhiteSmoke
        Me.txtBody.BackColorLostFocus = System.Drawing.Color.White
        Me.txtBody.BaseField = ""
        Me.txtBody.BaseSQL4Unique = ""
        Me.txtBody.BaseSQL4UniqueRestricted = ""
        Me.txtBody.BaseSQL4UniqueTabbed = False
        Me.txtBody.CaptionMsg = ""
        Me.txtBody.Control2Change = Nothing
        Me.txtBody.ControlObjectDisplayCaption = Nothing
        Me.txtBody.ConvertToDisplayWord = Nothing
        Me.txtBody.Currency = ""
        Me.txtBody.DecryptPassword = False
        Me.txtBody.dotSide = ""
        Me.txtBody.EnableEnterSearch = False
        Me.txtBody.EncryptPassword = False
        Me.txtBody.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtBody.FontOnNone = Nothing
        Me.txtBody.FontOnPassword = Nothing
        Me.txtBody.FontOnUsername = Nothing
        Me.txtBody.FormatString = "{0:N}"
        Me.txtBody.GrdView = Nothing
        Me.txtBody.HoldingFilePath = False
        Me.txtBody.HoverControl = Nothing
        Me.txtBody.HoverMessage = ""
        Me.txtBody.HoverMessageLeave = ""
        Me.txtBody.Location = New System.Drawing.Point(2, 227)
        Me.txtBody.Multiline = True
        Me.txtBody.Name = "txtBody"
        Me.txtBody.NoClearStatus = False
        Me.txtBody.PasswordCaption = "Enter Password"
        Me.txtBody.SaveOnPressEnter = False
        Me.txtBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBody.SearchAutoComplete = ""
        Me.txtBody.SearchAutoCompleteAllow = False
        Me.txtBody.Size = New System.Drawing.Size(798, 359)
        Me.txtBody.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtBody.SQLStore = ""
        Me.txtBody.SQLTag = ""
        Me.txtBody.TabIndex = 1
        Me.txtBody.Tag = "Message"
        Me.txtBody.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtBody.ToolTipBallon = True
        Me.txtBody.ToolTipValue = ""
        Me.txtBody.UndoCurrencyFormat = False
        Me.txtBody.UseEnterKey4Tab = False
        Me.txtBody.UsernameCaption = "Enter Username"
        Me.txtBody.ValueErrorMsg = ""
        Me.txtBody.ValueIsUnique = False
        '
        'txtSubject
        '
        Me.txtSubject.AllowCaption = False
        Me.txtSubject.AllowFormating = False
        Me.txtSubject.Authenticate = False
        Me.txtSubject.AuthenticateMsg = "Required data have not being entered"
        Me.txtSubject.AutoSeachSeperator = "///???\\\\\\"
        Me.txtSubject.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSubject.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSubject.BaseField = ""
        Me.txtSubject.BaseSQL4Unique = ""
        Me.txtSubject.BaseSQL4UniqueRestricted = ""
        Me.txtSubject.BaseSQL4UniqueTabbed = False
        Me.txtSubject.CaptionMsg = ""
        Me.txtSubject.Control2Change = Nothing
        Me.txtSubject.ControlObjectDisplayCaption = Nothing
        Me.txtSubject.ConvertToDisplayWord = Nothing
        Me.txtSubject.Currency = ""
        Me.txtSubject.DecryptPassword = False
        Me.txtSubject.dotSide = ""
        Me.txtSubject.EnableEnterSearch = False
        Me.txtSubject.EncryptPassword = False
        Me.txtSubject.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSubject.FontOnNone = Nothing
        Me.txtSubject.FontOnPassword = Nothing
        Me.txtSubject.FontOnUsername = Nothing
        Me.txtSubject.FormatString = "{0:N}"
        Me.txtSubject.GrdView = Nothing
        Me.txtSubject.HoldingFilePath = False
        Me.txtSubject.HoverControl = Nothing
        Me.txtSubject.HoverMessage = ""
        Me.txtSubject.HoverMessageLeave = ""
        Me.txtSubject.Location = New System.Drawing.Point(84, 126)
        Me.txtSubject.Multiline = True
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.NoClearStatus = False
        Me.txtSubject.PasswordCaption = "Enter Password"
        Me.txtSubject.SaveOnPressEnter = False
        Me.txtSubject.SearchAutoComplete = ""
        Me.txtSubject.SearchAutoCompleteAllow = False
        Me.txtSubject.Size = New System.Drawing.Size(512, 21)
        Me.txtSubject.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSubject.SQLStore = ""
        Me.txtSubject.SQLTag = ""
        Me.txtSubject.TabIndex = 2
        Me.txtSubject.Tag = "Subject"
        Me.txtSubject.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSubject.ToolTipBallon = True
        Me.txtSubject.ToolTipValue = ""
        Me.txtSubject.UndoCurrencyFormat = False
        Me.txtSubject.UseEnterKey4Tab = False
        Me.txtSubject.UsernameCaption = "Enter Username"
        Me.txtSubject.ValueErrorMsg = ""
        Me.txtSubject.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(9, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Subject:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 190)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Message"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(9, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "To:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(9, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 14)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Add CC:"
        '
        'txtCC
        '
        Me.txtCC.AllowCaption = False
        Me.txtCC.AllowFormating = False
        Me.txtCC.Authenticate = False
        Me.txtCC.AuthenticateMsg = "Required data have not being entered"
        Me.txtCC.AutoSeachSeperator = "///???\\\\\\"
        Me.txtCC.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtCC.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCC.BaseField = ""
        Me.txtCC.BaseSQL4Unique = ""
        Me.txtCC.BaseSQL4UniqueRestricted = ""
        Me.txtCC.BaseSQL4UniqueTabbed = False
        Me.txtCC.CaptionMsg = ""
        Me.txtCC.Control2Change = Nothing
        Me.txtCC.ControlObjectDisplayCaption = Nothing
        Me.txtCC.ConvertToDisplayWord = Nothing
        Me.txtCC.Currency = ""
        Me.txtCC.DecryptPassword = False
        Me.txtCC.dotSide = ""
        Me.txtCC.EnableEnterSearch = False
        Me.txtCC.EncryptPassword = False
        Me.txtCC.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCC.FontOnNone = Nothing
        Me.txtCC.FontOnPassword = Nothing
        Me.txtCC.FontOnUsername = Nothing
        Me.txtCC.FormatString = "{0:N}"
        Me.txtCC.GrdView = Nothing
        Me.txtCC.HoldingFilePath = False
        Me.txtCC.HoverControl = Nothing
        Me.txtCC.HoverMessage = ""
        Me.txtCC.HoverMessageLeave = ""
        Me.txtCC.Location = New System.Drawing.Point(84, 42)
        Me.txtCC.Name = "txtCC"
        Me.txtCC.NoClearStatus = False
        Me.txtCC.PasswordCaption = "Enter Password"
        Me.txtCC.SaveOnPressEnter = False
        Me.txtCC.SearchAutoComplete = ""
        Me.txtCC.SearchAutoCompleteAllow = False
        Me.txtCC.Size = New System.Drawing.Size(670, 21)
        Me.txtCC.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCC.SQLStore = ""
        Me.txtCC.SQLTag = ""
        Me.txtCC.TabIndex = 6
        Me.txtCC.Tag = "CarbonCopy"
        Me.txtCC.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCC.ToolTipBallon = True
        Me.txtCC.ToolTipValue = ""
        Me.txtCC.UndoCurrencyFormat = False
        Me.txtCC.UseEnterKey4Tab = False
        Me.txtCC.UsernameCaption = "Enter Username"
        Me.txtCC.ValueErrorMsg = ""
        Me.txtCC.ValueIsUnique = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(9, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 14)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Add BCC:"
        '
        'txtBcc
        '
        Me.txtBcc.AllowCaption = False
        Me.txtBcc.AllowFormating = False
        Me.txtBcc.Authenticate = False
        Me.txtBcc.AuthenticateMsg = "Required data have not being entered"
        Me.txtBcc.AutoSeachSeperator = "///???\\\\\\"
        Me.txtBcc.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtBcc.BackColorLostFocus = System.Drawing.Color.White
        Me.txtBcc.BaseField = ""
        Me.txtBcc.BaseSQL4Unique = ""
        Me.txtBcc.BaseSQL4UniqueRestricted = ""
        Me.txtBcc.BaseSQL4UniqueTabbed = False
        Me.txtBcc.CaptionMsg = ""
        Me.txtBcc.Control2Change = Nothing
        Me.txtBcc.ControlObjectDisplayCaption = Nothing
        Me.txtBcc.ConvertToDisplayWord = Nothing
        Me.txtBcc.Currency = ""
        Me.txtBcc.DecryptPassword = False
        Me.txtBcc.dotSide = ""
        Me.txtBcc.EnableEnterSearch = False
        Me.txtBcc.EncryptPassword = False
        Me.txtBcc.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtBcc.FontOnNone = Nothing
        Me.txtBcc.FontOnPassword = Nothing
        Me.txtBcc.FontOnUsername = Nothing
        Me.txtBcc.FormatString = "{0:N}"
        Me.txtBcc.GrdView = Nothing
        Me.txtBcc.HoldingFilePath = False
        Me.txtBcc.HoverControl = Nothing
        Me.txtBcc.HoverMessage = ""
        Me.txtBcc.HoverMessageLeave = ""
        Me.txtBcc.Location = New System.Drawing.Point(84, 70)
        Me.txtBcc.Name = "txtBcc"
        Me.txtBcc.NoClearStatus = False
        Me.txtBcc.PasswordCaption = "Enter Password"
        Me.txtBcc.SaveOnPressEnter = False
        Me.txtBcc.SearchAutoComplete = ""
        Me.txtBcc.SearchAutoCompleteAllow = False
        Me.txtBcc.Size = New System.Drawing.Size(670, 21)
        Me.txtBcc.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtBcc.SQLStore = ""
        Me.txtBcc.SQLTag = ""
        Me.txtBcc.TabIndex = 8
        Me.txtBcc.Tag = "BlindCarbonCopy"
        Me.txtBcc.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtBcc.ToolTipBallon = True
        Me.txtBcc.ToolTipValue = ""
        Me.txtBcc.UndoCurrencyFormat = False
        Me.txtBcc.UseEnterKey4Tab = False
        Me.txtBcc.UsernameCaption = "Enter Username"
        Me.txtBcc.ValueErrorMsg = ""
        Me.txtBcc.ValueIsUnique = False
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton1.AutoNumberGrid = True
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
        Me.NorvinixButton1.HoverMessage = ""
        Me.NorvinixButton1.HoverMessageLeave = ""
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(694, 177)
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
        Me.NorvinixButton1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(60, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 10
        Me.NorvinixButton1.TableName = ""
        Me.NorvinixButton1.TestB4InsertSQL = False
        Me.NorvinixButton1.Text = "C&lose"
        Me.NorvinixButton1.ToolTipBallon = True
        Me.NorvinixButton1.ToolTipValue = ""
        Me.NorvinixButton1.UpdateCaption = "&Update Record"
        Me.NorvinixButton1.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton1.UseVisualStyleBackColor = True
        Me.NorvinixButton1.WhereClause4Update = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.dptSchDate)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(466, 170)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(222, 44)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Schedule"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 14)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Schedule Date:"
        '
        'dptSchDate
        '
        Me.dptSchDate.AllowCaption = False
        Me.dptSchDate.AllowFormating = False
        Me.dptSchDate.Authenticate = False
        Me.dptSchDate.AuthenticateMsg = "Required data have not being entered"
        Me.dptSchDate.AutoSeachSeperator = "///???\\\\\\"
        Me.dptSchDate.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.dptSchDate.BackColorLostFocus = System.Drawing.Color.White
        Me.dptSchDate.BaseField = ""
        Me.dptSchDate.BaseSQL4Unique = ""
        Me.dptSchDate.BaseSQL4UniqueRestricted = ""
        Me.dptSchDate.BaseSQL4UniqueTabbed = False
        Me.dptSchDate.CaptionMsg = ""
        Me.dptSchDate.Control2Change = Nothing
        Me.dptSchDate.ControlObjectDisplayCaption = Nothing
        Me.dptSchDate.ConvertToDisplayWord = Nothing
        Me.dptSchDate.Currency = ""
        Me.dptSchDate.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignLeft
        Me.dptSchDate.DecryptPassword = False
        Me.dptSchDate.dotSide = ""
        Me.dptSchDate.EnableEnterSearch = False
        Me.dptSchDate.EncryptPassword = False
        Me.dptSchDate.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.dptSchDate.fixCurrentDate = False
        Me.dptSchDate.FontOnNone = Nothing
        Me.dptSchDate.FontOnPassword = Nothing
        Me.dptSchDate.FontOnUsername = Nothing
        Me.dptSchDate.FormatString = "{0:N}"
        Me.dptSchDate.GrdView = Nothing
        Me.dptSchDate.HideAssociatedControl = True
        Me.dptSchDate.HoldingFilePath = False
        Me.dptSchDate.HoverControl = Nothing
        Me.dptSchDate.HoverMessage = ""
        Me.dptSchDate.HoverMessageLeave = ""
        Me.dptSchDate.Initialize2CurrentDate = True
        Me.dptSchDate.Location = New System.Drawing.Point(117, 14)
        Me.dptSchDate.Multiline = True
        Me.dptSchDate.MySQL_DateType = True
        Me.dptSchDate.Name = "dptSchDate"
        Me.dptSchDate.NoClearStatus = False
        Me.dptSchDate.OnClearInitialize = True
        Me.dptSchDate.PasswordCaption = "Enter Password"
        Me.dptSchDate.SaveOnPressEnter = False
        Me.dptSchDate.SearchAutoComplete = ""
        Me.dptSchDate.SearchAutoCompleteAllow = False
        Me.dptSchDate.Size = New System.Drawing.Size(99, 26)
        Me.dptSchDate.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.dptSchDate.SQLStore = ""
        Me.dptSchDate.SQLTag = ""
        Me.dptSchDate.TabIndex = 0
        Me.dptSchDate.Tag = "scheduledDate"
        Me.dptSchDate.Text = "2011-09-01"
        Me.dptSchDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dptSchDate.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.dptSchDate.ToolTipBallon = True
        Me.dptSchDate.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.dptSchDate.ToolTipValue = ""
        Me.dptSchDate.UndoCurrencyFormat = False
        Me.dptSchDate.UseEnterKey4Tab = False
        Me.dptSchDate.UsernameCaption = "Enter Username"
        Me.dptSchDate.ValueErrorMsg = ""
        Me.dptSchDate.ValueIsUnique = False
        '
        'btnSendMail
        '
        Me.btnSendMail.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSendMail.AutoNumberGrid = True
        Me.btnSendMail.BackgroundImage = CType(resources.GetObject("btnSendMail.BackgroundImage"), System.Drawing.Image)
        Me.btnSendMail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSendMail.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSendMail.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSendMail.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSendMail.CanGenerate = False
        Me.btnSendMail.ClearAfterSaving = True
        Me.btnSendMail.CommandText = ""
        Me.btnSendMail.ControlCaption = "&Save Record"
        Me.btnSendMail.DeleteSQL = ""
        Me.btnSendMail.DeleteSQLClauseControl = Nothing
        Me.btnSendMail.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSendMail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendMail.ForeColor = System.Drawing.Color.White
        Me.btnSendMail.frmContainingFunction = Nothing
        Me.btnSendMail.GenSQLUsingTable = ""
        Me.btnSendMail.GrdView = Nothing
        Me.btnSendMail.HistoryBook = ""
        Me.btnSendMail.HoverControl = Nothing
        Me.btnSendMail.HoverImage = Nothing
        Me.btnSendMail.HoverMessage = ""
        Me.btnSendMail.HoverMessageLeave = ""
        Me.btnSendMail.InsertOrUpdate = False
        Me.btnSendMail.LeaveImage = Nothing
        Me.btnSendMail.Location = New System.Drawing.Point(262, 180)
        Me.btnSendMail.Method2InvokeAfterDelete = ""
        Me.btnSendMail.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSendMail.Method2InvokeAfterUpdate = ""
        Me.btnSendMail.Method2InvokeOnDelete = ""
        Me.btnSendMail.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSendMail.Method2InvokeOnUpdate = ""
        Me.btnSendMail.Name = "btnSendMail"
        Me.btnSendMail.ProcessStatus = ""
        Me.btnSendMail.ReLoadData = True
        Me.btnSendMail.SetButton2Standard = True
        Me.btnSendMail.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSendMail.ShowGridFillStatus = False
        Me.btnSendMail.Size = New System.Drawing.Size(111, 36)
        Me.btnSendMail.SQL4DataManipulation = Nothing
        Me.btnSendMail.TabIndex = 12
        Me.btnSendMail.TableName = ""
        Me.btnSendMail.TestB4InsertSQL = False
        Me.btnSendMail.Text = "&Send Mail"
        Me.btnSendMail.ToolTipBallon = True
        Me.btnSendMail.ToolTipValue = ""
        Me.btnSendMail.UpdateCaption = "&Update Record"
        Me.btnSendMail.UserWhereClauseFromGrid4Delete = False
        Me.btnSendMail.UseVisualStyleBackColor = True
        Me.btnSendMail.WhereClause4Update = ""
        '
        'NorvinixButton3
        '
        Me.NorvinixButton3.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton3.AutoNumberGrid = True
        Me.NorvinixButton3.BackgroundImage = CType(resources.GetObject("NorvinixButton3.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton3.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton3.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton3.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.ClearType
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
        Me.NorvinixButton3.Location = New System.Drawing.Point(69, 180)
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
        Me.NorvinixButton3.Size = New System.Drawing.Size(72, 36)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 13
        Me.NorvinixButton3.TableName = ""
        Me.NorvinixButton3.TestB4InsertSQL = False
        Me.NorvinixButton3.Text = "&Reset"
        Me.NorvinixButton3.ToolTipBallon = True
        Me.NorvinixButton3.ToolTipValue = ""
        Me.NorvinixButton3.UpdateCaption = "&Update Record"
        Me.NorvinixButton3.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton3.UseVisualStyleBackColor = True
        Me.NorvinixButton3.WhereClause4Update = ""
        '
        'NorvinixCheckBox1
        '
        Me.NorvinixCheckBox1.ActionControl = Nothing
        Me.NorvinixCheckBox1.ActionControl1 = Nothing
        Me.NorvinixCheckBox1.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox1.AutoSize = True
        Me.NorvinixCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox1.CheckedLabel = ""
        Me.NorvinixCheckBox1.Control2Enable1 = Me.GroupBox1
        Me.NorvinixCheckBox1.Control2Enable2 = Nothing
        Me.NorvinixCheckBox1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixCheckBox1.ForRadionNCheckBox = False
        Me.NorvinixCheckBox1.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.EnableDisableControl
        Me.NorvinixCheckBox1.HoverControl = Nothing
        Me.NorvinixCheckBox1.HoverMessage = ""
        Me.NorvinixCheckBox1.HoverMessageLeave = ""
        Me.NorvinixCheckBox1.Location = New System.Drawing.Point(379, 184)
        Me.NorvinixCheckBox1.Name = "NorvinixCheckBox1"
        Me.NorvinixCheckBox1.NoClearStatus = False
        Me.NorvinixCheckBox1.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox1.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox1.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox1.Size = New System.Drawing.Size(82, 18)
        Me.NorvinixCheckBox1.TabIndex = 14
        Me.NorvinixCheckBox1.Tag = "Scheduled"
        Me.NorvinixCheckBox1.Text = "Schedule?"
        Me.NorvinixCheckBox1.ToolTipBallon = True
        Me.NorvinixCheckBox1.ToolTipValue = ""
        Me.NorvinixCheckBox1.UnCheckedLabel = ""
        Me.NorvinixCheckBox1.UseEnterKey4Tab = False
        Me.NorvinixCheckBox1.UseVisualStyleBackColor = True
        '
        'btnAttachment
        '
        Me.btnAttachment.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnAttachment.AutoNumberGrid = True
        Me.btnAttachment.BackgroundImage = CType(resources.GetObject("btnAttachment.BackgroundImage"), System.Drawing.Image)
        Me.btnAttachment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAttachment.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnAttachment.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnAttachment.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnAttachment.CanGenerate = False
        Me.btnAttachment.ClearAfterSaving = True
        Me.btnAttachment.CommandText = ""
        Me.btnAttachment.ControlCaption = "&Save Record"
        Me.btnAttachment.DeleteSQL = ""
        Me.btnAttachment.DeleteSQLClauseControl = Nothing
        Me.btnAttachment.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnAttachment.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAttachment.ForeColor = System.Drawing.Color.White
        Me.btnAttachment.frmContainingFunction = Nothing
        Me.btnAttachment.GenSQLUsingTable = ""
        Me.btnAttachment.GrdView = Nothing
        Me.btnAttachment.HistoryBook = ""
        Me.btnAttachment.HoverControl = Nothing
        Me.btnAttachment.HoverImage = Nothing
        Me.btnAttachment.HoverMessage = ""
        Me.btnAttachment.HoverMessageLeave = ""
        Me.btnAttachment.InsertOrUpdate = False
        Me.btnAttachment.LeaveImage = Nothing
        Me.btnAttachment.Location = New System.Drawing.Point(602, 94)
        Me.btnAttachment.Method2InvokeAfterDelete = ""
        Me.btnAttachment.Method2InvokeAfterInsert = "Print_Report"
        Me.btnAttachment.Method2InvokeAfterUpdate = ""
        Me.btnAttachment.Method2InvokeOnDelete = ""
        Me.btnAttachment.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnAttachment.Method2InvokeOnUpdate = ""
        Me.btnAttachment.Name = "btnAttachment"
        Me.btnAttachment.ProcessStatus = ""
        Me.btnAttachment.ReLoadData = True
        Me.btnAttachment.SetButton2Standard = True
        Me.btnAttachment.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnAttachment.ShowGridFillStatus = False
        Me.btnAttachment.Size = New System.Drawing.Size(152, 36)
        Me.btnAttachment.SQL4DataManipulation = Nothing
        Me.btnAttachment.TabIndex = 19
        Me.btnAttachment.TableName = ""
        Me.btnAttachment.TestB4InsertSQL = False
        Me.btnAttachment.Text = "&Attach File"
        Me.btnAttachment.ToolTipBallon = True
        Me.btnAttachment.ToolTipValue = ""
        Me.btnAttachment.UpdateCaption = "&Update Record"
        Me.btnAttachment.UserWhereClauseFromGrid4Delete = False
        Me.btnAttachment.UseVisualStyleBackColor = True
        Me.btnAttachment.WhereClause4Update = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(9, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 14)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Attach:"
        '
        'txtAttach
        '
        Me.txtAttach.AllowCaption = False
        Me.txtAttach.AllowFormating = False
        Me.txtAttach.Authenticate = False
        Me.txtAttach.AuthenticateMsg = "Required data have not being entered"
        Me.txtAttach.AutoSeachSeperator = "///???\\\\\\"
        Me.txtAttach.BackColor = System.Drawing.Color.White
        Me.txtAttach.BackColorGotFocus = System.Drawing.Color.White
        Me.txtAttach.BackColorLostFocus = System.Drawing.Color.White
        Me.txtAttach.BaseField = ""
        Me.txtAttach.BaseSQL4Unique = ""
        Me.txtAttach.BaseSQL4UniqueRestricted = ""
        Me.txtAttach.BaseSQL4UniqueTabbed = False
        Me.txtAttach.CaptionMsg = ""
        Me.txtAttach.Control2Change = Nothing
        Me.txtAttach.ControlObjectDisplayCaption = Nothing
        Me.txtAttach.ConvertToDisplayWord = Nothing
        Me.txtAttach.Currency = ""
        Me.txtAttach.DecryptPassword = False
        Me.txtAttach.dotSide = ""
        Me.txtAttach.EnableEnterSearch = False
        Me.txtAttach.EncryptPassword = False
        Me.txtAttach.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtAttach.FontOnNone = Nothing
        Me.txtAttach.FontOnPassword = Nothing
        Me.txtAttach.FontOnUsername = Nothing
        Me.txtAttach.FormatString = "{0:N}"
        Me.txtAttach.GrdView = Nothing
        Me.txtAttach.HoldingFilePath = True
        Me.txtAttach.HoverControl = Nothing
        Me.txtAttach.HoverMessage = ""
        Me.txtAttach.HoverMessageLeave = ""
        Me.txtAttach.Location = New System.Drawing.Point(84, 97)
        Me.txtAttach.Multiline = True
        Me.txtAttach.Name = "txtAttach"
        Me.txtAttach.NoClearStatus = False
        Me.txtAttach.PasswordCaption = "Enter Password"
        Me.txtAttach.ReadOnly = True
        Me.txtAttach.SaveOnPressEnter = False
        Me.txtAttach.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAttach.SearchAutoComplete = ""
        Me.txtAttach.SearchAutoCompleteAllow = False
        Me.txtAttach.Size = New System.Drawing.Size(512, 21)
        Me.txtAttach.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtAttach.SQLStore = ""
        Me.txtAttach.SQLTag = ""
        Me.txtAttach.TabIndex = 17
        Me.txtAttach.Tag = "1"
        Me.txtAttach.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtAttach.ToolTipBallon = True
        Me.txtAttach.ToolTipValue = ""
        Me.txtAttach.UndoCurrencyFormat = False
        Me.txtAttach.UseEnterKey4Tab = False
        Me.txtAttach.UsernameCaption = "Enter Username"
        Me.txtAttach.ValueErrorMsg = ""
        Me.txtAttach.ValueIsUnique = False
        '
        'cboPriority
        '
        Me.cboPriority.AllowCaption = False
        Me.cboPriority.Authenticate = False
        Me.cboPriority.AuthenticateMsg = "Required data have not being entered"
        Me.cboPriority.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboPriority.BackColorLostFocused = System.Drawing.Color.White
        Me.cboPriority.BaseField = ""
        Me.cboPriority.BaseSQL4Unique = ""
        Me.cboPriority.BaseSQL4UniqueRestricted = ""
        Me.cboPriority.BaseSQL4UniqueTabbed = False
        Me.cboPriority.CaptionMsg = ""
        Me.cboPriority.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboPriority.ClearItemList = False
        Me.cboPriority.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.cboPriority.CommandText = Nothing
        Me.cboPriority.ControlObjectDisplayCaption = Nothing
        Me.cboPriority.EnableEnterSearch = False
        Me.cboPriority.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboPriority.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboPriority.FormattingEnabled = True
        Me.cboPriority.GrdView = Nothing
        Me.cboPriority.HideAsscoiatedControl = True
        Me.cboPriority.HoverControl = Nothing
        Me.cboPriority.HoverMessage = ""
        Me.cboPriority.HoverMessageLeave = ""
        Me.cboPriority.Items.AddRange(New Object() {"Very High", "High", "Medium", "Low", "Very Low"})
        Me.cboPriority.Location = New System.Drawing.Point(656, 132)
        Me.cboPriority.Max_Number = 2147483647
        Me.cboPriority.Min_Number = 1
        Me.cboPriority.Name = "cboPriority"
        Me.cboPriority.NoClearStatus = False
        Me.cboPriority.Number_Step = 1
        Me.cboPriority.PopulateControl = Nothing
        Me.cboPriority.PopulateControlx = Nothing
        Me.cboPriority.PopulateGridOnClick = False
        Me.cboPriority.RefreshAfterSave = False
        Me.cboPriority.RefreshAfterUpdate = False
        Me.cboPriority.SaveOnPressEnter = False
        Me.cboPriority.SelectOnly = False
        Me.cboPriority.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboPriority.Size = New System.Drawing.Size(98, 22)
        Me.cboPriority.SQLTag = ""
        Me.cboPriority.TabIndex = 20
        Me.cboPriority.Tag = "1"
        Me.cboPriority.ToolTipBallon = True
        Me.cboPriority.ToolTipValue = ""
        Me.cboPriority.UseEnterKey4Tab = False
        Me.cboPriority.UseFirstAssociatedControl = False
        Me.cboPriority.ValueErrorMsg = ""
        Me.cboPriority.ValueIsUnique = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(602, 137)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 15)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Priority:"
        '
        'txtSelPriority
        '
        Me.txtSelPriority.AccessibleName = "1"
        Me.txtSelPriority.Location = New System.Drawing.Point(624, 157)
        Me.txtSelPriority.Name = "txtSelPriority"
        Me.txtSelPriority.Size = New System.Drawing.Size(11, 21)
        Me.txtSelPriority.TabIndex = 22
        Me.txtSelPriority.Tag = "Priority"
        Me.txtSelPriority.Text = "3"
        Me.txtSelPriority.Visible = False
        '
        'txtUserID
        '
        Me.txtUserID.AccessibleName = "1"
        Me.txtUserID.AllowCaption = False
        Me.txtUserID.AllowFormating = False
        Me.txtUserID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtUserID.Authenticate = True
        Me.txtUserID.AuthenticateMsg = "User ID not specified"
        Me.txtUserID.AutoSeachSeperator = "///???\\\\\\"
        Me.txtUserID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtUserID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUserID.BaseField = ""
        Me.txtUserID.BaseSQL4Unique = ""
        Me.txtUserID.BaseSQL4UniqueRestricted = ""
        Me.txtUserID.BaseSQL4UniqueTabbed = False
        Me.txtUserID.CaptionMsg = ""
        Me.txtUserID.Control2Change = Nothing
        Me.txtUserID.ControlObjectDisplayCaption = Nothing
        Me.txtUserID.ConvertToDisplayWord = Nothing
        Me.txtUserID.Currency = ""
        Me.txtUserID.DecryptPassword = False
        Me.txtUserID.dotSide = ""
        Me.txtUserID.EnableEnterSearch = False
        Me.txtUserID.EncryptPassword = False
        Me.txtUserID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtUserID.FontOnNone = Nothing
        Me.txtUserID.FontOnPassword = Nothing
        Me.txtUserID.FontOnUsername = Nothing
        Me.txtUserID.FormatString = "{0:N}"
        Me.txtUserID.GrdView = Nothing
        Me.txtUserID.HoldingFilePath = False
        Me.txtUserID.HoverControl = Nothing
        Me.txtUserID.HoverMessage = ""
        Me.txtUserID.HoverMessageLeave = ""
        Me.txtUserID.Location = New System.Drawing.Point(6, 163)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.NoClearStatus = True
        Me.txtUserID.PasswordCaption = "Enter Password"
        Me.txtUserID.SaveOnPressEnter = False
        Me.txtUserID.SearchAutoComplete = ""
        Me.txtUserID.SearchAutoCompleteAllow = False
        Me.txtUserID.Size = New System.Drawing.Size(17, 21)
        Me.txtUserID.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUserID.SQLStore = ""
        Me.txtUserID.SQLTag = ""
        Me.txtUserID.TabIndex = 192
        Me.txtUserID.Tag = "UserID"
        Me.txtUserID.Text = "1"
        Me.txtUserID.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtUserID.ToolTipBallon = True
        Me.txtUserID.ToolTipValue = ""
        Me.txtUserID.UndoCurrencyFormat = False
        Me.txtUserID.UseEnterKey4Tab = False
        Me.txtUserID.UsernameCaption = "Enter Username"
        Me.txtUserID.ValueErrorMsg = "Folder Name Existing"
        Me.txtUserID.ValueIsUnique = False
        Me.txtUserID.Visible = False
        '
        'btnSaveDraft
        '
        Me.btnSaveDraft.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSaveDraft.AutoNumberGrid = True
        Me.btnSaveDraft.BackgroundImage = CType(resources.GetObject("btnSaveDraft.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveDraft.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveDraft.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSaveDraft.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSaveDraft.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSaveDraft.CanGenerate = False
        Me.btnSaveDraft.ClearAfterSaving = True
        Me.btnSaveDraft.CommandText = ""
        Me.btnSaveDraft.ControlCaption = "&Save Record"
        Me.btnSaveDraft.DeleteSQL = ""
        Me.btnSaveDraft.DeleteSQLClauseControl = Nothing
        Me.btnSaveDraft.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSaveDraft.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveDraft.ForeColor = System.Drawing.Color.White
        Me.btnSaveDraft.frm = Me
        Me.btnSaveDraft.frmContainingFunction = Nothing
        Me.btnSaveDraft.GenSQLUsingTable = ""
        Me.btnSaveDraft.GrdView = Nothing
        Me.btnSaveDraft.HistoryBook = ""
        Me.btnSaveDraft.HoverControl = Nothing
        Me.btnSaveDraft.HoverImage = Nothing
        Me.btnSaveDraft.HoverMessage = ""
        Me.btnSaveDraft.HoverMessageLeave = ""
        Me.btnSaveDraft.InsertOrUpdate = False
        Me.btnSaveDraft.LeaveImage = Nothing
        Me.btnSaveDraft.Location = New System.Drawing.Point(147, 180)
        Me.btnSaveDraft.Method2InvokeAfterDelete = ""
        Me.btnSaveDraft.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSaveDraft.Method2InvokeAfterUpdate = ""
        Me.btnSaveDraft.Method2InvokeOnDelete = ""
        Me.btnSaveDraft.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSaveDraft.Method2InvokeOnUpdate = ""
        Me.btnSaveDraft.Name = "btnSaveDraft"
        Me.btnSaveDraft.ProcessStatus = ""
        Me.btnSaveDraft.ReLoadData = True
        Me.btnSaveDraft.SetButton2Standard = True
        Me.btnSaveDraft.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSaveDraft.ShowGridFillStatus = False
        Me.btnSaveDraft.Size = New System.Drawing.Size(109, 36)
        Me.btnSaveDraft.SQL4DataManipulation = Nothing
        Me.btnSaveDraft.TabIndex = 194
        Me.btnSaveDraft.TableName = ""
        Me.btnSaveDraft.TestB4InsertSQL = False
        Me.btnSaveDraft.Text = "Save as Draft"
        Me.btnSaveDraft.ToolTipBallon = True
        Me.btnSaveDraft.ToolTipValue = ""
        Me.btnSaveDraft.UpdateCaption = "&Update Record"
        Me.btnSaveDraft.UserWhereClauseFromGrid4Delete = False
        Me.btnSaveDraft.UseVisualStyleBackColor = True
        Me.btnSaveDraft.WhereClause4Update = ""
        '
        'Pbar
        '
        Me.Pbar.Location = New System.Drawing.Point(91, 150)
        Me.Pbar.Name = "Pbar"
        Me.Pbar.Size = New System.Drawing.Size(371, 20)
        Me.Pbar.TabIndex = 195
        Me.Pbar.Visible = False
        '
        'lblProcessing
        '
        Me.lblProcessing.AutoSize = True
        Me.lblProcessing.BackColor = System.Drawing.Color.Transparent
        Me.lblProcessing.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessing.ForeColor = System.Drawing.Color.Black
        Me.lblProcessing.Location = New System.Drawing.Point(6, 156)
        Me.lblProcessing.Name = "lblProcessing"
        Me.lblProcessing.Size = New System.Drawing.Size(80, 14)
        Me.lblProcessing.TabIndex = 196
        Me.lblProcessing.Text = "Processing...."
        Me.lblProcessing.Visible = False
        '
        'txtStatus
        '
        Me.txtStatus.AllowCaption = False
        Me.txtStatus.AllowFormating = False
        Me.txtStatus.Authenticate = False
        Me.txtStatus.AuthenticateMsg = "Required data have not being entered"
        Me.txtStatus.AutoSeachSeperator = "///???\\\\\\"
        Me.txtStatus.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtStatus.BackColorLostFocus = System.Drawing.Color.White
        Me.txtStatus.BaseField = ""
        Me.txtStatus.BaseSQL4Unique = ""
        Me.txtStatus.BaseSQL4UniqueRestricted = ""
        Me.txtStatus.BaseSQL4UniqueTabbed = False
        Me.txtStatus.CaptionMsg = ""
        Me.txtStatus.Control2Change = Nothing
        Me.txtStatus.ControlObjectDisplayCaption = Nothing
        Me.txtStatus.ConvertToDisplayWord = Nothing
        Me.txtStatus.Currency = ""
        Me.txtStatus.DecryptPassword = False
        Me.txtStatus.dotSide = ""
        Me.txtStatus.EnableEnterSearch = False
        Me.txtStatus.EncryptPassword = False
        Me.txtStatus.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtStatus.FontOnNone = Nothing
        Me.txtStatus.FontOnPassword = Nothing
        Me.txtStatus.FontOnUsername = Nothing
        Me.txtStatus.FormatString = "{0:N}"
        Me.txtStatus.GrdView = Nothing
        Me.txtStatus.HoldingFilePath = False
        Me.txtStatus.HoverControl = Nothing
        Me.txtStatus.HoverMessage = ""
        Me.txtStatus.HoverMessageLeave = ""
        Me.txtStatus.Location = New System.Drawing.Point(12, 137)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.NoClearStatus = True
        Me.txtStatus.PasswordCaption = "Enter Password"
        Me.txtStatus.SaveOnPressEnter = False
        Me.txtStatus.SearchAutoComplete = ""
        Me.txtStatus.SearchAutoCompleteAllow = False
        Me.txtStatus.Size = New System.Drawing.Size(55, 21)
        Me.txtStatus.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtStatus.SQLStore = ""
        Me.txtStatus.SQLTag = ""
        Me.txtStatus.TabIndex = 198
        Me.txtStatus.Tag = "Status"
        Me.txtStatus.Text = "pending"
        Me.txtStatus.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtStatus.ToolTipBallon = True
        Me.txtStatus.ToolTipValue = ""
        Me.txtStatus.UndoCurrencyFormat = False
        Me.txtStatus.UseEnterKey4Tab = False
        Me.txtStatus.UsernameCaption = "Enter Username"
        Me.txtStatus.ValueErrorMsg = ""
        Me.txtStatus.ValueIsUnique = False
        Me.txtStatus.Visible = False
        '
        'NorvinixButton2
        '
        Me.NorvinixButton2.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton2.AutoNumberGrid = True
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
        Me.NorvinixButton2.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton2.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton2.frmContainingFunction = Nothing
        Me.NorvinixButton2.GenSQLUsingTable = ""
        Me.NorvinixButton2.GrdView = Nothing
        Me.NorvinixButton2.HistoryBook = ""
        Me.NorvinixButton2.HoverControl = Nothing
        Me.NorvinixButton2.HoverImage = Nothing
        Me.NorvinixButton2.HoverMessage = ""
        Me.NorvinixButton2.HoverMessageLeave = ""
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(694, 8)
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
        Me.NorvinixButton2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(60, 36)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 199
        Me.NorvinixButton2.TableName = ""
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "Import"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = True
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.NorvinixButton2)
        Me.GroupBox2.Controls.Add(Me.txtStatus)
        Me.GroupBox2.Controls.Add(Me.txtTransCode)
        Me.GroupBox2.Controls.Add(Me.txtTimeRecorded)
        Me.GroupBox2.Controls.Add(Me.txtRecordedeDate)
        Me.GroupBox2.Controls.Add(Me.lblProcessing)
        Me.GroupBox2.Controls.Add(Me.Pbar)
        Me.GroupBox2.Controls.Add(Me.btnSaveDraft)
        Me.GroupBox2.Controls.Add(Me.txtUserID)
        Me.GroupBox2.Controls.Add(Me.txtSelPriority)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.cboPriority)
        Me.GroupBox2.Controls.Add(Me.btnAttachment)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtAttach)
        Me.GroupBox2.Controls.Add(Me.NorvinixCheckBox1)
        Me.GroupBox2.Controls.Add(Me.NorvinixButton3)
        Me.GroupBox2.Controls.Add(Me.btnSendMail)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.NorvinixButton1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtBcc)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtCC)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtSubject)
        Me.GroupBox2.Controls.Add(Me.txtTo)
        Me.GroupBox2.Location = New System.Drawing.Point(17, -3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(767, 224)
        Me.GroupBox2.TabIndex = 200
        Me.GroupBox2.TabStop = False
        '
        'txtTransCode
        '
        Me.txtTransCode.AllowCaption = False
        Me.txtTransCode.AllowFormating = False
        Me.txtTransCode.Authenticate = False
        Me.txtTransCode.AuthenticateMsg = "Required data have not being entered"
        Me.txtTransCode.AutoSeachSeperator = "///???\\\\\\"
        Me.txtTransCode.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtTransCode.BackColorLostFocus = System.Drawing.Color.White
        Me.txtTransCode.BaseField = ""
        Me.txtTransCode.BaseSQL4Unique = ""
        Me.txtTransCode.BaseSQL4UniqueRestricted = ""
        Me.txtTransCode.BaseSQL4UniqueTabbed = False
        Me.txtTransCode.CaptionMsg = ""
        Me.txtTransCode.Control2Change = Nothing
        Me.txtTransCode.ControlObjectDisplayCaption = Nothing
        Me.txtTransCode.ConvertToDisplayWord = Nothing
        Me.txtTransCode.Currency = ""
        Me.txtTransCode.DecryptPassword = False
        Me.txtTransCode.dotSide = ""
        Me.txtTransCode.EnableEnterSearch = False
        Me.txtTransCode.EncryptPassword = False
        Me.txtTransCode.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtTransCode.FontOnNone = Nothing
        Me.txtTransCode.FontOnPassword = Nothing
        Me.txtTransCode.FontOnUsername = Nothing
        Me.txtTransCode.FormatString = "{0:N}"
        Me.txtTransCode.GrdView = Nothing
        Me.txtTransCode.HoldingFilePath = False
        Me.txtTransCode.HoverControl = Nothing
        Me.txtTransCode.HoverMessage = ""
        Me.txtTransCode.HoverMessageLeave = ""
        Me.txtTransCode.Location = New System.Drawing.Point(62, 89)
        Me.txtTransCode.Name = "txtTransCode"
        Me.txtTransCode.NoClearStatus = False
        Me.txtTransCode.PasswordCaption = "Enter Password"
        Me.txtTransCode.SaveOnPressEnter = False
        Me.txtTransCode.SearchAutoComplete = ""
        Me.txtTransCode.SearchAutoCompleteAllow = False
        Me.txtTransCode.Size = New System.Drawing.Size(16, 21)
        Me.txtTransCode.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtTransCode.SQLStore = ""
        Me.txtTransCode.SQLTag = ""
        Me.txtTransCode.TabIndex = 197
        Me.txtTransCode.Tag = "TransCode"
        Me.txtTransCode.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtTransCode.ToolTipBallon = True
        Me.txtTransCode.ToolTipValue = ""
        Me.txtTransCode.UndoCurrencyFormat = False
        Me.txtTransCode.UseEnterKey4Tab = False
        Me.txtTransCode.UsernameCaption = "Enter Username"
        Me.txtTransCode.ValueErrorMsg = ""
        Me.txtTransCode.ValueIsUnique = False
        Me.txtTransCode.Visible = False
        '
        'txtTimeRecorded
        '
        Me.txtTimeRecorded.AllowCaption = False
        Me.txtTimeRecorded.AllowFormating = False
        Me.txtTimeRecorded.Authenticate = False
        Me.txtTimeRecorded.AuthenticateMsg = "Required data have not being entered"
        Me.txtTimeRecorded.AutoSeachSeperator = "///???\\\\\\"
        Me.txtTimeRecorded.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtTimeRecorded.BackColorLostFocus = System.Drawing.Color.White
        Me.txtTimeRecorded.BaseField = ""
        Me.txtTimeRecorded.BaseSQL4Unique = ""
        Me.txtTimeRecorded.BaseSQL4UniqueRestricted = ""
        Me.txtTimeRecorded.BaseSQL4UniqueTabbed = False
        Me.txtTimeRecorded.CaptionMsg = ""
        Me.txtTimeRecorded.Control2Change = Nothing
        Me.txtTimeRecorded.ControlObjectDisplayCaption = Nothing
        Me.txtTimeRecorded.ConvertToDisplayWord = Nothing
        Me.txtTimeRecorded.Currency = ""
        Me.txtTimeRecorded.DecryptPassword = False
        Me.txtTimeRecorded.dotSide = ""
        Me.txtTimeRecorded.EnableEnterSearch = False
        Me.txtTimeRecorded.EncryptPassword = False
        Me.txtTimeRecorded.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtTimeRecorded.FontOnNone = Nothing
        Me.txtTimeRecorded.FontOnPassword = Nothing
        Me.txtTimeRecorded.FontOnUsername = Nothing
        Me.txtTimeRecorded.FormatString = "{0:N}"
        Me.txtTimeRecorded.GrdView = Nothing
        Me.txtTimeRecorded.HoldingFilePath = False
        Me.txtTimeRecorded.HoverControl = Nothing
        Me.txtTimeRecorded.HoverMessage = ""
        Me.txtTimeRecorded.HoverMessageLeave = ""
        Me.txtTimeRecorded.Location = New System.Drawing.Point(62, 44)
        Me.txtTimeRecorded.Name = "txtTimeRecorded"
        Me.txtTimeRecorded.NoClearStatus = False
        Me.txtTimeRecorded.PasswordCaption = "Enter Password"
        Me.txtTimeRecorded.SaveOnPressEnter = False
        Me.txtTimeRecorded.SearchAutoComplete = ""
        Me.txtTimeRecorded.SearchAutoCompleteAllow = False
        Me.txtTimeRecorded.Size = New System.Drawing.Size(16, 21)
        Me.txtTimeRecorded.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtTimeRecorded.SQLStore = ""
        Me.txtTimeRecorded.SQLTag = ""
        Me.txtTimeRecorded.TabIndex = 197
        Me.txtTimeRecorded.Tag = "timeCreated"
        Me.txtTimeRecorded.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtTimeRecorded.ToolTipBallon = True
        Me.txtTimeRecorded.ToolTipValue = ""
        Me.txtTimeRecorded.UndoCurrencyFormat = False
        Me.txtTimeRecorded.UseEnterKey4Tab = False
        Me.txtTimeRecorded.UsernameCaption = "Enter Username"
        Me.txtTimeRecorded.ValueErrorMsg = ""
        Me.txtTimeRecorded.ValueIsUnique = False
        Me.txtTimeRecorded.Visible = False
        '
        'txtRecordedeDate
        '
        Me.txtRecordedeDate.AllowCaption = False
        Me.txtRecordedeDate.AllowFormating = False
        Me.txtRecordedeDate.Authenticate = False
        Me.txtRecordedeDate.AuthenticateMsg = "Required data have not being entered"
        Me.txtRecordedeDate.AutoSeachSeperator = "///???\\\\\\"
        Me.txtRecordedeDate.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtRecordedeDate.BackColorLostFocus = System.Drawing.Color.White
        Me.txtRecordedeDate.BaseField = ""
        Me.txtRecordedeDate.BaseSQL4Unique = ""
        Me.txtRecordedeDate.BaseSQL4UniqueRestricted = ""
        Me.txtRecordedeDate.BaseSQL4UniqueTabbed = False
        Me.txtRecordedeDate.CaptionMsg = ""
        Me.txtRecordedeDate.Control2Change = Nothing
        Me.txtRecordedeDate.ControlObjectDisplayCaption = Nothing
        Me.txtRecordedeDate.ConvertToDisplayWord = Nothing
        Me.txtRecordedeDate.Currency = ""
        Me.txtRecordedeDate.DecryptPassword = False
        Me.txtRecordedeDate.dotSide = ""
        Me.txtRecordedeDate.EnableEnterSearch = False
        Me.txtRecordedeDate.EncryptPassword = False
        Me.txtRecordedeDate.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtRecordedeDate.FontOnNone = Nothing
        Me.txtRecordedeDate.FontOnPassword = Nothing
        Me.txtRecordedeDate.FontOnUsername = Nothing
        Me.txtRecordedeDate.FormatString = "{0:N}"
        Me.txtRecordedeDate.GrdView = Nothing
        Me.txtRecordedeDate.HoldingFilePath = False
        Me.txtRecordedeDate.HoverControl = Nothing
        Me.txtRecordedeDate.HoverMessage = ""
        Me.txtRecordedeDate.HoverMessageLeave = ""
        Me.txtRecordedeDate.Location = New System.Drawing.Point(62, 15)
        Me.txtRecordedeDate.Name = "txtRecordedeDate"
        Me.txtRecordedeDate.NoClearStatus = False
        Me.txtRecordedeDate.PasswordCaption = "Enter Password"
        Me.txtRecordedeDate.SaveOnPressEnter = False
        Me.txtRecordedeDate.SearchAutoComplete = ""
        Me.txtRecordedeDate.SearchAutoCompleteAllow = False
        Me.txtRecordedeDate.Size = New System.Drawing.Size(16, 21)
        Me.txtRecordedeDate.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtRecordedeDate.SQLStore = ""
        Me.txtRecordedeDate.SQLTag = ""
        Me.txtRecordedeDate.TabIndex = 197
        Me.txtRecordedeDate.Tag = "dateCreated"
        Me.txtRecordedeDate.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtRecordedeDate.ToolTipBallon = True
        Me.txtRecordedeDate.ToolTipValue = ""
        Me.txtRecordedeDate.UndoCurrencyFormat = False
        Me.txtRecordedeDate.UseEnterKey4Tab = False
        Me.txtRecordedeDate.UsernameCaption = "Enter Username"
        Me.txtRecordedeDate.ValueErrorMsg = ""
        Me.txtRecordedeDate.ValueIsUnique = False
        Me.txtRecordedeDate.Visible = False
        '
        'SendBulkMail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(801, 587)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtBody)
        Me.MaximizeBox = True
        Me.Name = "SendBulkMail"
        Me.ShowIcon = True
        Me.Text = "Compose Mail"
        Me.UserIDTextBox = Me.txtUserID
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTo As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtBody As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtSubject As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCC As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtBcc As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dptSchDate As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSendMail As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixCheckBox1 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents btnAttachment As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAttach As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents cboPriority As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSelPriority As System.Windows.Forms.TextBox
    Friend WithEvents txtUserID As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnSaveDraft As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Pbar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProcessing As System.Windows.Forms.Label
    Friend WithEvents txtStatus As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtRecordedeDate As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtTimeRecorded As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtTransCode As SMS_Blast_Tool_8._0.NorvinixTextBox
End Class
