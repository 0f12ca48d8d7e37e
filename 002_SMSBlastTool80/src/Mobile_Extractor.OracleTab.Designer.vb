Partial Class Mobile_Extractor
    Inherits SMS_Blast_Tool_8._0.BaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mobile_Extractor))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'btnImportMySQL
        '
        Me.btnImportMySQL.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnImportMySQL.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnImportMySQL.AutoNumberGrid = True
        Me.btnImportMySQL.BackColor = System.Drawing.Color.White
        Me.btnImportMySQL.BackgroundImage = CType(resources.GetObject("btnImportMySQL.BackgroundImage"), System.Drawing.Image)
        Me.btnImportMySQL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnImportMySQL.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnImportMySQL.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnImportMySQL.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnImportMySQL.CanGenerate = False
        Me.btnImportMySQL.ClearAfterSaving = True
        Me.btnImportMySQL.CommandText = ""
        Me.btnImportMySQL.ControlCaption = "&Save Record"
        Me.btnImportMySQL.DeleteSQL = ""
        Me.btnImportMySQL.DeleteSQLClauseControl = Nothing
        Me.btnImportMySQL.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnImportMySQL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportMySQL.ForeColor = System.Drawing.Color.White
        Me.btnImportMySQL.frmContainingFunction = Nothing
        Me.btnImportMySQL.GenSQLUsingTable = ""
        Me.btnImportMySQL.GrdView = Nothing
        Me.btnImportMySQL.HistoryBook = ""
        Me.btnImportMySQL.HoverControl = Nothing
        Me.btnImportMySQL.HoverImage = Nothing
        Me.btnImportMySQL.HoverMessage = "Hit To Save/Update Record"
        Me.btnImportMySQL.HoverMessageLeave = ""
        Me.btnImportMySQL.InsertOrUpdate = False
        Me.btnImportMySQL.LeaveImage = Nothing
        Me.btnImportMySQL.Location = New System.Drawing.Point(607, 91)
        Me.btnImportMySQL.Method2InvokeAfterDelete = ""
        Me.btnImportMySQL.Method2InvokeAfterInsert = "Print_Report"
        Me.btnImportMySQL.Method2InvokeAfterUpdate = ""
        Me.btnImportMySQL.Method2InvokeOnDelete = ""
        Me.btnImportMySQL.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnImportMySQL.Method2InvokeOnUpdate = ""
        Me.btnImportMySQL.Name = "btnImportMySQL"
        Me.btnImportMySQL.ProcessStatus = ""
        Me.btnImportMySQL.ReLoadData = True
        Me.btnImportMySQL.SetButton2Standard = True
        Me.btnImportMySQL.SetCustomImage = NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnImportMySQL.ShowGridFillStatus = False
        Me.btnImportMySQL.Size = New System.Drawing.Size(80, 26)
        Me.btnImportMySQL.SQL4DataManipulation = Nothing
        Me.btnImportMySQL.TabIndex = 29
        Me.btnImportMySQL.TableName = ""
        Me.btnImportMySQL.TestB4InsertSQL = False
        Me.btnImportMySQL.Text = "Execute"
        Me.btnImportMySQL.ToolTipBallon = True
        Me.btnImportMySQL.ToolTipValue = ""
        Me.btnImportMySQL.UpdateCaption = "&Update Record"
        Me.btnImportMySQL.UserWhereClauseFromGrid4Delete = False
        Me.btnImportMySQL.UseVisualStyleBackColor = False
        Me.btnImportMySQL.WhereClause4Update = ""
        '
        'Oracle
        '
        Me.Oracle.BackColor = System.Drawing.Color.White
        Me.Oracle.BackgroundImage = My.Resources.Resources.Background_Normal
        Me.Oracle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Oracle.Controls.Add(Me.NorvinixLabel13)
        Me.Oracle.Controls.Add(Me.btnAddressOracle)
        Me.Oracle.Controls.Add(Me.Label34)
        Me.Oracle.Controls.Add(Me.txtOracleDbName)
        Me.Oracle.Controls.Add(Me.Label35)
        Me.Oracle.Controls.Add(Me.txtOraclePassword)
        Me.Oracle.Controls.Add(Me.Label36)
        Me.Oracle.Controls.Add(Me.txtOracleUserName)
        Me.Oracle.Controls.Add(Me.NorvinixLabel5)
        Me.Oracle.Controls.Add(Me.Label17)
        Me.Oracle.Controls.Add(Me.txtOracleZip)
        Me.Oracle.Controls.Add(Me.btnOracleStop)
        Me.Oracle.Controls.Add(Me.btnOracleFetchData)
        Me.Oracle.Controls.Add(Me.Label19)
        Me.Oracle.Controls.Add(Me.txtOracleMobileCol)
        Me.Oracle.Controls.Add(Me.btnBlastFromOracle)
        Me.Oracle.Controls.Add(Me.txtOracleMaxDigit)
        Me.Oracle.Controls.Add(Me.Label20)
        Me.Oracle.Controls.Add(Me.grdOracle)
        Me.Oracle.Controls.Add(Me.cboOracleTable)
        Me.Oracle.Controls.Add(Me.btnOracleImportData)
        Me.Oracle.Location = New System.Drawing.Point(4, 27)
        Me.Oracle.Name = "Oracle"
        Me.Oracle.Size = New System.Drawing.Size(697, 540)
        Me.Oracle.TabIndex = 5
        Me.Oracle.Text = "Oracle"
        '
        'NorvinixLabel13
        '
        Me.NorvinixLabel13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel13.AutoSize = True
        Me.NorvinixLabel13.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel13.Interval = 100
        Me.NorvinixLabel13.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel13.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel13.Location = New System.Drawing.Point(371, 189)
        Me.NorvinixLabel13.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel13.MotionSpeed = 1
        Me.NorvinixLabel13.Name = "NorvinixLabel13"
        Me.NorvinixLabel13.Size = New System.Drawing.Size(264, 13)
        Me.NorvinixLabel13.StartLabelMotion = False
        Me.NorvinixLabel13.TabIndex = 61
        Me.NorvinixLabel13.Text = "For Direct Bulk SMS, Dbl Click column Cont. Mobile No."
        Me.NorvinixLabel13.ToolTipBallon = True
        Me.NorvinixLabel13.ToolTipValue = "For Direct Bulk SMS, Double Click column Containing Mobile Number"
        '
        'btnAddressOracle
        '
        Me.btnAddressOracle.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAddressOracle.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnAddressOracle.AutoNumberGrid = True
        Me.btnAddressOracle.BackColor = System.Drawing.Color.White
        Me.btnAddressOracle.BackgroundImage = CType(resources.GetObject("btnAddressOracle.BackgroundImage"), System.Drawing.Image)
        Me.btnAddressOracle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddressOracle.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnAddressOracle.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnAddressOracle.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnAddressOracle.CanGenerate = False
        Me.btnAddressOracle.ClearAfterSaving = True
        Me.btnAddressOracle.CommandText = ""
        Me.btnAddressOracle.ControlCaption = "&Save Record"
        Me.btnAddressOracle.DeleteSQL = ""
        Me.btnAddressOracle.DeleteSQLClauseControl = Nothing
        Me.btnAddressOracle.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnAddressOracle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddressOracle.ForeColor = System.Drawing.Color.White
        Me.btnAddressOracle.frmContainingFunction = Nothing
        Me.btnAddressOracle.GenSQLUsingTable = ""
        Me.btnAddressOracle.GrdView = Nothing
        Me.btnAddressOracle.HistoryBook = ""
        Me.btnAddressOracle.HoverControl = Nothing
        Me.btnAddressOracle.HoverImage = Nothing
        Me.btnAddressOracle.HoverMessage = "Hit To Save/Update Record"
        Me.btnAddressOracle.HoverMessageLeave = ""
        Me.btnAddressOracle.InsertOrUpdate = False
        Me.btnAddressOracle.LeaveImage = Nothing
        Me.btnAddressOracle.Location = New System.Drawing.Point(557, 107)
        Me.btnAddressOracle.Method2InvokeAfterDelete = ""
        Me.btnAddressOracle.Method2InvokeAfterInsert = "Print_Report"
        Me.btnAddressOracle.Method2InvokeAfterUpdate = ""
        Me.btnAddressOracle.Method2InvokeOnDelete = ""
        Me.btnAddressOracle.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnAddressOracle.Method2InvokeOnUpdate = ""
        Me.btnAddressOracle.Name = "btnAddressOracle"
        Me.btnAddressOracle.ProcessStatus = ""
        Me.btnAddressOracle.ReLoadData = True
        Me.btnAddressOracle.SetButton2Standard = True
        Me.btnAddressOracle.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnAddressOracle.ShowGridFillStatus = False
        Me.btnAddressOracle.Size = New System.Drawing.Size(137, 37)
        Me.btnAddressOracle.SQL4DataManipulation = Nothing
        Me.btnAddressOracle.TabIndex = 60
        Me.btnAddressOracle.TableName = ""
        Me.btnAddressOracle.TestB4InsertSQL = False
        Me.btnAddressOracle.Text = "Export 2 &Add. book"
        Me.btnAddressOracle.ToolTipBallon = True
        Me.btnAddressOracle.ToolTipValue = ""
        Me.btnAddressOracle.UpdateCaption = "&Update Record"
        Me.btnAddressOracle.UserWhereClauseFromGrid4Delete = False
        Me.btnAddressOracle.UseVisualStyleBackColor = False
        Me.btnAddressOracle.WhereClause4Update = ""
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 114)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(131, 16)
        Me.Label34.TabIndex = 56
        Me.Label34.Text = "Enter Database name"
        '
        'txtOracleDbName
        '
        Me.txtOracleDbName.AllowCaption = False
        Me.txtOracleDbName.AllowFormating = False
        Me.txtOracleDbName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtOracleDbName.Authenticate = False
        Me.txtOracleDbName.AuthenticateMsg = "Required data have not being entered"
        Me.txtOracleDbName.AutoSeachSeperator = "///???\\\"
        Me.txtOracleDbName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtOracleDbName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtOracleDbName.BaseField = ""
        Me.txtOracleDbName.BaseSQL4Unique = ""
        Me.txtOracleDbName.BaseSQL4UniqueRestricted = ""
        Me.txtOracleDbName.BaseSQL4UniqueTabbed = False
        Me.txtOracleDbName.CaptionMsg = ""
        Me.txtOracleDbName.Control2Change = Nothing
        Me.txtOracleDbName.ControlObjectDisplayCaption = Nothing
        Me.txtOracleDbName.ConvertToDisplayWord = Nothing
        Me.txtOracleDbName.Currency = ""
        Me.txtOracleDbName.DecryptPassword = False
        Me.txtOracleDbName.dotSide = ""
        Me.txtOracleDbName.EnableEnterSearch = False
        Me.txtOracleDbName.EncryptPassword = False
        Me.txtOracleDbName.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtOracleDbName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOracleDbName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOracleDbName.FontOnPassword = Nothing
        Me.txtOracleDbName.FontOnUsername = Nothing
        Me.txtOracleDbName.FormatString = "{0:N}"
        Me.txtOracleDbName.GrdView = Nothing
        Me.txtOracleDbName.HoldingFilePath = False
        Me.txtOracleDbName.HoverControl = Nothing
        Me.txtOracleDbName.HoverMessage = ""
        Me.txtOracleDbName.HoverMessageLeave = ""
        Me.txtOracleDbName.Location = New System.Drawing.Point(145, 112)
        Me.txtOracleDbName.Name = "txtOracleDbName"
        Me.txtOracleDbName.NoClearStatus = False
        Me.txtOracleDbName.PasswordCaption = "Enter Password"
        Me.txtOracleDbName.SaveOnPressEnter = False
        Me.txtOracleDbName.SearchAutoComplete = ""
        Me.txtOracleDbName.SearchAutoCompleteAllow = False
        Me.txtOracleDbName.Size = New System.Drawing.Size(228, 22)
        Me.txtOracleDbName.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtOracleDbName.SQLStore = ""
        Me.txtOracleDbName.SQLTag = ""
        Me.txtOracleDbName.TabIndex = 55
        Me.txtOracleDbName.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtOracleDbName.ToolTipBallon = True
        Me.txtOracleDbName.ToolTipValue = ""
        Me.txtOracleDbName.UndoCurrencyFormat = False
        Me.txtOracleDbName.UseEnterKey4Tab = False
        Me.txtOracleDbName.UsernameCaption = "Enter Username"
        Me.txtOracleDbName.ValueErrorMsg = ""
        Me.txtOracleDbName.ValueIsUnique = False
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(386, 87)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(97, 16)
        Me.Label35.TabIndex = 54
        Me.Label35.Text = "Enter Password"
        '
        'txtOraclePassword
        '
        Me.txtOraclePassword.AllowCaption = False
        Me.txtOraclePassword.AllowFormating = False
        Me.txtOraclePassword.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtOraclePassword.Authenticate = False
        Me.txtOraclePassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtOraclePassword.AutoSeachSeperator = "///???\\\"
        Me.txtOraclePassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtOraclePassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtOraclePassword.BaseField = ""
        Me.txtOraclePassword.BaseSQL4Unique = ""
        Me.txtOraclePassword.BaseSQL4UniqueRestricted = ""
        Me.txtOraclePassword.BaseSQL4UniqueTabbed = False
        Me.txtOraclePassword.CaptionMsg = ""
        Me.txtOraclePassword.Control2Change = Nothing
        Me.txtOraclePassword.ControlObjectDisplayCaption = Nothing
        Me.txtOraclePassword.ConvertToDisplayWord = Nothing
        Me.txtOraclePassword.Currency = ""
        Me.txtOraclePassword.DecryptPassword = False
        Me.txtOraclePassword.dotSide = ""
        Me.txtOraclePassword.EnableEnterSearch = False
        Me.txtOraclePassword.EncryptPassword = False
        Me.txtOraclePassword.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtOraclePassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOraclePassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOraclePassword.FontOnPassword = Nothing
        Me.txtOraclePassword.FontOnUsername = Nothing
        Me.txtOraclePassword.FormatString = "{0:N}"
        Me.txtOraclePassword.GrdView = Nothing
        Me.txtOraclePassword.HoldingFilePath = False
        Me.txtOraclePassword.HoverControl = Nothing
        Me.txtOraclePassword.HoverMessage = ""
        Me.txtOraclePassword.HoverMessageLeave = ""
        Me.txtOraclePassword.Location = New System.Drawing.Point(501, 82)
        Me.txtOraclePassword.Name = "txtOraclePassword"
        Me.txtOraclePassword.NoClearStatus = False
        Me.txtOraclePassword.PasswordCaption = "Enter Password"
        Me.txtOraclePassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(38)
        Me.txtOraclePassword.SaveOnPressEnter = False
        Me.txtOraclePassword.SearchAutoComplete = ""
        Me.txtOraclePassword.SearchAutoCompleteAllow = False
        Me.txtOraclePassword.Size = New System.Drawing.Size(186, 22)
        Me.txtOraclePassword.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtOraclePassword.SQLStore = ""
        Me.txtOraclePassword.SQLTag = ""
        Me.txtOraclePassword.TabIndex = 53
        Me.txtOraclePassword.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtOraclePassword.ToolTipBallon = True
        Me.txtOraclePassword.ToolTipValue = ""
        Me.txtOraclePassword.UndoCurrencyFormat = False
        Me.txtOraclePassword.UseEnterKey4Tab = False
        Me.txtOraclePassword.UsernameCaption = "Enter Username"
        Me.txtOraclePassword.ValueErrorMsg = ""
        Me.txtOraclePassword.ValueIsUnique = False
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(8, 88)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 16)
        Me.Label36.TabIndex = 52
        Me.Label36.Text = "Enter Username"
        '
        'txtOracleUserName
        '
        Me.txtOracleUserName.AllowCaption = False
        Me.txtOracleUserName.AllowFormating = False
        Me.txtOracleUserName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtOracleUserName.Authenticate = False
        Me.txtOracleUserName.AuthenticateMsg = "Required data have not being entered"
        Me.txtOracleUserName.AutoSeachSeperator = "///???\\\"
        Me.txtOracleUserName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtOracleUserName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtOracleUserName.BaseField = ""
        Me.txtOracleUserName.BaseSQL4Unique = ""
        Me.txtOracleUserName.BaseSQL4UniqueRestricted = ""
        Me.txtOracleUserName.BaseSQL4UniqueTabbed = False
        Me.txtOracleUserName.CaptionMsg = ""
        Me.txtOracleUserName.Control2Change = Nothing
        Me.txtOracleUserName.ControlObjectDisplayCaption = Nothing
        Me.txtOracleUserName.ConvertToDisplayWord = Nothing
        Me.txtOracleUserName.Currency = ""
        Me.txtOracleUserName.DecryptPassword = False
        Me.txtOracleUserName.dotSide = ""
        Me.txtOracleUserName.EnableEnterSearch = False
        Me.txtOracleUserName.EncryptPassword = False
        Me.txtOracleUserName.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtOracleUserName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOracleUserName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOracleUserName.FontOnPassword = Nothing
        Me.txtOracleUserName.FontOnUsername = Nothing
        Me.txtOracleUserName.FormatString = "{0:N}"
        Me.txtOracleUserName.GrdView = Nothing
        Me.txtOracleUserName.HoldingFilePath = False
        Me.txtOracleUserName.HoverControl = Nothing
        Me.txtOracleUserName.HoverMessage = ""
        Me.txtOracleUserName.HoverMessageLeave = ""
        Me.txtOracleUserName.Location = New System.Drawing.Point(145, 84)
        Me.txtOracleUserName.Name = "txtOracleUserName"
        Me.txtOracleUserName.NoClearStatus = False
        Me.txtOracleUserName.PasswordCaption = "Enter Password"
        Me.txtOracleUserName.SaveOnPressEnter = False
        Me.txtOracleUserName.SearchAutoComplete = ""
        Me.txtOracleUserName.SearchAutoCompleteAllow = False
        Me.txtOracleUserName.Size = New System.Drawing.Size(228, 22)
        Me.txtOracleUserName.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtOracleUserName.SQLStore = ""
        Me.txtOracleUserName.SQLTag = ""
        Me.txtOracleUserName.TabIndex = 51
        Me.txtOracleUserName.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtOracleUserName.ToolTipBallon = True
        Me.txtOracleUserName.ToolTipValue = ""
        Me.txtOracleUserName.UndoCurrencyFormat = False
        Me.txtOracleUserName.UseEnterKey4Tab = False
        Me.txtOracleUserName.UsernameCaption = "Enter Username"
        Me.txtOracleUserName.ValueErrorMsg = ""
        Me.txtOracleUserName.ValueIsUnique = False
        '
        'NorvinixLabel5
        '
        Me.NorvinixLabel5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel5.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixLabel5.Interval = 100
        Me.NorvinixLabel5.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel5.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel5.Location = New System.Drawing.Point(5, 4)
        Me.NorvinixLabel5.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel5.MotionSpeed = 1
        Me.NorvinixLabel5.Name = "NorvinixLabel5"
        Me.NorvinixLabel5.Size = New System.Drawing.Size(688, 75)
        Me.NorvinixLabel5.StartLabelMotion = False
        Me.NorvinixLabel5.TabIndex = 42
        Me.NorvinixLabel5.Text = resources.GetString("NorvinixLabel5.Text")
        Me.NorvinixLabel5.ToolTipBallon = True
        Me.NorvinixLabel5.ToolTipValue = ""
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(379, 142)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 16)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "Enter Zip Code"
        '
        'txtOracleZip
        '
        Me.txtOracleZip.AllowCaption = False
        Me.txtOracleZip.AllowFormating = False
        Me.txtOracleZip.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtOracleZip.Authenticate = False
        Me.txtOracleZip.AuthenticateMsg = "Required data have not being entered"
        Me.txtOracleZip.AutoSeachSeperator = "///???\\\"
        Me.txtOracleZip.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtOracleZip.BackColorLostFocus = System.Drawing.Color.White
        Me.txtOracleZip.BaseField = ""
        Me.txtOracleZip.BaseSQL4Unique = ""
        Me.txtOracleZip.BaseSQL4UniqueRestricted = ""
        Me.txtOracleZip.BaseSQL4UniqueTabbed = False
        Me.txtOracleZip.CaptionMsg = ""
        Me.txtOracleZip.Control2Change = Nothing
        Me.txtOracleZip.ControlObjectDisplayCaption = Nothing
        Me.txtOracleZip.ConvertToDisplayWord = Nothing
        Me.txtOracleZip.Currency = ""
        Me.txtOracleZip.DecryptPassword = False
        Me.txtOracleZip.dotSide = ""
        Me.txtOracleZip.EnableEnterSearch = False
        Me.txtOracleZip.EncryptPassword = False
        Me.txtOracleZip.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtOracleZip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOracleZip.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOracleZip.FontOnPassword = Nothing
        Me.txtOracleZip.FontOnUsername = Nothing
        Me.txtOracleZip.FormatString = "{0:N}"
        Me.txtOracleZip.GrdView = Nothing
        Me.txtOracleZip.HoldingFilePath = False
        Me.txtOracleZip.HoverControl = Nothing
        Me.txtOracleZip.HoverMessage = ""
        Me.txtOracleZip.HoverMessageLeave = ""
        Me.txtOracleZip.Location = New System.Drawing.Point(510, 138)
        Me.txtOracleZip.Name = "txtOracleZip"
        Me.txtOracleZip.NoClearStatus = False
        Me.txtOracleZip.PasswordCaption = "Enter Password"
        Me.txtOracleZip.SaveOnPressEnter = False
        Me.txtOracleZip.SearchAutoComplete = ""
        Me.txtOracleZip.SearchAutoCompleteAllow = False
        Me.txtOracleZip.Size = New System.Drawing.Size(40, 22)
        Me.txtOracleZip.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtOracleZip.SQLStore = ""
        Me.txtOracleZip.SQLTag = ""
        Me.txtOracleZip.TabIndex = 40
        Me.txtOracleZip.Text = "234"
        Me.txtOracleZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtOracleZip.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtOracleZip.ToolTipBallon = True
        Me.txtOracleZip.ToolTipValue = ""
        Me.txtOracleZip.UndoCurrencyFormat = False
        Me.txtOracleZip.UseEnterKey4Tab = False
        Me.txtOracleZip.UsernameCaption = "Enter Username"
        Me.txtOracleZip.ValueErrorMsg = ""
        Me.txtOracleZip.ValueIsUnique = False
        '
        'btnOracleStop
        '
        Me.btnOracleStop.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnOracleStop.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnOracleStop.AutoNumberGrid = True
        Me.btnOracleStop.BackgroundImage = CType(resources.GetObject("btnOracleStop.BackgroundImage"), System.Drawing.Image)
        Me.btnOracleStop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOracleStop.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnOracleStop.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnOracleStop.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnOracleStop.CanGenerate = False
        Me.btnOracleStop.ClearAfterSaving = True
        Me.btnOracleStop.CommandText = ""
        Me.btnOracleStop.ControlCaption = "&Save Record"
        Me.btnOracleStop.DeleteSQL = ""
        Me.btnOracleStop.DeleteSQLClauseControl = Nothing
        Me.btnOracleStop.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnOracleStop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOracleStop.ForeColor = System.Drawing.Color.White
        Me.btnOracleStop.frmContainingFunction = Nothing
        Me.btnOracleStop.GenSQLUsingTable = ""
        Me.btnOracleStop.GrdView = Nothing
        Me.btnOracleStop.HistoryBook = ""
        Me.btnOracleStop.HoverControl = Nothing
        Me.btnOracleStop.HoverImage = Nothing
        Me.btnOracleStop.HoverMessage = "Hit To Close The Window"
        Me.btnOracleStop.HoverMessageLeave = ""
        Me.btnOracleStop.InsertOrUpdate = True
        Me.btnOracleStop.LeaveImage = Nothing
        Me.btnOracleStop.Location = New System.Drawing.Point(312, 176)
        Me.btnOracleStop.Method2InvokeAfterDelete = ""
        Me.btnOracleStop.Method2InvokeAfterInsert = "Print_Report"
        Me.btnOracleStop.Method2InvokeAfterUpdate = ""
        Me.btnOracleStop.Method2InvokeOnDelete = ""
        Me.btnOracleStop.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnOracleStop.Method2InvokeOnUpdate = ""
        Me.btnOracleStop.Name = "btnOracleStop"
        Me.btnOracleStop.ProcessStatus = ""
        Me.btnOracleStop.ReLoadData = True
        Me.btnOracleStop.SetButton2Standard = True
        Me.btnOracleStop.SetCustomImage = NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnOracleStop.ShowGridFillStatus = False
        Me.btnOracleStop.Size = New System.Drawing.Size(55, 34)
        Me.btnOracleStop.SQL4DataManipulation = Nothing
        Me.btnOracleStop.TabIndex = 37
        Me.btnOracleStop.TableName = ""
        Me.btnOracleStop.TestB4InsertSQL = False
        Me.btnOracleStop.Text = "Stop"
        Me.btnOracleStop.ToolTipBallon = True
        Me.btnOracleStop.ToolTipValue = ""
        Me.btnOracleStop.UpdateCaption = "&Update Record"
        Me.btnOracleStop.UserWhereClauseFromGrid4Delete = False
        Me.btnOracleStop.UseVisualStyleBackColor = True
        Me.btnOracleStop.Visible = False
        Me.btnOracleStop.WhereClause4Update = ""
        '
        'btnOracleFetchData
        '
        Me.btnOracleFetchData.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnOracleFetchData.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnOracleFetchData.AutoNumberGrid = True
        Me.btnOracleFetchData.BackgroundImage = CType(resources.GetObject("btnOracleFetchData.BackgroundImage"), System.Drawing.Image)
        Me.btnOracleFetchData.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOracleFetchData.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnOracleFetchData.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnOracleFetchData.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnOracleFetchData.CanGenerate = False
        Me.btnOracleFetchData.ClearAfterSaving = True
        Me.btnOracleFetchData.CommandText = ""
        Me.btnOracleFetchData.ControlCaption = "&Save Record"
        Me.btnOracleFetchData.DeleteSQL = ""
        Me.btnOracleFetchData.DeleteSQLClauseControl = Nothing
        Me.btnOracleFetchData.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnOracleFetchData.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOracleFetchData.ForeColor = System.Drawing.Color.White
        Me.btnOracleFetchData.frmContainingFunction = Nothing
        Me.btnOracleFetchData.GenSQLUsingTable = ""
        Me.btnOracleFetchData.GrdView = Nothing
        Me.btnOracleFetchData.HistoryBook = ""
        Me.btnOracleFetchData.HoverControl = Nothing
        Me.btnOracleFetchData.HoverImage = Nothing
        Me.btnOracleFetchData.HoverMessage = "Hit To Save/Update Record"
        Me.btnOracleFetchData.HoverMessageLeave = ""
        Me.btnOracleFetchData.InsertOrUpdate = True
        Me.btnOracleFetchData.LeaveImage = Nothing
        Me.btnOracleFetchData.Location = New System.Drawing.Point(5, 174)
        Me.btnOracleFetchData.Method2InvokeAfterDelete = ""
        Me.btnOracleFetchData.Method2InvokeAfterInsert = "Print_Report"
        Me.btnOracleFetchData.Method2InvokeAfterUpdate = ""
        Me.btnOracleFetchData.Method2InvokeOnDelete = ""
        Me.btnOracleFetchData.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnOracleFetchData.Method2InvokeOnUpdate = ""
        Me.btnOracleFetchData.Name = "btnOracleFetchData"
        Me.btnOracleFetchData.ProcessStatus = ""
        Me.btnOracleFetchData.ReLoadData = True
        Me.btnOracleFetchData.SetButton2Standard = True
        Me.btnOracleFetchData.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnOracleFetchData.ShowGridFillStatus = False
        Me.btnOracleFetchData.Size = New System.Drawing.Size(304, 38)
        Me.btnOracleFetchData.SQL4DataManipulation = Nothing
        Me.btnOracleFetchData.TabIndex = 31
        Me.btnOracleFetchData.TableName = ""
        Me.btnOracleFetchData.TestB4InsertSQL = False
        Me.btnOracleFetchData.Text = "Fetch Data From"
        Me.btnOracleFetchData.ToolTipBallon = True
        Me.btnOracleFetchData.ToolTipValue = ""
        Me.btnOracleFetchData.UpdateCaption = "&Update Record"
        Me.btnOracleFetchData.UserWhereClauseFromGrid4Delete = False
        Me.btnOracleFetchData.UseVisualStyleBackColor = True
        Me.btnOracleFetchData.WhereClause4Update = ""
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(372, 168)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(136, 16)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Enter max mobile digit"
        '
        'txtOracleMobileCol
        '
        Me.txtOracleMobileCol.AllowCaption = False
        Me.txtOracleMobileCol.AllowFormating = False
        Me.txtOracleMobileCol.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtOracleMobileCol.Authenticate = False
        Me.txtOracleMobileCol.AuthenticateMsg = "Required data have not being entered"
        Me.txtOracleMobileCol.AutoSeachSeperator = "///???\\\"
        Me.txtOracleMobileCol.BackColor = System.Drawing.Color.White
        Me.txtOracleMobileCol.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtOracleMobileCol.BackColorLostFocus = System.Drawing.Color.White
        Me.txtOracleMobileCol.BaseField = ""
        Me.txtOracleMobileCol.BaseSQL4Unique = ""
        Me.txtOracleMobileCol.BaseSQL4UniqueRestricted = ""
        Me.txtOracleMobileCol.BaseSQL4UniqueTabbed = False
        Me.txtOracleMobileCol.CaptionMsg = ""
        Me.txtOracleMobileCol.Control2Change = Nothing
        Me.txtOracleMobileCol.ControlObjectDisplayCaption = Nothing
        Me.txtOracleMobileCol.ConvertToDisplayWord = Nothing
        Me.txtOracleMobileCol.Currency = ""
        Me.txtOracleMobileCol.DecryptPassword = False
        Me.txtOracleMobileCol.dotSide = ""
        Me.txtOracleMobileCol.EnableEnterSearch = False
        Me.txtOracleMobileCol.EncryptPassword = False
        Me.txtOracleMobileCol.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtOracleMobileCol.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOracleMobileCol.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOracleMobileCol.FontOnPassword = Nothing
        Me.txtOracleMobileCol.FontOnUsername = Nothing
        Me.txtOracleMobileCol.FormatString = "{0:N}"
        Me.txtOracleMobileCol.GrdView = Nothing
        Me.txtOracleMobileCol.HoldingFilePath = False
        Me.txtOracleMobileCol.HoverControl = Nothing
        Me.txtOracleMobileCol.HoverMessage = ""
        Me.txtOracleMobileCol.HoverMessageLeave = ""
        Me.txtOracleMobileCol.Location = New System.Drawing.Point(638, 185)
        Me.txtOracleMobileCol.Name = "txtOracleMobileCol"
        Me.txtOracleMobileCol.NoClearStatus = False
        Me.txtOracleMobileCol.PasswordCaption = "Enter Password"
        Me.txtOracleMobileCol.ReadOnly = True
        Me.txtOracleMobileCol.SaveOnPressEnter = False
        Me.txtOracleMobileCol.SearchAutoComplete = ""
        Me.txtOracleMobileCol.SearchAutoCompleteAllow = False
        Me.txtOracleMobileCol.Size = New System.Drawing.Size(49, 22)
        Me.txtOracleMobileCol.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtOracleMobileCol.SQLStore = ""
        Me.txtOracleMobileCol.SQLTag = ""
        Me.txtOracleMobileCol.TabIndex = 34
        Me.txtOracleMobileCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtOracleMobileCol.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtOracleMobileCol.ToolTipBallon = True
        Me.txtOracleMobileCol.ToolTipValue = ""
        Me.txtOracleMobileCol.UndoCurrencyFormat = False
        Me.txtOracleMobileCol.UseEnterKey4Tab = False
        Me.txtOracleMobileCol.UsernameCaption = "Enter Username"
        Me.txtOracleMobileCol.ValueErrorMsg = ""
        Me.txtOracleMobileCol.ValueIsUnique = False
        '
        'btnBlastFromOracle
        '
        Me.btnBlastFromOracle.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBlastFromOracle.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBlastFromOracle.AutoNumberGrid = True
        Me.btnBlastFromOracle.BackColor = System.Drawing.Color.White
        Me.btnBlastFromOracle.BackgroundImage = CType(resources.GetObject("btnBlastFromOracle.BackgroundImage"), System.Drawing.Image)
        Me.btnBlastFromOracle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBlastFromOracle.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnBlastFromOracle.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBlastFromOracle.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnBlastFromOracle.CanGenerate = False
        Me.btnBlastFromOracle.ClearAfterSaving = True
        Me.btnBlastFromOracle.CommandText = ""
        Me.btnBlastFromOracle.ControlCaption = "&Save Record"
        Me.btnBlastFromOracle.DeleteSQL = ""
        Me.btnBlastFromOracle.DeleteSQLClauseControl = Nothing
        Me.btnBlastFromOracle.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnBlastFromOracle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBlastFromOracle.ForeColor = System.Drawing.Color.White
        Me.btnBlastFromOracle.frmContainingFunction = Nothing
        Me.btnBlastFromOracle.GenSQLUsingTable = ""
        Me.btnBlastFromOracle.GrdView = Nothing
        Me.btnBlastFromOracle.HistoryBook = ""
        Me.btnBlastFromOracle.HoverControl = Nothing
        Me.btnBlastFromOracle.HoverImage = Nothing
        Me.btnBlastFromOracle.HoverMessage = "Hit To Save/Update Record"
        Me.btnBlastFromOracle.HoverMessageLeave = ""
        Me.btnBlastFromOracle.InsertOrUpdate = False
        Me.btnBlastFromOracle.LeaveImage = Nothing
        Me.btnBlastFromOracle.Location = New System.Drawing.Point(557, 142)
        Me.btnBlastFromOracle.Method2InvokeAfterDelete = ""
        Me.btnBlastFromOracle.Method2InvokeAfterInsert = "Print_Report"
        Me.btnBlastFromOracle.Method2InvokeAfterUpdate = ""
        Me.btnBlastFromOracle.Method2InvokeOnDelete = ""
        Me.btnBlastFromOracle.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnBlastFromOracle.Method2InvokeOnUpdate = ""
        Me.btnBlastFromOracle.Name = "btnBlastFromOracle"
        Me.btnBlastFromOracle.ProcessStatus = ""
        Me.btnBlastFromOracle.ReLoadData = True
        Me.btnBlastFromOracle.SetButton2Standard = True
        Me.btnBlastFromOracle.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnBlastFromOracle.ShowGridFillStatus = False
        Me.btnBlastFromOracle.Size = New System.Drawing.Size(137, 39)
        Me.btnBlastFromOracle.SQL4DataManipulation = Nothing
        Me.btnBlastFromOracle.TabIndex = 35
        Me.btnBlastFromOracle.TableName = ""
        Me.btnBlastFromOracle.TestB4InsertSQL = False
        Me.btnBlastFromOracle.Text = "&Send Bulk SMS"
        Me.btnBlastFromOracle.ToolTipBallon = True
        Me.btnBlastFromOracle.ToolTipValue = ""
        Me.btnBlastFromOracle.UpdateCaption = "&Update Record"
        Me.btnBlastFromOracle.UserWhereClauseFromGrid4Delete = False
        Me.btnBlastFromOracle.UseVisualStyleBackColor = False
        Me.btnBlastFromOracle.WhereClause4Update = ""
        '
        'txtOracleMaxDigit
        '
        Me.txtOracleMaxDigit.AllowCaption = False
        Me.txtOracleMaxDigit.AllowFormating = False
        Me.txtOracleMaxDigit.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtOracleMaxDigit.Authenticate = False
        Me.txtOracleMaxDigit.AuthenticateMsg = "Required data have not being entered"
        Me.txtOracleMaxDigit.AutoSeachSeperator = "///???\\\"
        Me.txtOracleMaxDigit.BackColor = System.Drawing.Color.White
        Me.txtOracleMaxDigit.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtOracleMaxDigit.BackColorLostFocus = System.Drawing.Color.White
        Me.txtOracleMaxDigit.BaseField = ""
        Me.txtOracleMaxDigit.BaseSQL4Unique = ""
        Me.txtOracleMaxDigit.BaseSQL4UniqueRestricted = ""
        Me.txtOracleMaxDigit.BaseSQL4UniqueTabbed = False
        Me.txtOracleMaxDigit.CaptionMsg = ""
        Me.txtOracleMaxDigit.Control2Change = Nothing
        Me.txtOracleMaxDigit.ControlObjectDisplayCaption = Nothing
        Me.txtOracleMaxDigit.ConvertToDisplayWord = Nothing
        Me.txtOracleMaxDigit.Currency = ""
        Me.txtOracleMaxDigit.DecryptPassword = False
        Me.txtOracleMaxDigit.dotSide = ""
        Me.txtOracleMaxDigit.EnableEnterSearch = False
        Me.txtOracleMaxDigit.EncryptPassword = False
        Me.txtOracleMaxDigit.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtOracleMaxDigit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOracleMaxDigit.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOracleMaxDigit.FontOnPassword = Nothing
        Me.txtOracleMaxDigit.FontOnUsername = Nothing
        Me.txtOracleMaxDigit.FormatString = "{0:N}"
        Me.txtOracleMaxDigit.GrdView = Nothing
        Me.txtOracleMaxDigit.HoldingFilePath = False
        Me.txtOracleMaxDigit.HoverControl = Nothing
        Me.txtOracleMaxDigit.HoverMessage = ""
        Me.txtOracleMaxDigit.HoverMessageLeave = ""
        Me.txtOracleMaxDigit.Location = New System.Drawing.Point(510, 164)
        Me.txtOracleMaxDigit.Name = "txtOracleMaxDigit"
        Me.txtOracleMaxDigit.NoClearStatus = False
        Me.txtOracleMaxDigit.PasswordCaption = "Enter Password"
        Me.txtOracleMaxDigit.SaveOnPressEnter = False
        Me.txtOracleMaxDigit.SearchAutoComplete = ""
        Me.txtOracleMaxDigit.SearchAutoCompleteAllow = False
        Me.txtOracleMaxDigit.Size = New System.Drawing.Size(40, 22)
        Me.txtOracleMaxDigit.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtOracleMaxDigit.SQLStore = ""
        Me.txtOracleMaxDigit.SQLTag = ""
        Me.txtOracleMaxDigit.TabIndex = 33
        Me.txtOracleMaxDigit.Text = "11"
        Me.txtOracleMaxDigit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtOracleMaxDigit.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtOracleMaxDigit.ToolTipBallon = True
        Me.txtOracleMaxDigit.ToolTipValue = ""
        Me.txtOracleMaxDigit.UndoCurrencyFormat = False
        Me.txtOracleMaxDigit.UseEnterKey4Tab = False
        Me.txtOracleMaxDigit.UsernameCaption = "Enter Username"
        Me.txtOracleMaxDigit.ValueErrorMsg = ""
        Me.txtOracleMaxDigit.ValueIsUnique = False
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(11, 153)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 16)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "Select Table"
        '
        'grdOracle
        '
        Me.grdOracle.AdminPower = False
        Me.grdOracle.AllowUserToAddRows = False
        Me.grdOracle.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdOracle.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdOracle.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdOracle.AutoNumberFirstRows = False
        Me.grdOracle.BackgroundColor = System.Drawing.Color.White
        Me.grdOracle.BodyGridPens = System.Drawing.Color.Black
        Me.grdOracle.CancelProcess = False
        Me.grdOracle.Caption = ""
        Me.grdOracle.CaptionColor = System.Drawing.Color.Black
        Me.grdOracle.CaptionFont = Nothing
        Me.grdOracle.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grdOracle.Column2Hide = ""
        Me.grdOracle.Column2HideOption = False
        Me.grdOracle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdOracle.ColumnNOsToOmitWhilePrinting = ""
        Me.grdOracle.CommandText = "Select sysID as SN,Carrier,UniqueNetworkID from GSMProviders order by carrier,Uni" & _
            "queNetworkID"
        Me.grdOracle.Control2Change = Nothing
        Me.grdOracle.Control2Disbable1 = Nothing
        Me.grdOracle.Control2Disbable2 = Nothing
        Me.grdOracle.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grdOracle.DefaultOrientation = NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grdOracle.DisplayGridError = False
        Me.grdOracle.DoubleClick2Act = True
        Me.grdOracle.FillControl = False
        Me.grdOracle.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grdOracle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdOracle.GridCellFont = Nothing
        Me.grdOracle.GridHeaderPen = System.Drawing.Color.Black
        Me.grdOracle.HeaderFont = Nothing
        Me.grdOracle.HoverControl = Nothing
        Me.grdOracle.HoverMessage = ""
        Me.grdOracle.HoverMessageLeave = ""
        Me.grdOracle.IsUniqueCol4WhereCluaseANumber = True
        Me.grdOracle.IsUniqueCol4WhereCluaseANumberB = True
        Me.grdOracle.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grdOracle.Labelfont = Nothing
        Me.grdOracle.LabelForeColor = System.Drawing.Color.Red
        Me.grdOracle.LabelName = ""
        Me.grdOracle.Location = New System.Drawing.Point(6, 212)
        Me.grdOracle.LocationOfPageNo = 36
        Me.grdOracle.Name = "grdOracle"
        Me.grdOracle.PrintDate = False
        Me.grdOracle.RecieptFormat = False
        Me.grdOracle.RowHeadersVisible = False
        Me.grdOracle.SelectedColumn = 0
        Me.grdOracle.SelectedRow = 0
        Me.grdOracle.SetSummaryReportAllowed = False
        Me.grdOracle.ShowEngine = False
        Me.grdOracle.ShowGridFillStatus = False
        Me.grdOracle.Size = New System.Drawing.Size(685, 322)
        Me.grdOracle.Start = False
        Me.grdOracle.TabIndex = 38
        Me.grdOracle.UniqueCol4WhereCluaseA = -12
        Me.grdOracle.UniqueCol4WhereCluaseB = -12
        Me.grdOracle.UseDataGridColorInreport = False
        Me.grdOracle.UseMyCaption = False
        Me.grdOracle.UserIDPgSp = Nothing
        '
        'cboOracleTable
        '
        Me.cboOracleTable.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboOracleTable.FormattingEnabled = True
        Me.cboOracleTable.Location = New System.Drawing.Point(145, 142)
        Me.cboOracleTable.Name = "cboOracleTable"
        Me.cboOracleTable.Size = New System.Drawing.Size(228, 26)
        Me.cboOracleTable.TabIndex = 30
        '
        'btnOracleImportData
        '
        Me.btnOracleImportData.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnOracleImportData.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnOracleImportData.AutoNumberGrid = True
        Me.btnOracleImportData.BackColor = System.Drawing.Color.White
        Me.btnOracleImportData.BackgroundImage = CType(resources.GetObject("btnOracleImportData.BackgroundImage"), System.Drawing.Image)
        Me.btnOracleImportData.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOracleImportData.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnOracleImportData.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnOracleImportData.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnOracleImportData.CanGenerate = False
        Me.btnOracleImportData.ClearAfterSaving = True
        Me.btnOracleImportData.CommandText = ""
        Me.btnOracleImportData.ControlCaption = "&Save Record"
        Me.btnOracleImportData.DeleteSQL = ""
        Me.btnOracleImportData.DeleteSQLClauseControl = Nothing
        Me.btnOracleImportData.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnOracleImportData.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOracleImportData.ForeColor = System.Drawing.Color.White
        Me.btnOracleImportData.frmContainingFunction = Nothing
        Me.btnOracleImportData.GenSQLUsingTable = ""
        Me.btnOracleImportData.GrdView = Nothing
        Me.btnOracleImportData.HistoryBook = ""
        Me.btnOracleImportData.HoverControl = Nothing
        Me.btnOracleImportData.HoverImage = Nothing
        Me.btnOracleImportData.HoverMessage = "Hit To Save/Update Record"
        Me.btnOracleImportData.HoverMessageLeave = ""
        Me.btnOracleImportData.InsertOrUpdate = False
        Me.btnOracleImportData.LeaveImage = Nothing
        Me.btnOracleImportData.Location = New System.Drawing.Point(389, 106)
        Me.btnOracleImportData.Method2InvokeAfterDelete = ""
        Me.btnOracleImportData.Method2InvokeAfterInsert = "Print_Report"
        Me.btnOracleImportData.Method2InvokeAfterUpdate = ""
        Me.btnOracleImportData.Method2InvokeOnDelete = ""
        Me.btnOracleImportData.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnOracleImportData.Method2InvokeOnUpdate = ""
        Me.btnOracleImportData.Name = "btnOracleImportData"
        Me.btnOracleImportData.ProcessStatus = ""
        Me.btnOracleImportData.ReLoadData = True
        Me.btnOracleImportData.SetButton2Standard = True
        Me.btnOracleImportData.SetCustomImage = NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnOracleImportData.ShowGridFillStatus = False
        Me.btnOracleImportData.Size = New System.Drawing.Size(108, 33)
        Me.btnOracleImportData.SQL4DataManipulation = Nothing
        Me.btnOracleImportData.TabIndex = 29
        Me.btnOracleImportData.TableName = ""
        Me.btnOracleImportData.TestB4InsertSQL = False
        Me.btnOracleImportData.Text = "Execute"
        Me.btnOracleImportData.ToolTipBallon = True
        Me.btnOracleImportData.ToolTipValue = ""
        Me.btnOracleImportData.UpdateCaption = "&Update Record"
        Me.btnOracleImportData.UserWhereClauseFromGrid4Delete = False
        Me.btnOracleImportData.UseVisualStyleBackColor = False
        Me.btnOracleImportData.WhereClause4Update = ""
        '
        'ODBC
        '
        Me.ODBC.BackColor = System.Drawing.Color.White
        Me.ODBC.BackgroundImage = My.Resources.Resources.Background_Normal
        Me.ODBC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ODBC.Controls.Add(Me.NorvinixLabel14)
        Me.ODBC.Controls.Add(Me.btnAddressODBC)
        Me.ODBC.Controls.Add(Me.Label33)
        Me.ODBC.Controls.Add(Me.txtODBCDNS)
        Me.ODBC.Controls.Add(Me.NorvinixLabel6)
        Me.ODBC.Controls.Add(Me.Label21)
        Me.ODBC.Controls.Add(Me.txtODBCZip)
        Me.ODBC.Controls.Add(Me.btnODBCStop)
        Me.ODBC.Controls.Add(Me.btnODBCFetchData)
        Me.ODBC.Controls.Add(Me.Label23)
        Me.ODBC.Controls.Add(Me.txtODBCMobileCol)
        Me.ODBC.Controls.Add(Me.btnODBCBlast)
        Me.ODBC.Controls.Add(Me.txtODBCMaxDigit)
        Me.ODBC.Controls.Add(Me.Label24)
        Me.ODBC.Controls.Add(Me.grdODBC)
        Me.ODBC.Controls.Add(Me.cboODBCTable)
        Me.ODBC.Controls.Add(Me.btnODBCImport)
        Me.ODBC.Location = New System.Drawing.Point(4, 27)
        Me.ODBC.Name = "ODBC"
        Me.ODBC.Size = New System.Drawing.Size(697, 540)
        Me.ODBC.TabIndex = 6
        Me.ODBC.Text = "ODBC"
        '
        'NorvinixLabel14
        '
        Me.NorvinixLabel14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel14.AutoSize = True
        Me.NorvinixLabel14.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel14.Interval = 100
        Me.NorvinixLabel14.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel14.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel14.Location = New System.Drawing.Point(373, 129)
        Me.NorvinixLabel14.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel14.MotionSpeed = 1
        Me.NorvinixLabel14.Name = "NorvinixLabel14"
        Me.NorvinixLabel14.Size = New System.Drawing.Size(264, 13)
        Me.NorvinixLabel14.StartLabelMotion = False
        Me.NorvinixLabel14.TabIndex = 62
        Me.NorvinixLabel14.Text = "For Direct Bulk SMS, Dbl Click column Cont. Mobile No."
        Me.NorvinixLabel14.ToolTipBallon = True
        Me.NorvinixLabel14.ToolTipValue = "For Direct Bulk SMS, Double Click column Containing Mobile Number"
        '
        'btnAddressODBC
        '
        Me.btnAddressODBC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAddressODBC.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnAddressODBC.AutoNumberGrid = True
        Me.btnAddressODBC.BackColor = System.Drawing.Color.White
        Me.btnAddressODBC.BackgroundImage = CType(resources.GetObject("btnAddressODBC.BackgroundImage"), System.Drawing.Image)
        Me.btnAddressODBC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddressODBC.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnAddressODBC.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnAddressODBC.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnAddressODBC.CanGenerate = False
        Me.btnAddressODBC.ClearAfterSaving = True
        Me.btnAddressODBC.CommandText = ""
        Me.btnAddressODBC.ControlCaption = "&Save Record"
        Me.btnAddressODBC.DeleteSQL = ""
        Me.btnAddressODBC.DeleteSQLClauseControl = Nothing
        Me.btnAddressODBC.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnAddressODBC.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddressODBC.ForeColor = System.Drawing.Color.White
        Me.btnAddressODBC.frmContainingFunction = Nothing
        Me.btnAddressODBC.GenSQLUsingTable = ""
        Me.btnAddressODBC.GrdView = Nothing
        Me.btnAddressODBC.HistoryBook = ""
        Me.btnAddressODBC.HoverControl = Nothing
        Me.btnAddressODBC.HoverImage = Nothing
        Me.btnAddressODBC.HoverMessage = "Hit To Save/Update Record"
        Me.btnAddressODBC.HoverMessageLeave = ""
        Me.btnAddressODBC.InsertOrUpdate = False
        Me.btnAddressODBC.LeaveImage = Nothing
        Me.btnAddressODBC.Location = New System.Drawing.Point(559, 54)
        Me.btnAddressODBC.Method2InvokeAfterDelete = ""
        Me.btnAddressODBC.Method2InvokeAfterInsert = "Print_Report"
        Me.btnAddressODBC.Method2InvokeAfterUpdate = ""
        Me.btnAddressODBC.Method2InvokeOnDelete = ""
        Me.btnAddressODBC.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnAddressODBC.Method2InvokeOnUpdate = ""
        Me.btnAddressODBC.Name = "btnAddressODBC"
        Me.btnAddressODBC.ProcessStatus = ""
        Me.btnAddressODBC.ReLoadData = True
        Me.btnAddressODBC.SetButton2Standard = True
        Me.btnAddressODBC.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnAddressODBC.ShowGridFillStatus = False
        Me.btnAddressODBC.Size = New System.Drawing.Size(137, 35)
        Me.btnAddressODBC.SQL4DataManipulation = Nothing
        Me.btnAddressODBC.TabIndex = 61
        Me.btnAddressODBC.TableName = ""
        Me.btnAddressODBC.TestB4InsertSQL = False
        Me.btnAddressODBC.Text = "Export 2 &Add. book"
        Me.btnAddressODBC.ToolTipBallon = True
        Me.btnAddressODBC.ToolTipValue = ""
        Me.btnAddressODBC.UpdateCaption = "&Update Record"
        Me.btnAddressODBC.UserWhereClauseFromGrid4Delete = False
        Me.btnAddressODBC.UseVisualStyleBackColor = False
        Me.btnAddressODBC.WhereClause4Update = ""
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
