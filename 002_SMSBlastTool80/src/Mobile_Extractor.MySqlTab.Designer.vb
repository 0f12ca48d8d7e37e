Partial Class Mobile_Extractor
    Inherits SMS_Blast_Tool_8._0.BaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mobile_Extractor))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'SQLServerDigitMax
        '
        Me.SQLServerDigitMax.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SQLServerDigitMax.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SQLServerDigitMax.FontOnPassword = Nothing
        Me.SQLServerDigitMax.FontOnUsername = Nothing
        Me.SQLServerDigitMax.FormatString = "{0:N}"
        Me.SQLServerDigitMax.GrdView = Nothing
        Me.SQLServerDigitMax.HoldingFilePath = False
        Me.SQLServerDigitMax.HoverControl = Nothing
        Me.SQLServerDigitMax.HoverMessage = ""
        Me.SQLServerDigitMax.HoverMessageLeave = ""
        Me.SQLServerDigitMax.Location = New System.Drawing.Point(517, 157)
        Me.SQLServerDigitMax.Name = "SQLServerDigitMax"
        Me.SQLServerDigitMax.NoClearStatus = False
        Me.SQLServerDigitMax.PasswordCaption = "Enter Password"
        Me.SQLServerDigitMax.SaveOnPressEnter = False
        Me.SQLServerDigitMax.SearchAutoComplete = ""
        Me.SQLServerDigitMax.SearchAutoCompleteAllow = False
        Me.SQLServerDigitMax.Size = New System.Drawing.Size(40, 22)
        Me.SQLServerDigitMax.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.SQLServerDigitMax.SQLStore = ""
        Me.SQLServerDigitMax.SQLTag = ""
        Me.SQLServerDigitMax.TabIndex = 33
        Me.SQLServerDigitMax.Text = "11"
        Me.SQLServerDigitMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SQLServerDigitMax.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.SQLServerDigitMax.ToolTipBallon = True
        Me.SQLServerDigitMax.ToolTipValue = ""
        Me.SQLServerDigitMax.UndoCurrencyFormat = False
        Me.SQLServerDigitMax.UseEnterKey4Tab = False
        Me.SQLServerDigitMax.UsernameCaption = "Enter Username"
        Me.SQLServerDigitMax.ValueErrorMsg = ""
        Me.SQLServerDigitMax.ValueIsUnique = False
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(5, 141)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 18)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Select Table"
        '
        'grdSQLServer
        '
        Me.grdSQLServer.AdminPower = False
        Me.grdSQLServer.AllowUserToAddRows = False
        Me.grdSQLServer.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdSQLServer.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.grdSQLServer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdSQLServer.AutoNumberFirstRows = False
        Me.grdSQLServer.BackgroundColor = System.Drawing.Color.White
        Me.grdSQLServer.BodyGridPens = System.Drawing.Color.Black
        Me.grdSQLServer.CancelProcess = False
        Me.grdSQLServer.Caption = ""
        Me.grdSQLServer.CaptionColor = System.Drawing.Color.Black
        Me.grdSQLServer.CaptionFont = Nothing
        Me.grdSQLServer.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grdSQLServer.Column2Hide = ""
        Me.grdSQLServer.Column2HideOption = False
        Me.grdSQLServer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSQLServer.ColumnNOsToOmitWhilePrinting = ""
        Me.grdSQLServer.CommandText = "Select sysID as SN,Carrier,UniqueNetworkID from GSMProviders order by carrier,Uni" & _
            "queNetworkID"
        Me.grdSQLServer.Control2Change = Nothing
        Me.grdSQLServer.Control2Disbable1 = Nothing
        Me.grdSQLServer.Control2Disbable2 = Nothing
        Me.grdSQLServer.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grdSQLServer.DefaultOrientation = NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grdSQLServer.DisplayGridError = False
        Me.grdSQLServer.DoubleClick2Act = True
        Me.grdSQLServer.FillControl = False
        Me.grdSQLServer.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grdSQLServer.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdSQLServer.GridCellFont = Nothing
        Me.grdSQLServer.GridHeaderPen = System.Drawing.Color.Black
        Me.grdSQLServer.HeaderFont = Nothing
        Me.grdSQLServer.HoverControl = Nothing
        Me.grdSQLServer.HoverMessage = ""
        Me.grdSQLServer.HoverMessageLeave = ""
        Me.grdSQLServer.IsUniqueCol4WhereCluaseANumber = True
        Me.grdSQLServer.IsUniqueCol4WhereCluaseANumberB = True
        Me.grdSQLServer.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grdSQLServer.Labelfont = Nothing
        Me.grdSQLServer.LabelForeColor = System.Drawing.Color.Red
        Me.grdSQLServer.LabelName = ""
        Me.grdSQLServer.Location = New System.Drawing.Point(6, 206)
        Me.grdSQLServer.LocationOfPageNo = 36
        Me.grdSQLServer.Name = "grdSQLServer"
        Me.grdSQLServer.PrintDate = False
        Me.grdSQLServer.RecieptFormat = False
        Me.grdSQLServer.RowHeadersVisible = False
        Me.grdSQLServer.SelectedColumn = 0
        Me.grdSQLServer.SelectedRow = 0
        Me.grdSQLServer.SetSummaryReportAllowed = False
        Me.grdSQLServer.ShowEngine = False
        Me.grdSQLServer.ShowGridFillStatus = False
        Me.grdSQLServer.Size = New System.Drawing.Size(685, 329)
        Me.grdSQLServer.Start = False
        Me.grdSQLServer.TabIndex = 38
        Me.grdSQLServer.UniqueCol4WhereCluaseA = -12
        Me.grdSQLServer.UniqueCol4WhereCluaseB = -12
        Me.grdSQLServer.UseDataGridColorInreport = False
        Me.grdSQLServer.UseMyCaption = False
        Me.grdSQLServer.UserIDPgSp = Nothing
        '
        'cboSQLServerTable
        '
        Me.cboSQLServerTable.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboSQLServerTable.FormattingEnabled = True
        Me.cboSQLServerTable.Location = New System.Drawing.Point(107, 138)
        Me.cboSQLServerTable.Name = "cboSQLServerTable"
        Me.cboSQLServerTable.Size = New System.Drawing.Size(266, 26)
        Me.cboSQLServerTable.TabIndex = 30
        '
        'btnImportSQLSERVER
        '
        Me.btnImportSQLSERVER.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnImportSQLSERVER.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnImportSQLSERVER.AutoNumberGrid = True
        Me.btnImportSQLSERVER.BackColor = System.Drawing.Color.White
        Me.btnImportSQLSERVER.BackgroundImage = CType(resources.GetObject("btnImportSQLSERVER.BackgroundImage"), System.Drawing.Image)
        Me.btnImportSQLSERVER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnImportSQLSERVER.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnImportSQLSERVER.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnImportSQLSERVER.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnImportSQLSERVER.CanGenerate = False
        Me.btnImportSQLSERVER.ClearAfterSaving = True
        Me.btnImportSQLSERVER.CommandText = ""
        Me.btnImportSQLSERVER.ControlCaption = "&Save Record"
        Me.btnImportSQLSERVER.DeleteSQL = ""
        Me.btnImportSQLSERVER.DeleteSQLClauseControl = Nothing
        Me.btnImportSQLSERVER.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnImportSQLSERVER.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportSQLSERVER.ForeColor = System.Drawing.Color.White
        Me.btnImportSQLSERVER.frmContainingFunction = Nothing
        Me.btnImportSQLSERVER.GenSQLUsingTable = ""
        Me.btnImportSQLSERVER.GrdView = Nothing
        Me.btnImportSQLSERVER.HistoryBook = ""
        Me.btnImportSQLSERVER.HoverControl = Nothing
        Me.btnImportSQLSERVER.HoverImage = Nothing
        Me.btnImportSQLSERVER.HoverMessage = "Hit To Save/Update Record"
        Me.btnImportSQLSERVER.HoverMessageLeave = ""
        Me.btnImportSQLSERVER.InsertOrUpdate = False
        Me.btnImportSQLSERVER.LeaveImage = Nothing
        Me.btnImportSQLSERVER.Location = New System.Drawing.Point(303, 83)
        Me.btnImportSQLSERVER.Method2InvokeAfterDelete = ""
        Me.btnImportSQLSERVER.Method2InvokeAfterInsert = "Print_Report"
        Me.btnImportSQLSERVER.Method2InvokeAfterUpdate = ""
        Me.btnImportSQLSERVER.Method2InvokeOnDelete = ""
        Me.btnImportSQLSERVER.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnImportSQLSERVER.Method2InvokeOnUpdate = ""
        Me.btnImportSQLSERVER.Name = "btnImportSQLSERVER"
        Me.btnImportSQLSERVER.ProcessStatus = ""
        Me.btnImportSQLSERVER.ReLoadData = True
        Me.btnImportSQLSERVER.SetButton2Standard = True
        Me.btnImportSQLSERVER.SetCustomImage = NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnImportSQLSERVER.ShowGridFillStatus = False
        Me.btnImportSQLSERVER.Size = New System.Drawing.Size(72, 49)
        Me.btnImportSQLSERVER.SQL4DataManipulation = Nothing
        Me.btnImportSQLSERVER.TabIndex = 29
        Me.btnImportSQLSERVER.TableName = ""
        Me.btnImportSQLSERVER.TestB4InsertSQL = False
        Me.btnImportSQLSERVER.Text = "Execute"
        Me.btnImportSQLSERVER.ToolTipBallon = True
        Me.btnImportSQLSERVER.ToolTipValue = ""
        Me.btnImportSQLSERVER.UpdateCaption = "&Update Record"
        Me.btnImportSQLSERVER.UserWhereClauseFromGrid4Delete = False
        Me.btnImportSQLSERVER.UseVisualStyleBackColor = False
        Me.btnImportSQLSERVER.WhereClause4Update = ""
        '
        'MySQL
        '
        Me.MySQL.BackColor = System.Drawing.Color.White
        Me.MySQL.BackgroundImage = My.Resources.Resources.Background_Normal
        Me.MySQL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MySQL.Controls.Add(Me.NorvinixLabel12)
        Me.MySQL.Controls.Add(Me.btnAddressMYSQL)
        Me.MySQL.Controls.Add(Me.Label29)
        Me.MySQL.Controls.Add(Me.txtMySQLHostName)
        Me.MySQL.Controls.Add(Me.Label30)
        Me.MySQL.Controls.Add(Me.txtMySQLdbname)
        Me.MySQL.Controls.Add(Me.Label31)
        Me.MySQL.Controls.Add(Me.txtMySQLPassword)
        Me.MySQL.Controls.Add(Me.Label32)
        Me.MySQL.Controls.Add(Me.txtMySQLUsername)
        Me.MySQL.Controls.Add(Me.NorvinixLabel4)
        Me.MySQL.Controls.Add(Me.Label13)
        Me.MySQL.Controls.Add(Me.txtMySQLZip)
        Me.MySQL.Controls.Add(Me.btnMySQLStop)
        Me.MySQL.Controls.Add(Me.btnFetchDataMySQL)
        Me.MySQL.Controls.Add(Me.Label15)
        Me.MySQL.Controls.Add(Me.MySQLMobileCol)
        Me.MySQL.Controls.Add(Me.btnBlastFromMySQL)
        Me.MySQL.Controls.Add(Me.MySQLDigitMax)
        Me.MySQL.Controls.Add(Me.Label16)
        Me.MySQL.Controls.Add(Me.grdMySQL)
        Me.MySQL.Controls.Add(Me.cboMySQLTable)
        Me.MySQL.Controls.Add(Me.btnImportMySQL)
        Me.MySQL.Location = New System.Drawing.Point(4, 27)
        Me.MySQL.Name = "MySQL"
        Me.MySQL.Size = New System.Drawing.Size(697, 540)
        Me.MySQL.TabIndex = 4
        Me.MySQL.Text = "MySQL"
        '
        'NorvinixLabel12
        '
        Me.NorvinixLabel12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel12.AutoSize = True
        Me.NorvinixLabel12.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel12.Interval = 100
        Me.NorvinixLabel12.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel12.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel12.Location = New System.Drawing.Point(376, 185)
        Me.NorvinixLabel12.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel12.MotionSpeed = 1
        Me.NorvinixLabel12.Name = "NorvinixLabel12"
        Me.NorvinixLabel12.Size = New System.Drawing.Size(264, 13)
        Me.NorvinixLabel12.StartLabelMotion = False
        Me.NorvinixLabel12.TabIndex = 60
        Me.NorvinixLabel12.Text = "For Direct Bulk SMS, Dbl Click column Cont. Mobile No."
        Me.NorvinixLabel12.ToolTipBallon = True
        Me.NorvinixLabel12.ToolTipValue = "For Direct Bulk SMS, Double Click column Containing Mobile Number"
        '
        'btnAddressMYSQL
        '
        Me.btnAddressMYSQL.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAddressMYSQL.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnAddressMYSQL.AutoNumberGrid = True
        Me.btnAddressMYSQL.BackColor = System.Drawing.Color.White
        Me.btnAddressMYSQL.BackgroundImage = CType(resources.GetObject("btnAddressMYSQL.BackgroundImage"), System.Drawing.Image)
        Me.btnAddressMYSQL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddressMYSQL.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnAddressMYSQL.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnAddressMYSQL.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnAddressMYSQL.CanGenerate = False
        Me.btnAddressMYSQL.ClearAfterSaving = True
        Me.btnAddressMYSQL.CommandText = ""
        Me.btnAddressMYSQL.ControlCaption = "&Save Record"
        Me.btnAddressMYSQL.DeleteSQL = ""
        Me.btnAddressMYSQL.DeleteSQLClauseControl = Nothing
        Me.btnAddressMYSQL.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnAddressMYSQL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddressMYSQL.ForeColor = System.Drawing.Color.White
        Me.btnAddressMYSQL.frmContainingFunction = Nothing
        Me.btnAddressMYSQL.GenSQLUsingTable = ""
        Me.btnAddressMYSQL.GrdView = Nothing
        Me.btnAddressMYSQL.HistoryBook = ""
        Me.btnAddressMYSQL.HoverControl = Nothing
        Me.btnAddressMYSQL.HoverImage = Nothing
        Me.btnAddressMYSQL.HoverMessage = "Hit To Save/Update Record"
        Me.btnAddressMYSQL.HoverMessageLeave = ""
        Me.btnAddressMYSQL.InsertOrUpdate = False
        Me.btnAddressMYSQL.LeaveImage = Nothing
        Me.btnAddressMYSQL.Location = New System.Drawing.Point(559, 120)
        Me.btnAddressMYSQL.Method2InvokeAfterDelete = ""
        Me.btnAddressMYSQL.Method2InvokeAfterInsert = "Print_Report"
        Me.btnAddressMYSQL.Method2InvokeAfterUpdate = ""
        Me.btnAddressMYSQL.Method2InvokeOnDelete = ""
        Me.btnAddressMYSQL.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnAddressMYSQL.Method2InvokeOnUpdate = ""
        Me.btnAddressMYSQL.Name = "btnAddressMYSQL"
        Me.btnAddressMYSQL.ProcessStatus = ""
        Me.btnAddressMYSQL.ReLoadData = True
        Me.btnAddressMYSQL.SetButton2Standard = True
        Me.btnAddressMYSQL.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnAddressMYSQL.ShowGridFillStatus = False
        Me.btnAddressMYSQL.Size = New System.Drawing.Size(137, 29)
        Me.btnAddressMYSQL.SQL4DataManipulation = Nothing
        Me.btnAddressMYSQL.TabIndex = 59
        Me.btnAddressMYSQL.TableName = ""
        Me.btnAddressMYSQL.TestB4InsertSQL = False
        Me.btnAddressMYSQL.Text = "Export 2 &Add. book"
        Me.btnAddressMYSQL.ToolTipBallon = True
        Me.btnAddressMYSQL.ToolTipValue = ""
        Me.btnAddressMYSQL.UpdateCaption = "&Update Record"
        Me.btnAddressMYSQL.UserWhereClauseFromGrid4Delete = False
        Me.btnAddressMYSQL.UseVisualStyleBackColor = False
        Me.btnAddressMYSQL.WhereClause4Update = ""
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(376, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(103, 16)
        Me.Label29.TabIndex = 58
        Me.Label29.Text = "Enter Host name"
        '
        'txtMySQLHostName
        '
        Me.txtMySQLHostName.AllowCaption = False
        Me.txtMySQLHostName.AllowFormating = False
        Me.txtMySQLHostName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtMySQLHostName.Authenticate = False
        Me.txtMySQLHostName.AuthenticateMsg = "Required data have not being entered"
        Me.txtMySQLHostName.AutoSeachSeperator = "///???\\\"
        Me.txtMySQLHostName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtMySQLHostName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMySQLHostName.BaseField = ""
        Me.txtMySQLHostName.BaseSQL4Unique = ""
        Me.txtMySQLHostName.BaseSQL4UniqueRestricted = ""
        Me.txtMySQLHostName.BaseSQL4UniqueTabbed = False
        Me.txtMySQLHostName.CaptionMsg = ""
        Me.txtMySQLHostName.Control2Change = Nothing
        Me.txtMySQLHostName.ControlObjectDisplayCaption = Nothing
        Me.txtMySQLHostName.ConvertToDisplayWord = Nothing
        Me.txtMySQLHostName.Currency = ""
        Me.txtMySQLHostName.DecryptPassword = False
        Me.txtMySQLHostName.dotSide = ""
        Me.txtMySQLHostName.EnableEnterSearch = False
        Me.txtMySQLHostName.EncryptPassword = False
        Me.txtMySQLHostName.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtMySQLHostName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLHostName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLHostName.FontOnPassword = Nothing
        Me.txtMySQLHostName.FontOnUsername = Nothing
        Me.txtMySQLHostName.FormatString = "{0:N}"
        Me.txtMySQLHostName.GrdView = Nothing
        Me.txtMySQLHostName.HoldingFilePath = False
        Me.txtMySQLHostName.HoverControl = Nothing
        Me.txtMySQLHostName.HoverMessage = ""
        Me.txtMySQLHostName.HoverMessageLeave = ""
        Me.txtMySQLHostName.Location = New System.Drawing.Point(479, 92)
        Me.txtMySQLHostName.Name = "txtMySQLHostName"
        Me.txtMySQLHostName.NoClearStatus = False
        Me.txtMySQLHostName.PasswordCaption = "Enter Password"
        Me.txtMySQLHostName.SaveOnPressEnter = False
        Me.txtMySQLHostName.SearchAutoComplete = ""
        Me.txtMySQLHostName.SearchAutoCompleteAllow = False
        Me.txtMySQLHostName.Size = New System.Drawing.Size(123, 22)
        Me.txtMySQLHostName.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtMySQLHostName.SQLStore = ""
        Me.txtMySQLHostName.SQLTag = ""
        Me.txtMySQLHostName.TabIndex = 57
        Me.txtMySQLHostName.Text = "localhost"
        Me.txtMySQLHostName.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtMySQLHostName.ToolTipBallon = True
        Me.txtMySQLHostName.ToolTipValue = ""
        Me.txtMySQLHostName.UndoCurrencyFormat = False
        Me.txtMySQLHostName.UseEnterKey4Tab = False
        Me.txtMySQLHostName.UsernameCaption = "Enter Username"
        Me.txtMySQLHostName.ValueErrorMsg = ""
        Me.txtMySQLHostName.ValueIsUnique = False
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(9, 101)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(93, 16)
        Me.Label30.TabIndex = 56
        Me.Label30.Text = "Enter DB name"
        '
        'txtMySQLdbname
        '
        Me.txtMySQLdbname.AllowCaption = False
        Me.txtMySQLdbname.AllowFormating = False
        Me.txtMySQLdbname.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtMySQLdbname.Authenticate = False
        Me.txtMySQLdbname.AuthenticateMsg = "Required data have not being entered"
        Me.txtMySQLdbname.AutoSeachSeperator = "///???\\\"
        Me.txtMySQLdbname.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtMySQLdbname.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMySQLdbname.BaseField = ""
        Me.txtMySQLdbname.BaseSQL4Unique = ""
        Me.txtMySQLdbname.BaseSQL4UniqueRestricted = ""
        Me.txtMySQLdbname.BaseSQL4UniqueTabbed = False
        Me.txtMySQLdbname.CaptionMsg = ""
        Me.txtMySQLdbname.Control2Change = Nothing
        Me.txtMySQLdbname.ControlObjectDisplayCaption = Nothing
        Me.txtMySQLdbname.ConvertToDisplayWord = Nothing
        Me.txtMySQLdbname.Currency = ""
        Me.txtMySQLdbname.DecryptPassword = False
        Me.txtMySQLdbname.dotSide = ""
        Me.txtMySQLdbname.EnableEnterSearch = False
        Me.txtMySQLdbname.EncryptPassword = False
        Me.txtMySQLdbname.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtMySQLdbname.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLdbname.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLdbname.FontOnPassword = Nothing
        Me.txtMySQLdbname.FontOnUsername = Nothing
        Me.txtMySQLdbname.FormatString = "{0:N}"
        Me.txtMySQLdbname.GrdView = Nothing
        Me.txtMySQLdbname.HoldingFilePath = False
        Me.txtMySQLdbname.HoverControl = Nothing
        Me.txtMySQLdbname.HoverMessage = ""
        Me.txtMySQLdbname.HoverMessageLeave = ""
        Me.txtMySQLdbname.Location = New System.Drawing.Point(161, 99)
        Me.txtMySQLdbname.Name = "txtMySQLdbname"
        Me.txtMySQLdbname.NoClearStatus = False
        Me.txtMySQLdbname.PasswordCaption = "Enter Password"
        Me.txtMySQLdbname.SaveOnPressEnter = False
        Me.txtMySQLdbname.SearchAutoComplete = ""
        Me.txtMySQLdbname.SearchAutoCompleteAllow = False
        Me.txtMySQLdbname.Size = New System.Drawing.Size(210, 22)
        Me.txtMySQLdbname.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtMySQLdbname.SQLStore = ""
        Me.txtMySQLdbname.SQLTag = ""
        Me.txtMySQLdbname.TabIndex = 55
        Me.txtMySQLdbname.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtMySQLdbname.ToolTipBallon = True
        Me.txtMySQLdbname.ToolTipValue = ""
        Me.txtMySQLdbname.UndoCurrencyFormat = False
        Me.txtMySQLdbname.UseEnterKey4Tab = False
        Me.txtMySQLdbname.UsernameCaption = "Enter Username"
        Me.txtMySQLdbname.ValueErrorMsg = ""
        Me.txtMySQLdbname.ValueIsUnique = False
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(376, 71)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 16)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "Enter Password"
        '
        'txtMySQLPassword
        '
        Me.txtMySQLPassword.AllowCaption = False
        Me.txtMySQLPassword.AllowFormating = False
        Me.txtMySQLPassword.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtMySQLPassword.Authenticate = False
        Me.txtMySQLPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtMySQLPassword.AutoSeachSeperator = "///???\\\"
        Me.txtMySQLPassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtMySQLPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMySQLPassword.BaseField = ""
        Me.txtMySQLPassword.BaseSQL4Unique = ""
        Me.txtMySQLPassword.BaseSQL4UniqueRestricted = ""
        Me.txtMySQLPassword.BaseSQL4UniqueTabbed = False
        Me.txtMySQLPassword.CaptionMsg = ""
        Me.txtMySQLPassword.Control2Change = Nothing
        Me.txtMySQLPassword.ControlObjectDisplayCaption = Nothing
        Me.txtMySQLPassword.ConvertToDisplayWord = Nothing
        Me.txtMySQLPassword.Currency = ""
        Me.txtMySQLPassword.DecryptPassword = False
        Me.txtMySQLPassword.dotSide = ""
        Me.txtMySQLPassword.EnableEnterSearch = False
        Me.txtMySQLPassword.EncryptPassword = False
        Me.txtMySQLPassword.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtMySQLPassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLPassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLPassword.FontOnPassword = Nothing
        Me.txtMySQLPassword.FontOnUsername = Nothing
        Me.txtMySQLPassword.FormatString = "{0:N}"
        Me.txtMySQLPassword.GrdView = Nothing
        Me.txtMySQLPassword.HoldingFilePath = False
        Me.txtMySQLPassword.HoverControl = Nothing
        Me.txtMySQLPassword.HoverMessage = ""
        Me.txtMySQLPassword.HoverMessageLeave = ""
        Me.txtMySQLPassword.Location = New System.Drawing.Point(479, 67)
        Me.txtMySQLPassword.Name = "txtMySQLPassword"
        Me.txtMySQLPassword.NoClearStatus = False
        Me.txtMySQLPassword.PasswordCaption = "Enter Password"
        Me.txtMySQLPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(38)
        Me.txtMySQLPassword.SaveOnPressEnter = False
        Me.txtMySQLPassword.SearchAutoComplete = ""
        Me.txtMySQLPassword.SearchAutoCompleteAllow = False
        Me.txtMySQLPassword.Size = New System.Drawing.Size(208, 22)
        Me.txtMySQLPassword.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtMySQLPassword.SQLStore = ""
        Me.txtMySQLPassword.SQLTag = ""
        Me.txtMySQLPassword.TabIndex = 53
        Me.txtMySQLPassword.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtMySQLPassword.ToolTipBallon = True
        Me.txtMySQLPassword.ToolTipValue = ""
        Me.txtMySQLPassword.UndoCurrencyFormat = False
        Me.txtMySQLPassword.UseEnterKey4Tab = False
        Me.txtMySQLPassword.UsernameCaption = "Enter Username"
        Me.txtMySQLPassword.ValueErrorMsg = ""
        Me.txtMySQLPassword.ValueIsUnique = False
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 73)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 16)
        Me.Label32.TabIndex = 52
        Me.Label32.Text = "Enter Username"
        '
        'txtMySQLUsername
        '
        Me.txtMySQLUsername.AllowCaption = False
        Me.txtMySQLUsername.AllowFormating = False
        Me.txtMySQLUsername.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtMySQLUsername.Authenticate = False
        Me.txtMySQLUsername.AuthenticateMsg = "Required data have not being entered"
        Me.txtMySQLUsername.AutoSeachSeperator = "///???\\\"
        Me.txtMySQLUsername.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtMySQLUsername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMySQLUsername.BaseField = ""
        Me.txtMySQLUsername.BaseSQL4Unique = ""
        Me.txtMySQLUsername.BaseSQL4UniqueRestricted = ""
        Me.txtMySQLUsername.BaseSQL4UniqueTabbed = False
        Me.txtMySQLUsername.CaptionMsg = ""
        Me.txtMySQLUsername.Control2Change = Nothing
        Me.txtMySQLUsername.ControlObjectDisplayCaption = Nothing
        Me.txtMySQLUsername.ConvertToDisplayWord = Nothing
        Me.txtMySQLUsername.Currency = ""
        Me.txtMySQLUsername.DecryptPassword = False
        Me.txtMySQLUsername.dotSide = ""
        Me.txtMySQLUsername.EnableEnterSearch = False
        Me.txtMySQLUsername.EncryptPassword = False
        Me.txtMySQLUsername.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtMySQLUsername.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLUsername.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLUsername.FontOnPassword = Nothing
        Me.txtMySQLUsername.FontOnUsername = Nothing
        Me.txtMySQLUsername.FormatString = "{0:N}"
        Me.txtMySQLUsername.GrdView = Nothing
        Me.txtMySQLUsername.HoldingFilePath = False
        Me.txtMySQLUsername.HoverControl = Nothing
        Me.txtMySQLUsername.HoverMessage = ""
        Me.txtMySQLUsername.HoverMessageLeave = ""
        Me.txtMySQLUsername.Location = New System.Drawing.Point(160, 71)
        Me.txtMySQLUsername.Name = "txtMySQLUsername"
        Me.txtMySQLUsername.NoClearStatus = False
        Me.txtMySQLUsername.PasswordCaption = "Enter Password"
        Me.txtMySQLUsername.SaveOnPressEnter = False
        Me.txtMySQLUsername.SearchAutoComplete = ""
        Me.txtMySQLUsername.SearchAutoCompleteAllow = False
        Me.txtMySQLUsername.Size = New System.Drawing.Size(210, 22)
        Me.txtMySQLUsername.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtMySQLUsername.SQLStore = ""
        Me.txtMySQLUsername.SQLTag = ""
        Me.txtMySQLUsername.TabIndex = 51
        Me.txtMySQLUsername.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtMySQLUsername.ToolTipBallon = True
        Me.txtMySQLUsername.ToolTipValue = ""
        Me.txtMySQLUsername.UndoCurrencyFormat = False
        Me.txtMySQLUsername.UseEnterKey4Tab = False
        Me.txtMySQLUsername.UsernameCaption = "Enter Username"
        Me.txtMySQLUsername.ValueErrorMsg = ""
        Me.txtMySQLUsername.ValueIsUnique = False
        '
        'NorvinixLabel4
        '
        Me.NorvinixLabel4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel4.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixLabel4.Interval = 100
        Me.NorvinixLabel4.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel4.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel4.Location = New System.Drawing.Point(5, 4)
        Me.NorvinixLabel4.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel4.MotionSpeed = 1
        Me.NorvinixLabel4.Name = "NorvinixLabel4"
        Me.NorvinixLabel4.Size = New System.Drawing.Size(691, 69)
        Me.NorvinixLabel4.StartLabelMotion = False
        Me.NorvinixLabel4.TabIndex = 42
        Me.NorvinixLabel4.Text = resources.GetString("NorvinixLabel4.Text")
        Me.NorvinixLabel4.ToolTipBallon = True
        Me.NorvinixLabel4.ToolTipValue = ""
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(376, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 16)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "Enter Zip Code"
        '
        'txtMySQLZip
        '
        Me.txtMySQLZip.AllowCaption = False
        Me.txtMySQLZip.AllowFormating = False
        Me.txtMySQLZip.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtMySQLZip.Authenticate = False
        Me.txtMySQLZip.AuthenticateMsg = "Required data have not being entered"
        Me.txtMySQLZip.AutoSeachSeperator = "///???\\\"
        Me.txtMySQLZip.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtMySQLZip.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMySQLZip.BaseField = ""
        Me.txtMySQLZip.BaseSQL4Unique = ""
        Me.txtMySQLZip.BaseSQL4UniqueRestricted = ""
        Me.txtMySQLZip.BaseSQL4UniqueTabbed = False
        Me.txtMySQLZip.CaptionMsg = ""
        Me.txtMySQLZip.Control2Change = Nothing
        Me.txtMySQLZip.ControlObjectDisplayCaption = Nothing
        Me.txtMySQLZip.ConvertToDisplayWord = Nothing
        Me.txtMySQLZip.Currency = ""
        Me.txtMySQLZip.DecryptPassword = False
        Me.txtMySQLZip.dotSide = ""
        Me.txtMySQLZip.EnableEnterSearch = False
        Me.txtMySQLZip.EncryptPassword = False
        Me.txtMySQLZip.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtMySQLZip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLZip.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLZip.FontOnPassword = Nothing
        Me.txtMySQLZip.FontOnUsername = Nothing
        Me.txtMySQLZip.FormatString = "{0:N}"
        Me.txtMySQLZip.GrdView = Nothing
        Me.txtMySQLZip.HoldingFilePath = False
        Me.txtMySQLZip.HoverControl = Nothing
        Me.txtMySQLZip.HoverMessage = ""
        Me.txtMySQLZip.HoverMessageLeave = ""
        Me.txtMySQLZip.Location = New System.Drawing.Point(512, 125)
        Me.txtMySQLZip.Name = "txtMySQLZip"
        Me.txtMySQLZip.NoClearStatus = False
        Me.txtMySQLZip.PasswordCaption = "Enter Password"
        Me.txtMySQLZip.SaveOnPressEnter = False
        Me.txtMySQLZip.SearchAutoComplete = ""
        Me.txtMySQLZip.SearchAutoCompleteAllow = False
        Me.txtMySQLZip.Size = New System.Drawing.Size(40, 22)
        Me.txtMySQLZip.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtMySQLZip.SQLStore = ""
        Me.txtMySQLZip.SQLTag = ""
        Me.txtMySQLZip.TabIndex = 40
        Me.txtMySQLZip.Text = "234"
        Me.txtMySQLZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMySQLZip.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtMySQLZip.ToolTipBallon = True
        Me.txtMySQLZip.ToolTipValue = ""
        Me.txtMySQLZip.UndoCurrencyFormat = False
        Me.txtMySQLZip.UseEnterKey4Tab = False
        Me.txtMySQLZip.UsernameCaption = "Enter Username"
        Me.txtMySQLZip.ValueErrorMsg = ""
        Me.txtMySQLZip.ValueIsUnique = False
        '
        'btnMySQLStop
        '
        Me.btnMySQLStop.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnMySQLStop.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnMySQLStop.AutoNumberGrid = True
        Me.btnMySQLStop.BackgroundImage = CType(resources.GetObject("btnMySQLStop.BackgroundImage"), System.Drawing.Image)
        Me.btnMySQLStop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMySQLStop.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnMySQLStop.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnMySQLStop.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnMySQLStop.CanGenerate = False
        Me.btnMySQLStop.ClearAfterSaving = True
        Me.btnMySQLStop.CommandText = ""
        Me.btnMySQLStop.ControlCaption = "&Save Record"
        Me.btnMySQLStop.DeleteSQL = ""
        Me.btnMySQLStop.DeleteSQLClauseControl = Nothing
        Me.btnMySQLStop.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnMySQLStop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMySQLStop.ForeColor = System.Drawing.Color.White
        Me.btnMySQLStop.frmContainingFunction = Nothing
        Me.btnMySQLStop.GenSQLUsingTable = ""
        Me.btnMySQLStop.GrdView = Nothing
        Me.btnMySQLStop.HistoryBook = ""
        Me.btnMySQLStop.HoverControl = Nothing
        Me.btnMySQLStop.HoverImage = Nothing
        Me.btnMySQLStop.HoverMessage = "Hit To Close The Window"
        Me.btnMySQLStop.HoverMessageLeave = ""
        Me.btnMySQLStop.InsertOrUpdate = True
        Me.btnMySQLStop.LeaveImage = Nothing
        Me.btnMySQLStop.Location = New System.Drawing.Point(319, 164)
        Me.btnMySQLStop.Method2InvokeAfterDelete = ""
        Me.btnMySQLStop.Method2InvokeAfterInsert = "Print_Report"
        Me.btnMySQLStop.Method2InvokeAfterUpdate = ""
        Me.btnMySQLStop.Method2InvokeOnDelete = ""
        Me.btnMySQLStop.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnMySQLStop.Method2InvokeOnUpdate = ""
        Me.btnMySQLStop.Name = "btnMySQLStop"
        Me.btnMySQLStop.ProcessStatus = ""
        Me.btnMySQLStop.ReLoadData = True
        Me.btnMySQLStop.SetButton2Standard = True
        Me.btnMySQLStop.SetCustomImage = NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnMySQLStop.ShowGridFillStatus = False
        Me.btnMySQLStop.Size = New System.Drawing.Size(52, 37)
        Me.btnMySQLStop.SQL4DataManipulation = Nothing
        Me.btnMySQLStop.TabIndex = 37
        Me.btnMySQLStop.TableName = ""
        Me.btnMySQLStop.TestB4InsertSQL = False
        Me.btnMySQLStop.Text = "Stop"
        Me.btnMySQLStop.ToolTipBallon = True
        Me.btnMySQLStop.ToolTipValue = ""
        Me.btnMySQLStop.UpdateCaption = "&Update Record"
        Me.btnMySQLStop.UserWhereClauseFromGrid4Delete = False
        Me.btnMySQLStop.UseVisualStyleBackColor = True
        Me.btnMySQLStop.Visible = False
        Me.btnMySQLStop.WhereClause4Update = ""
        '
        'btnFetchDataMySQL
        '
        Me.btnFetchDataMySQL.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFetchDataMySQL.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnFetchDataMySQL.AutoNumberGrid = True
        Me.btnFetchDataMySQL.BackgroundImage = CType(resources.GetObject("btnFetchDataMySQL.BackgroundImage"), System.Drawing.Image)
        Me.btnFetchDataMySQL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFetchDataMySQL.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnFetchDataMySQL.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnFetchDataMySQL.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnFetchDataMySQL.CanGenerate = False
        Me.btnFetchDataMySQL.ClearAfterSaving = True
        Me.btnFetchDataMySQL.CommandText = ""
        Me.btnFetchDataMySQL.ControlCaption = "&Save Record"
        Me.btnFetchDataMySQL.DeleteSQL = ""
        Me.btnFetchDataMySQL.DeleteSQLClauseControl = Nothing
        Me.btnFetchDataMySQL.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnFetchDataMySQL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFetchDataMySQL.ForeColor = System.Drawing.Color.White
        Me.btnFetchDataMySQL.frmContainingFunction = Nothing
        Me.btnFetchDataMySQL.GenSQLUsingTable = ""
        Me.btnFetchDataMySQL.GrdView = Nothing
        Me.btnFetchDataMySQL.HistoryBook = ""
        Me.btnFetchDataMySQL.HoverControl = Nothing
        Me.btnFetchDataMySQL.HoverImage = Nothing
        Me.btnFetchDataMySQL.HoverMessage = "Hit To Save/Update Record"
        Me.btnFetchDataMySQL.HoverMessageLeave = ""
        Me.btnFetchDataMySQL.InsertOrUpdate = True
        Me.btnFetchDataMySQL.LeaveImage = Nothing
        Me.btnFetchDataMySQL.Location = New System.Drawing.Point(7, 164)
        Me.btnFetchDataMySQL.Method2InvokeAfterDelete = ""
        Me.btnFetchDataMySQL.Method2InvokeAfterInsert = "Print_Report"
        Me.btnFetchDataMySQL.Method2InvokeAfterUpdate = ""
        Me.btnFetchDataMySQL.Method2InvokeOnDelete = ""
        Me.btnFetchDataMySQL.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnFetchDataMySQL.Method2InvokeOnUpdate = ""
        Me.btnFetchDataMySQL.Name = "btnFetchDataMySQL"
        Me.btnFetchDataMySQL.ProcessStatus = ""
        Me.btnFetchDataMySQL.ReLoadData = True
        Me.btnFetchDataMySQL.SetButton2Standard = True
        Me.btnFetchDataMySQL.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnFetchDataMySQL.ShowGridFillStatus = False
        Me.btnFetchDataMySQL.Size = New System.Drawing.Size(308, 37)
        Me.btnFetchDataMySQL.SQL4DataManipulation = Nothing
        Me.btnFetchDataMySQL.TabIndex = 31
        Me.btnFetchDataMySQL.TableName = ""
        Me.btnFetchDataMySQL.TestB4InsertSQL = False
        Me.btnFetchDataMySQL.Text = "Fetch Data From"
        Me.btnFetchDataMySQL.ToolTipBallon = True
        Me.btnFetchDataMySQL.ToolTipValue = ""
        Me.btnFetchDataMySQL.UpdateCaption = "&Update Record"
        Me.btnFetchDataMySQL.UserWhereClauseFromGrid4Delete = False
        Me.btnFetchDataMySQL.UseVisualStyleBackColor = True
        Me.btnFetchDataMySQL.WhereClause4Update = ""
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(376, 155)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(136, 16)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Enter max mobile digit"
        '
        'MySQLMobileCol
        '
        Me.MySQLMobileCol.AllowCaption = False
        Me.MySQLMobileCol.AllowFormating = False
        Me.MySQLMobileCol.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.MySQLMobileCol.Authenticate = False
        Me.MySQLMobileCol.AuthenticateMsg = "Required data have not being entered"
        Me.MySQLMobileCol.AutoSeachSeperator = "///???\\\"
        Me.MySQLMobileCol.BackColor = System.Drawing.Color.White
        Me.MySQLMobileCol.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.MySQLMobileCol.BackColorLostFocus = System.Drawing.Color.White
        Me.MySQLMobileCol.BaseField = ""
        Me.MySQLMobileCol.BaseSQL4Unique = ""
        Me.MySQLMobileCol.BaseSQL4UniqueRestricted = ""
        Me.MySQLMobileCol.BaseSQL4UniqueTabbed = False
        Me.MySQLMobileCol.CaptionMsg = ""
        Me.MySQLMobileCol.Control2Change = Nothing
        Me.MySQLMobileCol.ControlObjectDisplayCaption = Nothing
        Me.MySQLMobileCol.ConvertToDisplayWord = Nothing
        Me.MySQLMobileCol.Currency = ""
        Me.MySQLMobileCol.DecryptPassword = False
        Me.MySQLMobileCol.dotSide = ""
        Me.MySQLMobileCol.EnableEnterSearch = False
        Me.MySQLMobileCol.EncryptPassword = False
        Me.MySQLMobileCol.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.MySQLMobileCol.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MySQLMobileCol.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MySQLMobileCol.FontOnPassword = Nothing
        Me.MySQLMobileCol.FontOnUsername = Nothing
        Me.MySQLMobileCol.FormatString = "{0:N}"
        Me.MySQLMobileCol.GrdView = Nothing
        Me.MySQLMobileCol.HoldingFilePath = False
        Me.MySQLMobileCol.HoverControl = Nothing
        Me.MySQLMobileCol.HoverMessage = ""
        Me.MySQLMobileCol.HoverMessageLeave = ""
        Me.MySQLMobileCol.Location = New System.Drawing.Point(642, 180)
        Me.MySQLMobileCol.Name = "MySQLMobileCol"
        Me.MySQLMobileCol.NoClearStatus = False
        Me.MySQLMobileCol.PasswordCaption = "Enter Password"
        Me.MySQLMobileCol.ReadOnly = True
        Me.MySQLMobileCol.SaveOnPressEnter = False
        Me.MySQLMobileCol.SearchAutoComplete = ""
        Me.MySQLMobileCol.SearchAutoCompleteAllow = False
        Me.MySQLMobileCol.Size = New System.Drawing.Size(49, 22)
        Me.MySQLMobileCol.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.MySQLMobileCol.SQLStore = ""
        Me.MySQLMobileCol.SQLTag = ""
        Me.MySQLMobileCol.TabIndex = 34
        Me.MySQLMobileCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MySQLMobileCol.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.MySQLMobileCol.ToolTipBallon = True
        Me.MySQLMobileCol.ToolTipValue = ""
        Me.MySQLMobileCol.UndoCurrencyFormat = False
        Me.MySQLMobileCol.UseEnterKey4Tab = False
        Me.MySQLMobileCol.UsernameCaption = "Enter Username"
        Me.MySQLMobileCol.ValueErrorMsg = ""
        Me.MySQLMobileCol.ValueIsUnique = False
        '
        'btnBlastFromMySQL
        '
        Me.btnBlastFromMySQL.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBlastFromMySQL.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBlastFromMySQL.AutoNumberGrid = True
        Me.btnBlastFromMySQL.BackColor = System.Drawing.Color.White
        Me.btnBlastFromMySQL.BackgroundImage = CType(resources.GetObject("btnBlastFromMySQL.BackgroundImage"), System.Drawing.Image)
        Me.btnBlastFromMySQL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBlastFromMySQL.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnBlastFromMySQL.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBlastFromMySQL.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnBlastFromMySQL.CanGenerate = False
        Me.btnBlastFromMySQL.ClearAfterSaving = True
        Me.btnBlastFromMySQL.CommandText = ""
        Me.btnBlastFromMySQL.ControlCaption = "&Save Record"
        Me.btnBlastFromMySQL.DeleteSQL = ""
        Me.btnBlastFromMySQL.DeleteSQLClauseControl = Nothing
        Me.btnBlastFromMySQL.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnBlastFromMySQL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBlastFromMySQL.ForeColor = System.Drawing.Color.White
        Me.btnBlastFromMySQL.frmContainingFunction = Nothing
        Me.btnBlastFromMySQL.GenSQLUsingTable = ""
        Me.btnBlastFromMySQL.GrdView = Nothing
        Me.btnBlastFromMySQL.HistoryBook = ""
        Me.btnBlastFromMySQL.HoverControl = Nothing
        Me.btnBlastFromMySQL.HoverImage = Nothing
        Me.btnBlastFromMySQL.HoverMessage = "Hit To Save/Update Record"
        Me.btnBlastFromMySQL.HoverMessageLeave = ""
        Me.btnBlastFromMySQL.InsertOrUpdate = False
        Me.btnBlastFromMySQL.LeaveImage = Nothing
        Me.btnBlastFromMySQL.Location = New System.Drawing.Point(559, 152)
        Me.btnBlastFromMySQL.Method2InvokeAfterDelete = ""
        Me.btnBlastFromMySQL.Method2InvokeAfterInsert = "Print_Report"
        Me.btnBlastFromMySQL.Method2InvokeAfterUpdate = ""
        Me.btnBlastFromMySQL.Method2InvokeOnDelete = ""
        Me.btnBlastFromMySQL.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnBlastFromMySQL.Method2InvokeOnUpdate = ""
        Me.btnBlastFromMySQL.Name = "btnBlastFromMySQL"
        Me.btnBlastFromMySQL.ProcessStatus = ""
        Me.btnBlastFromMySQL.ReLoadData = True
        Me.btnBlastFromMySQL.SetButton2Standard = True
        Me.btnBlastFromMySQL.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnBlastFromMySQL.ShowGridFillStatus = False
        Me.btnBlastFromMySQL.Size = New System.Drawing.Size(137, 26)
        Me.btnBlastFromMySQL.SQL4DataManipulation = Nothing
        Me.btnBlastFromMySQL.TabIndex = 35
        Me.btnBlastFromMySQL.TableName = ""
        Me.btnBlastFromMySQL.TestB4InsertSQL = False
        Me.btnBlastFromMySQL.Text = "&Send Bulk SMS"
        Me.btnBlastFromMySQL.ToolTipBallon = True
        Me.btnBlastFromMySQL.ToolTipValue = ""
        Me.btnBlastFromMySQL.UpdateCaption = "&Update Record"
        Me.btnBlastFromMySQL.UserWhereClauseFromGrid4Delete = False
        Me.btnBlastFromMySQL.UseVisualStyleBackColor = False
        Me.btnBlastFromMySQL.WhereClause4Update = ""
        '
        'MySQLDigitMax
        '
        Me.MySQLDigitMax.AllowCaption = False
        Me.MySQLDigitMax.AllowFormating = False
        Me.MySQLDigitMax.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.MySQLDigitMax.Authenticate = False
        Me.MySQLDigitMax.AuthenticateMsg = "Required data have not being entered"
        Me.MySQLDigitMax.AutoSeachSeperator = "///???\\\"
        Me.MySQLDigitMax.BackColor = System.Drawing.Color.White
        Me.MySQLDigitMax.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.MySQLDigitMax.BackColorLostFocus = System.Drawing.Color.White
        Me.MySQLDigitMax.BaseField = ""
        Me.MySQLDigitMax.BaseSQL4Unique = ""
        Me.MySQLDigitMax.BaseSQL4UniqueRestricted = ""
        Me.MySQLDigitMax.BaseSQL4UniqueTabbed = False
        Me.MySQLDigitMax.CaptionMsg = ""
        Me.MySQLDigitMax.Control2Change = Nothing
        Me.MySQLDigitMax.ControlObjectDisplayCaption = Nothing
        Me.MySQLDigitMax.ConvertToDisplayWord = Nothing
        Me.MySQLDigitMax.Currency = ""
        Me.MySQLDigitMax.DecryptPassword = False
        Me.MySQLDigitMax.dotSide = ""
        Me.MySQLDigitMax.EnableEnterSearch = False
        Me.MySQLDigitMax.EncryptPassword = False
        Me.MySQLDigitMax.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.MySQLDigitMax.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MySQLDigitMax.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MySQLDigitMax.FontOnPassword = Nothing
        Me.MySQLDigitMax.FontOnUsername = Nothing
        Me.MySQLDigitMax.FormatString = "{0:N}"
        Me.MySQLDigitMax.GrdView = Nothing
        Me.MySQLDigitMax.HoldingFilePath = False
        Me.MySQLDigitMax.HoverControl = Nothing
        Me.MySQLDigitMax.HoverMessage = ""
        Me.MySQLDigitMax.HoverMessageLeave = ""
        Me.MySQLDigitMax.Location = New System.Drawing.Point(512, 151)
        Me.MySQLDigitMax.Name = "MySQLDigitMax"
        Me.MySQLDigitMax.NoClearStatus = False
        Me.MySQLDigitMax.PasswordCaption = "Enter Password"
        Me.MySQLDigitMax.SaveOnPressEnter = False
        Me.MySQLDigitMax.SearchAutoComplete = ""
        Me.MySQLDigitMax.SearchAutoCompleteAllow = False
        Me.MySQLDigitMax.Size = New System.Drawing.Size(40, 22)
        Me.MySQLDigitMax.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.MySQLDigitMax.SQLStore = ""
        Me.MySQLDigitMax.SQLTag = ""
        Me.MySQLDigitMax.TabIndex = 33
        Me.MySQLDigitMax.Text = "11"
        Me.MySQLDigitMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MySQLDigitMax.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.MySQLDigitMax.ToolTipBallon = True
        Me.MySQLDigitMax.ToolTipValue = ""
        Me.MySQLDigitMax.UndoCurrencyFormat = False
        Me.MySQLDigitMax.UseEnterKey4Tab = False
        Me.MySQLDigitMax.UsernameCaption = "Enter Username"
        Me.MySQLDigitMax.ValueErrorMsg = ""
        Me.MySQLDigitMax.ValueIsUnique = False
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 134)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(79, 16)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Select Table"
        '
        'grdMySQL
        '
        Me.grdMySQL.AdminPower = False
        Me.grdMySQL.AllowUserToAddRows = False
        Me.grdMySQL.AllowUserToResizeRows = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMySQL.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.grdMySQL.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdMySQL.AutoNumberFirstRows = False
        Me.grdMySQL.BackgroundColor = System.Drawing.Color.White
        Me.grdMySQL.BodyGridPens = System.Drawing.Color.Black
        Me.grdMySQL.CancelProcess = False
        Me.grdMySQL.Caption = ""
        Me.grdMySQL.CaptionColor = System.Drawing.Color.Black
        Me.grdMySQL.CaptionFont = Nothing
        Me.grdMySQL.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grdMySQL.Column2Hide = ""
        Me.grdMySQL.Column2HideOption = False
        Me.grdMySQL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMySQL.ColumnNOsToOmitWhilePrinting = ""
        Me.grdMySQL.CommandText = "Select sysID as SN,Carrier,UniqueNetworkID from GSMProviders order by carrier,Uni" & _
            "queNetworkID"
        Me.grdMySQL.Control2Change = Nothing
        Me.grdMySQL.Control2Disbable1 = Nothing
        Me.grdMySQL.Control2Disbable2 = Nothing
        Me.grdMySQL.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grdMySQL.DefaultOrientation = NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grdMySQL.DisplayGridError = False
        Me.grdMySQL.DoubleClick2Act = True
        Me.grdMySQL.FillControl = False
        Me.grdMySQL.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grdMySQL.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdMySQL.GridCellFont = Nothing
        Me.grdMySQL.GridHeaderPen = System.Drawing.Color.Black
        Me.grdMySQL.HeaderFont = Nothing
        Me.grdMySQL.HoverControl = Nothing
        Me.grdMySQL.HoverMessage = ""
        Me.grdMySQL.HoverMessageLeave = ""
        Me.grdMySQL.IsUniqueCol4WhereCluaseANumber = True
        Me.grdMySQL.IsUniqueCol4WhereCluaseANumberB = True
        Me.grdMySQL.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grdMySQL.Labelfont = Nothing
        Me.grdMySQL.LabelForeColor = System.Drawing.Color.Red
        Me.grdMySQL.LabelName = ""
        Me.grdMySQL.Location = New System.Drawing.Point(6, 204)
        Me.grdMySQL.LocationOfPageNo = 36
        Me.grdMySQL.Name = "grdMySQL"
        Me.grdMySQL.PrintDate = False
        Me.grdMySQL.RecieptFormat = False
        Me.grdMySQL.RowHeadersVisible = False
        Me.grdMySQL.SelectedColumn = 0
        Me.grdMySQL.SelectedRow = 0
        Me.grdMySQL.SetSummaryReportAllowed = False
        Me.grdMySQL.ShowEngine = False
        Me.grdMySQL.ShowGridFillStatus = False
        Me.grdMySQL.Size = New System.Drawing.Size(685, 331)
        Me.grdMySQL.Start = False
        Me.grdMySQL.TabIndex = 38
        Me.grdMySQL.UniqueCol4WhereCluaseA = -12
        Me.grdMySQL.UniqueCol4WhereCluaseB = -12
        Me.grdMySQL.UseDataGridColorInreport = False
        Me.grdMySQL.UseMyCaption = False
        Me.grdMySQL.UserIDPgSp = Nothing
        '
        'cboMySQLTable
        '
        Me.cboMySQLTable.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboMySQLTable.FormattingEnabled = True
        Me.cboMySQLTable.Location = New System.Drawing.Point(161, 128)
        Me.cboMySQLTable.Name = "cboMySQLTable"
        Me.cboMySQLTable.Size = New System.Drawing.Size(210, 26)
        Me.cboMySQLTable.TabIndex = 30
    End Sub

End Class
