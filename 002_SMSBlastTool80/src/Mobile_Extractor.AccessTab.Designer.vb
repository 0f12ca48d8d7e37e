Partial Class Mobile_Extractor
    Inherits BaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mobile_Extractor))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'grdExcel
        '
        Me.grdExcel.Size = New System.Drawing.Size(693, 351)
        Me.grdExcel.Start = False
        Me.grdExcel.TabIndex = 8
        Me.grdExcel.UniqueCol4WhereCluaseA = -12
        Me.grdExcel.UniqueCol4WhereCluaseB = -12
        Me.grdExcel.UseDataGridColorInreport = False
        Me.grdExcel.UseMyCaption = False
        Me.grdExcel.UserIDPgSp = Nothing
        '
        'cboExcelSheet
        '
        Me.cboExcelSheet.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboExcelSheet.FormattingEnabled = True
        Me.cboExcelSheet.Location = New System.Drawing.Point(165, 71)
        Me.cboExcelSheet.Name = "cboExcelSheet"
        Me.cboExcelSheet.Size = New System.Drawing.Size(205, 26)
        Me.cboExcelSheet.TabIndex = 2
        '
        'btnAddExcel
        '
        Me.btnAddExcel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAddExcel.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnAddExcel.AutoNumberGrid = True
        Me.btnAddExcel.BackColor = System.Drawing.Color.White
        Me.btnAddExcel.BackgroundImage = CType(resources.GetObject("btnAddExcel.BackgroundImage"), System.Drawing.Image)
        Me.btnAddExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddExcel.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnAddExcel.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnAddExcel.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnAddExcel.CanGenerate = False
        Me.btnAddExcel.ClearAfterSaving = True
        Me.btnAddExcel.CommandText = ""
        Me.btnAddExcel.ControlCaption = "&Save Record"
        Me.btnAddExcel.DeleteSQL = ""
        Me.btnAddExcel.DeleteSQLClauseControl = Nothing
        Me.btnAddExcel.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnAddExcel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddExcel.ForeColor = System.Drawing.Color.White
        Me.btnAddExcel.frmContainingFunction = Nothing
        Me.btnAddExcel.GenSQLUsingTable = ""
        Me.btnAddExcel.GrdView = Nothing
        Me.btnAddExcel.HistoryBook = ""
        Me.btnAddExcel.HoverControl = Nothing
        Me.btnAddExcel.HoverImage = Nothing
        Me.btnAddExcel.HoverMessage = ""
        Me.btnAddExcel.HoverMessageLeave = ""
        Me.btnAddExcel.InsertOrUpdate = False
        Me.btnAddExcel.LeaveImage = Nothing
        Me.btnAddExcel.Location = New System.Drawing.Point(4, 66)
        Me.btnAddExcel.Method2InvokeAfterDelete = ""
        Me.btnAddExcel.Method2InvokeAfterInsert = "Print_Report"
        Me.btnAddExcel.Method2InvokeAfterUpdate = ""
        Me.btnAddExcel.Method2InvokeOnDelete = ""
        Me.btnAddExcel.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnAddExcel.Method2InvokeOnUpdate = ""
        Me.btnAddExcel.Name = "btnAddExcel"
        Me.btnAddExcel.ProcessStatus = ""
        Me.btnAddExcel.ReLoadData = True
        Me.btnAddExcel.SetButton2Standard = True
        Me.btnAddExcel.SetCustomImage = NorvinixButton.SetCustomImageOption.EditImageButton
        Me.btnAddExcel.ShowGridFillStatus = False
        Me.btnAddExcel.Size = New System.Drawing.Size(72, 38)
        Me.btnAddExcel.SQL4DataManipulation = Nothing
        Me.btnAddExcel.TabIndex = 1
        Me.btnAddExcel.TableName = ""
        Me.btnAddExcel.TestB4InsertSQL = False
        Me.btnAddExcel.Text = "&Import"
        Me.btnAddExcel.ToolTipBallon = True
        Me.btnAddExcel.ToolTipValue = ""
        Me.btnAddExcel.UpdateCaption = "&Update Record"
        Me.btnAddExcel.UserWhereClauseFromGrid4Delete = False
        Me.btnAddExcel.UseVisualStyleBackColor = False
        Me.btnAddExcel.WhereClause4Update = ""
        '
        'MSAccess
        '
        Me.MSAccess.BackColor = System.Drawing.Color.White
        Me.MSAccess.BackgroundImage = Global.SMS_Blast_Tool_8._0.My.Resources.Resources.Background_Normal
        Me.MSAccess.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MSAccess.Controls.Add(Me.NorvinixLabel9)
        Me.MSAccess.Controls.Add(Me.btnSaveMSAccess)
        Me.MSAccess.Controls.Add(Me.Label40)
        Me.MSAccess.Controls.Add(Me.txtPasswordMSAccess)
        Me.MSAccess.Controls.Add(Me.NorvinixLabel1)
        Me.MSAccess.Controls.Add(Me.Label5)
        Me.MSAccess.Controls.Add(Me.txtAccessZip)
        Me.MSAccess.Controls.Add(Me.btnAccessStop)
        Me.MSAccess.Controls.Add(Me.btnFetchDataAccess)
        Me.MSAccess.Controls.Add(Me.Label7)
        Me.MSAccess.Controls.Add(Me.AccessMobileCol)
        Me.MSAccess.Controls.Add(Me.btnBlastFromAccess)
        Me.MSAccess.Controls.Add(Me.AccessDigitMax)
        Me.MSAccess.Controls.Add(Me.Label8)
        Me.MSAccess.Controls.Add(Me.grdAccess)
        Me.MSAccess.Controls.Add(Me.cboAccessTable)
        Me.MSAccess.Controls.Add(Me.btnImportAccess)
        Me.MSAccess.Location = New System.Drawing.Point(4, 27)
        Me.MSAccess.Name = "MSAccess"
        Me.MSAccess.Padding = New System.Windows.Forms.Padding(3)
        Me.MSAccess.Size = New System.Drawing.Size(697, 540)
        Me.MSAccess.TabIndex = 1
        Me.MSAccess.Text = "Microsoft Access"
        '
        'NorvinixLabel9
        '
        Me.NorvinixLabel9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel9.AutoSize = True
        Me.NorvinixLabel9.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel9.Interval = 100
        Me.NorvinixLabel9.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel9.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel9.Location = New System.Drawing.Point(372, 119)
        Me.NorvinixLabel9.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel9.MotionSpeed = 1
        Me.NorvinixLabel9.Name = "NorvinixLabel9"
        Me.NorvinixLabel9.Size = New System.Drawing.Size(264, 13)
        Me.NorvinixLabel9.StartLabelMotion = False
        Me.NorvinixLabel9.TabIndex = 52
        Me.NorvinixLabel9.Text = "For Direct Bulk SMS, Dbl Click column Cont. Mobile No."
        Me.NorvinixLabel9.ToolTipBallon = True
        Me.NorvinixLabel9.ToolTipValue = "For Direct Bulk SMS, Double Click column Containing Mobile Number"
        '
        'btnSaveMSAccess
        '
        Me.btnSaveMSAccess.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSaveMSAccess.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSaveMSAccess.AutoNumberGrid = True
        Me.btnSaveMSAccess.BackColor = System.Drawing.Color.White
        Me.btnSaveMSAccess.BackgroundImage = CType(resources.GetObject("btnSaveMSAccess.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveMSAccess.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveMSAccess.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnSaveMSAccess.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSaveMSAccess.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnSaveMSAccess.CanGenerate = False
        Me.btnSaveMSAccess.ClearAfterSaving = True
        Me.btnSaveMSAccess.CommandText = ""
        Me.btnSaveMSAccess.ControlCaption = "&Save Record"
        Me.btnSaveMSAccess.DeleteSQL = ""
        Me.btnSaveMSAccess.DeleteSQLClauseControl = Nothing
        Me.btnSaveMSAccess.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnSaveMSAccess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveMSAccess.ForeColor = System.Drawing.Color.White
        Me.btnSaveMSAccess.frmContainingFunction = Nothing
        Me.btnSaveMSAccess.GenSQLUsingTable = ""
        Me.btnSaveMSAccess.GrdView = Nothing
        Me.btnSaveMSAccess.HistoryBook = ""
        Me.btnSaveMSAccess.HoverControl = Nothing
        Me.btnSaveMSAccess.HoverImage = Nothing
        Me.btnSaveMSAccess.HoverMessage = "Hit To Save/Update Record"
        Me.btnSaveMSAccess.HoverMessageLeave = ""
        Me.btnSaveMSAccess.InsertOrUpdate = False
        Me.btnSaveMSAccess.LeaveImage = Nothing
        Me.btnSaveMSAccess.Location = New System.Drawing.Point(557, 44)
        Me.btnSaveMSAccess.Method2InvokeAfterDelete = ""
        Me.btnSaveMSAccess.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSaveMSAccess.Method2InvokeAfterUpdate = ""
        Me.btnSaveMSAccess.Method2InvokeOnDelete = ""
        Me.btnSaveMSAccess.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSaveMSAccess.Method2InvokeOnUpdate = ""
        Me.btnSaveMSAccess.Name = "btnSaveMSAccess"
        Me.btnSaveMSAccess.ProcessStatus = ""
        Me.btnSaveMSAccess.ReLoadData = True
        Me.btnSaveMSAccess.SetButton2Standard = True
        Me.btnSaveMSAccess.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSaveMSAccess.ShowGridFillStatus = False
        Me.btnSaveMSAccess.Size = New System.Drawing.Size(137, 38)
        Me.btnSaveMSAccess.SQL4DataManipulation = Nothing
        Me.btnSaveMSAccess.TabIndex = 51
        Me.btnSaveMSAccess.TableName = ""
        Me.btnSaveMSAccess.TestB4InsertSQL = False
        Me.btnSaveMSAccess.Text = "Export 2 &Add. book"
        Me.btnSaveMSAccess.ToolTipBallon = True
        Me.btnSaveMSAccess.ToolTipValue = ""
        Me.btnSaveMSAccess.UpdateCaption = "&Update Record"
        Me.btnSaveMSAccess.UserWhereClauseFromGrid4Delete = False
        Me.btnSaveMSAccess.UseVisualStyleBackColor = False
        Me.btnSaveMSAccess.WhereClause4Update = ""
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(83, 59)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(97, 16)
        Me.Label40.TabIndex = 50
        Me.Label40.Text = "Enter Password"
        '
        'txtPasswordMSAccess
        '
        Me.txtPasswordMSAccess.AllowCaption = False
        Me.txtPasswordMSAccess.AllowFormating = False
        Me.txtPasswordMSAccess.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtPasswordMSAccess.Authenticate = False
        Me.txtPasswordMSAccess.AuthenticateMsg = "Required data have not being entered"
        Me.txtPasswordMSAccess.AutoSeachSeperator = "///???\\\\\\"
        Me.txtPasswordMSAccess.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtPasswordMSAccess.BackColorLostFocus = System.Drawing.Color.White
        Me.txtPasswordMSAccess.BaseField = ""
        Me.txtPasswordMSAccess.BaseSQL4Unique = ""
        Me.txtPasswordMSAccess.BaseSQL4UniqueRestricted = ""
        Me.txtPasswordMSAccess.BaseSQL4UniqueTabbed = False
        Me.txtPasswordMSAccess.CaptionMsg = ""
        Me.txtPasswordMSAccess.Control2Change = Nothing
        Me.txtPasswordMSAccess.ControlObjectDisplayCaption = Nothing
        Me.txtPasswordMSAccess.ConvertToDisplayWord = Nothing
        Me.txtPasswordMSAccess.Currency = ""
        Me.txtPasswordMSAccess.DecryptPassword = False
        Me.txtPasswordMSAccess.dotSide = ""
        Me.txtPasswordMSAccess.EnableEnterSearch = False
        Me.txtPasswordMSAccess.EncryptPassword = False
        Me.txtPasswordMSAccess.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtPasswordMSAccess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPasswordMSAccess.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPasswordMSAccess.FontOnPassword = Nothing
        Me.txtPasswordMSAccess.FontOnUsername = Nothing
        Me.txtPasswordMSAccess.FormatString = "{0:N}"
        Me.txtPasswordMSAccess.GrdView = Nothing
        Me.txtPasswordMSAccess.HoldingFilePath = False
        Me.txtPasswordMSAccess.HoverControl = Nothing
        Me.txtPasswordMSAccess.HoverMessage = ""
        Me.txtPasswordMSAccess.HoverMessageLeave = ""
        Me.txtPasswordMSAccess.Location = New System.Drawing.Point(186, 55)
        Me.txtPasswordMSAccess.Name = "txtPasswordMSAccess"
        Me.txtPasswordMSAccess.NoClearStatus = False
        Me.txtPasswordMSAccess.PasswordCaption = "Enter Password"
        Me.txtPasswordMSAccess.PasswordChar = Global.Microsoft.VisualBasic.ChrW(38)
        Me.txtPasswordMSAccess.SaveOnPressEnter = False
        Me.txtPasswordMSAccess.SearchAutoComplete = ""
        Me.txtPasswordMSAccess.SearchAutoCompleteAllow = False
        Me.txtPasswordMSAccess.Size = New System.Drawing.Size(184, 22)
        Me.txtPasswordMSAccess.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtPasswordMSAccess.SQLStore = ""
        Me.txtPasswordMSAccess.SQLTag = ""
        Me.txtPasswordMSAccess.TabIndex = 49
        Me.txtPasswordMSAccess.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtPasswordMSAccess.ToolTipBallon = True
        Me.txtPasswordMSAccess.ToolTipValue = ""
        Me.txtPasswordMSAccess.UndoCurrencyFormat = False
        Me.txtPasswordMSAccess.UseEnterKey4Tab = False
        Me.txtPasswordMSAccess.UsernameCaption = "Enter Username"
        Me.txtPasswordMSAccess.ValueErrorMsg = ""
        Me.txtPasswordMSAccess.ValueIsUnique = False
        '
        'NorvinixLabel1
        '
        Me.NorvinixLabel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel1.Interval = 100
        Me.NorvinixLabel1.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel1.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel1.Location = New System.Drawing.Point(3, 3)
        Me.NorvinixLabel1.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel1.MotionSpeed = 1
        Me.NorvinixLabel1.Name = "NorvinixLabel1"
        Me.NorvinixLabel1.Size = New System.Drawing.Size(691, 52)
        Me.NorvinixLabel1.StartLabelMotion = False
        Me.NorvinixLabel1.TabIndex = 28
        Me.NorvinixLabel1.Text = resources.GetString("NorvinixLabel1.Text")
        Me.NorvinixLabel1.ToolTipBallon = True
        Me.NorvinixLabel1.ToolTipValue = ""
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(376, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Enter Zip Code"
        '
        'txtAccessZip
        '
        Me.txtAccessZip.AllowCaption = False
        Me.txtAccessZip.AllowFormating = False
        Me.txtAccessZip.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtAccessZip.Authenticate = False
        Me.txtAccessZip.AuthenticateMsg = "Required data have not being entered"
        Me.txtAccessZip.AutoSeachSeperator = "///???\\\\\\"
        Me.txtAccessZip.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtAccessZip.BackColorLostFocus = System.Drawing.Color.White
        Me.txtAccessZip.BaseField = ""
        Me.txtAccessZip.BaseSQL4Unique = ""
        Me.txtAccessZip.BaseSQL4UniqueRestricted = ""
        Me.txtAccessZip.BaseSQL4UniqueTabbed = False
        Me.txtAccessZip.CaptionMsg = ""
        Me.txtAccessZip.Control2Change = Nothing
        Me.txtAccessZip.ControlObjectDisplayCaption = Nothing
        Me.txtAccessZip.ConvertToDisplayWord = Nothing
        Me.txtAccessZip.Currency = ""
        Me.txtAccessZip.DecryptPassword = False
        Me.txtAccessZip.dotSide = ""
        Me.txtAccessZip.EnableEnterSearch = False
        Me.txtAccessZip.EncryptPassword = False
        Me.txtAccessZip.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtAccessZip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccessZip.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccessZip.FontOnPassword = Nothing
        Me.txtAccessZip.FontOnUsername = Nothing
        Me.txtAccessZip.FormatString = "{0:N}"
        Me.txtAccessZip.GrdView = Nothing
        Me.txtAccessZip.HoldingFilePath = False
        Me.txtAccessZip.HoverControl = Nothing
        Me.txtAccessZip.HoverMessage = ""
        Me.txtAccessZip.HoverMessageLeave = ""
        Me.txtAccessZip.Location = New System.Drawing.Point(513, 60)
        Me.txtAccessZip.Name = "txtAccessZip"
        Me.txtAccessZip.NoClearStatus = False
        Me.txtAccessZip.PasswordCaption = "Enter Password"
        Me.txtAccessZip.SaveOnPressEnter = False
        Me.txtAccessZip.SearchAutoComplete = ""
        Me.txtAccessZip.SearchAutoCompleteAllow = False
        Me.txtAccessZip.Size = New System.Drawing.Size(40, 22)
        Me.txtAccessZip.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtAccessZip.SQLStore = ""
        Me.txtAccessZip.SQLTag = ""
        Me.txtAccessZip.TabIndex = 26
        Me.txtAccessZip.Text = "234"
        Me.txtAccessZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAccessZip.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtAccessZip.ToolTipBallon = True
        Me.txtAccessZip.ToolTipValue = ""
        Me.txtAccessZip.UndoCurrencyFormat = False
        Me.txtAccessZip.UseEnterKey4Tab = False
        Me.txtAccessZip.UsernameCaption = "Enter Username"
        Me.txtAccessZip.ValueErrorMsg = ""
        Me.txtAccessZip.ValueIsUnique = False
        '
        'btnAccessStop
        '
        Me.btnAccessStop.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnAccessStop.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnAccessStop.AutoNumberGrid = True
        Me.btnAccessStop.BackgroundImage = CType(resources.GetObject("btnAccessStop.BackgroundImage"), System.Drawing.Image)
        Me.btnAccessStop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAccessStop.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnAccessStop.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnAccessStop.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnAccessStop.CanGenerate = False
        Me.btnAccessStop.ClearAfterSaving = True
        Me.btnAccessStop.CommandText = ""
        Me.btnAccessStop.ControlCaption = "&Save Record"
        Me.btnAccessStop.DeleteSQL = ""
        Me.btnAccessStop.DeleteSQLClauseControl = Nothing
        Me.btnAccessStop.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnAccessStop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccessStop.ForeColor = System.Drawing.Color.White
        Me.btnAccessStop.frmContainingFunction = Nothing
        Me.btnAccessStop.GenSQLUsingTable = ""
        Me.btnAccessStop.GrdView = Nothing
        Me.btnAccessStop.HistoryBook = ""
        Me.btnAccessStop.HoverControl = Nothing
        Me.btnAccessStop.HoverImage = Nothing
        Me.btnAccessStop.HoverMessage = "Hit To Close The Window"
        Me.btnAccessStop.HoverMessageLeave = ""
        Me.btnAccessStop.InsertOrUpdate = True
        Me.btnAccessStop.LeaveImage = Nothing
        Me.btnAccessStop.Location = New System.Drawing.Point(319, 108)
        Me.btnAccessStop.Method2InvokeAfterDelete = ""
        Me.btnAccessStop.Method2InvokeAfterInsert = "Print_Report"
        Me.btnAccessStop.Method2InvokeAfterUpdate = ""
        Me.btnAccessStop.Method2InvokeOnDelete = ""
        Me.btnAccessStop.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnAccessStop.Method2InvokeOnUpdate = ""
        Me.btnAccessStop.Name = "btnAccessStop"
        Me.btnAccessStop.ProcessStatus = ""
        Me.btnAccessStop.ReLoadData = True
        Me.btnAccessStop.SetButton2Standard = True
        Me.btnAccessStop.SetCustomImage = NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnAccessStop.ShowGridFillStatus = False
        Me.btnAccessStop.Size = New System.Drawing.Size(52, 26)
        Me.btnAccessStop.SQL4DataManipulation = Nothing
        Me.btnAccessStop.TabIndex = 22
        Me.btnAccessStop.TableName = ""
        Me.btnAccessStop.TestB4InsertSQL = False
        Me.btnAccessStop.Text = "Stop"
        Me.btnAccessStop.ToolTipBallon = True
        Me.btnAccessStop.ToolTipValue = ""
        Me.btnAccessStop.UpdateCaption = "&Update Record"
        Me.btnAccessStop.UserWhereClauseFromGrid4Delete = False
        Me.btnAccessStop.UseVisualStyleBackColor = True
        Me.btnAccessStop.Visible = False
        Me.btnAccessStop.WhereClause4Update = ""
        '
        'btnFetchDataAccess
        '
        Me.btnFetchDataAccess.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFetchDataAccess.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnFetchDataAccess.AutoNumberGrid = True
        Me.btnFetchDataAccess.BackgroundImage = CType(resources.GetObject("btnFetchDataAccess.BackgroundImage"), System.Drawing.Image)
        Me.btnFetchDataAccess.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFetchDataAccess.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnFetchDataAccess.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnFetchDataAccess.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnFetchDataAccess.CanGenerate = False
        Me.btnFetchDataAccess.ClearAfterSaving = True
        Me.btnFetchDataAccess.CommandText = ""
        Me.btnFetchDataAccess.ControlCaption = "&Save Record"
        Me.btnFetchDataAccess.DeleteSQL = ""
        Me.btnFetchDataAccess.DeleteSQLClauseControl = Nothing
        Me.btnFetchDataAccess.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnFetchDataAccess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFetchDataAccess.ForeColor = System.Drawing.Color.White
        Me.btnFetchDataAccess.frmContainingFunction = Nothing
        Me.btnFetchDataAccess.GenSQLUsingTable = ""
        Me.btnFetchDataAccess.GrdView = Nothing
        Me.btnFetchDataAccess.HistoryBook = ""
        Me.btnFetchDataAccess.HoverControl = Nothing
        Me.btnFetchDataAccess.HoverImage = Nothing
        Me.btnFetchDataAccess.HoverMessage = "Hit To Save/Update Record"
        Me.btnFetchDataAccess.HoverMessageLeave = ""
        Me.btnFetchDataAccess.InsertOrUpdate = True
        Me.btnFetchDataAccess.LeaveImage = Nothing
        Me.btnFetchDataAccess.Location = New System.Drawing.Point(6, 108)
        Me.btnFetchDataAccess.Method2InvokeAfterDelete = ""
        Me.btnFetchDataAccess.Method2InvokeAfterInsert = "Print_Report"
        Me.btnFetchDataAccess.Method2InvokeAfterUpdate = ""
        Me.btnFetchDataAccess.Method2InvokeOnDelete = ""
        Me.btnFetchDataAccess.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnFetchDataAccess.Method2InvokeOnUpdate = ""
        Me.btnFetchDataAccess.Name = "btnFetchDataAccess"
        Me.btnFetchDataAccess.ProcessStatus = ""
        Me.btnFetchDataAccess.ReLoadData = True
        Me.btnFetchDataAccess.SetButton2Standard = True
        Me.btnFetchDataAccess.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnFetchDataAccess.ShowGridFillStatus = False
        Me.btnFetchDataAccess.Size = New System.Drawing.Size(313, 26)
        Me.btnFetchDataAccess.SQL4DataManipulation = Nothing
        Me.btnFetchDataAccess.TabIndex = 16
        Me.btnFetchDataAccess.TableName = ""
        Me.btnFetchDataAccess.TestB4InsertSQL = False
        Me.btnFetchDataAccess.Text = "Fetch Data From"
        Me.btnFetchDataAccess.ToolTipBallon = True
        Me.btnFetchDataAccess.ToolTipValue = ""
        Me.btnFetchDataAccess.UpdateCaption = "&Update Record"
        Me.btnFetchDataAccess.UserWhereClauseFromGrid4Delete = False
        Me.btnFetchDataAccess.UseVisualStyleBackColor = True
        Me.btnFetchDataAccess.WhereClause4Update = ""
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(376, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 16)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Enter max mobile digit"
        '
        'AccessMobileCol
        '
        Me.AccessMobileCol.AllowCaption = False
        Me.AccessMobileCol.AllowFormating = False
        Me.AccessMobileCol.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.AccessMobileCol.Authenticate = False
        Me.AccessMobileCol.AuthenticateMsg = "Required data have not being entered"
        Me.AccessMobileCol.AutoSeachSeperator = "///???\\\\\\"
        Me.AccessMobileCol.BackColor = System.Drawing.Color.White
        Me.AccessMobileCol.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.AccessMobileCol.BackColorLostFocus = System.Drawing.Color.White
        Me.AccessMobileCol.BaseField = ""
        Me.AccessMobileCol.BaseSQL4Unique = ""
        Me.AccessMobileCol.BaseSQL4UniqueRestricted = ""
        Me.AccessMobileCol.BaseSQL4UniqueTabbed = False
        Me.AccessMobileCol.CaptionMsg = ""
        Me.AccessMobileCol.Control2Change = Nothing
        Me.AccessMobileCol.ControlObjectDisplayCaption = Nothing
        Me.AccessMobileCol.ConvertToDisplayWord = Nothing
        Me.AccessMobileCol.Currency = ""
        Me.AccessMobileCol.DecryptPassword = False
        Me.AccessMobileCol.dotSide = ""
        Me.AccessMobileCol.EnableEnterSearch = False
        Me.AccessMobileCol.EncryptPassword = False
        Me.AccessMobileCol.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.AccessMobileCol.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccessMobileCol.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccessMobileCol.FontOnPassword = Nothing
        Me.AccessMobileCol.FontOnUsername = Nothing
        Me.AccessMobileCol.FormatString = "{0:N}"
        Me.AccessMobileCol.GrdView = Nothing
        Me.AccessMobileCol.HoldingFilePath = False
        Me.AccessMobileCol.HoverControl = Nothing
        Me.AccessMobileCol.HoverMessage = ""
        Me.AccessMobileCol.HoverMessageLeave = ""
        Me.AccessMobileCol.Location = New System.Drawing.Point(642, 114)
        Me.AccessMobileCol.Name = "AccessMobileCol"
        Me.AccessMobileCol.NoClearStatus = False
        Me.AccessMobileCol.PasswordCaption = "Enter Password"
        Me.AccessMobileCol.ReadOnly = True
        Me.AccessMobileCol.SaveOnPressEnter = False
        Me.AccessMobileCol.SearchAutoComplete = ""
        Me.AccessMobileCol.SearchAutoCompleteAllow = False
        Me.AccessMobileCol.Size = New System.Drawing.Size(49, 22)
        Me.AccessMobileCol.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.AccessMobileCol.SQLStore = ""
        Me.AccessMobileCol.SQLTag = ""
        Me.AccessMobileCol.TabIndex = 19
        Me.AccessMobileCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AccessMobileCol.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.AccessMobileCol.ToolTipBallon = True
        Me.AccessMobileCol.ToolTipValue = ""
        Me.AccessMobileCol.UndoCurrencyFormat = False
        Me.AccessMobileCol.UseEnterKey4Tab = False
        Me.AccessMobileCol.UsernameCaption = "Enter Username"
        Me.AccessMobileCol.ValueErrorMsg = ""
        Me.AccessMobileCol.ValueIsUnique = False
        '
        'btnBlastFromAccess
        '
        Me.btnBlastFromAccess.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBlastFromAccess.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBlastFromAccess.AutoNumberGrid = True
        Me.btnBlastFromAccess.BackColor = System.Drawing.Color.White
        Me.btnBlastFromAccess.BackgroundImage = CType(resources.GetObject("btnBlastFromAccess.BackgroundImage"), System.Drawing.Image)
        Me.btnBlastFromAccess.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBlastFromAccess.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnBlastFromAccess.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBlastFromAccess.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnBlastFromAccess.CanGenerate = False
        Me.btnBlastFromAccess.ClearAfterSaving = True
        Me.btnBlastFromAccess.CommandText = ""
        Me.btnBlastFromAccess.ControlCaption = "&Save Record"
        Me.btnBlastFromAccess.DeleteSQL = ""
        Me.btnBlastFromAccess.DeleteSQLClauseControl = Nothing
        Me.btnBlastFromAccess.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnBlastFromAccess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBlastFromAccess.ForeColor = System.Drawing.Color.White
        Me.btnBlastFromAccess.frmContainingFunction = Nothing
        Me.btnBlastFromAccess.GenSQLUsingTable = ""
        Me.btnBlastFromAccess.GrdView = Nothing
        Me.btnBlastFromAccess.HistoryBook = ""
        Me.btnBlastFromAccess.HoverControl = Nothing
        Me.btnBlastFromAccess.HoverImage = Nothing
        Me.btnBlastFromAccess.HoverMessage = "Hit To Save/Update Record"
        Me.btnBlastFromAccess.HoverMessageLeave = ""
        Me.btnBlastFromAccess.InsertOrUpdate = False
        Me.btnBlastFromAccess.LeaveImage = Nothing
        Me.btnBlastFromAccess.Location = New System.Drawing.Point(557, 80)
        Me.btnBlastFromAccess.Method2InvokeAfterDelete = ""
        Me.btnBlastFromAccess.Method2InvokeAfterInsert = "Print_Report"
        Me.btnBlastFromAccess.Method2InvokeAfterUpdate = ""
        Me.btnBlastFromAccess.Method2InvokeOnDelete = ""
        Me.btnBlastFromAccess.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnBlastFromAccess.Method2InvokeOnUpdate = ""
        Me.btnBlastFromAccess.Name = "btnBlastFromAccess"
        Me.btnBlastFromAccess.ProcessStatus = ""
        Me.btnBlastFromAccess.ReLoadData = True
        Me.btnBlastFromAccess.SetButton2Standard = True
        Me.btnBlastFromAccess.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnBlastFromAccess.ShowGridFillStatus = False
        Me.btnBlastFromAccess.Size = New System.Drawing.Size(137, 31)
        Me.btnBlastFromAccess.SQL4DataManipulation = Nothing
        Me.btnBlastFromAccess.TabIndex = 20
        Me.btnBlastFromAccess.TableName = ""
        Me.btnBlastFromAccess.TestB4InsertSQL = False
        Me.btnBlastFromAccess.Text = "&Send Bulk SMS"
        Me.btnBlastFromAccess.ToolTipBallon = True
        Me.btnBlastFromAccess.ToolTipValue = ""
        Me.btnBlastFromAccess.UpdateCaption = "&Update Record"
        Me.btnBlastFromAccess.UserWhereClauseFromGrid4Delete = False
        Me.btnBlastFromAccess.UseVisualStyleBackColor = False
        Me.btnBlastFromAccess.WhereClause4Update = ""
        '
        'AccessDigitMax
        '
        Me.AccessDigitMax.AllowCaption = False
        Me.AccessDigitMax.AllowFormating = False
        Me.AccessDigitMax.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.AccessDigitMax.Authenticate = False
        Me.AccessDigitMax.AuthenticateMsg = "Required data have not being entered"
        Me.AccessDigitMax.AutoSeachSeperator = "///???\\\\\\"
        Me.AccessDigitMax.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.AccessDigitMax.BackColorLostFocus = System.Drawing.Color.White
        Me.AccessDigitMax.BaseField = ""
        Me.AccessDigitMax.BaseSQL4Unique = ""
        Me.AccessDigitMax.BaseSQL4UniqueRestricted = ""
        Me.AccessDigitMax.BaseSQL4UniqueTabbed = False
        Me.AccessDigitMax.CaptionMsg = ""
        Me.AccessDigitMax.Control2Change = Nothing
        Me.AccessDigitMax.ControlObjectDisplayCaption = Nothing
        Me.AccessDigitMax.ConvertToDisplayWord = Nothing
        Me.AccessDigitMax.Currency = ""
        Me.AccessDigitMax.DecryptPassword = False
        Me.AccessDigitMax.dotSide = ""
        Me.AccessDigitMax.EnableEnterSearch = False
        Me.AccessDigitMax.EncryptPassword = False
        Me.AccessDigitMax.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.AccessDigitMax.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccessDigitMax.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccessDigitMax.FontOnPassword = Nothing
        Me.AccessDigitMax.FontOnUsername = Nothing
        Me.AccessDigitMax.FormatString = "{0:N}"
        Me.AccessDigitMax.GrdView = Nothing
        Me.AccessDigitMax.HoldingFilePath = False
        Me.AccessDigitMax.HoverControl = Nothing
        Me.AccessDigitMax.HoverMessage = ""
        Me.AccessDigitMax.HoverMessageLeave = ""
        Me.AccessDigitMax.Location = New System.Drawing.Point(513, 86)
        Me.AccessDigitMax.Name = "AccessDigitMax"
        Me.AccessDigitMax.NoClearStatus = False
        Me.AccessDigitMax.PasswordCaption = "Enter Password"
        Me.AccessDigitMax.SaveOnPressEnter = False
        Me.AccessDigitMax.SearchAutoComplete = ""
        Me.AccessDigitMax.SearchAutoCompleteAllow = False
        Me.AccessDigitMax.Size = New System.Drawing.Size(40, 22)
        Me.AccessDigitMax.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.AccessDigitMax.SQLStore = ""
        Me.AccessDigitMax.SQLTag = ""
        Me.AccessDigitMax.TabIndex = 18
        Me.AccessDigitMax.Text = "11"
        Me.AccessDigitMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AccessDigitMax.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.AccessDigitMax.ToolTipBallon = True
        Me.AccessDigitMax.ToolTipValue = ""
        Me.AccessDigitMax.UndoCurrencyFormat = False
        Me.AccessDigitMax.UseEnterKey4Tab = False
        Me.AccessDigitMax.UsernameCaption = "Enter Username"
        Me.AccessDigitMax.ValueErrorMsg = ""
        Me.AccessDigitMax.ValueIsUnique = False
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(83, 85)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 16)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Select Table"
        '
        'grdAccess
        '
        Me.grdAccess.AdminPower = False
        Me.grdAccess.AllowUserToAddRows = False
        Me.grdAccess.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdAccess.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.grdAccess.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdAccess.AutoNumberFirstRows = False
        Me.grdAccess.BackgroundColor = System.Drawing.Color.White
        Me.grdAccess.BodyGridPens = System.Drawing.Color.Black
        Me.grdAccess.CancelProcess = False
        Me.grdAccess.Caption = ""
        Me.grdAccess.CaptionColor = System.Drawing.Color.Black
        Me.grdAccess.CaptionFont = Nothing
        Me.grdAccess.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grdAccess.Column2Hide = ""
        Me.grdAccess.Column2HideOption = False
        Me.grdAccess.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAccess.ColumnNOsToOmitWhilePrinting = ""
        Me.grdAccess.CommandText = "Select sysID as SN,Carrier,UniqueNetworkID from GSMProviders order by carrier,Uni" & _
            "queNetworkID"
        Me.grdAccess.Control2Change = Nothing
        Me.grdAccess.Control2Disbable1 = Nothing
        Me.grdAccess.Control2Disbable2 = Nothing
        Me.grdAccess.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grdAccess.DefaultOrientation = NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grdAccess.DisplayGridError = False
        Me.grdAccess.DoubleClick2Act = True
        Me.grdAccess.FillControl = False
        Me.grdAccess.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grdAccess.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdAccess.GridCellFont = Nothing
        Me.grdAccess.GridHeaderPen = System.Drawing.Color.Black
        Me.grdAccess.HeaderFont = Nothing
        Me.grdAccess.HoverControl = Nothing
        Me.grdAccess.HoverMessage = ""
        Me.grdAccess.HoverMessageLeave = ""
        Me.grdAccess.IsUniqueCol4WhereCluaseANumber = True
        Me.grdAccess.IsUniqueCol4WhereCluaseANumberB = True
        Me.grdAccess.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grdAccess.Labelfont = Nothing
        Me.grdAccess.LabelForeColor = System.Drawing.Color.Red
        Me.grdAccess.LabelName = ""
        Me.grdAccess.Location = New System.Drawing.Point(6, 138)
        Me.grdAccess.LocationOfPageNo = 36
        Me.grdAccess.Name = "grdAccess"
        Me.grdAccess.PrintDate = False
        Me.grdAccess.RecieptFormat = False
        Me.grdAccess.RowHeadersVisible = False
        Me.grdAccess.SelectedColumn = 0
        Me.grdAccess.SelectedRow = 0
        Me.grdAccess.SetSummaryReportAllowed = False
        Me.grdAccess.ShowEngine = False
        Me.grdAccess.ShowGridFillStatus = False
        Me.grdAccess.Size = New System.Drawing.Size(685, 400)
        Me.grdAccess.Start = False
        Me.grdAccess.TabIndex = 23
        Me.grdAccess.UniqueCol4WhereCluaseA = -12
        Me.grdAccess.UniqueCol4WhereCluaseB = -12
        Me.grdAccess.UseDataGridColorInreport = False
        Me.grdAccess.UseMyCaption = False
        Me.grdAccess.UserIDPgSp = Nothing
        '
        'cboAccessTable
        '
        Me.cboAccessTable.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboAccessTable.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAccessTable.FormattingEnabled = True
        Me.cboAccessTable.Location = New System.Drawing.Point(186, 80)
        Me.cboAccessTable.Name = "cboAccessTable"
        Me.cboAccessTable.Size = New System.Drawing.Size(184, 24)
        Me.cboAccessTable.TabIndex = 15
        '
        'btnImportAccess
        '
        Me.btnImportAccess.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnImportAccess.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnImportAccess.AutoNumberGrid = True
        Me.btnImportAccess.BackColor = System.Drawing.Color.White
        Me.btnImportAccess.BackgroundImage = CType(resources.GetObject("btnImportAccess.BackgroundImage"), System.Drawing.Image)
        Me.btnImportAccess.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnImportAccess.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnImportAccess.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnImportAccess.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnImportAccess.CanGenerate = False
        Me.btnImportAccess.ClearAfterSaving = True
        Me.btnImportAccess.CommandText = ""
        Me.btnImportAccess.ControlCaption = "&Save Record"
        Me.btnImportAccess.DeleteSQL = ""
        Me.btnImportAccess.DeleteSQLClauseControl = Nothing
        Me.btnImportAccess.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnImportAccess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportAccess.ForeColor = System.Drawing.Color.White
        Me.btnImportAccess.frmContainingFunction = Nothing
        Me.btnImportAccess.GenSQLUsingTable = ""
        Me.btnImportAccess.GrdView = Nothing
        Me.btnImportAccess.HistoryBook = ""
        Me.btnImportAccess.HoverControl = Nothing
        Me.btnImportAccess.HoverImage = Nothing
        Me.btnImportAccess.HoverMessage = "Hit To Save/Update Record"
        Me.btnImportAccess.HoverMessageLeave = ""
        Me.btnImportAccess.InsertOrUpdate = False
        Me.btnImportAccess.LeaveImage = Nothing
        Me.btnImportAccess.Location = New System.Drawing.Point(6, 62)
        Me.btnImportAccess.Method2InvokeAfterDelete = ""
        Me.btnImportAccess.Method2InvokeAfterInsert = "Print_Report"
        Me.btnImportAccess.Method2InvokeAfterUpdate = ""
        Me.btnImportAccess.Method2InvokeOnDelete = ""
        Me.btnImportAccess.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnImportAccess.Method2InvokeOnUpdate = ""
        Me.btnImportAccess.Name = "btnImportAccess"
        Me.btnImportAccess.ProcessStatus = ""
        Me.btnImportAccess.ReLoadData = True
        Me.btnImportAccess.SetButton2Standard = True
        Me.btnImportAccess.SetCustomImage = NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnImportAccess.ShowGridFillStatus = False
        Me.btnImportAccess.Size = New System.Drawing.Size(72, 33)
        Me.btnImportAccess.SQL4DataManipulation = Nothing
        Me.btnImportAccess.TabIndex = 14
        Me.btnImportAccess.TableName = ""
        Me.btnImportAccess.TestB4InsertSQL = False
        Me.btnImportAccess.Text = "&Import"
        Me.btnImportAccess.ToolTipBallon = True
        Me.btnImportAccess.ToolTipValue = ""
        Me.btnImportAccess.UpdateCaption = "&Update Record"
        Me.btnImportAccess.UserWhereClauseFromGrid4Delete = False
        Me.btnImportAccess.UseVisualStyleBackColor = False
        Me.btnImportAccess.WhereClause4Update = ""
        '
        'MSOutlook
        '
        Me.MSOutlook.BackColor = System.Drawing.Color.White
        Me.MSOutlook.BackgroundImage = Global.SMS_Blast_Tool_8._0.My.Resources.Resources.Background_Normal
        Me.MSOutlook.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MSOutlook.Controls.Add(Me.NorvinixLabel10)
        Me.MSOutlook.Controls.Add(Me.btnMSOutlook)
        Me.MSOutlook.Controls.Add(Me.OutlookMobileCol)
        Me.MSOutlook.Controls.Add(Me.NorvinixLabel7)
        Me.MSOutlook.Controls.Add(Me.Label37)
        Me.MSOutlook.Controls.Add(Me.txtOutlookZip)
        Me.MSOutlook.Controls.Add(Me.btOutLookData)
        Me.MSOutlook.Controls.Add(Me.Label39)
        Me.MSOutlook.Controls.Add(Me.btnBlastFromOutlook)
        Me.MSOutlook.Controls.Add(Me.OutlookDigitMax)
        Me.MSOutlook.Controls.Add(Me.grdOutlook)
        Me.MSOutlook.Location = New System.Drawing.Point(4, 27)
        Me.MSOutlook.Name = "MSOutlook"
        Me.MSOutlook.Size = New System.Drawing.Size(697, 540)
        Me.MSOutlook.TabIndex = 2
        Me.MSOutlook.Text = "Microsoft Outlook"
        '
        'NorvinixLabel10
        '
        Me.NorvinixLabel10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel10.AutoSize = True
        Me.NorvinixLabel10.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel10.Interval = 100
        Me.NorvinixLabel10.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel10.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel10.Location = New System.Drawing.Point(189, 109)
        Me.NorvinixLabel10.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel10.MotionSpeed = 1
        Me.NorvinixLabel10.Name = "NorvinixLabel10"
        Me.NorvinixLabel10.Size = New System.Drawing.Size(320, 16)
        Me.NorvinixLabel10.StartLabelMotion = False
        Me.NorvinixLabel10.TabIndex = 54
        Me.NorvinixLabel10.Text = "For Direct Bulk SMS, Dbl Click column Cont. Mobile No."
        Me.NorvinixLabel10.ToolTipBallon = True
        Me.NorvinixLabel10.ToolTipValue = "For Direct Bulk SMS, Double Click column Containing Mobile Number"
        '
        'btnMSOutlook
        '
        Me.btnMSOutlook.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnMSOutlook.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnMSOutlook.AutoNumberGrid = True
        Me.btnMSOutlook.BackColor = System.Drawing.Color.White
        Me.btnMSOutlook.BackgroundImage = CType(resources.GetObject("btnMSOutlook.BackgroundImage"), System.Drawing.Image)
        Me.btnMSOutlook.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMSOutlook.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnMSOutlook.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnMSOutlook.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnMSOutlook.CanGenerate = False
        Me.btnMSOutlook.ClearAfterSaving = True
        Me.btnMSOutlook.CommandText = ""
        Me.btnMSOutlook.ControlCaption = "&Save Record"
        Me.btnMSOutlook.DeleteSQL = ""
        Me.btnMSOutlook.DeleteSQLClauseControl = Nothing
        Me.btnMSOutlook.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnMSOutlook.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMSOutlook.ForeColor = System.Drawing.Color.White
        Me.btnMSOutlook.frmContainingFunction = Nothing
        Me.btnMSOutlook.GenSQLUsingTable = ""
        Me.btnMSOutlook.GrdView = Nothing
        Me.btnMSOutlook.HistoryBook = ""
        Me.btnMSOutlook.HoverControl = Nothing
        Me.btnMSOutlook.HoverImage = Nothing
        Me.btnMSOutlook.HoverMessage = "Hit To Save/Update Record"
        Me.btnMSOutlook.HoverMessageLeave = ""
        Me.btnMSOutlook.InsertOrUpdate = False
        Me.btnMSOutlook.LeaveImage = Nothing
        Me.btnMSOutlook.Location = New System.Drawing.Point(560, 58)
        Me.btnMSOutlook.Method2InvokeAfterDelete = ""
        Me.btnMSOutlook.Method2InvokeAfterInsert = "Print_Report"
        Me.btnMSOutlook.Method2InvokeAfterUpdate = ""
        Me.btnMSOutlook.Method2InvokeOnDelete = ""
        Me.btnMSOutlook.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnMSOutlook.Method2InvokeOnUpdate = ""
        Me.btnMSOutlook.Name = "btnMSOutlook"
        Me.btnMSOutlook.ProcessStatus = ""
        Me.btnMSOutlook.ReLoadData = True
        Me.btnMSOutlook.SetButton2Standard = True
        Me.btnMSOutlook.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnMSOutlook.ShowGridFillStatus = False
        Me.btnMSOutlook.Size = New System.Drawing.Size(137, 36)
        Me.btnMSOutlook.SQL4DataManipulation = Nothing
        Me.btnMSOutlook.TabIndex = 53
        Me.btnMSOutlook.TableName = ""
        Me.btnMSOutlook.TestB4InsertSQL = False
        Me.btnMSOutlook.Text = "Export 2 &Add. book"
        Me.btnMSOutlook.ToolTipBallon = True
        Me.btnMSOutlook.ToolTipValue = ""
        Me.btnMSOutlook.UpdateCaption = "&Update Record"
        Me.btnMSOutlook.UserWhereClauseFromGrid4Delete = False
        Me.btnMSOutlook.UseVisualStyleBackColor = False
        Me.btnMSOutlook.WhereClause4Update = ""
        '
        'OutlookMobileCol
        '
        Me.OutlookMobileCol.AllowCaption = False
        Me.OutlookMobileCol.AllowFormating = False
        Me.OutlookMobileCol.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.OutlookMobileCol.Authenticate = False
        Me.OutlookMobileCol.AuthenticateMsg = "Required data have not being entered"
        Me.OutlookMobileCol.AutoSeachSeperator = "///???\\\\\\"
        Me.OutlookMobileCol.BackColor = System.Drawing.Color.White
        Me.OutlookMobileCol.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.OutlookMobileCol.BackColorLostFocus = System.Drawing.Color.White
        Me.OutlookMobileCol.BaseField = ""
        Me.OutlookMobileCol.BaseSQL4Unique = ""
        Me.OutlookMobileCol.BaseSQL4UniqueRestricted = ""
        Me.OutlookMobileCol.BaseSQL4UniqueTabbed = False
        Me.OutlookMobileCol.CaptionMsg = ""
        Me.OutlookMobileCol.Control2Change = Nothing
        Me.OutlookMobileCol.ControlObjectDisplayCaption = Nothing
        Me.OutlookMobileCol.ConvertToDisplayWord = Nothing
        Me.OutlookMobileCol.Currency = ""
        Me.OutlookMobileCol.DecryptPassword = False
        Me.OutlookMobileCol.dotSide = ""
        Me.OutlookMobileCol.EnableEnterSearch = False
        Me.OutlookMobileCol.EncryptPassword = False
        Me.OutlookMobileCol.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.OutlookMobileCol.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutlookMobileCol.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutlookMobileCol.FontOnPassword = Nothing
        Me.OutlookMobileCol.FontOnUsername = Nothing
        Me.OutlookMobileCol.FormatString = "{0:N}"
        Me.OutlookMobileCol.GrdView = Nothing
        Me.OutlookMobileCol.HoldingFilePath = False
        Me.OutlookMobileCol.HoverControl = Nothing
        Me.OutlookMobileCol.HoverMessage = ""
        Me.OutlookMobileCol.HoverMessageLeave = ""
        Me.OutlookMobileCol.Location = New System.Drawing.Point(513, 105)
        Me.OutlookMobileCol.Name = "OutlookMobileCol"
        Me.OutlookMobileCol.NoClearStatus = False
        Me.OutlookMobileCol.PasswordCaption = "Enter Password"
        Me.OutlookMobileCol.ReadOnly = True
        Me.OutlookMobileCol.SaveOnPressEnter = False
        Me.OutlookMobileCol.SearchAutoComplete = ""
        Me.OutlookMobileCol.SearchAutoCompleteAllow = False
        Me.OutlookMobileCol.Size = New System.Drawing.Size(42, 22)
        Me.OutlookMobileCol.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.OutlookMobileCol.SQLStore = ""
        Me.OutlookMobileCol.SQLTag = ""
        Me.OutlookMobileCol.TabIndex = 52
        Me.OutlookMobileCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OutlookMobileCol.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.OutlookMobileCol.ToolTipBallon = True
        Me.OutlookMobileCol.ToolTipValue = ""
        Me.OutlookMobileCol.UndoCurrencyFormat = False
        Me.OutlookMobileCol.UseEnterKey4Tab = False
        Me.OutlookMobileCol.UsernameCaption = "Enter Username"
        Me.OutlookMobileCol.ValueErrorMsg = ""
        Me.OutlookMobileCol.ValueIsUnique = False
        '
        'NorvinixLabel7
        '
        Me.NorvinixLabel7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel7.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixLabel7.Interval = 100
        Me.NorvinixLabel7.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel7.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel7.Location = New System.Drawing.Point(4, 4)
        Me.NorvinixLabel7.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel7.MotionSpeed = 1
        Me.NorvinixLabel7.Name = "NorvinixLabel7"
        Me.NorvinixLabel7.Size = New System.Drawing.Size(691, 57)
        Me.NorvinixLabel7.StartLabelMotion = False
        Me.NorvinixLabel7.TabIndex = 51
        Me.NorvinixLabel7.Text = resources.GetString("NorvinixLabel7.Text")
        Me.NorvinixLabel7.ToolTipBallon = True
        Me.NorvinixLabel7.ToolTipValue = ""
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(356, 76)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(92, 16)
        Me.Label37.TabIndex = 50
        Me.Label37.Text = "Enter Zip Code"
        '
        'txtOutlookZip
        '
        Me.txtOutlookZip.AllowCaption = False
        Me.txtOutlookZip.AllowFormating = False
        Me.txtOutlookZip.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtOutlookZip.Authenticate = False
        Me.txtOutlookZip.AuthenticateMsg = "Required data have not being entered"
        Me.txtOutlookZip.AutoSeachSeperator = "///???\\\\\\"
        Me.txtOutlookZip.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtOutlookZip.BackColorLostFocus = System.Drawing.Color.White
        Me.txtOutlookZip.BaseField = ""
        Me.txtOutlookZip.BaseSQL4Unique = ""
        Me.txtOutlookZip.BaseSQL4UniqueRestricted = ""
        Me.txtOutlookZip.BaseSQL4UniqueTabbed = False
        Me.txtOutlookZip.CaptionMsg = ""
        Me.txtOutlookZip.Control2Change = Nothing
        Me.txtOutlookZip.ControlObjectDisplayCaption = Nothing
        Me.txtOutlookZip.ConvertToDisplayWord = Nothing
        Me.txtOutlookZip.Currency = ""
        Me.txtOutlookZip.DecryptPassword = False
        Me.txtOutlookZip.dotSide = ""
        Me.txtOutlookZip.EnableEnterSearch = False
        Me.txtOutlookZip.EncryptPassword = False
        Me.txtOutlookZip.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtOutlookZip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutlookZip.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutlookZip.FontOnPassword = Nothing
        Me.txtOutlookZip.FontOnUsername = Nothing
        Me.txtOutlookZip.FormatString = "{0:N}"
        Me.txtOutlookZip.GrdView = Nothing
        Me.txtOutlookZip.HoldingFilePath = False
        Me.txtOutlookZip.HoverControl = Nothing
        Me.txtOutlookZip.HoverMessage = ""
        Me.txtOutlookZip.HoverMessageLeave = ""
        Me.txtOutlookZip.Location = New System.Drawing.Point(451, 72)
        Me.txtOutlookZip.Name = "txtOutlookZip"
        Me.txtOutlookZip.NoClearStatus = False
        Me.txtOutlookZip.PasswordCaption = "Enter Password"
        Me.txtOutlookZip.SaveOnPressEnter = False
        Me.txtOutlookZip.SearchAutoComplete = ""
        Me.txtOutlookZip.SearchAutoCompleteAllow = False
        Me.txtOutlookZip.Size = New System.Drawing.Size(40, 22)
        Me.txtOutlookZip.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtOutlookZip.SQLStore = ""
        Me.txtOutlookZip.SQLTag = ""
        Me.txtOutlookZip.TabIndex = 49
        Me.txtOutlookZip.Text = "234"
        Me.txtOutlookZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtOutlookZip.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtOutlookZip.ToolTipBallon = True
        Me.txtOutlookZip.ToolTipValue = ""
    End Sub
End Class
