Partial Class Mobile_Extractor
    Inherits BaseForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mobile_Extractor))
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.MainTab = New System.Windows.Forms.TabControl
        Me.MSExcel = New System.Windows.Forms.TabPage
        Me.chkIsExcelCSV = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.chkNoHearder = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox1 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.txtColumnRange = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtRowRange = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel16 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.NorvinixLabel15 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.NorvinixLabel8 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.btnExcel2Address = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.NorvinixLabel2 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtExcelZip = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.lblBoard = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.btnStopExcel = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnFExcel = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.ExcelMobileCol = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnBlastFromExcel = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.ExcelDigitMax = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.grdExcel = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.cboExcelSheet = New System.Windows.Forms.ComboBox
        Me.btnAddExcel = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.MSAccess = New System.Windows.Forms.TabPage
        Me.NorvinixLabel9 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.btnSaveMSAccess = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtPasswordMSAccess = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel1 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtAccessZip = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnAccessStop = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnFetchDataAccess = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.AccessMobileCol = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnBlastFromAccess = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.AccessDigitMax = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.grdAccess = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.cboAccessTable = New System.Windows.Forms.ComboBox
        Me.btnImportAccess = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.MSOutlook = New System.Windows.Forms.TabPage
        Me.NorvinixLabel10 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.btnMSOutlook = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.OutlookMobileCol = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel7 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtOutlookZip = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btOutLookData = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label39 = New System.Windows.Forms.Label
        Me.btnBlastFromOutlook = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.OutlookDigitMax = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.grdOutlook = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.SQLServer = New System.Windows.Forms.TabPage
        Me.NorvinixLabel11 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.btnAddressSQLServer = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtSQLServerHostName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtSQLServerdbName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtSQLServerPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtSQLServerUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel3 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtSQLServerZip = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnSQLServerStop = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnFetchDataSQLServer = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.SQLServerMobileCol = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnBlastFromSQLServer = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.SQLServerDigitMax = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.grdSQLServer = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.cboSQLServerTable = New System.Windows.Forms.ComboBox
        Me.btnImportSQLSERVER = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.MySQL = New System.Windows.Forms.TabPage
        Me.NorvinixLabel12 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.btnAddressMYSQL = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtMySQLHostName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtMySQLdbname = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtMySQLPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtMySQLUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel4 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtMySQLZip = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnMySQLStop = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnFetchDataMySQL = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.MySQLMobileCol = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnBlastFromMySQL = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.MySQLDigitMax = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.grdMySQL = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.cboMySQLTable = New System.Windows.Forms.ComboBox
        Me.btnImportMySQL = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Oracle = New System.Windows.Forms.TabPage
        Me.NorvinixLabel13 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.btnAddressOracle = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtOracleDbName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtOraclePassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtOracleUserName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel5 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtOracleZip = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnOracleStop = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnOracleFetchData = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtOracleMobileCol = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnBlastFromOracle = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtOracleMaxDigit = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.grdOracle = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.cboOracleTable = New System.Windows.Forms.ComboBox
        Me.btnOracleImportData = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.ODBC = New System.Windows.Forms.TabPage
        Me.NorvinixLabel14 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.btnAddressODBC = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtODBCDNS = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel6 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtODBCZip = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnODBCStop = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnODBCFetchData = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtODBCMobileCol = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnODBCBlast = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtODBCMaxDigit = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.grdODBC = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.cboODBCTable = New System.Windows.Forms.ComboBox
        Me.btnODBCImport = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.optCommas = New SMS_Blast_Tool_8._0.NorvinixRadioButton
        Me.optLines = New SMS_Blast_Tool_8._0.NorvinixRadioButton
        Me.ckhReformat = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.txtGroupID = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.cbotxtGroup = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtTextIDName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnTextImport = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.NorvinixLabel17 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.NorvinixLabel18 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTextZipName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnFetchText = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTextColName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnSaveText = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnTextBulksms = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txttextMD = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.grdText = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.MainTab.SuspendLayout()
        Me.MSExcel.SuspendLayout()
        CType(Me.grdExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MSAccess.SuspendLayout()
        CType(Me.grdAccess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MSOutlook.SuspendLayout()
        CType(Me.grdOutlook, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SQLServer.SuspendLayout()
        CType(Me.grdSQLServer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MySQL.SuspendLayout()
        CType(Me.grdMySQL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Oracle.SuspendLayout()
        CType(Me.grdOracle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ODBC.SuspendLayout()
        CType(Me.grdODBC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.grdText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainTab
        '
        Me.MainTab.Controls.Add(Me.MSExcel)
        Me.MainTab.Controls.Add(Me.MSAccess)
        Me.MainTab.Controls.Add(Me.MSOutlook)
        Me.MainTab.Controls.Add(Me.SQLServer)
        Me.MainTab.Controls.Add(Me.MySQL)
        Me.MainTab.Controls.Add(Me.Oracle)
        Me.MainTab.Controls.Add(Me.ODBC)
        Me.MainTab.Controls.Add(Me.TabPage1)
        Me.MainTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTab.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTab.Location = New System.Drawing.Point(0, 0)
        Me.MainTab.Name = "MainTab"
        Me.MainTab.SelectedIndex = 0
        Me.MainTab.Size = New System.Drawing.Size(705, 571)
        Me.MainTab.TabIndex = 0
        '
        'MSExcel
        '
        Me.MSExcel.BackColor = System.Drawing.Color.White
        Me.MSExcel.BackgroundImage = My.Resources.Resources.Background_Normal
        Me.MSExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MSExcel.Controls.Add(Me.chkIsExcelCSV)
        Me.MSExcel.Controls.Add(Me.chkNoHearder)
        Me.MSExcel.Controls.Add(Me.NorvinixCheckBox1)
        Me.MSExcel.Controls.Add(Me.NorvinixLabel16)
        Me.MSExcel.Controls.Add(Me.txtRowRange)
        Me.MSExcel.Controls.Add(Me.NorvinixLabel15)
        Me.MSExcel.Controls.Add(Me.txtColumnRange)
        Me.MSExcel.Controls.Add(Me.NorvinixLabel8)
        Me.MSExcel.Controls.Add(Me.btnExcel2Address)
        Me.MSExcel.Controls.Add(Me.NorvinixLabel2)
        Me.MSExcel.Controls.Add(Me.Label4)
        Me.MSExcel.Controls.Add(Me.txtExcelZip)
        Me.MSExcel.Controls.Add(Me.lblBoard)
        Me.MSExcel.Controls.Add(Me.btnStopExcel)
        Me.MSExcel.Controls.Add(Me.btnFExcel)
        Me.MSExcel.Controls.Add(Me.Label2)
        Me.MSExcel.Controls.Add(Me.ExcelMobileCol)
        Me.MSExcel.Controls.Add(Me.btnBlastFromExcel)
        Me.MSExcel.Controls.Add(Me.ExcelDigitMax)
        Me.MSExcel.Controls.Add(Me.Label1)
        Me.MSExcel.Controls.Add(Me.grdExcel)
        Me.MSExcel.Controls.Add(Me.cboExcelSheet)
        Me.MSExcel.Controls.Add(Me.btnAddExcel)
        Me.MSExcel.Location = New System.Drawing.Point(4, 27)
        Me.MSExcel.Name = "MSExcel"
        Me.MSExcel.Padding = New System.Windows.Forms.Padding(3)
        Me.MSExcel.Size = New System.Drawing.Size(697, 540)
        Me.MSExcel.TabIndex = 0
        Me.MSExcel.Text = "Microsoft Excel"
        '
        'chkIsExcelCSV
        '
        Me.chkIsExcelCSV.ActionControl = Nothing
        Me.chkIsExcelCSV.ActionControl1 = Nothing
        Me.chkIsExcelCSV.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkIsExcelCSV.AutoSize = True
        Me.chkIsExcelCSV.BackColor = System.Drawing.Color.Transparent
        Me.chkIsExcelCSV.CheckedLabel = ""
        Me.chkIsExcelCSV.Control2Enable1 = Nothing
        Me.chkIsExcelCSV.Control2Enable2 = Nothing
        Me.chkIsExcelCSV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIsExcelCSV.ForRadionNCheckBox = False
        Me.chkIsExcelCSV.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkIsExcelCSV.HoverControl = Nothing
        Me.chkIsExcelCSV.HoverMessage = ""
        Me.chkIsExcelCSV.HoverMessageLeave = ""
        Me.chkIsExcelCSV.Location = New System.Drawing.Point(113, 164)
        Me.chkIsExcelCSV.Name = "chkIsExcelCSV"
        Me.chkIsExcelCSV.NoClearStatus = False
        Me.chkIsExcelCSV.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkIsExcelCSV.SetOnCheckedControl1 = Nothing
        Me.chkIsExcelCSV.SetOnCheckedControl2 = Nothing
        Me.chkIsExcelCSV.SetOnCheckedTextValue = ""
        Me.chkIsExcelCSV.SetOnUnCheckedControl1 = Nothing
        Me.chkIsExcelCSV.SetOnUnCheckedControl2 = Nothing
        Me.chkIsExcelCSV.SetOnUnCheckedTextValue = ""
        Me.chkIsExcelCSV.Size = New System.Drawing.Size(85, 17)
        Me.chkIsExcelCSV.TabIndex = 20
        Me.chkIsExcelCSV.Text = "Is Excel CSV"
        Me.chkIsExcelCSV.ToolTipBallon = True
        Me.chkIsExcelCSV.ToolTipValue = ""
        Me.chkIsExcelCSV.UnCheckedLabel = ""
        Me.chkIsExcelCSV.UseEnterKey4Tab = False
        Me.chkIsExcelCSV.UseVisualStyleBackColor = True
        '
        'chkNoHearder
        '
        Me.chkNoHearder.ActionControl = Nothing
        Me.chkNoHearder.ActionControl1 = Nothing
        Me.chkNoHearder.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkNoHearder.AutoSize = True
        Me.chkNoHearder.BackColor = System.Drawing.Color.Transparent
        Me.chkNoHearder.CheckedLabel = "Header ON"
        Me.chkNoHearder.Control2Enable1 = Nothing
        Me.chkNoHearder.Control2Enable2 = Nothing
        Me.chkNoHearder.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoHearder.ForRadionNCheckBox = False
        Me.chkNoHearder.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.EnableDisableControl
        Me.chkNoHearder.HoverControl = Nothing
        Me.chkNoHearder.HoverMessage = ""
        Me.chkNoHearder.HoverMessageLeave = ""
        Me.chkNoHearder.Location = New System.Drawing.Point(6, 163)
        Me.chkNoHearder.Name = "chkNoHearder"
        Me.chkNoHearder.NoClearStatus = False
        Me.chkNoHearder.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkNoHearder.SetOnCheckedControl1 = Nothing
        Me.chkNoHearder.SetOnCheckedControl2 = Nothing
        Me.chkNoHearder.SetOnCheckedTextValue = ""
        Me.chkNoHearder.SetOnUnCheckedControl1 = Nothing
        Me.chkNoHearder.SetOnUnCheckedControl2 = Nothing
        Me.chkNoHearder.SetOnUnCheckedTextValue = ""
        Me.chkNoHearder.Size = New System.Drawing.Size(84, 17)
        Me.chkNoHearder.TabIndex = 20
        Me.chkNoHearder.Text = "Header OFF"
        Me.chkNoHearder.ToolTipBallon = True
        Me.chkNoHearder.ToolTipValue = ""
        Me.chkNoHearder.UnCheckedLabel = "Header OFF"
        Me.chkNoHearder.UseEnterKey4Tab = False
        Me.chkNoHearder.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox1
        '
        Me.NorvinixCheckBox1.ActionControl = Nothing
        Me.NorvinixCheckBox1.ActionControl1 = Nothing
        Me.NorvinixCheckBox1.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox1.AutoSize = True
        Me.NorvinixCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox1.CheckedLabel = "I know Row And Column Of The Excel Sheet"
        Me.NorvinixCheckBox1.Control2Enable1 = Me.txtColumnRange
        Me.NorvinixCheckBox1.Control2Enable2 = Me.txtRowRange
        Me.NorvinixCheckBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox1.ForRadionNCheckBox = False
        Me.NorvinixCheckBox1.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.EnableDisableControl
        Me.NorvinixCheckBox1.HoverControl = Nothing
        Me.NorvinixCheckBox1.HoverMessage = ""
        Me.NorvinixCheckBox1.HoverMessageLeave = ""
        Me.NorvinixCheckBox1.Location = New System.Drawing.Point(376, 136)
        Me.NorvinixCheckBox1.Name = "NorvinixCheckBox1"
        Me.NorvinixCheckBox1.NoClearStatus = False
        Me.NorvinixCheckBox1.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox1.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox1.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox1.Size = New System.Drawing.Size(263, 17)
        Me.NorvinixCheckBox1.TabIndex = 20
        Me.NorvinixCheckBox1.Text = "I Dont know Row And Column Of My Excel Sheet!"
        Me.NorvinixCheckBox1.ToolTipBallon = True
        Me.NorvinixCheckBox1.ToolTipValue = ""
        Me.NorvinixCheckBox1.UnCheckedLabel = "I Dont know Row And Column Of My Excel Sheet!"
        Me.NorvinixCheckBox1.UseEnterKey4Tab = False
        Me.NorvinixCheckBox1.UseVisualStyleBackColor = True
        '
        'txtColumnRange
        '
        Me.txtColumnRange.AllowCaption = False
        Me.txtColumnRange.AllowFormating = False
        Me.txtColumnRange.Authenticate = False
        Me.txtColumnRange.AuthenticateMsg = "Required data have not being entered"
        Me.txtColumnRange.AutoSeachSeperator = "///???\\\"
        Me.txtColumnRange.BackColor = System.Drawing.Color.White
        Me.txtColumnRange.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtColumnRange.BackColorLostFocus = System.Drawing.Color.White
        Me.txtColumnRange.BaseField = ""
        Me.txtColumnRange.BaseSQL4Unique = ""
        Me.txtColumnRange.BaseSQL4UniqueRestricted = ""
        Me.txtColumnRange.BaseSQL4UniqueTabbed = False
        Me.txtColumnRange.CaptionMsg = ""
        Me.txtColumnRange.Control2Change = Nothing
        Me.txtColumnRange.ControlObjectDisplayCaption = Nothing
        Me.txtColumnRange.ConvertToDisplayWord = Nothing
        Me.txtColumnRange.Currency = ""
        Me.txtColumnRange.DecryptPassword = False
        Me.txtColumnRange.dotSide = ""
        Me.txtColumnRange.Enabled = False
        Me.txtColumnRange.EnableEnterSearch = False
        Me.txtColumnRange.EncryptPassword = False
        Me.txtColumnRange.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.NumbersOnly
        Me.txtColumnRange.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColumnRange.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColumnRange.FontOnPassword = Nothing
        Me.txtColumnRange.FontOnUsername = Nothing
        Me.txtColumnRange.FormatString = "{0:N}"
        Me.txtColumnRange.GrdView = Nothing
        Me.txtColumnRange.HoldingFilePath = False
        Me.txtColumnRange.HoverControl = Nothing
        Me.txtColumnRange.HoverMessage = ""
        Me.txtColumnRange.HoverMessageLeave = ""
        Me.txtColumnRange.Location = New System.Drawing.Point(332, 104)
        Me.txtColumnRange.Name = "txtColumnRange"
        Me.txtColumnRange.NoClearStatus = False
        Me.txtColumnRange.PasswordCaption = "Enter Password"
        Me.txtColumnRange.SaveOnPressEnter = False
        Me.txtColumnRange.SearchAutoComplete = ""
        Me.txtColumnRange.SearchAutoCompleteAllow = False
        Me.txtColumnRange.Size = New System.Drawing.Size(39, 22)
        Me.txtColumnRange.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtColumnRange.SQLStore = ""
        Me.txtColumnRange.SQLTag = ""
        Me.txtColumnRange.TabIndex = 16
        Me.txtColumnRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtColumnRange.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtColumnRange.ToolTipBallon = True
        Me.txtColumnRange.ToolTipValue = ""
        Me.txtColumnRange.UndoCurrencyFormat = False
        Me.txtColumnRange.UseEnterKey4Tab = False
        Me.txtColumnRange.UsernameCaption = "Enter Username"
        Me.txtColumnRange.ValueErrorMsg = ""
        Me.txtColumnRange.ValueIsUnique = False
        '
        'txtRowRange
        '
        Me.txtRowRange.AllowCaption = False
        Me.txtRowRange.AllowFormating = False
        Me.txtRowRange.Authenticate = False
        Me.txtRowRange.AuthenticateMsg = "Required data have not being entered"
        Me.txtRowRange.AutoSeachSeperator = "///???\\\"
        Me.txtRowRange.BackColor = System.Drawing.Color.White
        Me.txtRowRange.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtRowRange.BackColorLostFocus = System.Drawing.Color.White
        Me.txtRowRange.BaseField = ""
        Me.txtRowRange.BaseSQL4Unique = ""
        Me.txtRowRange.BaseSQL4UniqueRestricted = ""
        Me.txtRowRange.BaseSQL4UniqueTabbed = False
        Me.txtRowRange.CaptionMsg = ""
        Me.txtRowRange.Control2Change = Nothing
        Me.txtRowRange.ControlObjectDisplayCaption = Nothing
        Me.txtRowRange.ConvertToDisplayWord = Nothing
        Me.txtRowRange.Currency = ""
        Me.txtRowRange.DecryptPassword = False
        Me.txtRowRange.dotSide = ""
        Me.txtRowRange.Enabled = False
        Me.txtRowRange.EnableEnterSearch = False
        Me.txtRowRange.EncryptPassword = False
        Me.txtRowRange.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.NumbersOnly
        Me.txtRowRange.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRowRange.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRowRange.FontOnPassword = Nothing
        Me.txtRowRange.FontOnUsername = Nothing
        Me.txtRowRange.FormatString = "{0:N}"
        Me.txtRowRange.GrdView = Nothing
        Me.txtRowRange.HoldingFilePath = False
        Me.txtRowRange.HoverControl = Nothing
        Me.txtRowRange.HoverMessage = ""
        Me.txtRowRange.HoverMessageLeave = ""
        Me.txtRowRange.Location = New System.Drawing.Point(332, 131)
        Me.txtRowRange.Name = "txtRowRange"
        Me.txtRowRange.NoClearStatus = False
        Me.txtRowRange.PasswordCaption = "Enter Password"
        Me.txtRowRange.SaveOnPressEnter = False
        Me.txtRowRange.SearchAutoComplete = ""
        Me.txtRowRange.SearchAutoCompleteAllow = False
        Me.txtRowRange.Size = New System.Drawing.Size(39, 22)
        Me.txtRowRange.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtRowRange.SQLStore = ""
        Me.txtRowRange.SQLTag = ""
        Me.txtRowRange.TabIndex = 18
        Me.txtRowRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRowRange.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtRowRange.ToolTipBallon = True
        Me.txtRowRange.ToolTipValue = ""
        Me.txtRowRange.UndoCurrencyFormat = False
        Me.txtRowRange.UseEnterKey4Tab = False
        Me.txtRowRange.UsernameCaption = "Enter Username"
        Me.txtRowRange.ValueErrorMsg = ""
        Me.txtRowRange.ValueIsUnique = False
        '
        'NorvinixLabel16
        '
        Me.NorvinixLabel16.AutoSize = True
        Me.NorvinixLabel16.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel16.Interval = 100
        Me.NorvinixLabel16.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel16.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel16.Location = New System.Drawing.Point(6, 132)
        Me.NorvinixLabel16.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel16.MotionSpeed = 1
        Me.NorvinixLabel16.Name = "NorvinixLabel16"
        Me.NorvinixLabel16.Size = New System.Drawing.Size(305, 13)
        Me.NorvinixLabel16.StartLabelMotion = False
        Me.NorvinixLabel16.TabIndex = 19
        Me.NorvinixLabel16.Text = "Enter possible rows you want to extract from excel worksheet"
        Me.NorvinixLabel16.ToolTipBallon = True
        Me.NorvinixLabel16.ToolTipValue = "For Direct Bulk SMS, Double Click column Containing Mobile Number"
        '
        'NorvinixLabel15
        '
        Me.NorvinixLabel15.AutoSize = True
        Me.NorvinixLabel15.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel15.Interval = 100
        Me.NorvinixLabel15.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel15.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel15.Location = New System.Drawing.Point(6, 107)
        Me.NorvinixLabel15.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel15.MotionSpeed = 1
        Me.NorvinixLabel15.Name = "NorvinixLabel15"
        Me.NorvinixLabel15.Size = New System.Drawing.Size(320, 13)
        Me.NorvinixLabel15.StartLabelMotion = False
        Me.NorvinixLabel15.TabIndex = 17
        Me.NorvinixLabel15.Text = "Enter possible columns you want to extract from excel worksheet"
        Me.NorvinixLabel15.ToolTipBallon = True
        Me.NorvinixLabel15.ToolTipValue = "For Direct Bulk SMS, Double Click column Containing Mobile Number"
        '
        'NorvinixLabel8
        '
        Me.NorvinixLabel8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel8.AutoSize = True
        Me.NorvinixLabel8.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel8.Interval = 100
        Me.NorvinixLabel8.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel8.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel8.Location = New System.Drawing.Point(374, 116)
        Me.NorvinixLabel8.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel8.MotionSpeed = 1
        Me.NorvinixLabel8.Name = "NorvinixLabel8"
        Me.NorvinixLabel8.Size = New System.Drawing.Size(264, 13)
        Me.NorvinixLabel8.StartLabelMotion = False
        Me.NorvinixLabel8.TabIndex = 15
        Me.NorvinixLabel8.Text = "For Direct Bulk SMS, Dbl Click column Cont. Mobile No."
        Me.NorvinixLabel8.ToolTipBallon = True
        Me.NorvinixLabel8.ToolTipValue = "For Direct Bulk SMS, Double Click column Containing Mobile Number"
        '
        'btnExcel2Address
        '
        Me.btnExcel2Address.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnExcel2Address.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnExcel2Address.AutoNumberGrid = True
        Me.btnExcel2Address.BackColor = System.Drawing.Color.White
        Me.btnExcel2Address.BackgroundImage = CType(resources.GetObject("btnExcel2Address.BackgroundImage"), System.Drawing.Image)
        Me.btnExcel2Address.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExcel2Address.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnExcel2Address.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnExcel2Address.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnExcel2Address.CanGenerate = False
        Me.btnExcel2Address.ClearAfterSaving = True
        Me.btnExcel2Address.CommandText = ""
        Me.btnExcel2Address.ControlCaption = "&Save Record"
        Me.btnExcel2Address.DeleteSQL = ""
        Me.btnExcel2Address.DeleteSQLClauseControl = Nothing
        Me.btnExcel2Address.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnExcel2Address.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcel2Address.ForeColor = System.Drawing.Color.White
        Me.btnExcel2Address.frmContainingFunction = Nothing
        Me.btnExcel2Address.GenSQLUsingTable = ""
        Me.btnExcel2Address.GrdView = Nothing
        Me.btnExcel2Address.HistoryBook = ""
        Me.btnExcel2Address.HoverControl = Nothing
        Me.btnExcel2Address.HoverImage = Nothing
        Me.btnExcel2Address.HoverMessage = "Hit To Save/Update Record"
        Me.btnExcel2Address.HoverMessageLeave = ""
        Me.btnExcel2Address.InsertOrUpdate = False
        Me.btnExcel2Address.LeaveImage = Nothing
        Me.btnExcel2Address.Location = New System.Drawing.Point(557, 48)
        Me.btnExcel2Address.Method2InvokeAfterDelete = ""
        Me.btnExcel2Address.Method2InvokeAfterInsert = "Print_Report"
        Me.btnExcel2Address.Method2InvokeAfterUpdate = ""
        Me.btnExcel2Address.Method2InvokeOnDelete = ""
        Me.btnExcel2Address.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnExcel2Address.Method2InvokeOnUpdate = ""
        Me.btnExcel2Address.Name = "btnExcel2Address"
        Me.btnExcel2Address.ProcessStatus = ""
        Me.btnExcel2Address.ReLoadData = True
        Me.btnExcel2Address.SetButton2Standard = True
        Me.btnExcel2Address.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnExcel2Address.ShowGridFillStatus = False
        Me.btnExcel2Address.Size = New System.Drawing.Size(137, 31)
        Me.btnExcel2Address.SQL4DataManipulation = Nothing
        Me.btnExcel2Address.TabIndex = 14
        Me.btnExcel2Address.TableName = ""
        Me.btnExcel2Address.TestB4InsertSQL = False
        Me.btnExcel2Address.Text = "Export 2 &Add. book"
        Me.btnExcel2Address.ToolTipBallon = True
        Me.btnExcel2Address.ToolTipValue = ""
        Me.btnExcel2Address.UpdateCaption = "&Update Record"
        Me.btnExcel2Address.UserWhereClauseFromGrid4Delete = False
        Me.btnExcel2Address.UseVisualStyleBackColor = False
        Me.btnExcel2Address.WhereClause4Update = ""
        '
        'NorvinixLabel2
        '
        Me.NorvinixLabel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel2.AutoSize = True
        Me.NorvinixLabel2.BackColor = System.Drawing.Color.Silver
        Me.NorvinixLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixLabel2.Interval = 100
        Me.NorvinixLabel2.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel2.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel2.Location = New System.Drawing.Point(41, 20)
        Me.NorvinixLabel2.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel2.MotionSpeed = 1
        Me.NorvinixLabel2.Name = "NorvinixLabel2"
        Me.NorvinixLabel2.Size = New System.Drawing.Size(0, 14)
        Me.NorvinixLabel2.StartLabelMotion = False
        Me.NorvinixLabel2.TabIndex = 13
        Me.NorvinixLabel2.ToolTipBallon = True
        Me.NorvinixLabel2.ToolTipValue = ""
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(374, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Enter Zip Code"
        '
        'txtExcelZip
        '
        Me.txtExcelZip.AllowCaption = False
        Me.txtExcelZip.AllowFormating = False
        Me.txtExcelZip.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtExcelZip.Authenticate = False
        Me.txtExcelZip.AuthenticateMsg = "Required data have not being entered"
        Me.txtExcelZip.AutoSeachSeperator = "///???\\\"
        Me.txtExcelZip.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtExcelZip.BackColorLostFocus = System.Drawing.Color.White
        Me.txtExcelZip.BaseField = ""
        Me.txtExcelZip.BaseSQL4Unique = ""
        Me.txtExcelZip.BaseSQL4UniqueRestricted = ""
        Me.txtExcelZip.BaseSQL4UniqueTabbed = False
        Me.txtExcelZip.CaptionMsg = ""
        Me.txtExcelZip.Control2Change = Nothing
        Me.txtExcelZip.ControlObjectDisplayCaption = Nothing
        Me.txtExcelZip.ConvertToDisplayWord = Nothing
        Me.txtExcelZip.Currency = ""
        Me.txtExcelZip.DecryptPassword = False
        Me.txtExcelZip.dotSide = ""
        Me.txtExcelZip.EnableEnterSearch = False
        Me.txtExcelZip.EncryptPassword = False
        Me.txtExcelZip.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtExcelZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcelZip.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcelZip.FontOnPassword = Nothing
        Me.txtExcelZip.FontOnUsername = Nothing
        Me.txtExcelZip.FormatString = "{0:N}"
        Me.txtExcelZip.GrdView = Nothing
        Me.txtExcelZip.HoldingFilePath = False
        Me.txtExcelZip.HoverControl = Nothing
        Me.txtExcelZip.HoverMessage = ""
        Me.txtExcelZip.HoverMessageLeave = ""
        Me.txtExcelZip.Location = New System.Drawing.Point(511, 62)
        Me.txtExcelZip.Name = "txtExcelZip"
        Me.txtExcelZip.NoClearStatus = False
        Me.txtExcelZip.PasswordCaption = "Enter Password"
        Me.txtExcelZip.SaveOnPressEnter = False
        Me.txtExcelZip.SearchAutoComplete = ""
        Me.txtExcelZip.SearchAutoCompleteAllow = False
        Me.txtExcelZip.Size = New System.Drawing.Size(40, 20)
        Me.txtExcelZip.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtExcelZip.SQLStore = ""
        Me.txtExcelZip.SQLTag = ""
        Me.txtExcelZip.TabIndex = 11
        Me.txtExcelZip.Text = "234"
        Me.txtExcelZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtExcelZip.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtExcelZip.ToolTipBallon = True
        Me.txtExcelZip.ToolTipValue = ""
        Me.txtExcelZip.UndoCurrencyFormat = False
        Me.txtExcelZip.UseEnterKey4Tab = False
        Me.txtExcelZip.UsernameCaption = "Enter Username"
        Me.txtExcelZip.ValueErrorMsg = ""
        Me.txtExcelZip.ValueIsUnique = False
        '
        'lblBoard
        '
        Me.lblBoard.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblBoard.BackColor = System.Drawing.Color.Transparent
        Me.lblBoard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBoard.Interval = 100
        Me.lblBoard.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.lblBoard.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.lblBoard.Location = New System.Drawing.Point(3, 3)
        Me.lblBoard.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.lblBoard.MotionSpeed = 1
        Me.lblBoard.Name = "lblBoard"
        Me.lblBoard.Size = New System.Drawing.Size(694, 54)
        Me.lblBoard.StartLabelMotion = False
        Me.lblBoard.TabIndex = 10
        Me.lblBoard.Text = resources.GetString("lblBoard.Text")
        Me.lblBoard.ToolTipBallon = True
        Me.lblBoard.ToolTipValue = ""
        '
        'btnStopExcel
        '
        Me.btnStopExcel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnStopExcel.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnStopExcel.AutoNumberGrid = True
        Me.btnStopExcel.BackgroundImage = CType(resources.GetObject("btnStopExcel.BackgroundImage"), System.Drawing.Image)
        Me.btnStopExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnStopExcel.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnStopExcel.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnStopExcel.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnStopExcel.CanGenerate = False
        Me.btnStopExcel.ClearAfterSaving = True
        Me.btnStopExcel.CommandText = ""
        Me.btnStopExcel.ControlCaption = "&Save Record"
        Me.btnStopExcel.DeleteSQL = ""
        Me.btnStopExcel.DeleteSQLClauseControl = Nothing
        Me.btnStopExcel.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnStopExcel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStopExcel.ForeColor = System.Drawing.Color.White
        Me.btnStopExcel.frmContainingFunction = Nothing
        Me.btnStopExcel.GenSQLUsingTable = ""
        Me.btnStopExcel.GrdView = Nothing
        Me.btnStopExcel.HistoryBook = ""
        Me.btnStopExcel.HoverControl = Nothing
        Me.btnStopExcel.HoverImage = Nothing
        Me.btnStopExcel.HoverMessage = "Hit To Close The Window"
        Me.btnStopExcel.HoverMessageLeave = ""
        Me.btnStopExcel.InsertOrUpdate = True
        Me.btnStopExcel.LeaveImage = Nothing
        Me.btnStopExcel.Location = New System.Drawing.Point(640, 155)
        Me.btnStopExcel.Method2InvokeAfterDelete = ""
        Me.btnStopExcel.Method2InvokeAfterInsert = "Print_Report"
        Me.btnStopExcel.Method2InvokeAfterUpdate = ""
        Me.btnStopExcel.Method2InvokeOnDelete = ""
        Me.btnStopExcel.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnStopExcel.Method2InvokeOnUpdate = ""
        Me.btnStopExcel.Name = "btnStopExcel"
        Me.btnStopExcel.ProcessStatus = ""
        Me.btnStopExcel.ReLoadData = True
        Me.btnStopExcel.SetButton2Standard = True
        Me.btnStopExcel.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnStopExcel.ShowGridFillStatus = False
        Me.btnStopExcel.Size = New System.Drawing.Size(53, 33)
        Me.btnStopExcel.SQL4DataManipulation = Nothing
        Me.btnStopExcel.TabIndex = 7
        Me.btnStopExcel.TableName = ""
        Me.btnStopExcel.TestB4InsertSQL = False
        Me.btnStopExcel.Text = "Stop"
        Me.btnStopExcel.ToolTipBallon = True
        Me.btnStopExcel.ToolTipValue = ""
        Me.btnStopExcel.UpdateCaption = "&Update Record"
        Me.btnStopExcel.UserWhereClauseFromGrid4Delete = False
        Me.btnStopExcel.UseVisualStyleBackColor = True
        Me.btnStopExcel.Visible = False
        Me.btnStopExcel.WhereClause4Update = ""
        '
        'btnFExcel
        '
        Me.btnFExcel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFExcel.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnFExcel.AutoNumberGrid = True
        Me.btnFExcel.BackgroundImage = CType(resources.GetObject("btnFExcel.BackgroundImage"), System.Drawing.Image)
        Me.btnFExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFExcel.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnFExcel.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnFExcel.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnFExcel.CanGenerate = False
        Me.btnFExcel.ClearAfterSaving = True
        Me.btnFExcel.CommandText = ""
        Me.btnFExcel.ControlCaption = "&Save Record"
        Me.btnFExcel.DeleteSQL = ""
        Me.btnFExcel.DeleteSQLClauseControl = Nothing
        Me.btnFExcel.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnFExcel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFExcel.ForeColor = System.Drawing.Color.White
        Me.btnFExcel.frmContainingFunction = Nothing
        Me.btnFExcel.GenSQLUsingTable = ""
        Me.btnFExcel.GrdView = Nothing
        Me.btnFExcel.HistoryBook = ""
        Me.btnFExcel.HoverControl = Nothing
        Me.btnFExcel.HoverImage = Nothing
        Me.btnFExcel.HoverMessage = "Hit To Save/Update Record"
        Me.btnFExcel.HoverMessageLeave = ""
        Me.btnFExcel.InsertOrUpdate = True
        Me.btnFExcel.LeaveImage = Nothing
        Me.btnFExcel.Location = New System.Drawing.Point(203, 155)
        Me.btnFExcel.Method2InvokeAfterDelete = ""
        Me.btnFExcel.Method2InvokeAfterInsert = "Print_Report"
        Me.btnFExcel.Method2InvokeAfterUpdate = ""
        Me.btnFExcel.Method2InvokeOnDelete = ""
        Me.btnFExcel.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnFExcel.Method2InvokeOnUpdate = ""
        Me.btnFExcel.Name = "btnFExcel"
        Me.btnFExcel.ProcessStatus = ""
        Me.btnFExcel.ReLoadData = True
        Me.btnFExcel.SetButton2Standard = True
        Me.btnFExcel.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnFExcel.ShowGridFillStatus = False
        Me.btnFExcel.Size = New System.Drawing.Size(436, 33)
        Me.btnFExcel.SQL4DataManipulation = Nothing
        Me.btnFExcel.TabIndex = 3
        Me.btnFExcel.TableName = ""
        Me.btnFExcel.TestB4InsertSQL = False
        Me.btnFExcel.Text = "Fetch Data From"
        Me.btnFExcel.ToolTipBallon = True
        Me.btnFExcel.ToolTipValue = ""
        Me.btnFExcel.UpdateCaption = "&Update Record"
        Me.btnFExcel.UserWhereClauseFromGrid4Delete = False
        Me.btnFExcel.UseVisualStyleBackColor = True
        Me.btnFExcel.WhereClause4Update = ""
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(374, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Enter max mobile digit"
        '
        'ExcelMobileCol
        '
        Me.ExcelMobileCol.AllowCaption = False
        Me.ExcelMobileCol.AllowFormating = False
        Me.ExcelMobileCol.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ExcelMobileCol.Authenticate = False
        Me.ExcelMobileCol.AuthenticateMsg = "Required data have not being entered"
        Me.ExcelMobileCol.AutoSeachSeperator = "///???\\\"
        Me.ExcelMobileCol.BackColor = System.Drawing.Color.White
        Me.ExcelMobileCol.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.ExcelMobileCol.BackColorLostFocus = System.Drawing.Color.White
        Me.ExcelMobileCol.BaseField = ""
        Me.ExcelMobileCol.BaseSQL4Unique = ""
        Me.ExcelMobileCol.BaseSQL4UniqueRestricted = ""
        Me.ExcelMobileCol.BaseSQL4UniqueTabbed = False
        Me.ExcelMobileCol.CaptionMsg = ""
        Me.ExcelMobileCol.Control2Change = Nothing
        Me.ExcelMobileCol.ControlObjectDisplayCaption = Nothing
        Me.ExcelMobileCol.ConvertToDisplayWord = Nothing
        Me.ExcelMobileCol.Currency = ""
        Me.ExcelMobileCol.DecryptPassword = False
        Me.ExcelMobileCol.dotSide = ""
        Me.ExcelMobileCol.EnableEnterSearch = False
        Me.ExcelMobileCol.EncryptPassword = False
        Me.ExcelMobileCol.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.ExcelMobileCol.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcelMobileCol.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcelMobileCol.FontOnPassword = Nothing
        Me.ExcelMobileCol.FontOnUsername = Nothing
        Me.ExcelMobileCol.FormatString = "{0:N}"
        Me.ExcelMobileCol.GrdView = Nothing
        Me.ExcelMobileCol.HoldingFilePath = False
        Me.ExcelMobileCol.HoverControl = Nothing
        Me.ExcelMobileCol.HoverMessage = ""
        Me.ExcelMobileCol.HoverMessageLeave = ""
        Me.ExcelMobileCol.Location = New System.Drawing.Point(640, 112)
        Me.ExcelMobileCol.Name = "ExcelMobileCol"
        Me.ExcelMobileCol.NoClearStatus = False
        Me.ExcelMobileCol.PasswordCaption = "Enter Password"
        Me.ExcelMobileCol.SaveOnPressEnter = False
        Me.ExcelMobileCol.SearchAutoComplete = ""
        Me.ExcelMobileCol.SearchAutoCompleteAllow = False
        Me.ExcelMobileCol.Size = New System.Drawing.Size(49, 22)
        Me.ExcelMobileCol.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.ExcelMobileCol.SQLStore = ""
        Me.ExcelMobileCol.SQLTag = ""
        Me.ExcelMobileCol.TabIndex = 5
        Me.ExcelMobileCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ExcelMobileCol.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.ExcelMobileCol.ToolTipBallon = True
        Me.ExcelMobileCol.ToolTipValue = ""
        Me.ExcelMobileCol.UndoCurrencyFormat = False
        Me.ExcelMobileCol.UseEnterKey4Tab = False
        Me.ExcelMobileCol.UsernameCaption = "Enter Username"
        Me.ExcelMobileCol.ValueErrorMsg = ""
        Me.ExcelMobileCol.ValueIsUnique = False
        '
        'btnBlastFromExcel
        '
        Me.btnBlastFromExcel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBlastFromExcel.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBlastFromExcel.AutoNumberGrid = True
        Me.btnBlastFromExcel.BackColor = System.Drawing.Color.White
        Me.btnBlastFromExcel.BackgroundImage = CType(resources.GetObject("btnBlastFromExcel.BackgroundImage"), System.Drawing.Image)
        Me.btnBlastFromExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBlastFromExcel.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnBlastFromExcel.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBlastFromExcel.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnBlastFromExcel.CanGenerate = False
        Me.btnBlastFromExcel.ClearAfterSaving = True
        Me.btnBlastFromExcel.CommandText = ""
        Me.btnBlastFromExcel.ControlCaption = "&Save Record"
        Me.btnBlastFromExcel.DeleteSQL = ""
        Me.btnBlastFromExcel.DeleteSQLClauseControl = Nothing
        Me.btnBlastFromExcel.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnBlastFromExcel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBlastFromExcel.ForeColor = System.Drawing.Color.White
        Me.btnBlastFromExcel.frmContainingFunction = Nothing
        Me.btnBlastFromExcel.GenSQLUsingTable = ""
        Me.btnBlastFromExcel.GrdView = Nothing
        Me.btnBlastFromExcel.HistoryBook = ""
        Me.btnBlastFromExcel.HoverControl = Nothing
        Me.btnBlastFromExcel.HoverImage = Nothing
        Me.btnBlastFromExcel.HoverMessage = "Hit To Save/Update Record"
        Me.btnBlastFromExcel.HoverMessageLeave = ""
        Me.btnBlastFromExcel.InsertOrUpdate = False
        Me.btnBlastFromExcel.LeaveImage = Nothing
        Me.btnBlastFromExcel.Location = New System.Drawing.Point(557, 79)
        Me.btnBlastFromExcel.Method2InvokeAfterDelete = ""
        Me.btnBlastFromExcel.Method2InvokeAfterInsert = "Print_Report"
        Me.btnBlastFromExcel.Method2InvokeAfterUpdate = ""
        Me.btnBlastFromExcel.Method2InvokeOnDelete = ""
        Me.btnBlastFromExcel.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnBlastFromExcel.Method2InvokeOnUpdate = ""
        Me.btnBlastFromExcel.Name = "btnBlastFromExcel"
        Me.btnBlastFromExcel.ProcessStatus = ""
        Me.btnBlastFromExcel.ReLoadData = True
        Me.btnBlastFromExcel.SetButton2Standard = True
        Me.btnBlastFromExcel.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnBlastFromExcel.ShowGridFillStatus = False
        Me.btnBlastFromExcel.Size = New System.Drawing.Size(137, 29)
        Me.btnBlastFromExcel.SQL4DataManipulation = Nothing
        Me.btnBlastFromExcel.TabIndex = 6
        Me.btnBlastFromExcel.TableName = ""
        Me.btnBlastFromExcel.TestB4InsertSQL = False
        Me.btnBlastFromExcel.Text = "&Send Bulk SMS"
        Me.btnBlastFromExcel.ToolTipBallon = True
        Me.btnBlastFromExcel.ToolTipValue = ""
        Me.btnBlastFromExcel.UpdateCaption = "&Update Record"
        Me.btnBlastFromExcel.UserWhereClauseFromGrid4Delete = False
        Me.btnBlastFromExcel.UseVisualStyleBackColor = False
        Me.btnBlastFromExcel.WhereClause4Update = ""
        '
        'ExcelDigitMax
        '
        Me.ExcelDigitMax.AllowCaption = False
        Me.ExcelDigitMax.AllowFormating = False
        Me.ExcelDigitMax.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ExcelDigitMax.Authenticate = False
        Me.ExcelDigitMax.AuthenticateMsg = "Required data have not being entered"
        Me.ExcelDigitMax.AutoSeachSeperator = "///???\\\"
        Me.ExcelDigitMax.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.ExcelDigitMax.BackColorLostFocus = System.Drawing.Color.White
        Me.ExcelDigitMax.BaseField = ""
        Me.ExcelDigitMax.BaseSQL4Unique = ""
        Me.ExcelDigitMax.BaseSQL4UniqueRestricted = ""
        Me.ExcelDigitMax.BaseSQL4UniqueTabbed = False
        Me.ExcelDigitMax.CaptionMsg = ""
        Me.ExcelDigitMax.Control2Change = Nothing
        Me.ExcelDigitMax.ControlObjectDisplayCaption = Nothing
        Me.ExcelDigitMax.ConvertToDisplayWord = Nothing
        Me.ExcelDigitMax.Currency = ""
        Me.ExcelDigitMax.DecryptPassword = False
        Me.ExcelDigitMax.dotSide = ""
        Me.ExcelDigitMax.EnableEnterSearch = False
        Me.ExcelDigitMax.EncryptPassword = False
        Me.ExcelDigitMax.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.ExcelDigitMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcelDigitMax.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcelDigitMax.FontOnPassword = Nothing
        Me.ExcelDigitMax.FontOnUsername = Nothing
        Me.ExcelDigitMax.FormatString = "{0:N}"
        Me.ExcelDigitMax.GrdView = Nothing
        Me.ExcelDigitMax.HoldingFilePath = False
        Me.ExcelDigitMax.HoverControl = Nothing
        Me.ExcelDigitMax.HoverMessage = ""
        Me.ExcelDigitMax.HoverMessageLeave = ""
        Me.ExcelDigitMax.Location = New System.Drawing.Point(511, 88)
        Me.ExcelDigitMax.Name = "ExcelDigitMax"
        Me.ExcelDigitMax.NoClearStatus = False
        Me.ExcelDigitMax.PasswordCaption = "Enter Password"
        Me.ExcelDigitMax.SaveOnPressEnter = False
        Me.ExcelDigitMax.SearchAutoComplete = ""
        Me.ExcelDigitMax.SearchAutoCompleteAllow = False
        Me.ExcelDigitMax.Size = New System.Drawing.Size(40, 20)
        Me.ExcelDigitMax.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.ExcelDigitMax.SQLStore = ""
        Me.ExcelDigitMax.SQLTag = ""
        Me.ExcelDigitMax.TabIndex = 4
        Me.ExcelDigitMax.Text = "11"
        Me.ExcelDigitMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ExcelDigitMax.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.ExcelDigitMax.ToolTipBallon = True
        Me.ExcelDigitMax.ToolTipValue = ""
        Me.ExcelDigitMax.UndoCurrencyFormat = False
        Me.ExcelDigitMax.UseEnterKey4Tab = False
        Me.ExcelDigitMax.UsernameCaption = "Enter Username"
        Me.ExcelDigitMax.ValueErrorMsg = ""
        Me.ExcelDigitMax.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(79, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Select Sheet"
        '
        'grdExcel
        '
        Me.grdExcel.AdminPower = False
        Me.grdExcel.AllowUserToAddRows = False
        Me.grdExcel.AllowUserToDeleteRows = False
        Me.grdExcel.AllowUserToResizeRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdExcel.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.grdExcel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdExcel.AutoNumberFirstRows = False
        Me.grdExcel.BackgroundColor = System.Drawing.Color.White
        Me.grdExcel.BodyGridPens = System.Drawing.Color.Black
        Me.grdExcel.CancelProcess = False
        Me.grdExcel.Caption = ""
        Me.grdExcel.CaptionColor = System.Drawing.Color.Black
        Me.grdExcel.CaptionFont = Nothing
        Me.grdExcel.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grdExcel.Column2Hide = ""
        Me.grdExcel.Column2HideOption = False
        Me.grdExcel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdExcel.ColumnNOsToOmitWhilePrinting = ""
        Me.grdExcel.CommandText = "Select sysID as SN,Carrier,UniqueNetworkID from GSMProviders order by carrier,Uni" & _
            "queNetworkID"
        Me.grdExcel.Control2Change = Nothing
        Me.grdExcel.Control2Disbable1 = Nothing
        Me.grdExcel.Control2Disbable2 = Nothing
        Me.grdExcel.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grdExcel.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grdExcel.DisplayGridError = False
        Me.grdExcel.DoubleClick2Act = True
        Me.grdExcel.FillControl = False
        Me.grdExcel.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grdExcel.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdExcel.GridCellFont = Nothing
        Me.grdExcel.GridHeaderPen = System.Drawing.Color.Black
        Me.grdExcel.HeaderFont = Nothing
        Me.grdExcel.HoverControl = Nothing
        Me.grdExcel.HoverMessage = ""
        Me.grdExcel.HoverMessageLeave = ""
        Me.grdExcel.IsUniqueCol4WhereCluaseANumber = True
        Me.grdExcel.IsUniqueCol4WhereCluaseANumberB = True
        Me.grdExcel.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grdExcel.Labelfont = Nothing
        Me.grdExcel.LabelForeColor = System.Drawing.Color.Red
        Me.grdExcel.LabelName = ""
        Me.grdExcel.Location = New System.Drawing.Point(2, 187)
        Me.grdExcel.LocationOfPageNo = 36
        Me.grdExcel.MultiSelect = False
        Me.grdExcel.Name = "grdExcel"
        Me.grdExcel.PrintDate = False
        Me.grdExcel.RecieptFormat = False
        Me.grdExcel.RowHeadersVisible = False
        Me.grdExcel.SelectedColumn = 0
        Me.grdExcel.SelectedRow = 0
        Me.grdExcel.SetSummaryReportAllowed = False
        Me.grdExcel.ShowEngine = False
        Me.grdExcel.ShowGridFillStatus = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
