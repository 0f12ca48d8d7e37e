<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupGSMPorts
    Inherits SMS_Blast_Tool_8._0.BaseForm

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupGSMPorts))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSave = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NorvinixTextBox3 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixTextBox2 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboModemTransType = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.NorvinixDatePicker1 = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.chkUserEnabled = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixTextBox1 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtPortSpeed = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.cboPortname = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.NorvinixButton4 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnDelete = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.NorvinixButton1.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.ClearType
        Me.NorvinixButton1.CanGenerate = False
        Me.NorvinixButton1.CcControl = Me.btnSave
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
        Me.NorvinixButton1.HoverMessage = "Hit To Reset The Form"
        Me.NorvinixButton1.HoverMessageLeave = ""
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(4, 141)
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
        Me.NorvinixButton1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(112, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 3
        Me.NorvinixButton1.TableName = ""
        Me.NorvinixButton1.TestB4InsertSQL = False
        Me.NorvinixButton1.Text = "&Clear"
        Me.NorvinixButton1.ToolTipBallon = True
        Me.NorvinixButton1.ToolTipValue = ""
        Me.NorvinixButton1.UpdateCaption = "&Update Record"
        Me.NorvinixButton1.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton1.UseVisualStyleBackColor = False
        Me.NorvinixButton1.WhereClause4Update = ""
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSave.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.SavePrivilage
        Me.btnSave.AutoNumberGrid = True
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSave.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSave.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.SaveType
        Me.btnSave.CanGenerate = False
        Me.btnSave.ClearAfterSaving = True
        Me.btnSave.CommandText = ""
        Me.btnSave.ControlCaption = "&Save Record"
        Me.btnSave.DeleteSQL = ""
        Me.btnSave.DeleteSQLClauseControl = Nothing
        Me.btnSave.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.frm = Me.GroupBox1
        Me.btnSave.frmContainingFunction = Me
        Me.btnSave.GenSQLUsingTable = ""
        Me.btnSave.GrdView = Me.grd
        Me.btnSave.HistoryBook = "Setup GSM Ports"
        Me.btnSave.HoverControl = Nothing
        Me.btnSave.HoverImage = Nothing
        Me.btnSave.HoverMessage = "Hit To Save/Update Record"
        Me.btnSave.HoverMessageLeave = ""
        Me.btnSave.InsertOrUpdate = False
        Me.btnSave.LeaveImage = Nothing
        Me.btnSave.Location = New System.Drawing.Point(341, 141)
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
        Me.btnSave.Size = New System.Drawing.Size(112, 36)
        Me.btnSave.SQL4DataManipulation = Nothing
        Me.btnSave.TabIndex = 1
        Me.btnSave.TableName = "gsmports"
        Me.btnSave.TestB4InsertSQL = False
        Me.btnSave.Text = "&Save Record"
        Me.btnSave.ToolTipBallon = True
        Me.btnSave.ToolTipValue = ""
        Me.btnSave.UpdateCaption = "&Update Record"
        Me.btnSave.UserWhereClauseFromGrid4Delete = True
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnSave.WhereClause4Update = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.NorvinixTextBox3)
        Me.GroupBox1.Controls.Add(Me.NorvinixTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cboModemTransType)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.NorvinixDatePicker1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.chkUserEnabled)
        Me.GroupBox1.Controls.Add(Me.NorvinixTextBox1)
        Me.GroupBox1.Controls.Add(Me.txtPortSpeed)
        Me.GroupBox1.Controls.Add(Me.cboPortname)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(594, 138)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'NorvinixTextBox3
        '
        Me.NorvinixTextBox3.AllowCaption = False
        Me.NorvinixTextBox3.AllowFormating = False
        Me.NorvinixTextBox3.Authenticate = True
        Me.NorvinixTextBox3.AuthenticateMsg = "enter SIM NUMBER"
        Me.NorvinixTextBox3.AutoSeachSeperator = "///???\\\"
        Me.NorvinixTextBox3.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox3.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox3.BaseField = ""
        Me.NorvinixTextBox3.BaseSQL4Unique = ""
        Me.NorvinixTextBox3.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox3.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NorvinixTextBox3.CaptionMsg = ""
        Me.NorvinixTextBox3.Control2Change = Nothing
        Me.NorvinixTextBox3.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox3.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox3.Currency = ""
        Me.NorvinixTextBox3.DecryptPassword = False
        Me.NorvinixTextBox3.dotSide = ""
        Me.NorvinixTextBox3.EnableEnterSearch = False
        Me.NorvinixTextBox3.EncryptPassword = False
        Me.NorvinixTextBox3.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox3.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox3.FontOnPassword = Nothing
        Me.NorvinixTextBox3.FontOnUsername = Nothing
        Me.NorvinixTextBox3.FormatString = "{0:N}"
        Me.NorvinixTextBox3.GrdView = Nothing
        Me.NorvinixTextBox3.HoldingFilePath = False
        Me.NorvinixTextBox3.HoverControl = Nothing
        Me.NorvinixTextBox3.HoverMessage = ""
        Me.NorvinixTextBox3.HoverMessageLeave = ""
        Me.NorvinixTextBox3.Location = New System.Drawing.Point(422, 41)
        Me.NorvinixTextBox3.Name = "NorvinixTextBox3"
        Me.NorvinixTextBox3.NoClearStatus = False
        Me.NorvinixTextBox3.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox3.SaveOnPressEnter = False
        Me.NorvinixTextBox3.SearchAutoComplete = ""
        Me.NorvinixTextBox3.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox3.Size = New System.Drawing.Size(154, 23)
        Me.NorvinixTextBox3.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox3.SQLStore = ""
        Me.NorvinixTextBox3.SQLTag = ""
        Me.NorvinixTextBox3.TabIndex = 2
        Me.NorvinixTextBox3.Tag = "simNumber"
        Me.NorvinixTextBox3.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox3.ToolTipBallon = True
        Me.NorvinixTextBox3.ToolTipValue = ""
        Me.NorvinixTextBox3.UndoCurrencyFormat = False
        Me.NorvinixTextBox3.UseEnterKey4Tab = False
        Me.NorvinixTextBox3.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox3.ValueErrorMsg = ""
        Me.NorvinixTextBox3.ValueIsUnique = False
        '
        'NorvinixTextBox2
        '
        Me.NorvinixTextBox2.AllowCaption = False
        Me.NorvinixTextBox2.AllowFormating = False
        Me.NorvinixTextBox2.Authenticate = False
        Me.NorvinixTextBox2.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox2.AutoSeachSeperator = "///???\\\"
        Me.NorvinixTextBox2.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox2.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox2.BaseField = ""
        Me.NorvinixTextBox2.BaseSQL4Unique = ""
        Me.NorvinixTextBox2.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox2.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.NorvinixTextBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox2.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox2.FontOnPassword = Nothing
        Me.NorvinixTextBox2.FontOnUsername = Nothing
        Me.NorvinixTextBox2.FormatString = "{0:N}"
        Me.NorvinixTextBox2.GrdView = Nothing
        Me.NorvinixTextBox2.HoldingFilePath = False
        Me.NorvinixTextBox2.HoverControl = Nothing
        Me.NorvinixTextBox2.HoverMessage = ""
        Me.NorvinixTextBox2.HoverMessageLeave = ""
        Me.NorvinixTextBox2.Location = New System.Drawing.Point(422, 97)
        Me.NorvinixTextBox2.Name = "NorvinixTextBox2"
        Me.NorvinixTextBox2.NoClearStatus = False
        Me.NorvinixTextBox2.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox2.SaveOnPressEnter = False
        Me.NorvinixTextBox2.SearchAutoComplete = ""
        Me.NorvinixTextBox2.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox2.Size = New System.Drawing.Size(154, 23)
        Me.NorvinixTextBox2.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox2.SQLStore = ""
        Me.NorvinixTextBox2.SQLTag = ""
        Me.NorvinixTextBox2.TabIndex = 5
        Me.NorvinixTextBox2.Tag = "networkID2use"
        Me.NorvinixTextBox2.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox2.ToolTipBallon = True
        Me.NorvinixTextBox2.ToolTipValue = "Unique network id used for sending outbound messages.If you are targeting more th" & _
            "an one network ids,seperate them with commas. Leave empty for all networks"
        Me.NorvinixTextBox2.UndoCurrencyFormat = False
        Me.NorvinixTextBox2.UseEnterKey4Tab = False
        Me.NorvinixTextBox2.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox2.ValueErrorMsg = ""
        Me.NorvinixTextBox2.ValueIsUnique = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(288, 102)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 15)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Unique Network ID. "
        '
        'cboModemTransType
        '
        Me.cboModemTransType.AllowCaption = False
        Me.cboModemTransType.Authenticate = True
        Me.cboModemTransType.AuthenticateMsg = "You have not selected GSM PORT"
        Me.cboModemTransType.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboModemTransType.BackColorLostFocused = System.Drawing.Color.White
        Me.cboModemTransType.BaseField = ""
        Me.cboModemTransType.BaseSQL4Unique = ""
        Me.cboModemTransType.BaseSQL4UniqueRestricted = ""
        Me.cboModemTransType.BaseSQL4UniqueTabbed = False
        Me.cboModemTransType.CaptionMsg = ""
        Me.cboModemTransType.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboModemTransType.ClearItemList = False
        Me.cboModemTransType.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.cboModemTransType.CommandText = Nothing
        Me.cboModemTransType.ControlObjectDisplayCaption = Nothing
        Me.cboModemTransType.EnableEnterSearch = False
        Me.cboModemTransType.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboModemTransType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboModemTransType.FormattingEnabled = True
        Me.cboModemTransType.GrdView = Nothing
        Me.cboModemTransType.HideAsscoiatedControl = True
        Me.cboModemTransType.HoverControl = Nothing
        Me.cboModemTransType.HoverMessage = ""
        Me.cboModemTransType.HoverMessageLeave = ""
        Me.cboModemTransType.Items.AddRange(New Object() {"Receive Only", "Send Only", "Both"})
        Me.cboModemTransType.Location = New System.Drawing.Point(422, 70)
        Me.cboModemTransType.Max_Number = 2147483647
        Me.cboModemTransType.Name = "cboModemTransType"
        Me.cboModemTransType.NoClearStatus = False
        Me.cboModemTransType.Number_Step = 1
        Me.cboModemTransType.PopulateControl = Nothing
        Me.cboModemTransType.PopulateControlx = Nothing
        Me.cboModemTransType.PopulateGridOnClick = False
        Me.cboModemTransType.RefreshAfterSave = False
        Me.cboModemTransType.RefreshAfterUpdate = False
        Me.cboModemTransType.SaveOnPressEnter = False
        Me.cboModemTransType.SelectOnly = True
        Me.cboModemTransType.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboModemTransType.Size = New System.Drawing.Size(154, 22)
        Me.cboModemTransType.SQLTag = ""
        Me.cboModemTransType.TabIndex = 4
        Me.cboModemTransType.Tag = "modemworktype"
        Me.cboModemTransType.ToolTipBallon = True
        Me.cboModemTransType.ToolTipValue = ""
        Me.cboModemTransType.UseEnterKey4Tab = False
        Me.cboModemTransType.UseFirstAssociatedControl = False
        Me.cboModemTransType.ValueErrorMsg = ""
        Me.cboModemTransType.ValueIsUnique = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(287, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 15)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Modem Task Type:"
        '
        'NorvinixDatePicker1
        '
        Me.NorvinixDatePicker1.AllowCaption = False
        Me.NorvinixDatePicker1.AllowFormating = False
        Me.NorvinixDatePicker1.Authenticate = False
        Me.NorvinixDatePicker1.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixDatePicker1.AutoSeachSeperator = "///???\\\"
        Me.NorvinixDatePicker1.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixDatePicker1.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixDatePicker1.BaseField = ""
        Me.NorvinixDatePicker1.BaseSQL4Unique = ""
        Me.NorvinixDatePicker1.BaseSQL4UniqueRestricted = ""
        Me.NorvinixDatePicker1.BaseSQL4UniqueTabbed = False
        Me.NorvinixDatePicker1.CaptionMsg = ""
        Me.NorvinixDatePicker1.Control2Change = Nothing
        Me.NorvinixDatePicker1.ControlObjectDisplayCaption = Nothing
        Me.NorvinixDatePicker1.ConvertToDisplayWord = Nothing
        Me.NorvinixDatePicker1.Currency = ""
        Me.NorvinixDatePicker1.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignLeft
        Me.NorvinixDatePicker1.DecryptPassword = False
        Me.NorvinixDatePicker1.dotSide = ""
        Me.NorvinixDatePicker1.EnableEnterSearch = False
        Me.NorvinixDatePicker1.EncryptPassword = False
        Me.NorvinixDatePicker1.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixDatePicker1.fixCurrentDate = False
        Me.NorvinixDatePicker1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixDatePicker1.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixDatePicker1.FontOnPassword = Nothing
        Me.NorvinixDatePicker1.FontOnUsername = Nothing
        Me.NorvinixDatePicker1.FormatString = "{0:N}"
        Me.NorvinixDatePicker1.GrdView = Nothing
        Me.NorvinixDatePicker1.HideAssociatedControl = True
        Me.NorvinixDatePicker1.HoldingFilePath = False
        Me.NorvinixDatePicker1.HoverControl = Nothing
        Me.NorvinixDatePicker1.HoverMessage = "Select Date Created"
        Me.NorvinixDatePicker1.HoverMessageLeave = "Authentic Groups"
        Me.NorvinixDatePicker1.Initialize2CurrentDate = True
        Me.NorvinixDatePicker1.Location = New System.Drawing.Point(127, 68)
        Me.NorvinixDatePicker1.Multiline = True
        Me.NorvinixDatePicker1.MySQL_DateType = True
        Me.NorvinixDatePicker1.Name = "NorvinixDatePicker1"
        Me.NorvinixDatePicker1.NoClearStatus = True
        Me.NorvinixDatePicker1.OnClearInitialize = True
        Me.NorvinixDatePicker1.PasswordCaption = "Enter Password"
        Me.NorvinixDatePicker1.SaveOnPressEnter = False
        Me.NorvinixDatePicker1.SearchAutoComplete = ""
        Me.NorvinixDatePicker1.SearchAutoCompleteAllow = False
        Me.NorvinixDatePicker1.Size = New System.Drawing.Size(108, 23)
        Me.NorvinixDatePicker1.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixDatePicker1.SQLStore = ""
        Me.NorvinixDatePicker1.SQLTag = ""
        Me.NorvinixDatePicker1.TabIndex = 3
        Me.NorvinixDatePicker1.Tag = "dateCreated"
        Me.NorvinixDatePicker1.Text = "2011-09-01"
        Me.NorvinixDatePicker1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NorvinixDatePicker1.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixDatePicker1.ToolTipBallon = True
        Me.NorvinixDatePicker1.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.NorvinixDatePicker1.ToolTipValue = ""
        Me.NorvinixDatePicker1.UndoCurrencyFormat = False
        Me.NorvinixDatePicker1.UseEnterKey4Tab = False
        Me.NorvinixDatePicker1.UsernameCaption = "Enter Username"
        Me.NorvinixDatePicker1.ValueErrorMsg = ""
        Me.NorvinixDatePicker1.ValueIsUnique = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(18, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 15)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Date Created:"
        '
        'chkUserEnabled
        '
        Me.chkUserEnabled.AccessibleName = "1"
        Me.chkUserEnabled.ActionControl = Nothing
        Me.chkUserEnabled.ActionControl1 = Nothing
        Me.chkUserEnabled.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkUserEnabled.AutoSize = True
        Me.chkUserEnabled.BackColor = System.Drawing.Color.Transparent
        Me.chkUserEnabled.CheckedLabel = "Port Disabled,Click To Enable The Port"
        Me.chkUserEnabled.Control2Enable1 = Nothing
        Me.chkUserEnabled.Control2Enable2 = Nothing
        Me.chkUserEnabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUserEnabled.ForRadionNCheckBox = False
        Me.chkUserEnabled.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkUserEnabled.HoverControl = Nothing
        Me.chkUserEnabled.HoverMessage = "Select To Disable The Group From Using The Software"
        Me.chkUserEnabled.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.chkUserEnabled.Location = New System.Drawing.Point(21, 104)
        Me.chkUserEnabled.Name = "chkUserEnabled"
        Me.chkUserEnabled.NoClearStatus = False
        Me.chkUserEnabled.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkUserEnabled.SetOnCheckedControl1 = Nothing
        Me.chkUserEnabled.SetOnCheckedControl2 = Nothing
        Me.chkUserEnabled.SetOnCheckedTextValue = ""
        Me.chkUserEnabled.SetOnUnCheckedControl1 = Nothing
        Me.chkUserEnabled.SetOnUnCheckedControl2 = Nothing
        Me.chkUserEnabled.SetOnUnCheckedTextValue = ""
        Me.chkUserEnabled.Size = New System.Drawing.Size(228, 19)
        Me.chkUserEnabled.TabIndex = 33
        Me.chkUserEnabled.Tag = "RecordStatus"
        Me.chkUserEnabled.Text = "Port Enabled,Click To Disable The Port"
        Me.chkUserEnabled.ToolTipBallon = True
        Me.chkUserEnabled.ToolTipValue = ""
        Me.chkUserEnabled.UnCheckedLabel = "Port Enabled,Click To Disable The Port"
        Me.chkUserEnabled.UseEnterKey4Tab = False
        Me.chkUserEnabled.UseVisualStyleBackColor = True
        '
        'NorvinixTextBox1
        '
        Me.NorvinixTextBox1.AllowCaption = False
        Me.NorvinixTextBox1.AllowFormating = False
        Me.NorvinixTextBox1.Authenticate = False
        Me.NorvinixTextBox1.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox1.AutoSeachSeperator = "///???\\\"
        Me.NorvinixTextBox1.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox1.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox1.BaseField = ""
        Me.NorvinixTextBox1.BaseSQL4Unique = ""
        Me.NorvinixTextBox1.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox1.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.NorvinixTextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox1.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox1.FontOnPassword = Nothing
        Me.NorvinixTextBox1.FontOnUsername = Nothing
        Me.NorvinixTextBox1.FormatString = "{0:N}"
        Me.NorvinixTextBox1.GrdView = Nothing
        Me.NorvinixTextBox1.HoldingFilePath = False
        Me.NorvinixTextBox1.HoverControl = Nothing
        Me.NorvinixTextBox1.HoverMessage = ""
        Me.NorvinixTextBox1.HoverMessageLeave = ""
        Me.NorvinixTextBox1.Location = New System.Drawing.Point(127, 39)
        Me.NorvinixTextBox1.Name = "NorvinixTextBox1"
        Me.NorvinixTextBox1.NoClearStatus = False
        Me.NorvinixTextBox1.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(38)
        Me.NorvinixTextBox1.SaveOnPressEnter = False
        Me.NorvinixTextBox1.SearchAutoComplete = ""
        Me.NorvinixTextBox1.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox1.Size = New System.Drawing.Size(150, 23)
        Me.NorvinixTextBox1.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox1.SQLStore = ""
        Me.NorvinixTextBox1.SQLTag = ""
        Me.NorvinixTextBox1.TabIndex = 1
        Me.NorvinixTextBox1.Tag = "simPassword"
        Me.NorvinixTextBox1.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox1.ToolTipBallon = True
        Me.NorvinixTextBox1.ToolTipValue = ""
        Me.NorvinixTextBox1.UndoCurrencyFormat = False
        Me.NorvinixTextBox1.UseEnterKey4Tab = False
        Me.NorvinixTextBox1.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox1.ValueErrorMsg = ""
        Me.NorvinixTextBox1.ValueIsUnique = False
        '
        'txtPortSpeed
        '
        Me.txtPortSpeed.AccessibleName = "1"
        Me.txtPortSpeed.AllowCaption = False
        Me.txtPortSpeed.AllowFormating = False
        Me.txtPortSpeed.Authenticate = True
        Me.txtPortSpeed.AuthenticateMsg = "You have not entered GSM MODEM SPEED"
        Me.txtPortSpeed.AutoSeachSeperator = "///???\\\"
        Me.txtPortSpeed.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPortSpeed.BackColorGotFocus = System.Drawing.Color.White
        Me.txtPortSpeed.BackColorLostFocus = System.Drawing.Color.WhiteSmoke
        Me.txtPortSpeed.BaseField = ""
        Me.txtPortSpeed.BaseSQL4Unique = ""
        Me.txtPortSpeed.BaseSQL4UniqueRestricted = ""
        Me.txtPortSpeed.BaseSQL4UniqueTabbed = False
        Me.txtPortSpeed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPortSpeed.CaptionMsg = ""
        Me.txtPortSpeed.Control2Change = Nothing
        Me.txtPortSpeed.ControlObjectDisplayCaption = Nothing
        Me.txtPortSpeed.ConvertToDisplayWord = Nothing
        Me.txtPortSpeed.Currency = ""
        Me.txtPortSpeed.DecryptPassword = False
        Me.txtPortSpeed.dotSide = ""
        Me.txtPortSpeed.EnableEnterSearch = False
        Me.txtPortSpeed.EncryptPassword = False
        Me.txtPortSpeed.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtPortSpeed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPortSpeed.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPortSpeed.FontOnPassword = Nothing
        Me.txtPortSpeed.FontOnUsername = Nothing
        Me.txtPortSpeed.FormatString = "{0:N}"
        Me.txtPortSpeed.GrdView = Nothing
        Me.txtPortSpeed.HoldingFilePath = False
        Me.txtPortSpeed.HoverControl = Nothing
        Me.txtPortSpeed.HoverMessage = ""
        Me.txtPortSpeed.HoverMessageLeave = ""
        Me.txtPortSpeed.Location = New System.Drawing.Point(422, 13)
        Me.txtPortSpeed.Name = "txtPortSpeed"
        Me.txtPortSpeed.NoClearStatus = False
        Me.txtPortSpeed.PasswordCaption = "Enter Password"
        Me.txtPortSpeed.SaveOnPressEnter = False
        Me.txtPortSpeed.SearchAutoComplete = ""
        Me.txtPortSpeed.SearchAutoCompleteAllow = False
        Me.txtPortSpeed.Size = New System.Drawing.Size(154, 22)
        Me.txtPortSpeed.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtPortSpeed.SQLStore = ""
        Me.txtPortSpeed.SQLTag = ""
        Me.txtPortSpeed.TabIndex = 30
        Me.txtPortSpeed.Tag = "portSpeed"
        Me.txtPortSpeed.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtPortSpeed.ToolTipBallon = True
        Me.txtPortSpeed.ToolTipValue = ""
        Me.txtPortSpeed.UndoCurrencyFormat = False
        Me.txtPortSpeed.UseEnterKey4Tab = False
        Me.txtPortSpeed.UsernameCaption = "Enter Username"
        Me.txtPortSpeed.ValueErrorMsg = ""
        Me.txtPortSpeed.ValueIsUnique = False
        '
        'cboPortname
        '
        Me.cboPortname.AllowCaption = False
        Me.cboPortname.Authenticate = True
        Me.cboPortname.AuthenticateMsg = "You have not selected GSM PORT"
        Me.cboPortname.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboPortname.BackColorLostFocused = System.Drawing.Color.White
        Me.cboPortname.BaseField = ""
        Me.cboPortname.BaseSQL4Unique = "select sysID from gsmports"
        Me.cboPortname.BaseSQL4UniqueRestricted = ""
        Me.cboPortname.BaseSQL4UniqueTabbed = False
        Me.cboPortname.CaptionMsg = ""
        Me.cboPortname.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboPortname.ClearItemList = False
        Me.cboPortname.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.cboPortname.CommandText = Nothing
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
        Me.cboPortname.Location = New System.Drawing.Point(127, 11)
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
        Me.cboPortname.TabIndex = 0
        Me.cboPortname.Tag = "portname"
        Me.cboPortname.ToolTipBallon = True
        Me.cboPortname.ToolTipValue = ""
        Me.cboPortname.UseEnterKey4Tab = False
        Me.cboPortname.UseFirstAssociatedControl = False
        Me.cboPortname.ValueErrorMsg = "The GSM Port entered is existing"
        Me.cboPortname.ValueIsUnique = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(287, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 15)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Sim Number*:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(287, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 15)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "GSM Modem Speed *:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 15)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "SIM Pin:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 15)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "GSM Portname *:"
        '
        'grd
        '
        Me.grd.AdminPower = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grd.AutoNumberFirstRows = True
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = "1"
        Me.grd.Column2HideOption = True
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = "Select sysID as [SN],sysID,portname,portSpeed,simNumber,modemworktype,networkID2u" & _
            "se,simPassword,dateCreated,recordStatus from gsmports"
        Me.grd.Control2Change = Me.btnSave
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.FillControl = True
        Me.grd.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grd.frm = Me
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
        Me.grd.Location = New System.Drawing.Point(4, 181)
        Me.grd.LocationOfPageNo = 36
        Me.grd.MultiSelect = False
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.ReadOnly = True
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersVisible = False
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(625, 373)
        Me.grd.Start = False
        Me.grd.TabIndex = 5
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = CType(-12, Short)
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'NorvinixButton4
        '
        Me.NorvinixButton4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton4.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton4.AutoNumberGrid = True
        Me.NorvinixButton4.BackColor = System.Drawing.Color.White
        Me.NorvinixButton4.BackgroundImage = CType(resources.GetObject("NorvinixButton4.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton4.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton4.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton4.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton4.CanGenerate = False
        Me.NorvinixButton4.ClearAfterSaving = True
        Me.NorvinixButton4.CommandText = ""
        Me.NorvinixButton4.ControlCaption = "&Save Record"
        Me.NorvinixButton4.DeleteSQL = ""
        Me.NorvinixButton4.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton4.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton4.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton4.frm = Me
        Me.NorvinixButton4.frmContainingFunction = Nothing
        Me.NorvinixButton4.GenSQLUsingTable = ""
        Me.NorvinixButton4.GrdView = Nothing
        Me.NorvinixButton4.HistoryBook = ""
        Me.NorvinixButton4.HoverControl = Nothing
        Me.NorvinixButton4.HoverImage = Nothing
        Me.NorvinixButton4.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton4.HoverMessageLeave = ""
        Me.NorvinixButton4.InsertOrUpdate = False
        Me.NorvinixButton4.LeaveImage = Nothing
        Me.NorvinixButton4.Location = New System.Drawing.Point(517, 141)
        Me.NorvinixButton4.Method2InvokeAfterDelete = ""
        Me.NorvinixButton4.Method2InvokeAfterInsert = "Print_Report"
        Me.NorvinixButton4.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton4.Method2InvokeOnDelete = ""
        Me.NorvinixButton4.Method2InvokeOnInsert = "Perform_Generate"
        Me.NorvinixButton4.Method2InvokeOnUpdate = ""
        Me.NorvinixButton4.Name = "NorvinixButton4"
        Me.NorvinixButton4.ProcessStatus = ""
        Me.NorvinixButton4.ReLoadData = True
        Me.NorvinixButton4.SetButton2Standard = True
        Me.NorvinixButton4.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton4.ShowGridFillStatus = False
        Me.NorvinixButton4.Size = New System.Drawing.Size(112, 36)
        Me.NorvinixButton4.SQL4DataManipulation = Nothing
        Me.NorvinixButton4.TabIndex = 4
        Me.NorvinixButton4.TableName = ""
        Me.NorvinixButton4.TestB4InsertSQL = False
        Me.NorvinixButton4.Text = "C&lose"
        Me.NorvinixButton4.ToolTipBallon = True
        Me.NorvinixButton4.ToolTipValue = ""
        Me.NorvinixButton4.UpdateCaption = "&Update Record"
        Me.NorvinixButton4.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton4.UseVisualStyleBackColor = False
        Me.NorvinixButton4.WhereClause4Update = ""
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDelete.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.DeletePrivilage
        Me.btnDelete.AutoNumberGrid = True
        Me.btnDelete.BackColor = System.Drawing.Color.White
        Me.btnDelete.BackgroundImage = CType(resources.GetObject("btnDelete.BackgroundImage"), System.Drawing.Image)
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelete.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnDelete.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnDelete.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.DeleteRecord
        Me.btnDelete.CanGenerate = False
        Me.btnDelete.CcControl = Me.btnSave
        Me.btnDelete.ClearAfterSaving = True
        Me.btnDelete.CommandText = ""
        Me.btnDelete.ControlCaption = "&Save Record"
        Me.btnDelete.DeleteSQL = "delete from gsmports"
        Me.btnDelete.DeleteSQLClauseControl = Me.NorvinixTextBox1
        Me.btnDelete.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.frm = Me
        Me.btnDelete.frmContainingFunction = Nothing
        Me.btnDelete.GenSQLUsingTable = ""
        Me.btnDelete.GrdView = Me.grd
        Me.btnDelete.HistoryBook = "Setup GSM Ports"
        Me.btnDelete.HoverControl = Nothing
        Me.btnDelete.HoverImage = Nothing
        Me.btnDelete.HoverMessage = "Hit To Delete Record"
        Me.btnDelete.HoverMessageLeave = ""
        Me.btnDelete.InsertOrUpdate = False
        Me.btnDelete.LeaveImage = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(166, 141)
        Me.btnDelete.Method2InvokeAfterDelete = ""
        Me.btnDelete.Method2InvokeAfterInsert = ""
        Me.btnDelete.Method2InvokeAfterUpdate = ""
        Me.btnDelete.Method2InvokeOnDelete = ""
        Me.btnDelete.Method2InvokeOnInsert = ""
        Me.btnDelete.Method2InvokeOnUpdate = ""
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.ProcessStatus = ""
        Me.btnDelete.ReLoadData = True
        Me.btnDelete.SetButton2Standard = True
        Me.btnDelete.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.DeleteImageButton
        Me.btnDelete.ShowGridFillStatus = False
        Me.btnDelete.Size = New System.Drawing.Size(112, 36)
        Me.btnDelete.SQL4DataManipulation = Nothing
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.TableName = "gsmports"
        Me.btnDelete.TestB4InsertSQL = False
        Me.btnDelete.Text = "&Delete Record"
        Me.btnDelete.ToolTipBallon = True
        Me.btnDelete.ToolTipValue = ""
        Me.btnDelete.UpdateCaption = "&Update Record"
        Me.btnDelete.UserWhereClauseFromGrid4Delete = True
        Me.btnDelete.UseVisualStyleBackColor = False
        Me.btnDelete.WhereClause4Update = ""
        '
        'SerialPort1
        '
        '
        'SetupGSMPorts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(633, 556)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.NorvinixButton4)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.MaximizeBox = True
        Me.Name = "SetupGSMPorts"
        Me.ShowIcon = True
        Me.Text = "Setup GSM Ports"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSave As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton4 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents cboPortname As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPortSpeed As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NorvinixTextBox1 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents chkUserEnabled As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixDatePicker1 As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboModemTransType As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NorvinixTextBox2 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NorvinixTextBox3 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
