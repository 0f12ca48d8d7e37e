Partial Class Mobile_Extractor
    Inherits BaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mobile_Extractor))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'txtOutlookZip
        '
        Me.txtOutlookZip.UndoCurrencyFormat = False
        Me.txtOutlookZip.UseEnterKey4Tab = False
        Me.txtOutlookZip.UsernameCaption = "Enter Username"
        Me.txtOutlookZip.ValueErrorMsg = ""
        Me.txtOutlookZip.ValueIsUnique = False
        '
        'btOutLookData
        '
        Me.btOutLookData.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btOutLookData.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btOutLookData.AutoNumberGrid = True
        Me.btOutLookData.BackgroundImage = CType(resources.GetObject("btOutLookData.BackgroundImage"), System.Drawing.Image)
        Me.btOutLookData.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btOutLookData.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btOutLookData.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btOutLookData.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btOutLookData.CanGenerate = False
        Me.btOutLookData.ClearAfterSaving = True
        Me.btOutLookData.CommandText = ""
        Me.btOutLookData.ControlCaption = "&Save Record"
        Me.btOutLookData.DeleteSQL = ""
        Me.btOutLookData.DeleteSQLClauseControl = Nothing
        Me.btOutLookData.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btOutLookData.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btOutLookData.ForeColor = System.Drawing.Color.White
        Me.btOutLookData.frmContainingFunction = Nothing
        Me.btOutLookData.GenSQLUsingTable = ""
        Me.btOutLookData.GrdView = Nothing
        Me.btOutLookData.HistoryBook = ""
        Me.btOutLookData.HoverControl = Nothing
        Me.btOutLookData.HoverImage = Nothing
        Me.btOutLookData.HoverMessage = "Hit To Save/Update Record"
        Me.btOutLookData.HoverMessageLeave = ""
        Me.btOutLookData.InsertOrUpdate = True
        Me.btOutLookData.LeaveImage = Nothing
        Me.btOutLookData.Location = New System.Drawing.Point(6, 67)
        Me.btOutLookData.Method2InvokeAfterDelete = ""
        Me.btOutLookData.Method2InvokeAfterInsert = "Print_Report"
        Me.btOutLookData.Method2InvokeAfterUpdate = ""
        Me.btOutLookData.Method2InvokeOnDelete = ""
        Me.btOutLookData.Method2InvokeOnInsert = "Perform_Generate"
        Me.btOutLookData.Method2InvokeOnUpdate = ""
        Me.btOutLookData.Name = "btOutLookData"
        Me.btOutLookData.ProcessStatus = ""
        Me.btOutLookData.ReLoadData = True
        Me.btOutLookData.SetButton2Standard = True
        Me.btOutLookData.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btOutLookData.ShowGridFillStatus = False
        Me.btOutLookData.Size = New System.Drawing.Size(324, 32)
        Me.btOutLookData.SQL4DataManipulation = Nothing
        Me.btOutLookData.TabIndex = 43
        Me.btOutLookData.TableName = ""
        Me.btOutLookData.TestB4InsertSQL = False
        Me.btOutLookData.Text = "Fetch Data From Microsoft Outlook"
        Me.btOutLookData.ToolTipBallon = True
        Me.btOutLookData.ToolTipValue = ""
        Me.btOutLookData.UpdateCaption = "&Update Record"
        Me.btOutLookData.UserWhereClauseFromGrid4Delete = False
        Me.btOutLookData.UseVisualStyleBackColor = True
        Me.btOutLookData.WhereClause4Update = ""
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(8, 109)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(136, 16)
        Me.Label39.TabIndex = 46
        Me.Label39.Text = "Enter max mobile digit"
        '
        'btnBlastFromOutlook
        '
        Me.btnBlastFromOutlook.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBlastFromOutlook.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBlastFromOutlook.AutoNumberGrid = True
        Me.btnBlastFromOutlook.BackColor = System.Drawing.Color.White
        Me.btnBlastFromOutlook.BackgroundImage = CType(resources.GetObject("btnBlastFromOutlook.BackgroundImage"), System.Drawing.Image)
        Me.btnBlastFromOutlook.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBlastFromOutlook.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnBlastFromOutlook.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBlastFromOutlook.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnBlastFromOutlook.CanGenerate = False
        Me.btnBlastFromOutlook.ClearAfterSaving = True
        Me.btnBlastFromOutlook.CommandText = ""
        Me.btnBlastFromOutlook.ControlCaption = "&Save Record"
        Me.btnBlastFromOutlook.DeleteSQL = ""
        Me.btnBlastFromOutlook.DeleteSQLClauseControl = Nothing
        Me.btnBlastFromOutlook.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnBlastFromOutlook.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBlastFromOutlook.ForeColor = System.Drawing.Color.White
        Me.btnBlastFromOutlook.frmContainingFunction = Nothing
        Me.btnBlastFromOutlook.GenSQLUsingTable = ""
        Me.btnBlastFromOutlook.GrdView = Nothing
        Me.btnBlastFromOutlook.HistoryBook = ""
        Me.btnBlastFromOutlook.HoverControl = Nothing
        Me.btnBlastFromOutlook.HoverImage = Nothing
        Me.btnBlastFromOutlook.HoverMessage = "Hit To Save/Update Record"
        Me.btnBlastFromOutlook.HoverMessageLeave = ""
        Me.btnBlastFromOutlook.InsertOrUpdate = False
        Me.btnBlastFromOutlook.LeaveImage = Nothing
        Me.btnBlastFromOutlook.Location = New System.Drawing.Point(559, 98)
        Me.btnBlastFromOutlook.Method2InvokeAfterDelete = ""
        Me.btnBlastFromOutlook.Method2InvokeAfterInsert = "Print_Report"
        Me.btnBlastFromOutlook.Method2InvokeAfterUpdate = ""
        Me.btnBlastFromOutlook.Method2InvokeOnDelete = ""
        Me.btnBlastFromOutlook.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnBlastFromOutlook.Method2InvokeOnUpdate = ""
        Me.btnBlastFromOutlook.Name = "btnBlastFromOutlook"
        Me.btnBlastFromOutlook.ProcessStatus = ""
        Me.btnBlastFromOutlook.ReLoadData = True
        Me.btnBlastFromOutlook.SetButton2Standard = True
        Me.btnBlastFromOutlook.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnBlastFromOutlook.ShowGridFillStatus = False
        Me.btnBlastFromOutlook.Size = New System.Drawing.Size(137, 35)
        Me.btnBlastFromOutlook.SQL4DataManipulation = Nothing
        Me.btnBlastFromOutlook.TabIndex = 45
        Me.btnBlastFromOutlook.TableName = ""
        Me.btnBlastFromOutlook.TestB4InsertSQL = False
        Me.btnBlastFromOutlook.Text = "&Send Bulk SMS"
        Me.btnBlastFromOutlook.ToolTipBallon = True
        Me.btnBlastFromOutlook.ToolTipValue = ""
        Me.btnBlastFromOutlook.UpdateCaption = "&Update Record"
        Me.btnBlastFromOutlook.UserWhereClauseFromGrid4Delete = False
        Me.btnBlastFromOutlook.UseVisualStyleBackColor = False
        Me.btnBlastFromOutlook.WhereClause4Update = ""
        '
        'OutlookDigitMax
        '
        Me.OutlookDigitMax.AllowCaption = False
        Me.OutlookDigitMax.AllowFormating = False
        Me.OutlookDigitMax.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OutlookDigitMax.Authenticate = False
        Me.OutlookDigitMax.AuthenticateMsg = "Required data have not being entered"
        Me.OutlookDigitMax.AutoSeachSeperator = "///???\\\"
        Me.OutlookDigitMax.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.OutlookDigitMax.BackColorLostFocus = System.Drawing.Color.White
        Me.OutlookDigitMax.BaseField = ""
        Me.OutlookDigitMax.BaseSQL4Unique = ""
        Me.OutlookDigitMax.BaseSQL4UniqueRestricted = ""
        Me.OutlookDigitMax.BaseSQL4UniqueTabbed = False
        Me.OutlookDigitMax.CaptionMsg = ""
        Me.OutlookDigitMax.Control2Change = Nothing
        Me.OutlookDigitMax.ControlObjectDisplayCaption = Nothing
        Me.OutlookDigitMax.ConvertToDisplayWord = Nothing
        Me.OutlookDigitMax.Currency = ""
        Me.OutlookDigitMax.DecryptPassword = False
        Me.OutlookDigitMax.dotSide = ""
        Me.OutlookDigitMax.EnableEnterSearch = False
        Me.OutlookDigitMax.EncryptPassword = False
        Me.OutlookDigitMax.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.OutlookDigitMax.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutlookDigitMax.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutlookDigitMax.FontOnPassword = Nothing
        Me.OutlookDigitMax.FontOnUsername = Nothing
        Me.OutlookDigitMax.FormatString = "{0:N}"
        Me.OutlookDigitMax.GrdView = Nothing
        Me.OutlookDigitMax.HoldingFilePath = False
        Me.OutlookDigitMax.HoverControl = Nothing
        Me.OutlookDigitMax.HoverMessage = ""
        Me.OutlookDigitMax.HoverMessageLeave = ""
        Me.OutlookDigitMax.Location = New System.Drawing.Point(147, 105)
        Me.OutlookDigitMax.Name = "OutlookDigitMax"
        Me.OutlookDigitMax.NoClearStatus = False
        Me.OutlookDigitMax.PasswordCaption = "Enter Password"
        Me.OutlookDigitMax.SaveOnPressEnter = False
        Me.OutlookDigitMax.SearchAutoComplete = ""
        Me.OutlookDigitMax.SearchAutoCompleteAllow = False
        Me.OutlookDigitMax.Size = New System.Drawing.Size(40, 22)
        Me.OutlookDigitMax.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.OutlookDigitMax.SQLStore = ""
        Me.OutlookDigitMax.SQLTag = ""
        Me.OutlookDigitMax.TabIndex = 44
        Me.OutlookDigitMax.Text = "11"
        Me.OutlookDigitMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OutlookDigitMax.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.OutlookDigitMax.ToolTipBallon = True
        Me.OutlookDigitMax.ToolTipValue = ""
        Me.OutlookDigitMax.UndoCurrencyFormat = False
        Me.OutlookDigitMax.UseEnterKey4Tab = False
        Me.OutlookDigitMax.UsernameCaption = "Enter Username"
        Me.OutlookDigitMax.ValueErrorMsg = ""
        Me.OutlookDigitMax.ValueIsUnique = False
        '
        'grdOutlook
        '
        Me.grdOutlook.AdminPower = False
        Me.grdOutlook.AllowUserToAddRows = False
        Me.grdOutlook.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdOutlook.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdOutlook.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdOutlook.AutoNumberFirstRows = False
        Me.grdOutlook.BackgroundColor = System.Drawing.Color.White
        Me.grdOutlook.BodyGridPens = System.Drawing.Color.Black
        Me.grdOutlook.CancelProcess = False
        Me.grdOutlook.Caption = ""
        Me.grdOutlook.CaptionColor = System.Drawing.Color.Black
        Me.grdOutlook.CaptionFont = Nothing
        Me.grdOutlook.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grdOutlook.Column2Hide = ""
        Me.grdOutlook.Column2HideOption = False
        Me.grdOutlook.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdOutlook.ColumnNOsToOmitWhilePrinting = ""
        Me.grdOutlook.CommandText = "Select sysID as SN,Carrier,UniqueNetworkID from GSMProviders order by carrier,Uni" & _
            "queNetworkID"
        Me.grdOutlook.Control2Change = Nothing
        Me.grdOutlook.Control2Disbable1 = Nothing
        Me.grdOutlook.Control2Disbable2 = Nothing
        Me.grdOutlook.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grdOutlook.DefaultOrientation = NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grdOutlook.DisplayGridError = False
        Me.grdOutlook.DoubleClick2Act = True
        Me.grdOutlook.FillControl = False
        Me.grdOutlook.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grdOutlook.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdOutlook.GridCellFont = Nothing
        Me.grdOutlook.GridHeaderPen = System.Drawing.Color.Black
        Me.grdOutlook.HeaderFont = Nothing
        Me.grdOutlook.HoverControl = Nothing
        Me.grdOutlook.HoverMessage = ""
        Me.grdOutlook.HoverMessageLeave = ""
        Me.grdOutlook.IsUniqueCol4WhereCluaseANumber = True
        Me.grdOutlook.IsUniqueCol4WhereCluaseANumberB = True
        Me.grdOutlook.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grdOutlook.Labelfont = Nothing
        Me.grdOutlook.LabelForeColor = System.Drawing.Color.Red
        Me.grdOutlook.LabelName = ""
        Me.grdOutlook.Location = New System.Drawing.Point(6, 135)
        Me.grdOutlook.LocationOfPageNo = 36
        Me.grdOutlook.Name = "grdOutlook"
        Me.grdOutlook.PrintDate = False
        Me.grdOutlook.RecieptFormat = False
        Me.grdOutlook.RowHeadersVisible = False
        Me.grdOutlook.SelectedColumn = 0
        Me.grdOutlook.SelectedRow = 0
        Me.grdOutlook.SetSummaryReportAllowed = False
        Me.grdOutlook.ShowEngine = False
        Me.grdOutlook.ShowGridFillStatus = False
        Me.grdOutlook.Size = New System.Drawing.Size(685, 400)
        Me.grdOutlook.Start = False
        Me.grdOutlook.TabIndex = 47
        Me.grdOutlook.UniqueCol4WhereCluaseA = -12
        Me.grdOutlook.UniqueCol4WhereCluaseB = -12
        Me.grdOutlook.UseDataGridColorInreport = False
        Me.grdOutlook.UseMyCaption = False
        Me.grdOutlook.UserIDPgSp = Nothing
        '
        'SQLServer
        '
        Me.SQLServer.BackColor = System.Drawing.Color.White
        Me.SQLServer.BackgroundImage = My.Resources.Resources.Background_Normal
        Me.SQLServer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SQLServer.Controls.Add(Me.NorvinixLabel11)
        Me.SQLServer.Controls.Add(Me.btnAddressSQLServer)
        Me.SQLServer.Controls.Add(Me.Label28)
        Me.SQLServer.Controls.Add(Me.txtSQLServerHostName)
        Me.SQLServer.Controls.Add(Me.Label27)
        Me.SQLServer.Controls.Add(Me.txtSQLServerdbName)
        Me.SQLServer.Controls.Add(Me.Label26)
        Me.SQLServer.Controls.Add(Me.txtSQLServerPassword)
        Me.SQLServer.Controls.Add(Me.Label25)
        Me.SQLServer.Controls.Add(Me.txtSQLServerUsername)
        Me.SQLServer.Controls.Add(Me.NorvinixLabel3)
        Me.SQLServer.Controls.Add(Me.Label9)
        Me.SQLServer.Controls.Add(Me.txtSQLServerZip)
        Me.SQLServer.Controls.Add(Me.btnSQLServerStop)
        Me.SQLServer.Controls.Add(Me.btnFetchDataSQLServer)
        Me.SQLServer.Controls.Add(Me.Label11)
        Me.SQLServer.Controls.Add(Me.SQLServerMobileCol)
        Me.SQLServer.Controls.Add(Me.btnBlastFromSQLServer)
        Me.SQLServer.Controls.Add(Me.SQLServerDigitMax)
        Me.SQLServer.Controls.Add(Me.Label12)
        Me.SQLServer.Controls.Add(Me.grdSQLServer)
        Me.SQLServer.Controls.Add(Me.cboSQLServerTable)
        Me.SQLServer.Controls.Add(Me.btnImportSQLSERVER)
        Me.SQLServer.Location = New System.Drawing.Point(4, 27)
        Me.SQLServer.Name = "SQLServer"
        Me.SQLServer.Size = New System.Drawing.Size(697, 540)
        Me.SQLServer.TabIndex = 3
        Me.SQLServer.Text = "SQL Server"
        '
        'NorvinixLabel11
        '
        Me.NorvinixLabel11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel11.AutoSize = True
        Me.NorvinixLabel11.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel11.Interval = 100
        Me.NorvinixLabel11.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel11.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel11.Location = New System.Drawing.Point(379, 186)
        Me.NorvinixLabel11.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel11.MotionSpeed = 1
        Me.NorvinixLabel11.Name = "NorvinixLabel11"
        Me.NorvinixLabel11.Size = New System.Drawing.Size(264, 13)
        Me.NorvinixLabel11.StartLabelMotion = False
        Me.NorvinixLabel11.TabIndex = 55
        Me.NorvinixLabel11.Text = "For Direct Bulk SMS, Dbl Click column Cont. Mobile No."
        Me.NorvinixLabel11.ToolTipBallon = True
        Me.NorvinixLabel11.ToolTipValue = "For Direct Bulk SMS, Double Click column Containing Mobile Number"
        '
        'btnAddressSQLServer
        '
        Me.btnAddressSQLServer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAddressSQLServer.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnAddressSQLServer.AutoNumberGrid = True
        Me.btnAddressSQLServer.BackColor = System.Drawing.Color.White
        Me.btnAddressSQLServer.BackgroundImage = CType(resources.GetObject("btnAddressSQLServer.BackgroundImage"), System.Drawing.Image)
        Me.btnAddressSQLServer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddressSQLServer.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnAddressSQLServer.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnAddressSQLServer.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnAddressSQLServer.CanGenerate = False
        Me.btnAddressSQLServer.ClearAfterSaving = True
        Me.btnAddressSQLServer.CommandText = ""
        Me.btnAddressSQLServer.ControlCaption = "&Save Record"
        Me.btnAddressSQLServer.DeleteSQL = ""
        Me.btnAddressSQLServer.DeleteSQLClauseControl = Nothing
        Me.btnAddressSQLServer.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnAddressSQLServer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddressSQLServer.ForeColor = System.Drawing.Color.White
        Me.btnAddressSQLServer.frmContainingFunction = Nothing
        Me.btnAddressSQLServer.GenSQLUsingTable = ""
        Me.btnAddressSQLServer.GrdView = Nothing
        Me.btnAddressSQLServer.HistoryBook = ""
        Me.btnAddressSQLServer.HoverControl = Nothing
        Me.btnAddressSQLServer.HoverImage = Nothing
        Me.btnAddressSQLServer.HoverMessage = "Hit To Save/Update Record"
        Me.btnAddressSQLServer.HoverMessageLeave = ""
        Me.btnAddressSQLServer.InsertOrUpdate = False
        Me.btnAddressSQLServer.LeaveImage = Nothing
        Me.btnAddressSQLServer.Location = New System.Drawing.Point(558, 126)
        Me.btnAddressSQLServer.Method2InvokeAfterDelete = ""
        Me.btnAddressSQLServer.Method2InvokeAfterInsert = "Print_Report"
        Me.btnAddressSQLServer.Method2InvokeAfterUpdate = ""
        Me.btnAddressSQLServer.Method2InvokeOnDelete = ""
        Me.btnAddressSQLServer.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnAddressSQLServer.Method2InvokeOnUpdate = ""
        Me.btnAddressSQLServer.Name = "btnAddressSQLServer"
        Me.btnAddressSQLServer.ProcessStatus = ""
        Me.btnAddressSQLServer.ReLoadData = True
        Me.btnAddressSQLServer.SetButton2Standard = True
        Me.btnAddressSQLServer.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnAddressSQLServer.ShowGridFillStatus = False
        Me.btnAddressSQLServer.Size = New System.Drawing.Size(137, 26)
        Me.btnAddressSQLServer.SQL4DataManipulation = Nothing
        Me.btnAddressSQLServer.TabIndex = 54
        Me.btnAddressSQLServer.TableName = ""
        Me.btnAddressSQLServer.TestB4InsertSQL = False
        Me.btnAddressSQLServer.Text = "Export 2 &Add. book"
        Me.btnAddressSQLServer.ToolTipBallon = True
        Me.btnAddressSQLServer.ToolTipValue = ""
        Me.btnAddressSQLServer.UpdateCaption = "&Update Record"
        Me.btnAddressSQLServer.UserWhereClauseFromGrid4Delete = False
        Me.btnAddressSQLServer.UseVisualStyleBackColor = False
        Me.btnAddressSQLServer.WhereClause4Update = ""
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(380, 107)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(103, 16)
        Me.Label28.TabIndex = 50
        Me.Label28.Text = "Enter Host name"
        '
        'txtSQLServerHostName
        '
        Me.txtSQLServerHostName.AllowCaption = False
        Me.txtSQLServerHostName.AllowFormating = False
        Me.txtSQLServerHostName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSQLServerHostName.Authenticate = False
        Me.txtSQLServerHostName.AuthenticateMsg = "Required data have not being entered"
        Me.txtSQLServerHostName.AutoSeachSeperator = "///???\\\"
        Me.txtSQLServerHostName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSQLServerHostName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSQLServerHostName.BaseField = ""
        Me.txtSQLServerHostName.BaseSQL4Unique = ""
        Me.txtSQLServerHostName.BaseSQL4UniqueRestricted = ""
        Me.txtSQLServerHostName.BaseSQL4UniqueTabbed = False
        Me.txtSQLServerHostName.CaptionMsg = ""
        Me.txtSQLServerHostName.Control2Change = Nothing
        Me.txtSQLServerHostName.ControlObjectDisplayCaption = Nothing
        Me.txtSQLServerHostName.ConvertToDisplayWord = Nothing
        Me.txtSQLServerHostName.Currency = ""
        Me.txtSQLServerHostName.DecryptPassword = False
        Me.txtSQLServerHostName.dotSide = ""
        Me.txtSQLServerHostName.EnableEnterSearch = False
        Me.txtSQLServerHostName.EncryptPassword = False
        Me.txtSQLServerHostName.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSQLServerHostName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQLServerHostName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQLServerHostName.FontOnPassword = Nothing
        Me.txtSQLServerHostName.FontOnUsername = Nothing
        Me.txtSQLServerHostName.FormatString = "{0:N}"
        Me.txtSQLServerHostName.GrdView = Nothing
        Me.txtSQLServerHostName.HoldingFilePath = False
        Me.txtSQLServerHostName.HoverControl = Nothing
        Me.txtSQLServerHostName.HoverMessage = ""
        Me.txtSQLServerHostName.HoverMessageLeave = ""
        Me.txtSQLServerHostName.Location = New System.Drawing.Point(517, 102)
        Me.txtSQLServerHostName.Name = "txtSQLServerHostName"
        Me.txtSQLServerHostName.NoClearStatus = False
        Me.txtSQLServerHostName.PasswordCaption = "Enter Password"
        Me.txtSQLServerHostName.SaveOnPressEnter = False
        Me.txtSQLServerHostName.SearchAutoComplete = ""
        Me.txtSQLServerHostName.SearchAutoCompleteAllow = False
        Me.txtSQLServerHostName.Size = New System.Drawing.Size(174, 22)
        Me.txtSQLServerHostName.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSQLServerHostName.SQLStore = ""
        Me.txtSQLServerHostName.SQLTag = ""
        Me.txtSQLServerHostName.TabIndex = 49
        Me.txtSQLServerHostName.Text = "localhost"
        Me.txtSQLServerHostName.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSQLServerHostName.ToolTipBallon = True
        Me.txtSQLServerHostName.ToolTipValue = ""
        Me.txtSQLServerHostName.UndoCurrencyFormat = False
        Me.txtSQLServerHostName.UseEnterKey4Tab = False
        Me.txtSQLServerHostName.UsernameCaption = "Enter Username"
        Me.txtSQLServerHostName.ValueErrorMsg = ""
        Me.txtSQLServerHostName.ValueIsUnique = False
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 112)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(93, 16)
        Me.Label27.TabIndex = 48
        Me.Label27.Text = "Enter DB name"
        '
        'txtSQLServerdbName
        '
        Me.txtSQLServerdbName.AllowCaption = False
        Me.txtSQLServerdbName.AllowFormating = False
        Me.txtSQLServerdbName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSQLServerdbName.Authenticate = False
        Me.txtSQLServerdbName.AuthenticateMsg = "Required data have not being entered"
        Me.txtSQLServerdbName.AutoSeachSeperator = "///???\\\"
        Me.txtSQLServerdbName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSQLServerdbName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSQLServerdbName.BaseField = ""
        Me.txtSQLServerdbName.BaseSQL4Unique = ""
        Me.txtSQLServerdbName.BaseSQL4UniqueRestricted = ""
        Me.txtSQLServerdbName.BaseSQL4UniqueTabbed = False
        Me.txtSQLServerdbName.CaptionMsg = ""
        Me.txtSQLServerdbName.Control2Change = Nothing
        Me.txtSQLServerdbName.ControlObjectDisplayCaption = Nothing
        Me.txtSQLServerdbName.ConvertToDisplayWord = Nothing
        Me.txtSQLServerdbName.Currency = ""
        Me.txtSQLServerdbName.DecryptPassword = False
        Me.txtSQLServerdbName.dotSide = ""
        Me.txtSQLServerdbName.EnableEnterSearch = False
        Me.txtSQLServerdbName.EncryptPassword = False
        Me.txtSQLServerdbName.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSQLServerdbName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQLServerdbName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQLServerdbName.FontOnPassword = Nothing
        Me.txtSQLServerdbName.FontOnUsername = Nothing
        Me.txtSQLServerdbName.FormatString = "{0:N}"
        Me.txtSQLServerdbName.GrdView = Nothing
        Me.txtSQLServerdbName.HoldingFilePath = False
        Me.txtSQLServerdbName.HoverControl = Nothing
        Me.txtSQLServerdbName.HoverMessage = ""
        Me.txtSQLServerdbName.HoverMessageLeave = ""
        Me.txtSQLServerdbName.Location = New System.Drawing.Point(107, 110)
        Me.txtSQLServerdbName.Name = "txtSQLServerdbName"
        Me.txtSQLServerdbName.NoClearStatus = False
        Me.txtSQLServerdbName.PasswordCaption = "Enter Password"
        Me.txtSQLServerdbName.SaveOnPressEnter = False
        Me.txtSQLServerdbName.SearchAutoComplete = ""
        Me.txtSQLServerdbName.SearchAutoCompleteAllow = False
        Me.txtSQLServerdbName.Size = New System.Drawing.Size(195, 22)
        Me.txtSQLServerdbName.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSQLServerdbName.SQLStore = ""
        Me.txtSQLServerdbName.SQLTag = ""
        Me.txtSQLServerdbName.TabIndex = 47
        Me.txtSQLServerdbName.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSQLServerdbName.ToolTipBallon = True
        Me.txtSQLServerdbName.ToolTipValue = ""
        Me.txtSQLServerdbName.UndoCurrencyFormat = False
        Me.txtSQLServerdbName.UseEnterKey4Tab = False
        Me.txtSQLServerdbName.UsernameCaption = "Enter Username"
        Me.txtSQLServerdbName.ValueErrorMsg = ""
        Me.txtSQLServerdbName.ValueIsUnique = False
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(380, 81)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(97, 16)
        Me.Label26.TabIndex = 46
        Me.Label26.Text = "Enter Password"
        '
        'txtSQLServerPassword
        '
        Me.txtSQLServerPassword.AllowCaption = False
        Me.txtSQLServerPassword.AllowFormating = False
        Me.txtSQLServerPassword.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSQLServerPassword.Authenticate = False
        Me.txtSQLServerPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtSQLServerPassword.AutoSeachSeperator = "///???\\\"
        Me.txtSQLServerPassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSQLServerPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSQLServerPassword.BaseField = ""
        Me.txtSQLServerPassword.BaseSQL4Unique = ""
        Me.txtSQLServerPassword.BaseSQL4UniqueRestricted = ""
        Me.txtSQLServerPassword.BaseSQL4UniqueTabbed = False
        Me.txtSQLServerPassword.CaptionMsg = ""
        Me.txtSQLServerPassword.Control2Change = Nothing
        Me.txtSQLServerPassword.ControlObjectDisplayCaption = Nothing
        Me.txtSQLServerPassword.ConvertToDisplayWord = Nothing
        Me.txtSQLServerPassword.Currency = ""
        Me.txtSQLServerPassword.DecryptPassword = False
        Me.txtSQLServerPassword.dotSide = ""
        Me.txtSQLServerPassword.EnableEnterSearch = False
        Me.txtSQLServerPassword.EncryptPassword = False
        Me.txtSQLServerPassword.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSQLServerPassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQLServerPassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQLServerPassword.FontOnPassword = Nothing
        Me.txtSQLServerPassword.FontOnUsername = Nothing
        Me.txtSQLServerPassword.FormatString = "{0:N}"
        Me.txtSQLServerPassword.GrdView = Nothing
        Me.txtSQLServerPassword.HoldingFilePath = False
        Me.txtSQLServerPassword.HoverControl = Nothing
        Me.txtSQLServerPassword.HoverMessage = ""
        Me.txtSQLServerPassword.HoverMessageLeave = ""
        Me.txtSQLServerPassword.Location = New System.Drawing.Point(517, 77)
        Me.txtSQLServerPassword.Name = "txtSQLServerPassword"
        Me.txtSQLServerPassword.NoClearStatus = False
        Me.txtSQLServerPassword.PasswordCaption = "Enter Password"
        Me.txtSQLServerPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(38)
        Me.txtSQLServerPassword.SaveOnPressEnter = False
        Me.txtSQLServerPassword.SearchAutoComplete = ""
        Me.txtSQLServerPassword.SearchAutoCompleteAllow = False
        Me.txtSQLServerPassword.Size = New System.Drawing.Size(174, 22)
        Me.txtSQLServerPassword.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSQLServerPassword.SQLStore = ""
        Me.txtSQLServerPassword.SQLTag = ""
        Me.txtSQLServerPassword.TabIndex = 45
        Me.txtSQLServerPassword.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSQLServerPassword.ToolTipBallon = True
        Me.txtSQLServerPassword.ToolTipValue = ""
        Me.txtSQLServerPassword.UndoCurrencyFormat = False
        Me.txtSQLServerPassword.UseEnterKey4Tab = False
        Me.txtSQLServerPassword.UsernameCaption = "Enter Username"
        Me.txtSQLServerPassword.ValueErrorMsg = ""
        Me.txtSQLServerPassword.ValueIsUnique = False
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 85)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 16)
        Me.Label25.TabIndex = 44
        Me.Label25.Text = "Enter Username"
        '
        'txtSQLServerUsername
        '
        Me.txtSQLServerUsername.AllowCaption = False
        Me.txtSQLServerUsername.AllowFormating = False
        Me.txtSQLServerUsername.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSQLServerUsername.Authenticate = False
        Me.txtSQLServerUsername.AuthenticateMsg = "Required data have not being entered"
        Me.txtSQLServerUsername.AutoSeachSeperator = "///???\\\"
        Me.txtSQLServerUsername.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSQLServerUsername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSQLServerUsername.BaseField = ""
        Me.txtSQLServerUsername.BaseSQL4Unique = ""
        Me.txtSQLServerUsername.BaseSQL4UniqueRestricted = ""
        Me.txtSQLServerUsername.BaseSQL4UniqueTabbed = False
        Me.txtSQLServerUsername.CaptionMsg = ""
        Me.txtSQLServerUsername.Control2Change = Nothing
        Me.txtSQLServerUsername.ControlObjectDisplayCaption = Nothing
        Me.txtSQLServerUsername.ConvertToDisplayWord = Nothing
        Me.txtSQLServerUsername.Currency = ""
        Me.txtSQLServerUsername.DecryptPassword = False
        Me.txtSQLServerUsername.dotSide = ""
        Me.txtSQLServerUsername.EnableEnterSearch = False
        Me.txtSQLServerUsername.EncryptPassword = False
        Me.txtSQLServerUsername.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSQLServerUsername.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQLServerUsername.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQLServerUsername.FontOnPassword = Nothing
        Me.txtSQLServerUsername.FontOnUsername = Nothing
        Me.txtSQLServerUsername.FormatString = "{0:N}"
        Me.txtSQLServerUsername.GrdView = Nothing
        Me.txtSQLServerUsername.HoldingFilePath = False
        Me.txtSQLServerUsername.HoverControl = Nothing
        Me.txtSQLServerUsername.HoverMessage = ""
        Me.txtSQLServerUsername.HoverMessageLeave = ""
        Me.txtSQLServerUsername.Location = New System.Drawing.Point(107, 83)
        Me.txtSQLServerUsername.Name = "txtSQLServerUsername"
        Me.txtSQLServerUsername.NoClearStatus = False
        Me.txtSQLServerUsername.PasswordCaption = "Enter Password"
        Me.txtSQLServerUsername.SaveOnPressEnter = False
        Me.txtSQLServerUsername.SearchAutoComplete = ""
        Me.txtSQLServerUsername.SearchAutoCompleteAllow = False
        Me.txtSQLServerUsername.Size = New System.Drawing.Size(195, 22)
        Me.txtSQLServerUsername.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSQLServerUsername.SQLStore = ""
        Me.txtSQLServerUsername.SQLTag = ""
        Me.txtSQLServerUsername.TabIndex = 43
        Me.txtSQLServerUsername.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSQLServerUsername.ToolTipBallon = True
        Me.txtSQLServerUsername.ToolTipValue = ""
        Me.txtSQLServerUsername.UndoCurrencyFormat = False
        Me.txtSQLServerUsername.UseEnterKey4Tab = False
        Me.txtSQLServerUsername.UsernameCaption = "Enter Username"
        Me.txtSQLServerUsername.ValueErrorMsg = ""
        Me.txtSQLServerUsername.ValueIsUnique = False
        '
        'NorvinixLabel3
        '
        Me.NorvinixLabel3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel3.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixLabel3.Interval = 100
        Me.NorvinixLabel3.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel3.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel3.Location = New System.Drawing.Point(5, 4)
        Me.NorvinixLabel3.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel3.MotionSpeed = 1
        Me.NorvinixLabel3.Name = "NorvinixLabel3"
        Me.NorvinixLabel3.Size = New System.Drawing.Size(688, 70)
        Me.NorvinixLabel3.StartLabelMotion = False
        Me.NorvinixLabel3.TabIndex = 42
        Me.NorvinixLabel3.Text = resources.GetString("NorvinixLabel3.Text")
        Me.NorvinixLabel3.ToolTipBallon = True
        Me.NorvinixLabel3.ToolTipValue = ""
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(379, 134)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 16)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "Enter Zip Code"
        '
        'txtSQLServerZip
        '
        Me.txtSQLServerZip.AllowCaption = False
        Me.txtSQLServerZip.AllowFormating = False
        Me.txtSQLServerZip.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSQLServerZip.Authenticate = False
        Me.txtSQLServerZip.AuthenticateMsg = "Required data have not being entered"
        Me.txtSQLServerZip.AutoSeachSeperator = "///???\\\"
        Me.txtSQLServerZip.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSQLServerZip.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSQLServerZip.BaseField = ""
        Me.txtSQLServerZip.BaseSQL4Unique = ""
        Me.txtSQLServerZip.BaseSQL4UniqueRestricted = ""
        Me.txtSQLServerZip.BaseSQL4UniqueTabbed = False
        Me.txtSQLServerZip.CaptionMsg = ""
        Me.txtSQLServerZip.Control2Change = Nothing
        Me.txtSQLServerZip.ControlObjectDisplayCaption = Nothing
        Me.txtSQLServerZip.ConvertToDisplayWord = Nothing
        Me.txtSQLServerZip.Currency = ""
        Me.txtSQLServerZip.DecryptPassword = False
        Me.txtSQLServerZip.dotSide = ""
        Me.txtSQLServerZip.EnableEnterSearch = False
        Me.txtSQLServerZip.EncryptPassword = False
        Me.txtSQLServerZip.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSQLServerZip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQLServerZip.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSQLServerZip.FontOnPassword = Nothing
        Me.txtSQLServerZip.FontOnUsername = Nothing
        Me.txtSQLServerZip.FormatString = "{0:N}"
        Me.txtSQLServerZip.GrdView = Nothing
        Me.txtSQLServerZip.HoldingFilePath = False
        Me.txtSQLServerZip.HoverControl = Nothing
        Me.txtSQLServerZip.HoverMessage = ""
        Me.txtSQLServerZip.HoverMessageLeave = ""
        Me.txtSQLServerZip.Location = New System.Drawing.Point(517, 132)
        Me.txtSQLServerZip.Name = "txtSQLServerZip"
        Me.txtSQLServerZip.NoClearStatus = False
        Me.txtSQLServerZip.PasswordCaption = "Enter Password"
        Me.txtSQLServerZip.SaveOnPressEnter = False
        Me.txtSQLServerZip.SearchAutoComplete = ""
        Me.txtSQLServerZip.SearchAutoCompleteAllow = False
        Me.txtSQLServerZip.Size = New System.Drawing.Size(40, 22)
        Me.txtSQLServerZip.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSQLServerZip.SQLStore = ""
        Me.txtSQLServerZip.SQLTag = ""
        Me.txtSQLServerZip.TabIndex = 40
        Me.txtSQLServerZip.Text = "234"
        Me.txtSQLServerZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSQLServerZip.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSQLServerZip.ToolTipBallon = True
        Me.txtSQLServerZip.ToolTipValue = ""
        Me.txtSQLServerZip.UndoCurrencyFormat = False
        Me.txtSQLServerZip.UseEnterKey4Tab = False
        Me.txtSQLServerZip.UsernameCaption = "Enter Username"
        Me.txtSQLServerZip.ValueErrorMsg = ""
        Me.txtSQLServerZip.ValueIsUnique = False
        '
        'btnSQLServerStop
        '
        Me.btnSQLServerStop.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSQLServerStop.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSQLServerStop.AutoNumberGrid = True
        Me.btnSQLServerStop.BackgroundImage = CType(resources.GetObject("btnSQLServerStop.BackgroundImage"), System.Drawing.Image)
        Me.btnSQLServerStop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSQLServerStop.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnSQLServerStop.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSQLServerStop.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnSQLServerStop.CanGenerate = False
        Me.btnSQLServerStop.ClearAfterSaving = True
        Me.btnSQLServerStop.CommandText = ""
        Me.btnSQLServerStop.ControlCaption = "&Save Record"
        Me.btnSQLServerStop.DeleteSQL = ""
        Me.btnSQLServerStop.DeleteSQLClauseControl = Nothing
        Me.btnSQLServerStop.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnSQLServerStop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSQLServerStop.ForeColor = System.Drawing.Color.White
        Me.btnSQLServerStop.frmContainingFunction = Nothing
        Me.btnSQLServerStop.GenSQLUsingTable = ""
        Me.btnSQLServerStop.GrdView = Nothing
        Me.btnSQLServerStop.HistoryBook = ""
        Me.btnSQLServerStop.HoverControl = Nothing
        Me.btnSQLServerStop.HoverImage = Nothing
        Me.btnSQLServerStop.HoverMessage = "Hit To Delete Record"
        Me.btnSQLServerStop.HoverMessageLeave = ""
        Me.btnSQLServerStop.InsertOrUpdate = True
        Me.btnSQLServerStop.LeaveImage = Nothing
        Me.btnSQLServerStop.Location = New System.Drawing.Point(325, 171)
        Me.btnSQLServerStop.Method2InvokeAfterDelete = ""
        Me.btnSQLServerStop.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSQLServerStop.Method2InvokeAfterUpdate = ""
        Me.btnSQLServerStop.Method2InvokeOnDelete = ""
        Me.btnSQLServerStop.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSQLServerStop.Method2InvokeOnUpdate = ""
        Me.btnSQLServerStop.Name = "btnSQLServerStop"
        Me.btnSQLServerStop.ProcessStatus = ""
        Me.btnSQLServerStop.ReLoadData = True
        Me.btnSQLServerStop.SetButton2Standard = True
        Me.btnSQLServerStop.SetCustomImage = NorvinixButton.SetCustomImageOption.DeleteImageButton
        Me.btnSQLServerStop.ShowGridFillStatus = False
        Me.btnSQLServerStop.Size = New System.Drawing.Size(50, 32)
        Me.btnSQLServerStop.SQL4DataManipulation = Nothing
        Me.btnSQLServerStop.TabIndex = 37
        Me.btnSQLServerStop.TableName = ""
        Me.btnSQLServerStop.TestB4InsertSQL = False
        Me.btnSQLServerStop.Text = "Stop"
        Me.btnSQLServerStop.ToolTipBallon = True
        Me.btnSQLServerStop.ToolTipValue = ""
        Me.btnSQLServerStop.UpdateCaption = "&Update Record"
        Me.btnSQLServerStop.UserWhereClauseFromGrid4Delete = False
        Me.btnSQLServerStop.UseVisualStyleBackColor = True
        Me.btnSQLServerStop.Visible = False
        Me.btnSQLServerStop.WhereClause4Update = ""
        '
        'btnFetchDataSQLServer
        '
        Me.btnFetchDataSQLServer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFetchDataSQLServer.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnFetchDataSQLServer.AutoNumberGrid = True
        Me.btnFetchDataSQLServer.BackgroundImage = CType(resources.GetObject("btnFetchDataSQLServer.BackgroundImage"), System.Drawing.Image)
        Me.btnFetchDataSQLServer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFetchDataSQLServer.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnFetchDataSQLServer.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnFetchDataSQLServer.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnFetchDataSQLServer.CanGenerate = False
        Me.btnFetchDataSQLServer.ClearAfterSaving = True
        Me.btnFetchDataSQLServer.CommandText = ""
        Me.btnFetchDataSQLServer.ControlCaption = "&Save Record"
        Me.btnFetchDataSQLServer.DeleteSQL = ""
        Me.btnFetchDataSQLServer.DeleteSQLClauseControl = Nothing
        Me.btnFetchDataSQLServer.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnFetchDataSQLServer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFetchDataSQLServer.ForeColor = System.Drawing.Color.White
        Me.btnFetchDataSQLServer.frmContainingFunction = Nothing
        Me.btnFetchDataSQLServer.GenSQLUsingTable = ""
        Me.btnFetchDataSQLServer.GrdView = Nothing
        Me.btnFetchDataSQLServer.HistoryBook = ""
        Me.btnFetchDataSQLServer.HoverControl = Nothing
        Me.btnFetchDataSQLServer.HoverImage = Nothing
        Me.btnFetchDataSQLServer.HoverMessage = "Hit To Save/Update Record"
        Me.btnFetchDataSQLServer.HoverMessageLeave = ""
        Me.btnFetchDataSQLServer.InsertOrUpdate = True
        Me.btnFetchDataSQLServer.LeaveImage = Nothing
        Me.btnFetchDataSQLServer.Location = New System.Drawing.Point(5, 171)
        Me.btnFetchDataSQLServer.Method2InvokeAfterDelete = ""
        Me.btnFetchDataSQLServer.Method2InvokeAfterInsert = "Print_Report"
        Me.btnFetchDataSQLServer.Method2InvokeAfterUpdate = ""
        Me.btnFetchDataSQLServer.Method2InvokeOnDelete = ""
        Me.btnFetchDataSQLServer.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnFetchDataSQLServer.Method2InvokeOnUpdate = ""
        Me.btnFetchDataSQLServer.Name = "btnFetchDataSQLServer"
        Me.btnFetchDataSQLServer.ProcessStatus = ""
        Me.btnFetchDataSQLServer.ReLoadData = True
        Me.btnFetchDataSQLServer.SetButton2Standard = True
        Me.btnFetchDataSQLServer.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnFetchDataSQLServer.ShowGridFillStatus = False
        Me.btnFetchDataSQLServer.Size = New System.Drawing.Size(316, 32)
        Me.btnFetchDataSQLServer.SQL4DataManipulation = Nothing
        Me.btnFetchDataSQLServer.TabIndex = 31
        Me.btnFetchDataSQLServer.TableName = ""
        Me.btnFetchDataSQLServer.TestB4InsertSQL = False
        Me.btnFetchDataSQLServer.Text = "Fetch Data From"
        Me.btnFetchDataSQLServer.ToolTipBallon = True
        Me.btnFetchDataSQLServer.ToolTipValue = ""
        Me.btnFetchDataSQLServer.UpdateCaption = "&Update Record"
        Me.btnFetchDataSQLServer.UserWhereClauseFromGrid4Delete = False
        Me.btnFetchDataSQLServer.UseVisualStyleBackColor = True
        Me.btnFetchDataSQLServer.WhereClause4Update = ""
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(379, 162)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 16)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Enter max mobile digit"
        '
        'SQLServerMobileCol
        '
        Me.SQLServerMobileCol.AllowCaption = False
        Me.SQLServerMobileCol.AllowFormating = False
        Me.SQLServerMobileCol.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.SQLServerMobileCol.Authenticate = False
        Me.SQLServerMobileCol.AuthenticateMsg = "Required data have not being entered"
        Me.SQLServerMobileCol.AutoSeachSeperator = "///???\\\"
        Me.SQLServerMobileCol.BackColor = System.Drawing.Color.White
        Me.SQLServerMobileCol.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.SQLServerMobileCol.BackColorLostFocus = System.Drawing.Color.White
        Me.SQLServerMobileCol.BaseField = ""
        Me.SQLServerMobileCol.BaseSQL4Unique = ""
        Me.SQLServerMobileCol.BaseSQL4UniqueRestricted = ""
        Me.SQLServerMobileCol.BaseSQL4UniqueTabbed = False
        Me.SQLServerMobileCol.CaptionMsg = ""
        Me.SQLServerMobileCol.Control2Change = Nothing
        Me.SQLServerMobileCol.ControlObjectDisplayCaption = Nothing
        Me.SQLServerMobileCol.ConvertToDisplayWord = Nothing
        Me.SQLServerMobileCol.Currency = ""
        Me.SQLServerMobileCol.DecryptPassword = False
        Me.SQLServerMobileCol.dotSide = ""
        Me.SQLServerMobileCol.EnableEnterSearch = False
        Me.SQLServerMobileCol.EncryptPassword = False
        Me.SQLServerMobileCol.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.SQLServerMobileCol.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SQLServerMobileCol.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SQLServerMobileCol.FontOnPassword = Nothing
        Me.SQLServerMobileCol.FontOnUsername = Nothing
        Me.SQLServerMobileCol.FormatString = "{0:N}"
        Me.SQLServerMobileCol.GrdView = Nothing
        Me.SQLServerMobileCol.HoldingFilePath = False
        Me.SQLServerMobileCol.HoverControl = Nothing
        Me.SQLServerMobileCol.HoverMessage = ""
        Me.SQLServerMobileCol.HoverMessageLeave = ""
        Me.SQLServerMobileCol.Location = New System.Drawing.Point(645, 181)
        Me.SQLServerMobileCol.Name = "SQLServerMobileCol"
        Me.SQLServerMobileCol.NoClearStatus = False
        Me.SQLServerMobileCol.PasswordCaption = "Enter Password"
        Me.SQLServerMobileCol.ReadOnly = True
        Me.SQLServerMobileCol.SaveOnPressEnter = False
        Me.SQLServerMobileCol.SearchAutoComplete = ""
        Me.SQLServerMobileCol.SearchAutoCompleteAllow = False
        Me.SQLServerMobileCol.Size = New System.Drawing.Size(49, 22)
        Me.SQLServerMobileCol.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.SQLServerMobileCol.SQLStore = ""
        Me.SQLServerMobileCol.SQLTag = ""
        Me.SQLServerMobileCol.TabIndex = 34
        Me.SQLServerMobileCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SQLServerMobileCol.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.SQLServerMobileCol.ToolTipBallon = True
        Me.SQLServerMobileCol.ToolTipValue = ""
        Me.SQLServerMobileCol.UndoCurrencyFormat = False
        Me.SQLServerMobileCol.UseEnterKey4Tab = False
        Me.SQLServerMobileCol.UsernameCaption = "Enter Username"
        Me.SQLServerMobileCol.ValueErrorMsg = ""
        Me.SQLServerMobileCol.ValueIsUnique = False
        '
        'btnBlastFromSQLServer
        '
        Me.btnBlastFromSQLServer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBlastFromSQLServer.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBlastFromSQLServer.AutoNumberGrid = True
        Me.btnBlastFromSQLServer.BackColor = System.Drawing.Color.White
        Me.btnBlastFromSQLServer.BackgroundImage = CType(resources.GetObject("btnBlastFromSQLServer.BackgroundImage"), System.Drawing.Image)
        Me.btnBlastFromSQLServer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBlastFromSQLServer.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnBlastFromSQLServer.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBlastFromSQLServer.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnBlastFromSQLServer.CanGenerate = False
        Me.btnBlastFromSQLServer.ClearAfterSaving = True
        Me.btnBlastFromSQLServer.CommandText = ""
        Me.btnBlastFromSQLServer.ControlCaption = "&Save Record"
        Me.btnBlastFromSQLServer.DeleteSQL = ""
        Me.btnBlastFromSQLServer.DeleteSQLClauseControl = Nothing
        Me.btnBlastFromSQLServer.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnBlastFromSQLServer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBlastFromSQLServer.ForeColor = System.Drawing.Color.White
        Me.btnBlastFromSQLServer.frmContainingFunction = Nothing
        Me.btnBlastFromSQLServer.GenSQLUsingTable = ""
        Me.btnBlastFromSQLServer.GrdView = Nothing
        Me.btnBlastFromSQLServer.HistoryBook = ""
        Me.btnBlastFromSQLServer.HoverControl = Nothing
        Me.btnBlastFromSQLServer.HoverImage = Nothing
        Me.btnBlastFromSQLServer.HoverMessage = "Hit To Save/Update Record"
        Me.btnBlastFromSQLServer.HoverMessageLeave = ""
        Me.btnBlastFromSQLServer.InsertOrUpdate = False
        Me.btnBlastFromSQLServer.LeaveImage = Nothing
        Me.btnBlastFromSQLServer.Location = New System.Drawing.Point(559, 154)
        Me.btnBlastFromSQLServer.Method2InvokeAfterDelete = ""
        Me.btnBlastFromSQLServer.Method2InvokeAfterInsert = "Print_Report"
        Me.btnBlastFromSQLServer.Method2InvokeAfterUpdate = ""
        Me.btnBlastFromSQLServer.Method2InvokeOnDelete = ""
        Me.btnBlastFromSQLServer.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnBlastFromSQLServer.Method2InvokeOnUpdate = ""
        Me.btnBlastFromSQLServer.Name = "btnBlastFromSQLServer"
        Me.btnBlastFromSQLServer.ProcessStatus = ""
        Me.btnBlastFromSQLServer.ReLoadData = True
        Me.btnBlastFromSQLServer.SetButton2Standard = True
        Me.btnBlastFromSQLServer.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnBlastFromSQLServer.ShowGridFillStatus = False
        Me.btnBlastFromSQLServer.Size = New System.Drawing.Size(137, 26)
        Me.btnBlastFromSQLServer.SQL4DataManipulation = Nothing
        Me.btnBlastFromSQLServer.TabIndex = 35
        Me.btnBlastFromSQLServer.TableName = ""
        Me.btnBlastFromSQLServer.TestB4InsertSQL = False
        Me.btnBlastFromSQLServer.Text = "&Send Bulk SMS"
        Me.btnBlastFromSQLServer.ToolTipBallon = True
        Me.btnBlastFromSQLServer.ToolTipValue = ""
        Me.btnBlastFromSQLServer.UpdateCaption = "&Update Record"
        Me.btnBlastFromSQLServer.UserWhereClauseFromGrid4Delete = False
        Me.btnBlastFromSQLServer.UseVisualStyleBackColor = False
        Me.btnBlastFromSQLServer.WhereClause4Update = ""
        '
        'SQLServerDigitMax
        '
        Me.SQLServerDigitMax.AllowCaption = False
        Me.SQLServerDigitMax.AllowFormating = False
        Me.SQLServerDigitMax.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.SQLServerDigitMax.Authenticate = False
        Me.SQLServerDigitMax.AuthenticateMsg = "Required data have not being entered"
        Me.SQLServerDigitMax.AutoSeachSeperator = "///???\\\"
        Me.SQLServerDigitMax.BackColor = System.Drawing.Color.White
        Me.SQLServerDigitMax.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.SQLServerDigitMax.BackColorLostFocus = System.Drawing.Color.White
        Me.SQLServerDigitMax.BaseField = ""
        Me.SQLServerDigitMax.BaseSQL4Unique = ""
        Me.SQLServerDigitMax.BaseSQL4UniqueRestricted = ""
        Me.SQLServerDigitMax.BaseSQL4UniqueTabbed = False
        Me.SQLServerDigitMax.CaptionMsg = ""
        Me.SQLServerDigitMax.Control2Change = Nothing
        Me.SQLServerDigitMax.ControlObjectDisplayCaption = Nothing
        Me.SQLServerDigitMax.ConvertToDisplayWord = Nothing
        Me.SQLServerDigitMax.Currency = ""
        Me.SQLServerDigitMax.DecryptPassword = False
        Me.SQLServerDigitMax.dotSide = ""
        Me.SQLServerDigitMax.EnableEnterSearch = False
        Me.SQLServerDigitMax.EncryptPassword = False
        Me.SQLServerDigitMax.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
    End Sub

End Class
