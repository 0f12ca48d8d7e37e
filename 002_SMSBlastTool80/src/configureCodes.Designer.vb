<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class configureCodes
    Inherits BaseForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(configureCodes))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSave = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkNoDoubleVote = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.txtAdminPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.lblAdminPassword = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NorvinixTextBox12 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.NorvinixTextBox13 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.NorvinixTextBox14 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkF3 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.chkF2 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.chkF1 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.txtF3 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtF2 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtF1 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.NorvinixLabel1 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.txtConnectionString = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtCommandText = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.cboDBType = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtHlepMsg = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtMsgNotFound = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.NorvinixCheckBox3 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.NorvinixTextBox4 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.cmdTest = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAutoReplyMsg = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixCheckBox2 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox1 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.cboCodeType = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.NorvinixTextBox2 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixTextBox3 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixTextBox1 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.NorvinixComboBox2 = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.cboCodeGroup = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.NorvinixButton4 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnDelete = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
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
        Me.NorvinixButton1.Location = New System.Drawing.Point(9, 290)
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
        Me.btnSave.frm = Me.GroupBox3
        Me.btnSave.frmContainingFunction = Me
        Me.btnSave.GenSQLUsingTable = ""
        Me.btnSave.GrdView = Me.grd
        Me.btnSave.HistoryBook = "code config"
        Me.btnSave.HoverControl = Nothing
        Me.btnSave.HoverImage = Nothing
        Me.btnSave.HoverMessage = "Hit To Save/Update Record"
        Me.btnSave.HoverMessageLeave = ""
        Me.btnSave.InsertOrUpdate = False
        Me.btnSave.LeaveImage = Nothing
        Me.btnSave.Location = New System.Drawing.Point(412, 290)
        Me.btnSave.Method2InvokeAfterDelete = ""
        Me.btnSave.Method2InvokeAfterInsert = "AfterTransactions"
        Me.btnSave.Method2InvokeAfterUpdate = "AfterTransactions"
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
        Me.btnSave.TableName = "codeconfig"
        Me.btnSave.TestB4InsertSQL = False
        Me.btnSave.Text = "&Save Record"
        Me.btnSave.ToolTipBallon = True
        Me.btnSave.ToolTipValue = ""
        Me.btnSave.UpdateCaption = "&Update Record"
        Me.btnSave.UserWhereClauseFromGrid4Delete = True
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnSave.WhereClause4Update = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.chkNoDoubleVote)
        Me.GroupBox3.Controls.Add(Me.txtAdminPassword)
        Me.GroupBox3.Controls.Add(Me.lblAdminPassword)
        Me.GroupBox3.Controls.Add(Me.GroupBox1)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.txtHlepMsg)
        Me.GroupBox3.Controls.Add(Me.txtMsgNotFound)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.NorvinixCheckBox3)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.NorvinixTextBox4)
        Me.GroupBox3.Controls.Add(Me.cmdTest)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtAutoReplyMsg)
        Me.GroupBox3.Controls.Add(Me.NorvinixCheckBox2)
        Me.GroupBox3.Controls.Add(Me.NorvinixCheckBox1)
        Me.GroupBox3.Controls.Add(Me.cboCodeType)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.NorvinixTextBox2)
        Me.GroupBox3.Controls.Add(Me.NorvinixTextBox3)
        Me.GroupBox3.Controls.Add(Me.NorvinixTextBox1)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.NorvinixComboBox2)
        Me.GroupBox3.Controls.Add(Me.cboCodeGroup)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(3, -1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(767, 329)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'chkNoDoubleVote
        '
        Me.chkNoDoubleVote.ActionControl = Nothing
        Me.chkNoDoubleVote.ActionControl1 = Nothing
        Me.chkNoDoubleVote.ActionControlColor = System.Drawing.Color.WhiteSmoke
        Me.chkNoDoubleVote.AutoSize = True
        Me.chkNoDoubleVote.BackColor = System.Drawing.Color.Transparent
        Me.chkNoDoubleVote.CheckedLabel = ""
        Me.chkNoDoubleVote.Control2Enable1 = Nothing
        Me.chkNoDoubleVote.Control2Enable2 = Nothing
        Me.chkNoDoubleVote.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoDoubleVote.ForRadionNCheckBox = False
        Me.chkNoDoubleVote.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkNoDoubleVote.HoverControl = Nothing
        Me.chkNoDoubleVote.HoverMessage = ""
        Me.chkNoDoubleVote.HoverMessageLeave = ""
        Me.chkNoDoubleVote.Location = New System.Drawing.Point(369, 87)
        Me.chkNoDoubleVote.Name = "chkNoDoubleVote"
        Me.chkNoDoubleVote.NoClearStatus = False
        Me.chkNoDoubleVote.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkNoDoubleVote.SetOnCheckedControl1 = Nothing
        Me.chkNoDoubleVote.SetOnCheckedControl2 = Nothing
        Me.chkNoDoubleVote.SetOnCheckedTextValue = ""
        Me.chkNoDoubleVote.SetOnUnCheckedControl1 = Nothing
        Me.chkNoDoubleVote.SetOnUnCheckedControl2 = Nothing
        Me.chkNoDoubleVote.SetOnUnCheckedTextValue = ""
        Me.chkNoDoubleVote.Size = New System.Drawing.Size(121, 19)
        Me.chkNoDoubleVote.TabIndex = 52
        Me.chkNoDoubleVote.Tag = "uniqueMobile"
        Me.chkNoDoubleVote.Text = "No Double Voting"
        Me.chkNoDoubleVote.ToolTipBallon = True
        Me.chkNoDoubleVote.ToolTipValue = "Redule multiple vote to one"
        Me.chkNoDoubleVote.UnCheckedLabel = ""
        Me.chkNoDoubleVote.UseEnterKey4Tab = False
        Me.chkNoDoubleVote.UseVisualStyleBackColor = True
        Me.chkNoDoubleVote.Visible = False
        '
        'txtAdminPassword
        '
        Me.txtAdminPassword.AllowCaption = False
        Me.txtAdminPassword.AllowFormating = False
        Me.txtAdminPassword.Authenticate = False
        Me.txtAdminPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtAdminPassword.AutoSeachSeperator = "///???\\\\\\"
        Me.txtAdminPassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtAdminPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtAdminPassword.BaseField = ""
        Me.txtAdminPassword.BaseSQL4Unique = ""
        Me.txtAdminPassword.BaseSQL4UniqueRestricted = ""
        Me.txtAdminPassword.BaseSQL4UniqueTabbed = False
        Me.txtAdminPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdminPassword.CaptionMsg = ""
        Me.txtAdminPassword.Control2Change = Nothing
        Me.txtAdminPassword.ControlObjectDisplayCaption = Nothing
        Me.txtAdminPassword.ConvertToDisplayWord = Nothing
        Me.txtAdminPassword.Currency = ""
        Me.txtAdminPassword.DecryptPassword = False
        Me.txtAdminPassword.dotSide = ""
        Me.txtAdminPassword.EnableEnterSearch = False
        Me.txtAdminPassword.EncryptPassword = False
        Me.txtAdminPassword.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtAdminPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdminPassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdminPassword.FontOnPassword = Nothing
        Me.txtAdminPassword.FontOnUsername = Nothing
        Me.txtAdminPassword.FormatString = "{0:N}"
        Me.txtAdminPassword.GrdView = Nothing
        Me.txtAdminPassword.HoldingFilePath = False
        Me.txtAdminPassword.HoverControl = Nothing
        Me.txtAdminPassword.HoverMessage = ""
        Me.txtAdminPassword.HoverMessageLeave = ""
        Me.txtAdminPassword.Location = New System.Drawing.Point(657, 13)
        Me.txtAdminPassword.MaxLength = 50
        Me.txtAdminPassword.Name = "txtAdminPassword"
        Me.txtAdminPassword.NoClearStatus = False
        Me.txtAdminPassword.PasswordCaption = "Enter Password"
        Me.txtAdminPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(38)
        Me.txtAdminPassword.SaveOnPressEnter = False
        Me.txtAdminPassword.SearchAutoComplete = ""
        Me.txtAdminPassword.SearchAutoCompleteAllow = False
        Me.txtAdminPassword.Size = New System.Drawing.Size(101, 23)
        Me.txtAdminPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtAdminPassword.SQLStore = ""
        Me.txtAdminPassword.SQLTag = ""
        Me.txtAdminPassword.TabIndex = 52
        Me.txtAdminPassword.Tag = "codePassword"
        Me.txtAdminPassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtAdminPassword.ToolTipBallon = True
        Me.txtAdminPassword.ToolTipValue = ""
        Me.txtAdminPassword.UndoCurrencyFormat = False
        Me.txtAdminPassword.UseEnterKey4Tab = False
        Me.txtAdminPassword.UsernameCaption = "Enter Username"
        Me.txtAdminPassword.ValueErrorMsg = ""
        Me.txtAdminPassword.ValueIsUnique = False
        '
        'lblAdminPassword
        '
        Me.lblAdminPassword.AutoSize = True
        Me.lblAdminPassword.BackColor = System.Drawing.Color.Transparent
        Me.lblAdminPassword.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdminPassword.Location = New System.Drawing.Point(556, 18)
        Me.lblAdminPassword.Name = "lblAdminPassword"
        Me.lblAdminPassword.Size = New System.Drawing.Size(99, 15)
        Me.lblAdminPassword.TabIndex = 53
        Me.lblAdminPassword.Text = "Admin Password:"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.NorvinixTextBox12)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.NorvinixTextBox13)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.NorvinixTextBox14)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 203)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(356, 83)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "For Registration/Two Way Messaging From Database"
        '
        'NorvinixTextBox12
        '
        Me.NorvinixTextBox12.AllowCaption = False
        Me.NorvinixTextBox12.AllowFormating = False
        Me.NorvinixTextBox12.Authenticate = False
        Me.NorvinixTextBox12.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox12.AutoSeachSeperator = "///???\\\\\\"
        Me.NorvinixTextBox12.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox12.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox12.BaseField = ""
        Me.NorvinixTextBox12.BaseSQL4Unique = ""
        Me.NorvinixTextBox12.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox12.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NorvinixTextBox12.CaptionMsg = ""
        Me.NorvinixTextBox12.Control2Change = Nothing
        Me.NorvinixTextBox12.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox12.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox12.Currency = ""
        Me.NorvinixTextBox12.DecryptPassword = False
        Me.NorvinixTextBox12.dotSide = ""
        Me.NorvinixTextBox12.EnableEnterSearch = False
        Me.NorvinixTextBox12.EncryptPassword = False
        Me.NorvinixTextBox12.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox12.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox12.FontOnPassword = Nothing
        Me.NorvinixTextBox12.FontOnUsername = Nothing
        Me.NorvinixTextBox12.FormatString = "{0:N}"
        Me.NorvinixTextBox12.GrdView = Nothing
        Me.NorvinixTextBox12.HoldingFilePath = False
        Me.NorvinixTextBox12.HoverControl = Nothing
        Me.NorvinixTextBox12.HoverMessage = ""
        Me.NorvinixTextBox12.HoverMessageLeave = ""
        Me.NorvinixTextBox12.Location = New System.Drawing.Point(230, 50)
        Me.NorvinixTextBox12.MaxLength = 50
        Me.NorvinixTextBox12.Name = "NorvinixTextBox12"
        Me.NorvinixTextBox12.NoClearStatus = False
        Me.NorvinixTextBox12.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox12.SaveOnPressEnter = False
        Me.NorvinixTextBox12.SearchAutoComplete = ""
        Me.NorvinixTextBox12.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox12.Size = New System.Drawing.Size(120, 23)
        Me.NorvinixTextBox12.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox12.SQLStore = ""
        Me.NorvinixTextBox12.SQLTag = ""
        Me.NorvinixTextBox12.TabIndex = 2
        Me.NorvinixTextBox12.Tag = "thirdPart"
        Me.NorvinixTextBox12.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox12.ToolTipBallon = True
        Me.NorvinixTextBox12.ToolTipValue = ""
        Me.NorvinixTextBox12.UndoCurrencyFormat = False
        Me.NorvinixTextBox12.UseEnterKey4Tab = False
        Me.NorvinixTextBox12.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox12.ValueErrorMsg = ""
        Me.NorvinixTextBox12.ValueIsUnique = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(230, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 15)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Msg 3rd Part Is:"
        '
        'NorvinixTextBox13
        '
        Me.NorvinixTextBox13.AllowCaption = False
        Me.NorvinixTextBox13.AllowFormating = False
        Me.NorvinixTextBox13.Authenticate = False
        Me.NorvinixTextBox13.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox13.AutoSeachSeperator = "///???\\\\\\"
        Me.NorvinixTextBox13.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox13.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox13.BaseField = ""
        Me.NorvinixTextBox13.BaseSQL4Unique = ""
        Me.NorvinixTextBox13.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox13.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NorvinixTextBox13.CaptionMsg = ""
        Me.NorvinixTextBox13.Control2Change = Nothing
        Me.NorvinixTextBox13.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox13.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox13.Currency = ""
        Me.NorvinixTextBox13.DecryptPassword = False
        Me.NorvinixTextBox13.dotSide = ""
        Me.NorvinixTextBox13.EnableEnterSearch = False
        Me.NorvinixTextBox13.EncryptPassword = False
        Me.NorvinixTextBox13.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox13.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox13.FontOnPassword = Nothing
        Me.NorvinixTextBox13.FontOnUsername = Nothing
        Me.NorvinixTextBox13.FormatString = "{0:N}"
        Me.NorvinixTextBox13.GrdView = Nothing
        Me.NorvinixTextBox13.HoldingFilePath = False
        Me.NorvinixTextBox13.HoverControl = Nothing
        Me.NorvinixTextBox13.HoverMessage = ""
        Me.NorvinixTextBox13.HoverMessageLeave = ""
        Me.NorvinixTextBox13.Location = New System.Drawing.Point(106, 50)
        Me.NorvinixTextBox13.MaxLength = 50
        Me.NorvinixTextBox13.Name = "NorvinixTextBox13"
        Me.NorvinixTextBox13.NoClearStatus = False
        Me.NorvinixTextBox13.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox13.SaveOnPressEnter = False
        Me.NorvinixTextBox13.SearchAutoComplete = ""
        Me.NorvinixTextBox13.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox13.Size = New System.Drawing.Size(118, 23)
        Me.NorvinixTextBox13.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox13.SQLStore = ""
        Me.NorvinixTextBox13.SQLTag = ""
        Me.NorvinixTextBox13.TabIndex = 1
        Me.NorvinixTextBox13.Tag = "secondPart"
        Me.NorvinixTextBox13.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox13.ToolTipBallon = True
        Me.NorvinixTextBox13.ToolTipValue = ""
        Me.NorvinixTextBox13.UndoCurrencyFormat = False
        Me.NorvinixTextBox13.UseEnterKey4Tab = False
        Me.NorvinixTextBox13.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox13.ValueErrorMsg = ""
        Me.NorvinixTextBox13.ValueIsUnique = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 15)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "Msg 2nd Part Is:"
        '
        'NorvinixTextBox14
        '
        Me.NorvinixTextBox14.AllowCaption = False
        Me.NorvinixTextBox14.AllowFormating = False
        Me.NorvinixTextBox14.Authenticate = False
        Me.NorvinixTextBox14.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox14.AutoSeachSeperator = "///???\\\\\\"
        Me.NorvinixTextBox14.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox14.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox14.BaseField = ""
        Me.NorvinixTextBox14.BaseSQL4Unique = ""
        Me.NorvinixTextBox14.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox14.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NorvinixTextBox14.CaptionMsg = ""
        Me.NorvinixTextBox14.Control2Change = Nothing
        Me.NorvinixTextBox14.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox14.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox14.Currency = ""
        Me.NorvinixTextBox14.DecryptPassword = False
        Me.NorvinixTextBox14.dotSide = ""
        Me.NorvinixTextBox14.EnableEnterSearch = False
        Me.NorvinixTextBox14.EncryptPassword = False
        Me.NorvinixTextBox14.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox14.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox14.FontOnPassword = Nothing
        Me.NorvinixTextBox14.FontOnUsername = Nothing
        Me.NorvinixTextBox14.FormatString = "{0:N}"
        Me.NorvinixTextBox14.GrdView = Nothing
        Me.NorvinixTextBox14.HoldingFilePath = False
        Me.NorvinixTextBox14.HoverControl = Nothing
        Me.NorvinixTextBox14.HoverMessage = ""
        Me.NorvinixTextBox14.HoverMessageLeave = ""
        Me.NorvinixTextBox14.Location = New System.Drawing.Point(106, 22)
        Me.NorvinixTextBox14.MaxLength = 50
        Me.NorvinixTextBox14.Name = "NorvinixTextBox14"
        Me.NorvinixTextBox14.NoClearStatus = False
        Me.NorvinixTextBox14.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox14.SaveOnPressEnter = False
        Me.NorvinixTextBox14.SearchAutoComplete = ""
        Me.NorvinixTextBox14.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox14.Size = New System.Drawing.Size(118, 23)
        Me.NorvinixTextBox14.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox14.SQLStore = ""
        Me.NorvinixTextBox14.SQLTag = ""
        Me.NorvinixTextBox14.TabIndex = 0
        Me.NorvinixTextBox14.Tag = "firstPart"
        Me.NorvinixTextBox14.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox14.ToolTipBallon = True
        Me.NorvinixTextBox14.ToolTipValue = ""
        Me.NorvinixTextBox14.UndoCurrencyFormat = False
        Me.NorvinixTextBox14.UseEnterKey4Tab = False
        Me.NorvinixTextBox14.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox14.ValueErrorMsg = ""
        Me.NorvinixTextBox14.ValueIsUnique = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(86, 15)
        Me.Label11.TabIndex = 49
        Me.Label11.Text = "Msg 1st Part Is:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.chkF3)
        Me.GroupBox2.Controls.Add(Me.chkF2)
        Me.GroupBox2.Controls.Add(Me.chkF1)
        Me.GroupBox2.Controls.Add(Me.txtF3)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtF2)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txtF1)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.NorvinixLabel1)
        Me.GroupBox2.Controls.Add(Me.txtConnectionString)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtCommandText)
        Me.GroupBox2.Controls.Add(Me.cboDBType)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(368, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(398, 155)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Two Way Messaging From Database"
        '
        'chkF3
        '
        Me.chkF3.ActionControl = Nothing
        Me.chkF3.ActionControl1 = Nothing
        Me.chkF3.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkF3.AutoSize = True
        Me.chkF3.BackColor = System.Drawing.Color.Transparent
        Me.chkF3.CheckedLabel = ""
        Me.chkF3.Control2Enable1 = Nothing
        Me.chkF3.Control2Enable2 = Nothing
        Me.chkF3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkF3.ForRadionNCheckBox = False
        Me.chkF3.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkF3.HoverControl = Nothing
        Me.chkF3.HoverMessage = ""
        Me.chkF3.HoverMessageLeave = ""
        Me.chkF3.Location = New System.Drawing.Point(332, 130)
        Me.chkF3.Name = "chkF3"
        Me.chkF3.NoClearStatus = False
        Me.chkF3.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkF3.SetOnCheckedControl1 = Nothing
        Me.chkF3.SetOnCheckedControl2 = Nothing
        Me.chkF3.SetOnCheckedTextValue = ""
        Me.chkF3.SetOnUnCheckedControl1 = Nothing
        Me.chkF3.SetOnUnCheckedControl2 = Nothing
        Me.chkF3.SetOnUnCheckedTextValue = ""
        Me.chkF3.Size = New System.Drawing.Size(67, 17)
        Me.chkF3.TabIndex = 51
        Me.chkF3.Tag = "thirdFieldType"
        Me.chkF3.Text = "Number"
        Me.chkF3.ToolTipBallon = True
        Me.chkF3.ToolTipValue = ""
        Me.chkF3.UnCheckedLabel = ""
        Me.chkF3.UseEnterKey4Tab = False
        Me.chkF3.UseVisualStyleBackColor = True
        '
        'chkF2
        '
        Me.chkF2.ActionControl = Nothing
        Me.chkF2.ActionControl1 = Nothing
        Me.chkF2.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkF2.AutoSize = True
        Me.chkF2.BackColor = System.Drawing.Color.Transparent
        Me.chkF2.CheckedLabel = ""
        Me.chkF2.Control2Enable1 = Nothing
        Me.chkF2.Control2Enable2 = Nothing
        Me.chkF2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkF2.ForRadionNCheckBox = False
        Me.chkF2.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkF2.HoverControl = Nothing
        Me.chkF2.HoverMessage = ""
        Me.chkF2.HoverMessageLeave = ""
        Me.chkF2.Location = New System.Drawing.Point(180, 130)
        Me.chkF2.Name = "chkF2"
        Me.chkF2.NoClearStatus = False
        Me.chkF2.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkF2.SetOnCheckedControl1 = Nothing
        Me.chkF2.SetOnCheckedControl2 = Nothing
        Me.chkF2.SetOnCheckedTextValue = ""
        Me.chkF2.SetOnUnCheckedControl1 = Nothing
        Me.chkF2.SetOnUnCheckedControl2 = Nothing
        Me.chkF2.SetOnUnCheckedTextValue = ""
        Me.chkF2.Size = New System.Drawing.Size(67, 17)
        Me.chkF2.TabIndex = 50
        Me.chkF2.Tag = "secondFieldType"
        Me.chkF2.Text = "Number"
        Me.chkF2.ToolTipBallon = True
        Me.chkF2.ToolTipValue = ""
        Me.chkF2.UnCheckedLabel = ""
        Me.chkF2.UseEnterKey4Tab = False
        Me.chkF2.UseVisualStyleBackColor = True
        '
        'chkF1
        '
        Me.chkF1.ActionControl = Nothing
        Me.chkF1.ActionControl1 = Nothing
        Me.chkF1.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkF1.AutoSize = True
        Me.chkF1.BackColor = System.Drawing.Color.Transparent
        Me.chkF1.CheckedLabel = ""
        Me.chkF1.Control2Enable1 = Nothing
        Me.chkF1.Control2Enable2 = Nothing
        Me.chkF1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkF1.ForRadionNCheckBox = False
        Me.chkF1.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkF1.HoverControl = Nothing
        Me.chkF1.HoverMessage = ""
        Me.chkF1.HoverMessageLeave = ""
        Me.chkF1.Location = New System.Drawing.Point(180, 103)
        Me.chkF1.Name = "chkF1"
        Me.chkF1.NoClearStatus = False
        Me.chkF1.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkF1.SetOnCheckedControl1 = Nothing
        Me.chkF1.SetOnCheckedControl2 = Nothing
        Me.chkF1.SetOnCheckedTextValue = ""
        Me.chkF1.SetOnUnCheckedControl1 = Nothing
        Me.chkF1.SetOnUnCheckedControl2 = Nothing
        Me.chkF1.SetOnUnCheckedTextValue = ""
        Me.chkF1.Size = New System.Drawing.Size(67, 17)
        Me.chkF1.TabIndex = 49
        Me.chkF1.Tag = "firstfieldType"
        Me.chkF1.Text = "Number"
        Me.chkF1.ToolTipBallon = True
        Me.chkF1.ToolTipValue = ""
        Me.chkF1.UnCheckedLabel = ""
        Me.chkF1.UseEnterKey4Tab = False
        Me.chkF1.UseVisualStyleBackColor = True
        '
        'txtF3
        '
        Me.txtF3.AllowCaption = False
        Me.txtF3.AllowFormating = False
        Me.txtF3.Authenticate = False
        Me.txtF3.AuthenticateMsg = "Required data have not being entered"
        Me.txtF3.AutoSeachSeperator = "///???\\\\\\"
        Me.txtF3.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtF3.BackColorLostFocus = System.Drawing.Color.White
        Me.txtF3.BaseField = ""
        Me.txtF3.BaseSQL4Unique = ""
        Me.txtF3.BaseSQL4UniqueRestricted = ""
        Me.txtF3.BaseSQL4UniqueTabbed = False
        Me.txtF3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF3.CaptionMsg = ""
        Me.txtF3.Control2Change = Nothing
        Me.txtF3.ControlObjectDisplayCaption = Nothing
        Me.txtF3.ConvertToDisplayWord = Nothing
        Me.txtF3.Currency = ""
        Me.txtF3.DecryptPassword = False
        Me.txtF3.dotSide = ""
        Me.txtF3.EnableEnterSearch = False
        Me.txtF3.EncryptPassword = False
        Me.txtF3.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtF3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF3.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF3.FontOnPassword = Nothing
        Me.txtF3.FontOnUsername = Nothing
        Me.txtF3.FormatString = "{0:N}"
        Me.txtF3.GrdView = Nothing
        Me.txtF3.HoldingFilePath = False
        Me.txtF3.HoverControl = Nothing
        Me.txtF3.HoverMessage = ""
        Me.txtF3.HoverMessageLeave = ""
        Me.txtF3.Location = New System.Drawing.Point(247, 126)
        Me.txtF3.MaxLength = 50
        Me.txtF3.Name = "txtF3"
        Me.txtF3.NoClearStatus = False
        Me.txtF3.PasswordCaption = "Enter Password"
        Me.txtF3.SaveOnPressEnter = False
        Me.txtF3.SearchAutoComplete = ""
        Me.txtF3.SearchAutoCompleteAllow = False
        Me.txtF3.Size = New System.Drawing.Size(82, 23)
        Me.txtF3.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtF3.SQLStore = ""
        Me.txtF3.SQLTag = ""
        Me.txtF3.TabIndex = 4
        Me.txtF3.Tag = "thirdField"
        Me.txtF3.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtF3.ToolTipBallon = True
        Me.txtF3.ToolTipValue = ""
        Me.txtF3.UndoCurrencyFormat = False
        Me.txtF3.UseEnterKey4Tab = False
        Me.txtF3.UsernameCaption = "Enter Username"
        Me.txtF3.ValueErrorMsg = ""
        Me.txtF3.ValueIsUnique = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(244, 107)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 15)
        Me.Label17.TabIndex = 47
        Me.Label17.Text = "Where Field 3:"
        '
        'txtF2
        '
        Me.txtF2.AllowCaption = False
        Me.txtF2.AllowFormating = False
        Me.txtF2.Authenticate = False
        Me.txtF2.AuthenticateMsg = "Required data have not being entered"
        Me.txtF2.AutoSeachSeperator = "///???\\\\\\"
        Me.txtF2.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtF2.BackColorLostFocus = System.Drawing.Color.White
        Me.txtF2.BaseField = ""
        Me.txtF2.BaseSQL4Unique = ""
        Me.txtF2.BaseSQL4UniqueRestricted = ""
        Me.txtF2.BaseSQL4UniqueTabbed = False
        Me.txtF2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF2.CaptionMsg = ""
        Me.txtF2.Control2Change = Nothing
        Me.txtF2.ControlObjectDisplayCaption = Nothing
        Me.txtF2.ConvertToDisplayWord = Nothing
        Me.txtF2.Currency = ""
        Me.txtF2.DecryptPassword = False
        Me.txtF2.dotSide = ""
        Me.txtF2.EnableEnterSearch = False
        Me.txtF2.EncryptPassword = False
        Me.txtF2.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtF2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF2.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF2.FontOnPassword = Nothing
        Me.txtF2.FontOnUsername = Nothing
        Me.txtF2.FormatString = "{0:N}"
        Me.txtF2.GrdView = Nothing
        Me.txtF2.HoldingFilePath = False
        Me.txtF2.HoverControl = Nothing
        Me.txtF2.HoverMessage = ""
        Me.txtF2.HoverMessageLeave = ""
        Me.txtF2.Location = New System.Drawing.Point(90, 126)
        Me.txtF2.MaxLength = 50
        Me.txtF2.Name = "txtF2"
        Me.txtF2.NoClearStatus = False
        Me.txtF2.PasswordCaption = "Enter Password"
        Me.txtF2.SaveOnPressEnter = False
        Me.txtF2.SearchAutoComplete = ""
        Me.txtF2.SearchAutoCompleteAllow = False
        Me.txtF2.Size = New System.Drawing.Size(82, 23)
        Me.txtF2.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtF2.SQLStore = ""
        Me.txtF2.SQLTag = ""
        Me.txtF2.TabIndex = 3
        Me.txtF2.Tag = "secondField"
        Me.txtF2.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtF2.ToolTipBallon = True
        Me.txtF2.ToolTipValue = ""
        Me.txtF2.UndoCurrencyFormat = False
        Me.txtF2.UseEnterKey4Tab = False
        Me.txtF2.UsernameCaption = "Enter Username"
        Me.txtF2.ValueErrorMsg = ""
        Me.txtF2.ValueIsUnique = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 130)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 15)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "Where Field 2:"
        '
        'txtF1
        '
        Me.txtF1.AllowCaption = False
        Me.txtF1.AllowFormating = False
        Me.txtF1.Authenticate = False
        Me.txtF1.AuthenticateMsg = "Required data have not being entered"
        Me.txtF1.AutoSeachSeperator = "///???\\\\\\"
        Me.txtF1.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtF1.BackColorLostFocus = System.Drawing.Color.White
        Me.txtF1.BaseField = ""
        Me.txtF1.BaseSQL4Unique = ""
        Me.txtF1.BaseSQL4UniqueRestricted = ""
        Me.txtF1.BaseSQL4UniqueTabbed = False
        Me.txtF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtF1.CaptionMsg = ""
        Me.txtF1.Control2Change = Nothing
        Me.txtF1.ControlObjectDisplayCaption = Nothing
        Me.txtF1.ConvertToDisplayWord = Nothing
        Me.txtF1.Currency = ""
        Me.txtF1.DecryptPassword = False
        Me.txtF1.dotSide = ""
        Me.txtF1.EnableEnterSearch = False
        Me.txtF1.EncryptPassword = False
        Me.txtF1.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtF1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF1.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtF1.FontOnPassword = Nothing
        Me.txtF1.FontOnUsername = Nothing
        Me.txtF1.FormatString = "{0:N}"
        Me.txtF1.GrdView = Nothing
        Me.txtF1.HoldingFilePath = False
        Me.txtF1.HoverControl = Nothing
        Me.txtF1.HoverMessage = ""
        Me.txtF1.HoverMessageLeave = ""
        Me.txtF1.Location = New System.Drawing.Point(90, 98)
        Me.txtF1.MaxLength = 50
        Me.txtF1.Name = "txtF1"
        Me.txtF1.NoClearStatus = False
        Me.txtF1.PasswordCaption = "Enter Password"
        Me.txtF1.SaveOnPressEnter = False
        Me.txtF1.SearchAutoComplete = ""
        Me.txtF1.SearchAutoCompleteAllow = False
        Me.txtF1.Size = New System.Drawing.Size(82, 23)
        Me.txtF1.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtF1.SQLStore = ""
        Me.txtF1.SQLTag = ""
        Me.txtF1.TabIndex = 44
        Me.txtF1.Tag = "firstField"
        Me.txtF1.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtF1.ToolTipBallon = True
        Me.txtF1.ToolTipValue = ""
        Me.txtF1.UndoCurrencyFormat = False
        Me.txtF1.UseEnterKey4Tab = False
        Me.txtF1.UsernameCaption = "Enter Username"
        Me.txtF1.ValueErrorMsg = ""
        Me.txtF1.ValueIsUnique = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 102)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 15)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "Where Field 1:"
        '
        'NorvinixLabel1
        '
        Me.NorvinixLabel1.AutoSize = True
        Me.NorvinixLabel1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel1.Interval = 100
        Me.NorvinixLabel1.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel1.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel1.Location = New System.Drawing.Point(6, 74)
        Me.NorvinixLabel1.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel1.MotionSpeed = 1
        Me.NorvinixLabel1.Name = "NorvinixLabel1"
        Me.NorvinixLabel1.Size = New System.Drawing.Size(92, 15)
        Me.NorvinixLabel1.StartLabelMotion = False
        Me.NorvinixLabel1.TabIndex = 42
        Me.NorvinixLabel1.Text = "Command Text:"
        Me.NorvinixLabel1.ToolTipBallon = True
        Me.NorvinixLabel1.ToolTipValue = "Please dono"
        '
        'txtConnectionString
        '
        Me.txtConnectionString.AllowCaption = False
        Me.txtConnectionString.AllowFormating = False
        Me.txtConnectionString.Authenticate = False
        Me.txtConnectionString.AuthenticateMsg = "Required data have not being entered"
        Me.txtConnectionString.AutoSeachSeperator = "///???\\\\\\"
        Me.txtConnectionString.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtConnectionString.BackColorLostFocus = System.Drawing.Color.White
        Me.txtConnectionString.BaseField = ""
        Me.txtConnectionString.BaseSQL4Unique = ""
        Me.txtConnectionString.BaseSQL4UniqueRestricted = ""
        Me.txtConnectionString.BaseSQL4UniqueTabbed = False
        Me.txtConnectionString.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtConnectionString.CaptionMsg = ""
        Me.txtConnectionString.Control2Change = Nothing
        Me.txtConnectionString.ControlObjectDisplayCaption = Nothing
        Me.txtConnectionString.ConvertToDisplayWord = Nothing
        Me.txtConnectionString.Currency = ""
        Me.txtConnectionString.DecryptPassword = False
        Me.txtConnectionString.dotSide = ""
        Me.txtConnectionString.EnableEnterSearch = False
        Me.txtConnectionString.EncryptPassword = False
        Me.txtConnectionString.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtConnectionString.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConnectionString.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConnectionString.FontOnPassword = Nothing
        Me.txtConnectionString.FontOnUsername = Nothing
        Me.txtConnectionString.FormatString = "{0:N}"
        Me.txtConnectionString.GrdView = Nothing
        Me.txtConnectionString.HoldingFilePath = True
        Me.txtConnectionString.HoverControl = Nothing
        Me.txtConnectionString.HoverMessage = ""
        Me.txtConnectionString.HoverMessageLeave = ""
        Me.txtConnectionString.Location = New System.Drawing.Point(115, 42)
        Me.txtConnectionString.MaxLength = 0
        Me.txtConnectionString.Name = "txtConnectionString"
        Me.txtConnectionString.NoClearStatus = False
        Me.txtConnectionString.PasswordCaption = "Enter Password"
        Me.txtConnectionString.SaveOnPressEnter = False
        Me.txtConnectionString.SearchAutoComplete = ""
        Me.txtConnectionString.SearchAutoCompleteAllow = False
        Me.txtConnectionString.Size = New System.Drawing.Size(266, 23)
        Me.txtConnectionString.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtConnectionString.SQLStore = ""
        Me.txtConnectionString.SQLTag = ""
        Me.txtConnectionString.TabIndex = 1
        Me.txtConnectionString.Tag = "ConnectionString"
        Me.txtConnectionString.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtConnectionString.ToolTipBallon = True
        Me.txtConnectionString.ToolTipValue = ""
        Me.txtConnectionString.UndoCurrencyFormat = False
        Me.txtConnectionString.UseEnterKey4Tab = False
        Me.txtConnectionString.UsernameCaption = "Enter Username"
        Me.txtConnectionString.ValueErrorMsg = ""
        Me.txtConnectionString.ValueIsUnique = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(106, 15)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Connection String:"
        '
        'txtCommandText
        '
        Me.txtCommandText.AllowCaption = False
        Me.txtCommandText.AllowFormating = False
        Me.txtCommandText.Authenticate = False
        Me.txtCommandText.AuthenticateMsg = "Required data have not being entered"
        Me.txtCommandText.AutoSeachSeperator = "///???\\\\\\"
        Me.txtCommandText.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtCommandText.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCommandText.BaseField = ""
        Me.txtCommandText.BaseSQL4Unique = ""
        Me.txtCommandText.BaseSQL4UniqueRestricted = ""
        Me.txtCommandText.BaseSQL4UniqueTabbed = False
        Me.txtCommandText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCommandText.CaptionMsg = ""
        Me.txtCommandText.Control2Change = Nothing
        Me.txtCommandText.ControlObjectDisplayCaption = Nothing
        Me.txtCommandText.ConvertToDisplayWord = Nothing
        Me.txtCommandText.Currency = ""
        Me.txtCommandText.DecryptPassword = False
        Me.txtCommandText.dotSide = ""
        Me.txtCommandText.EnableEnterSearch = False
        Me.txtCommandText.EncryptPassword = False
        Me.txtCommandText.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCommandText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommandText.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommandText.FontOnPassword = Nothing
        Me.txtCommandText.FontOnUsername = Nothing
        Me.txtCommandText.FormatString = "{0:N}"
        Me.txtCommandText.GrdView = Nothing
        Me.txtCommandText.HoldingFilePath = False
        Me.txtCommandText.HoverControl = Nothing
        Me.txtCommandText.HoverMessage = ""
        Me.txtCommandText.HoverMessageLeave = ""
        Me.txtCommandText.Location = New System.Drawing.Point(115, 70)
        Me.txtCommandText.MaxLength = 0
        Me.txtCommandText.Multiline = True
        Me.txtCommandText.Name = "txtCommandText"
        Me.txtCommandText.NoClearStatus = False
        Me.txtCommandText.PasswordCaption = "Enter Password"
        Me.txtCommandText.SaveOnPressEnter = False
        Me.txtCommandText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCommandText.SearchAutoComplete = ""
        Me.txtCommandText.SearchAutoCompleteAllow = False
        Me.txtCommandText.Size = New System.Drawing.Size(266, 24)
        Me.txtCommandText.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCommandText.SQLStore = ""
        Me.txtCommandText.SQLTag = ""
        Me.txtCommandText.TabIndex = 2
        Me.txtCommandText.Tag = "commandText"
        Me.txtCommandText.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCommandText.ToolTipBallon = True
        Me.txtCommandText.ToolTipValue = ""
        Me.txtCommandText.UndoCurrencyFormat = False
        Me.txtCommandText.UseEnterKey4Tab = False
        Me.txtCommandText.UsernameCaption = "Enter Username"
        Me.txtCommandText.ValueErrorMsg = ""
        Me.txtCommandText.ValueIsUnique = False
        '
        'cboDBType
        '
        Me.cboDBType.AllowCaption = False
        Me.cboDBType.Authenticate = False
        Me.cboDBType.AuthenticateMsg = "You have not selected GSM PORT"
        Me.cboDBType.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboDBType.BackColorLostFocused = System.Drawing.Color.White
        Me.cboDBType.BaseField = ""
        Me.cboDBType.BaseSQL4Unique = ""
        Me.cboDBType.BaseSQL4UniqueRestricted = ""
        Me.cboDBType.BaseSQL4UniqueTabbed = False
        Me.cboDBType.CaptionMsg = ""
        Me.cboDBType.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboDBType.ClearItemList = False
        Me.cboDBType.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.cboDBType.CommandText = Nothing
        Me.cboDBType.ControlObjectDisplayCaption = Nothing
        Me.cboDBType.EnableEnterSearch = False
        Me.cboDBType.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboDBType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDBType.FormattingEnabled = True
        Me.cboDBType.GrdView = Nothing
        Me.cboDBType.HideAsscoiatedControl = True
        Me.cboDBType.HoverControl = Nothing
        Me.cboDBType.HoverMessage = ""
        Me.cboDBType.HoverMessageLeave = ""
        Me.cboDBType.Items.AddRange(New Object() {"MySQL", "MSSQL", "Oracle", "Access", "DSN"})
        Me.cboDBType.Location = New System.Drawing.Point(115, 16)
        Me.cboDBType.Max_Number = 2147483647
        Me.cboDBType.Name = "cboDBType"
        Me.cboDBType.NoClearStatus = False
        Me.cboDBType.Number_Step = 1
        Me.cboDBType.PopulateControl = Nothing
        Me.cboDBType.PopulateControlx = Nothing
        Me.cboDBType.PopulateGridOnClick = False
        Me.cboDBType.RefreshAfterSave = False
        Me.cboDBType.RefreshAfterUpdate = False
        Me.cboDBType.SaveOnPressEnter = False
        Me.cboDBType.SelectOnly = True
        Me.cboDBType.SelectOnlyColor = System.Drawing.Color.WhiteSmoke
        Me.cboDBType.Size = New System.Drawing.Size(158, 22)
        Me.cboDBType.SQLTag = ""
        Me.cboDBType.TabIndex = 0
        Me.cboDBType.Tag = "dbType"
        Me.cboDBType.ToolTipBallon = True
        Me.cboDBType.ToolTipValue = ""
        Me.cboDBType.UseEnterKey4Tab = False
        Me.cboDBType.UseFirstAssociatedControl = False
        Me.cboDBType.ValueErrorMsg = ""
        Me.cboDBType.ValueIsUnique = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 15)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Database Type:"
        '
        'txtHlepMsg
        '
        Me.txtHlepMsg.AllowCaption = False
        Me.txtHlepMsg.AllowFormating = False
        Me.txtHlepMsg.Authenticate = False
        Me.txtHlepMsg.AuthenticateMsg = "Required data have not being entered"
        Me.txtHlepMsg.AutoSeachSeperator = "///???\\\\\\"
        Me.txtHlepMsg.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtHlepMsg.BackColorLostFocus = System.Drawing.Color.White
        Me.txtHlepMsg.BaseField = ""
        Me.txtHlepMsg.BaseSQL4Unique = ""
        Me.txtHlepMsg.BaseSQL4UniqueRestricted = ""
        Me.txtHlepMsg.BaseSQL4UniqueTabbed = False
        Me.txtHlepMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHlepMsg.CaptionMsg = ""
        Me.txtHlepMsg.Control2Change = Nothing
        Me.txtHlepMsg.ControlObjectDisplayCaption = Nothing
        Me.txtHlepMsg.ConvertToDisplayWord = Nothing
        Me.txtHlepMsg.Currency = ""
        Me.txtHlepMsg.DecryptPassword = False
        Me.txtHlepMsg.dotSide = ""
        Me.txtHlepMsg.Enabled = False
        Me.txtHlepMsg.EnableEnterSearch = False
        Me.txtHlepMsg.EncryptPassword = False
        Me.txtHlepMsg.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtHlepMsg.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHlepMsg.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHlepMsg.FontOnPassword = Nothing
        Me.txtHlepMsg.FontOnUsername = Nothing
        Me.txtHlepMsg.FormatString = "{0:N}"
        Me.txtHlepMsg.GrdView = Nothing
        Me.txtHlepMsg.HoldingFilePath = False
        Me.txtHlepMsg.HoverControl = Nothing
        Me.txtHlepMsg.HoverMessage = ""
        Me.txtHlepMsg.HoverMessageLeave = ""
        Me.txtHlepMsg.Location = New System.Drawing.Point(532, 95)
        Me.txtHlepMsg.MaxLength = 500
        Me.txtHlepMsg.Multiline = True
        Me.txtHlepMsg.Name = "txtHlepMsg"
        Me.txtHlepMsg.NoClearStatus = False
        Me.txtHlepMsg.PasswordCaption = "Enter Password"
        Me.txtHlepMsg.SaveOnPressEnter = False
        Me.txtHlepMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHlepMsg.SearchAutoComplete = ""
        Me.txtHlepMsg.SearchAutoCompleteAllow = False
        Me.txtHlepMsg.Size = New System.Drawing.Size(227, 32)
        Me.txtHlepMsg.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtHlepMsg.SQLStore = ""
        Me.txtHlepMsg.SQLTag = ""
        Me.txtHlepMsg.TabIndex = 12
        Me.txtHlepMsg.Tag = "helpmsg"
        Me.txtHlepMsg.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtHlepMsg.ToolTipBallon = True
        Me.txtHlepMsg.ToolTipValue = ""
        Me.txtHlepMsg.UndoCurrencyFormat = False
        Me.txtHlepMsg.UseEnterKey4Tab = False
        Me.txtHlepMsg.UsernameCaption = "Enter Username"
        Me.txtHlepMsg.ValueErrorMsg = ""
        Me.txtHlepMsg.ValueIsUnique = False
        '
        'txtMsgNotFound
        '
        Me.txtMsgNotFound.AllowCaption = False
        Me.txtMsgNotFound.AllowFormating = False
        Me.txtMsgNotFound.Authenticate = False
        Me.txtMsgNotFound.AuthenticateMsg = "Required data have not being entered"
        Me.txtMsgNotFound.AutoSeachSeperator = "///???\\\\\\"
        Me.txtMsgNotFound.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtMsgNotFound.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMsgNotFound.BaseField = ""
        Me.txtMsgNotFound.BaseSQL4Unique = ""
        Me.txtMsgNotFound.BaseSQL4UniqueRestricted = ""
        Me.txtMsgNotFound.BaseSQL4UniqueTabbed = False
        Me.txtMsgNotFound.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMsgNotFound.CaptionMsg = ""
        Me.txtMsgNotFound.Control2Change = Nothing
        Me.txtMsgNotFound.ControlObjectDisplayCaption = Nothing
        Me.txtMsgNotFound.ConvertToDisplayWord = Nothing
        Me.txtMsgNotFound.Currency = ""
        Me.txtMsgNotFound.DecryptPassword = False
        Me.txtMsgNotFound.dotSide = ""
        Me.txtMsgNotFound.Enabled = False
        Me.txtMsgNotFound.EnableEnterSearch = False
        Me.txtMsgNotFound.EncryptPassword = False
        Me.txtMsgNotFound.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtMsgNotFound.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsgNotFound.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsgNotFound.FontOnPassword = Nothing
        Me.txtMsgNotFound.FontOnUsername = Nothing
        Me.txtMsgNotFound.FormatString = "{0:N}"
        Me.txtMsgNotFound.GrdView = Nothing
        Me.txtMsgNotFound.HoldingFilePath = False
        Me.txtMsgNotFound.HoverControl = Nothing
        Me.txtMsgNotFound.HoverMessage = ""
        Me.txtMsgNotFound.HoverMessageLeave = ""
        Me.txtMsgNotFound.Location = New System.Drawing.Point(559, 40)
        Me.txtMsgNotFound.MaxLength = 500
        Me.txtMsgNotFound.Multiline = True
        Me.txtMsgNotFound.Name = "txtMsgNotFound"
        Me.txtMsgNotFound.NoClearStatus = False
        Me.txtMsgNotFound.PasswordCaption = "Enter Password"
        Me.txtMsgNotFound.SaveOnPressEnter = False
        Me.txtMsgNotFound.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMsgNotFound.SearchAutoComplete = ""
        Me.txtMsgNotFound.SearchAutoCompleteAllow = False
        Me.txtMsgNotFound.Size = New System.Drawing.Size(200, 31)
        Me.txtMsgNotFound.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtMsgNotFound.SQLStore = ""
        Me.txtMsgNotFound.SQLTag = ""
        Me.txtMsgNotFound.TabIndex = 11
        Me.txtMsgNotFound.Tag = "codeNotFoundMsg"
        Me.txtMsgNotFound.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtMsgNotFound.ToolTipBallon = True
        Me.txtMsgNotFound.ToolTipValue = ""
        Me.txtMsgNotFound.UndoCurrencyFormat = False
        Me.txtMsgNotFound.UseEnterKey4Tab = False
        Me.txtMsgNotFound.UsernameCaption = "Enter Username"
        Me.txtMsgNotFound.ValueErrorMsg = ""
        Me.txtMsgNotFound.ValueIsUnique = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(442, 109)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 15)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Help Message:"
        '
        'NorvinixCheckBox3
        '
        Me.NorvinixCheckBox3.ActionControl = Nothing
        Me.NorvinixCheckBox3.ActionControl1 = Nothing
        Me.NorvinixCheckBox3.ActionControlColor = System.Drawing.Color.WhiteSmoke
        Me.NorvinixCheckBox3.AutoSize = True
        Me.NorvinixCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox3.CheckedLabel = ""
        Me.NorvinixCheckBox3.Control2Enable1 = Me.txtMsgNotFound
        Me.NorvinixCheckBox3.Control2Enable2 = Nothing
        Me.NorvinixCheckBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox3.ForRadionNCheckBox = False
        Me.NorvinixCheckBox3.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.EnableDisableControl
        Me.NorvinixCheckBox3.HoverControl = Nothing
        Me.NorvinixCheckBox3.HoverMessage = ""
        Me.NorvinixCheckBox3.HoverMessageLeave = ""
        Me.NorvinixCheckBox3.Location = New System.Drawing.Point(369, 41)
        Me.NorvinixCheckBox3.Name = "NorvinixCheckBox3"
        Me.NorvinixCheckBox3.NoClearStatus = False
        Me.NorvinixCheckBox3.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox3.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox3.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox3.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox3.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox3.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox3.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox3.Size = New System.Drawing.Size(188, 19)
        Me.NorvinixCheckBox3.TabIndex = 10
        Me.NorvinixCheckBox3.Tag = "codeNotFoundReply"
        Me.NorvinixCheckBox3.Text = "Auto Reply If Code Not Found:"
        Me.NorvinixCheckBox3.ToolTipBallon = True
        Me.NorvinixCheckBox3.ToolTipValue = ""
        Me.NorvinixCheckBox3.UnCheckedLabel = ""
        Me.NorvinixCheckBox3.UseEnterKey4Tab = False
        Me.NorvinixCheckBox3.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(373, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(147, 15)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Code Not Found Message:"
        '
        'NorvinixTextBox4
        '
        Me.NorvinixTextBox4.AllowCaption = False
        Me.NorvinixTextBox4.AllowFormating = False
        Me.NorvinixTextBox4.Authenticate = False
        Me.NorvinixTextBox4.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox4.AutoSeachSeperator = "///???\\\\\\"
        Me.NorvinixTextBox4.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox4.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox4.BaseField = ""
        Me.NorvinixTextBox4.BaseSQL4Unique = ""
        Me.NorvinixTextBox4.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox4.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NorvinixTextBox4.CaptionMsg = ""
        Me.NorvinixTextBox4.Control2Change = Nothing
        Me.NorvinixTextBox4.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox4.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox4.Currency = ""
        Me.NorvinixTextBox4.DecryptPassword = False
        Me.NorvinixTextBox4.dotSide = ""
        Me.NorvinixTextBox4.EnableEnterSearch = False
        Me.NorvinixTextBox4.EncryptPassword = False
        Me.NorvinixTextBox4.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox4.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox4.FontOnPassword = Nothing
        Me.NorvinixTextBox4.FontOnUsername = Nothing
        Me.NorvinixTextBox4.FormatString = "{0:N}"
        Me.NorvinixTextBox4.GrdView = Nothing
        Me.NorvinixTextBox4.HoldingFilePath = False
        Me.NorvinixTextBox4.HoverControl = Nothing
        Me.NorvinixTextBox4.HoverMessage = ""
        Me.NorvinixTextBox4.HoverMessageLeave = ""
        Me.NorvinixTextBox4.Location = New System.Drawing.Point(469, 13)
        Me.NorvinixTextBox4.MaxLength = 50
        Me.NorvinixTextBox4.Name = "NorvinixTextBox4"
        Me.NorvinixTextBox4.NoClearStatus = False
        Me.NorvinixTextBox4.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox4.SaveOnPressEnter = False
        Me.NorvinixTextBox4.SearchAutoComplete = ""
        Me.NorvinixTextBox4.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox4.Size = New System.Drawing.Size(45, 23)
        Me.NorvinixTextBox4.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox4.SQLStore = ""
        Me.NorvinixTextBox4.SQLTag = ""
        Me.NorvinixTextBox4.TabIndex = 8
        Me.NorvinixTextBox4.Tag = "codeSeperator"
        Me.NorvinixTextBox4.Text = " "
        Me.NorvinixTextBox4.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox4.ToolTipBallon = True
        Me.NorvinixTextBox4.ToolTipValue = ""
        Me.NorvinixTextBox4.UndoCurrencyFormat = False
        Me.NorvinixTextBox4.UseEnterKey4Tab = False
        Me.NorvinixTextBox4.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox4.ValueErrorMsg = ""
        Me.NorvinixTextBox4.ValueIsUnique = False
        '
        'cmdTest
        '
        Me.cmdTest.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cmdTest.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.cmdTest.AutoNumberGrid = True
        Me.cmdTest.BackColor = System.Drawing.Color.White
        Me.cmdTest.BackgroundImage = CType(resources.GetObject("cmdTest.BackgroundImage"), System.Drawing.Image)
        Me.cmdTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdTest.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.cmdTest.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.cmdTest.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.cmdTest.CanGenerate = False
        Me.cmdTest.ClearAfterSaving = True
        Me.cmdTest.CommandText = ""
        Me.cmdTest.ControlCaption = "&Save Record"
        Me.cmdTest.DeleteSQL = ""
        Me.cmdTest.DeleteSQLClauseControl = Nothing
        Me.cmdTest.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.cmdTest.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTest.ForeColor = System.Drawing.Color.White
        Me.cmdTest.frm = Me
        Me.cmdTest.frmContainingFunction = Nothing
        Me.cmdTest.GenSQLUsingTable = ""
        Me.cmdTest.GrdView = Nothing
        Me.cmdTest.HistoryBook = ""
        Me.cmdTest.HoverControl = Nothing
        Me.cmdTest.HoverImage = Nothing
        Me.cmdTest.HoverMessage = "Hit To Close The Window"
        Me.cmdTest.HoverMessageLeave = ""
        Me.cmdTest.InsertOrUpdate = False
        Me.cmdTest.LeaveImage = Nothing
        Me.cmdTest.Location = New System.Drawing.Point(311, 10)
        Me.cmdTest.Method2InvokeAfterDelete = ""
        Me.cmdTest.Method2InvokeAfterInsert = "Print_Report"
        Me.cmdTest.Method2InvokeAfterUpdate = ""
        Me.cmdTest.Method2InvokeOnDelete = ""
        Me.cmdTest.Method2InvokeOnInsert = "Perform_Generate"
        Me.cmdTest.Method2InvokeOnUpdate = ""
        Me.cmdTest.Name = "cmdTest"
        Me.cmdTest.ProcessStatus = ""
        Me.cmdTest.ReLoadData = True
        Me.cmdTest.SetButton2Standard = True
        Me.cmdTest.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.cmdTest.ShowGridFillStatus = False
        Me.cmdTest.Size = New System.Drawing.Size(49, 26)
        Me.cmdTest.SQL4DataManipulation = Nothing
        Me.cmdTest.TabIndex = 5
        Me.cmdTest.TableName = ""
        Me.cmdTest.TestB4InsertSQL = False
        Me.cmdTest.Text = "Test"
        Me.cmdTest.ToolTipBallon = True
        Me.cmdTest.ToolTipValue = ""
        Me.cmdTest.UpdateCaption = "&Update Record"
        Me.cmdTest.UserWhereClauseFromGrid4Delete = False
        Me.cmdTest.UseVisualStyleBackColor = False
        Me.cmdTest.WhereClause4Update = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(368, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 15)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Code Seperator*:"
        '
        'txtAutoReplyMsg
        '
        Me.txtAutoReplyMsg.AccessibleName = "0"
        Me.txtAutoReplyMsg.AllowCaption = False
        Me.txtAutoReplyMsg.AllowFormating = False
        Me.txtAutoReplyMsg.Authenticate = False
        Me.txtAutoReplyMsg.AuthenticateMsg = "Required data have not being entered"
        Me.txtAutoReplyMsg.AutoSeachSeperator = "///???\\\\\\"
        Me.txtAutoReplyMsg.BackColor = System.Drawing.Color.White
        Me.txtAutoReplyMsg.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtAutoReplyMsg.BackColorLostFocus = System.Drawing.Color.White
        Me.txtAutoReplyMsg.BaseField = ""
        Me.txtAutoReplyMsg.BaseSQL4Unique = ""
        Me.txtAutoReplyMsg.BaseSQL4UniqueRestricted = ""
        Me.txtAutoReplyMsg.BaseSQL4UniqueTabbed = False
        Me.txtAutoReplyMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAutoReplyMsg.CaptionMsg = ""
        Me.txtAutoReplyMsg.Control2Change = Nothing
        Me.txtAutoReplyMsg.ControlObjectDisplayCaption = Nothing
        Me.txtAutoReplyMsg.ConvertToDisplayWord = Nothing
        Me.txtAutoReplyMsg.Currency = ""
        Me.txtAutoReplyMsg.DecryptPassword = False
        Me.txtAutoReplyMsg.dotSide = ""
        Me.txtAutoReplyMsg.Enabled = False
        Me.txtAutoReplyMsg.EnableEnterSearch = False
        Me.txtAutoReplyMsg.EncryptPassword = False
        Me.txtAutoReplyMsg.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtAutoReplyMsg.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAutoReplyMsg.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAutoReplyMsg.FontOnPassword = Nothing
        Me.txtAutoReplyMsg.FontOnUsername = Nothing
        Me.txtAutoReplyMsg.FormatString = "{0:N}"
        Me.txtAutoReplyMsg.GrdView = Nothing
        Me.txtAutoReplyMsg.HoldingFilePath = False
        Me.txtAutoReplyMsg.HoverControl = Nothing
        Me.txtAutoReplyMsg.HoverMessage = ""
        Me.txtAutoReplyMsg.HoverMessageLeave = ""
        Me.txtAutoReplyMsg.Location = New System.Drawing.Point(139, 153)
        Me.txtAutoReplyMsg.MaxLength = 400
        Me.txtAutoReplyMsg.Multiline = True
        Me.txtAutoReplyMsg.Name = "txtAutoReplyMsg"
        Me.txtAutoReplyMsg.NoClearStatus = False
        Me.txtAutoReplyMsg.PasswordCaption = "Enter Password"
        Me.txtAutoReplyMsg.SaveOnPressEnter = False
        Me.txtAutoReplyMsg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAutoReplyMsg.SearchAutoComplete = ""
        Me.txtAutoReplyMsg.SearchAutoCompleteAllow = False
        Me.txtAutoReplyMsg.Size = New System.Drawing.Size(223, 21)
        Me.txtAutoReplyMsg.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtAutoReplyMsg.SQLStore = ""
        Me.txtAutoReplyMsg.SQLTag = ""
        Me.txtAutoReplyMsg.TabIndex = 5
        Me.txtAutoReplyMsg.Tag = "autoReplyMessage"
        Me.txtAutoReplyMsg.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtAutoReplyMsg.ToolTipBallon = True
        Me.txtAutoReplyMsg.ToolTipValue = ""
        Me.txtAutoReplyMsg.UndoCurrencyFormat = False
        Me.txtAutoReplyMsg.UseEnterKey4Tab = False
        Me.txtAutoReplyMsg.UsernameCaption = "Enter Username"
        Me.txtAutoReplyMsg.ValueErrorMsg = ""
        Me.txtAutoReplyMsg.ValueIsUnique = False
        '
        'NorvinixCheckBox2
        '
        Me.NorvinixCheckBox2.ActionControl = Nothing
        Me.NorvinixCheckBox2.ActionControl1 = Nothing
        Me.NorvinixCheckBox2.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox2.AutoSize = True
        Me.NorvinixCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox2.CheckedLabel = ""
        Me.NorvinixCheckBox2.Control2Enable1 = Nothing
        Me.NorvinixCheckBox2.Control2Enable2 = Nothing
        Me.NorvinixCheckBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox2.ForRadionNCheckBox = False
        Me.NorvinixCheckBox2.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.NorvinixCheckBox2.HoverControl = Nothing
        Me.NorvinixCheckBox2.HoverMessage = ""
        Me.NorvinixCheckBox2.HoverMessageLeave = ""
        Me.NorvinixCheckBox2.Location = New System.Drawing.Point(532, 73)
        Me.NorvinixCheckBox2.Name = "NorvinixCheckBox2"
        Me.NorvinixCheckBox2.NoClearStatus = False
        Me.NorvinixCheckBox2.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox2.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox2.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox2.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox2.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox2.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox2.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox2.Size = New System.Drawing.Size(229, 19)
        Me.NorvinixCheckBox2.TabIndex = 9
        Me.NorvinixCheckBox2.Tag = "reformatInbound"
        Me.NorvinixCheckBox2.Text = "Reformat Messages Before Processing!"
        Me.NorvinixCheckBox2.ToolTipBallon = True
        Me.NorvinixCheckBox2.ToolTipValue = ""
        Me.NorvinixCheckBox2.UnCheckedLabel = ""
        Me.NorvinixCheckBox2.UseEnterKey4Tab = False
        Me.NorvinixCheckBox2.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox1
        '
        Me.NorvinixCheckBox1.ActionControl = Nothing
        Me.NorvinixCheckBox1.ActionControl1 = Nothing
        Me.NorvinixCheckBox1.ActionControlColor = System.Drawing.Color.WhiteSmoke
        Me.NorvinixCheckBox1.AutoSize = True
        Me.NorvinixCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox1.CheckedLabel = ""
        Me.NorvinixCheckBox1.Control2Enable1 = Me.txtAutoReplyMsg
        Me.NorvinixCheckBox1.Control2Enable2 = Nothing
        Me.NorvinixCheckBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox1.ForRadionNCheckBox = False
        Me.NorvinixCheckBox1.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.EnableDisableControl
        Me.NorvinixCheckBox1.HoverControl = Nothing
        Me.NorvinixCheckBox1.HoverMessage = ""
        Me.NorvinixCheckBox1.HoverMessageLeave = ""
        Me.NorvinixCheckBox1.Location = New System.Drawing.Point(10, 134)
        Me.NorvinixCheckBox1.Name = "NorvinixCheckBox1"
        Me.NorvinixCheckBox1.NoClearStatus = False
        Me.NorvinixCheckBox1.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox1.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox1.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox1.Size = New System.Drawing.Size(87, 19)
        Me.NorvinixCheckBox1.TabIndex = 4
        Me.NorvinixCheckBox1.Tag = "autoReply"
        Me.NorvinixCheckBox1.Text = "Auto Reply:"
        Me.NorvinixCheckBox1.ToolTipBallon = True
        Me.NorvinixCheckBox1.ToolTipValue = ""
        Me.NorvinixCheckBox1.UnCheckedLabel = ""
        Me.NorvinixCheckBox1.UseEnterKey4Tab = False
        Me.NorvinixCheckBox1.UseVisualStyleBackColor = True
        '
        'cboCodeType
        '
        Me.cboCodeType.AllowCaption = False
        Me.cboCodeType.Authenticate = True
        Me.cboCodeType.AuthenticateMsg = "Please select CODE TYPE!"
        Me.cboCodeType.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboCodeType.BackColorLostFocused = System.Drawing.Color.White
        Me.cboCodeType.BaseField = ""
        Me.cboCodeType.BaseSQL4Unique = ""
        Me.cboCodeType.BaseSQL4UniqueRestricted = ""
        Me.cboCodeType.BaseSQL4UniqueTabbed = False
        Me.cboCodeType.CaptionMsg = ""
        Me.cboCodeType.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboCodeType.ClearItemList = False
        Me.cboCodeType.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.cboCodeType.CommandText = Nothing
        Me.cboCodeType.ControlObjectDisplayCaption = Nothing
        Me.cboCodeType.EnableEnterSearch = False
        Me.cboCodeType.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboCodeType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCodeType.FormattingEnabled = True
        Me.cboCodeType.GrdView = Nothing
        Me.cboCodeType.HideAsscoiatedControl = True
        Me.cboCodeType.HoverControl = Nothing
        Me.cboCodeType.HoverMessage = ""
        Me.cboCodeType.HoverMessageLeave = ""
        Me.cboCodeType.Items.AddRange(New Object() {"Opinion Poll", "Registration", "Two Way Messaging From Database", "Help", "Complaint", "Administration-Opinion Poll", "Advanced Adminitration"})
        Me.cboCodeType.Location = New System.Drawing.Point(139, 91)
        Me.cboCodeType.Max_Number = 2147483647
        Me.cboCodeType.Name = "cboCodeType"
        Me.cboCodeType.NoClearStatus = False
        Me.cboCodeType.Number_Step = 1
        Me.cboCodeType.PopulateControl = Nothing
        Me.cboCodeType.PopulateControlx = Nothing
        Me.cboCodeType.PopulateGridOnClick = False
        Me.cboCodeType.RefreshAfterSave = False
        Me.cboCodeType.RefreshAfterUpdate = False
        Me.cboCodeType.SaveOnPressEnter = False
        Me.cboCodeType.SelectOnly = True
        Me.cboCodeType.SelectOnlyColor = System.Drawing.Color.WhiteSmoke
        Me.cboCodeType.Size = New System.Drawing.Size(221, 22)
        Me.cboCodeType.SQLTag = ""
        Me.cboCodeType.TabIndex = 2
        Me.cboCodeType.Tag = "codeType"
        Me.cboCodeType.ToolTipBallon = True
        Me.cboCodeType.ToolTipValue = ""
        Me.cboCodeType.UseEnterKey4Tab = False
        Me.cboCodeType.UseFirstAssociatedControl = False
        Me.cboCodeType.ValueErrorMsg = ""
        Me.cboCodeType.ValueIsUnique = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 15)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Code Type*:"
        '
        'NorvinixTextBox2
        '
        Me.NorvinixTextBox2.AllowCaption = False
        Me.NorvinixTextBox2.AllowFormating = False
        Me.NorvinixTextBox2.Authenticate = False
        Me.NorvinixTextBox2.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox2.AutoSeachSeperator = "///???\\\\\\"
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
        Me.NorvinixTextBox2.Location = New System.Drawing.Point(139, 116)
        Me.NorvinixTextBox2.MaxLength = 800
        Me.NorvinixTextBox2.Multiline = True
        Me.NorvinixTextBox2.Name = "NorvinixTextBox2"
        Me.NorvinixTextBox2.NoClearStatus = False
        Me.NorvinixTextBox2.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox2.SaveOnPressEnter = False
        Me.NorvinixTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NorvinixTextBox2.SearchAutoComplete = ""
        Me.NorvinixTextBox2.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox2.Size = New System.Drawing.Size(223, 34)
        Me.NorvinixTextBox2.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox2.SQLStore = ""
        Me.NorvinixTextBox2.SQLTag = ""
        Me.NorvinixTextBox2.TabIndex = 3
        Me.NorvinixTextBox2.Tag = "codeDescription"
        Me.NorvinixTextBox2.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox2.ToolTipBallon = True
        Me.NorvinixTextBox2.ToolTipValue = ""
        Me.NorvinixTextBox2.UndoCurrencyFormat = False
        Me.NorvinixTextBox2.UseEnterKey4Tab = False
        Me.NorvinixTextBox2.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox2.ValueErrorMsg = ""
        Me.NorvinixTextBox2.ValueIsUnique = False
        '
        'NorvinixTextBox3
        '
        Me.NorvinixTextBox3.AllowCaption = False
        Me.NorvinixTextBox3.AllowFormating = False
        Me.NorvinixTextBox3.Authenticate = True
        Me.NorvinixTextBox3.AuthenticateMsg = "Please enter CODE FRIENDLY NAME!"
        Me.NorvinixTextBox3.AutoSeachSeperator = "///???\\\\\\"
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
        Me.NorvinixTextBox3.Location = New System.Drawing.Point(139, 38)
        Me.NorvinixTextBox3.MaxLength = 50
        Me.NorvinixTextBox3.Name = "NorvinixTextBox3"
        Me.NorvinixTextBox3.NoClearStatus = False
        Me.NorvinixTextBox3.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox3.SaveOnPressEnter = False
        Me.NorvinixTextBox3.SearchAutoComplete = ""
        Me.NorvinixTextBox3.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox3.Size = New System.Drawing.Size(221, 23)
        Me.NorvinixTextBox3.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox3.SQLStore = ""
        Me.NorvinixTextBox3.SQLTag = ""
        Me.NorvinixTextBox3.TabIndex = 0
        Me.NorvinixTextBox3.Tag = "codeRealName"
        Me.NorvinixTextBox3.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox3.ToolTipBallon = True
        Me.NorvinixTextBox3.ToolTipValue = ""
        Me.NorvinixTextBox3.UndoCurrencyFormat = False
        Me.NorvinixTextBox3.UseEnterKey4Tab = False
        Me.NorvinixTextBox3.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox3.ValueErrorMsg = ""
        Me.NorvinixTextBox3.ValueIsUnique = False
        '
        'NorvinixTextBox1
        '
        Me.NorvinixTextBox1.AllowCaption = False
        Me.NorvinixTextBox1.AllowFormating = False
        Me.NorvinixTextBox1.Authenticate = True
        Me.NorvinixTextBox1.AuthenticateMsg = "Please enter CODE NAME!"
        Me.NorvinixTextBox1.AutoSeachSeperator = "///???\\\\\\"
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
        Me.NorvinixTextBox1.Location = New System.Drawing.Point(139, 12)
        Me.NorvinixTextBox1.MaxLength = 50
        Me.NorvinixTextBox1.Name = "NorvinixTextBox1"
        Me.NorvinixTextBox1.NoClearStatus = False
        Me.NorvinixTextBox1.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox1.SaveOnPressEnter = False
        Me.NorvinixTextBox1.SearchAutoComplete = ""
        Me.NorvinixTextBox1.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox1.Size = New System.Drawing.Size(169, 23)
        Me.NorvinixTextBox1.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox1.SQLStore = ""
        Me.NorvinixTextBox1.SQLTag = ""
        Me.NorvinixTextBox1.TabIndex = 0
        Me.NorvinixTextBox1.Tag = "codeName"
        Me.NorvinixTextBox1.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox1.ToolTipBallon = True
        Me.NorvinixTextBox1.ToolTipValue = ""
        Me.NorvinixTextBox1.UndoCurrencyFormat = False
        Me.NorvinixTextBox1.UseEnterKey4Tab = False
        Me.NorvinixTextBox1.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox1.ValueErrorMsg = ""
        Me.NorvinixTextBox1.ValueIsUnique = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 15)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Auto reply Message:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 15)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Description:"
        '
        'NorvinixComboBox2
        '
        Me.NorvinixComboBox2.AllowCaption = False
        Me.NorvinixComboBox2.Authenticate = True
        Me.NorvinixComboBox2.AuthenticateMsg = "You have not selected MESSAGE REPLY MODE"
        Me.NorvinixComboBox2.BackColorFocused = System.Drawing.Color.Yellow
        Me.NorvinixComboBox2.BackColorLostFocused = System.Drawing.Color.White
        Me.NorvinixComboBox2.BaseField = ""
        Me.NorvinixComboBox2.BaseSQL4Unique = ""
        Me.NorvinixComboBox2.BaseSQL4UniqueRestricted = ""
        Me.NorvinixComboBox2.BaseSQL4UniqueTabbed = False
        Me.NorvinixComboBox2.CaptionMsg = ""
        Me.NorvinixComboBox2.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.NorvinixComboBox2.ClearItemList = False
        Me.NorvinixComboBox2.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.NorvinixComboBox2.CommandText = Nothing
        Me.NorvinixComboBox2.ControlObjectDisplayCaption = Nothing
        Me.NorvinixComboBox2.EnableEnterSearch = False
        Me.NorvinixComboBox2.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.NorvinixComboBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixComboBox2.FormattingEnabled = True
        Me.NorvinixComboBox2.GrdView = Nothing
        Me.NorvinixComboBox2.HideAsscoiatedControl = True
        Me.NorvinixComboBox2.HoverControl = Nothing
        Me.NorvinixComboBox2.HoverMessage = ""
        Me.NorvinixComboBox2.HoverMessageLeave = ""
        Me.NorvinixComboBox2.Items.AddRange(New Object() {"Modem", "Internet"})
        Me.NorvinixComboBox2.Location = New System.Drawing.Point(139, 177)
        Me.NorvinixComboBox2.Max_Number = 2147483647
        Me.NorvinixComboBox2.Name = "NorvinixComboBox2"
        Me.NorvinixComboBox2.NoClearStatus = False
        Me.NorvinixComboBox2.Number_Step = 1
        Me.NorvinixComboBox2.PopulateControl = Nothing
        Me.NorvinixComboBox2.PopulateControlx = Nothing
        Me.NorvinixComboBox2.PopulateGridOnClick = False
        Me.NorvinixComboBox2.RefreshAfterSave = False
        Me.NorvinixComboBox2.RefreshAfterUpdate = False
        Me.NorvinixComboBox2.SaveOnPressEnter = False
        Me.NorvinixComboBox2.SelectOnly = True
        Me.NorvinixComboBox2.SelectOnlyColor = System.Drawing.Color.WhiteSmoke
        Me.NorvinixComboBox2.Size = New System.Drawing.Size(223, 22)
        Me.NorvinixComboBox2.SQLTag = ""
        Me.NorvinixComboBox2.TabIndex = 6
        Me.NorvinixComboBox2.Tag = "replyMode"
        Me.NorvinixComboBox2.ToolTipBallon = True
        Me.NorvinixComboBox2.ToolTipValue = ""
        Me.NorvinixComboBox2.UseEnterKey4Tab = False
        Me.NorvinixComboBox2.UseFirstAssociatedControl = False
        Me.NorvinixComboBox2.ValueErrorMsg = ""
        Me.NorvinixComboBox2.ValueIsUnique = False
        '
        'cboCodeGroup
        '
        Me.cboCodeGroup.AllowCaption = False
        Me.cboCodeGroup.Authenticate = True
        Me.cboCodeGroup.AuthenticateMsg = "Please enter CODE GROUP!"
        Me.cboCodeGroup.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboCodeGroup.BackColorLostFocused = System.Drawing.Color.White
        Me.cboCodeGroup.BaseField = ""
        Me.cboCodeGroup.BaseSQL4Unique = ""
        Me.cboCodeGroup.BaseSQL4UniqueRestricted = ""
        Me.cboCodeGroup.BaseSQL4UniqueTabbed = False
        Me.cboCodeGroup.CaptionMsg = ""
        Me.cboCodeGroup.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboCodeGroup.ClearItemList = False
        Me.cboCodeGroup.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Single_ComboBox
        Me.cboCodeGroup.CommandText = "select distinct codeGroup from codeconfig"
        Me.cboCodeGroup.ControlObjectDisplayCaption = Nothing
        Me.cboCodeGroup.EnableEnterSearch = False
        Me.cboCodeGroup.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboCodeGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCodeGroup.FormattingEnabled = True
        Me.cboCodeGroup.GrdView = Nothing
        Me.cboCodeGroup.HideAsscoiatedControl = True
        Me.cboCodeGroup.HoverControl = Nothing
        Me.cboCodeGroup.HoverMessage = ""
        Me.cboCodeGroup.HoverMessageLeave = ""
        Me.cboCodeGroup.Location = New System.Drawing.Point(139, 65)
        Me.cboCodeGroup.Max_Number = 2147483647
        Me.cboCodeGroup.Name = "cboCodeGroup"
        Me.cboCodeGroup.NoClearStatus = False
        Me.cboCodeGroup.Number_Step = 1
        Me.cboCodeGroup.PopulateControl = Nothing
        Me.cboCodeGroup.PopulateControlx = Nothing
        Me.cboCodeGroup.PopulateGridOnClick = False
        Me.cboCodeGroup.RefreshAfterSave = False
        Me.cboCodeGroup.RefreshAfterUpdate = False
        Me.cboCodeGroup.SaveOnPressEnter = False
        Me.cboCodeGroup.SelectOnly = False
        Me.cboCodeGroup.SelectOnlyColor = System.Drawing.Color.WhiteSmoke
        Me.cboCodeGroup.Size = New System.Drawing.Size(221, 22)
        Me.cboCodeGroup.SQLTag = ""
        Me.cboCodeGroup.TabIndex = 1
        Me.cboCodeGroup.Tag = "codeGroup"
        Me.cboCodeGroup.ToolTipBallon = True
        Me.cboCodeGroup.ToolTipValue = ""
        Me.cboCodeGroup.UseEnterKey4Tab = False
        Me.cboCodeGroup.UseFirstAssociatedControl = False
        Me.cboCodeGroup.ValueErrorMsg = ""
        Me.cboCodeGroup.ValueIsUnique = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 180)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 15)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Reply Mode*:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(9, 41)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(118, 15)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "Code Friendly Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 15)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Code Name*:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 15)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Code Group*:"
        '
        'grd
        '
        Me.grd.AdminPower = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.grd.CommandText = resources.GetString("grd.CommandText")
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
        Me.grd.frm = Me.GroupBox3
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
        Me.grd.Location = New System.Drawing.Point(4, 334)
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
        Me.grd.Size = New System.Drawing.Size(765, 219)
        Me.grd.Start = False
        Me.grd.TabIndex = 5
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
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
        Me.NorvinixButton4.Location = New System.Drawing.Point(649, 290)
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
        Me.btnDelete.DeleteSQL = "delete from codeconfig"
        Me.btnDelete.DeleteSQLClauseControl = Me.txtF1
        Me.btnDelete.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.frm = Me.GroupBox3
        Me.btnDelete.frmContainingFunction = Me
        Me.btnDelete.GenSQLUsingTable = ""
        Me.btnDelete.GrdView = Me.grd
        Me.btnDelete.HistoryBook = "code Config"
        Me.btnDelete.HoverControl = Nothing
        Me.btnDelete.HoverImage = Nothing
        Me.btnDelete.HoverMessage = "Hit To Delete Record"
        Me.btnDelete.HoverMessageLeave = ""
        Me.btnDelete.InsertOrUpdate = False
        Me.btnDelete.LeaveImage = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(267, 289)
        Me.btnDelete.Method2InvokeAfterDelete = "AfterTransactions"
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
        'configureCodes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 555)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.NorvinixButton4)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.GroupBox3)
        Me.MaximizeBox = True
        Me.Name = "configureCodes"
        Me.ShowIcon = True
        Me.Text = "Code Configuration "
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSave As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton4 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents cboCodeGroup As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NorvinixTextBox1 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents cboCodeType As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NorvinixTextBox2 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NorvinixCheckBox1 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixTextBox4 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAutoReplyMsg As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NorvinixCheckBox2 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents txtMsgNotFound As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixCheckBox3 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NorvinixComboBox2 As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtHlepMsg As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cboDBType As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtConnectionString As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtCommandText As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents cmdTest As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixLabel1 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents txtF1 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtF3 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtF2 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NorvinixTextBox12 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NorvinixTextBox13 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NorvinixTextBox14 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents chkF3 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents chkF2 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents chkF1 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents txtAdminPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents lblAdminPassword As System.Windows.Forms.Label
    Friend WithEvents NorvinixTextBox3 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents chkNoDoubleVote As SMS_Blast_Tool_8._0.NorvinixCheckBox

End Class
