<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResellerRecharge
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResellerRecharge))
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtRUniqueCode = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel1 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.NorvinixLabel2 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.txtRUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel8 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.NorvinixLabel5 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.txtCCompanyName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel7 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.btnConnect = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtSMSQTY = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.dptTranfer = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.NorvinixLabel4 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.txtCCompanyAddress = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel3 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.txtRPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.cboClientNameList = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.txtClientID = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel9 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.NorvinixButton3 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.cboCCode = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.NorvinixLabel6 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.txtCMobile = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel10 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AdminPower = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.AutoNumberFirstRows = True
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = ""
        Me.grd.Column2HideOption = False
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = resources.GetString("grd.CommandText")
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grd.DoubleClick2Act = True
        Me.grd.FillControl = True
        Me.grd.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grd.Font = New System.Drawing.Font("Arial", 9.0!)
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
        Me.grd.Location = New System.Drawing.Point(0, 287)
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
        Me.grd.Size = New System.Drawing.Size(703, 299)
        Me.grd.Start = False
        Me.grd.TabIndex = 28
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'NorvinixButton2
        '
        Me.NorvinixButton2.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton2.AutoNumberGrid = True
        Me.NorvinixButton2.BackColor = System.Drawing.Color.White
        Me.NorvinixButton2.BackgroundImage = CType(resources.GetObject("NorvinixButton2.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton2.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton2.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton2.CanGenerate = False
        Me.NorvinixButton2.ClearAfterSaving = True
        Me.NorvinixButton2.CommandText = ""
        Me.NorvinixButton2.ControlCaption = "&Save Record"
        Me.NorvinixButton2.DeleteSQL = ""
        Me.NorvinixButton2.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton2.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton2.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton2.frm = Me
        Me.NorvinixButton2.frmContainingFunction = Nothing
        Me.NorvinixButton2.GenSQLUsingTable = ""
        Me.NorvinixButton2.GrdView = Nothing
        Me.NorvinixButton2.HistoryBook = ""
        Me.NorvinixButton2.HoverControl = Nothing
        Me.NorvinixButton2.HoverImage = Nothing
        Me.NorvinixButton2.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton2.HoverMessageLeave = ""
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(603, 235)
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
        Me.NorvinixButton2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(97, 46)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 11
        Me.NorvinixButton2.TableName = ""
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "C&lose"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = False
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'txtRUniqueCode
        '
        Me.txtRUniqueCode.AllowCaption = False
        Me.txtRUniqueCode.AllowFormating = False
        Me.txtRUniqueCode.Authenticate = True
        Me.txtRUniqueCode.AuthenticateMsg = "Your have not entered sender's unique code"
        Me.txtRUniqueCode.AutoSeachSeperator = "///???\\\\\\"
        Me.txtRUniqueCode.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtRUniqueCode.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtRUniqueCode.BackColorLostFocus = System.Drawing.Color.White
        Me.txtRUniqueCode.BaseField = ""
        Me.txtRUniqueCode.BaseSQL4Unique = ""
        Me.txtRUniqueCode.BaseSQL4UniqueRestricted = ""
        Me.txtRUniqueCode.BaseSQL4UniqueTabbed = False
        Me.txtRUniqueCode.CaptionMsg = ""
        Me.txtRUniqueCode.Control2Change = Nothing
        Me.txtRUniqueCode.ControlObjectDisplayCaption = Nothing
        Me.txtRUniqueCode.ConvertToDisplayWord = Nothing
        Me.txtRUniqueCode.Currency = ""
        Me.txtRUniqueCode.DecryptPassword = False
        Me.txtRUniqueCode.dotSide = ""
        Me.txtRUniqueCode.EnableEnterSearch = False
        Me.txtRUniqueCode.EncryptPassword = False
        Me.txtRUniqueCode.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtRUniqueCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRUniqueCode.FontOnNone = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRUniqueCode.FontOnPassword = Nothing
        Me.txtRUniqueCode.FontOnUsername = Nothing
        Me.txtRUniqueCode.FormatString = "{0:N}"
        Me.txtRUniqueCode.GrdView = Nothing
        Me.txtRUniqueCode.HoldingFilePath = False
        Me.txtRUniqueCode.HoverControl = Nothing
        Me.txtRUniqueCode.HoverMessage = ""
        Me.txtRUniqueCode.HoverMessageLeave = ""
        Me.txtRUniqueCode.Location = New System.Drawing.Point(144, 6)
        Me.txtRUniqueCode.Name = "txtRUniqueCode"
        Me.txtRUniqueCode.NoClearStatus = False
        Me.txtRUniqueCode.PasswordCaption = "Enter Password"
        Me.txtRUniqueCode.ReadOnly = True
        Me.txtRUniqueCode.SaveOnPressEnter = False
        Me.txtRUniqueCode.SearchAutoComplete = ""
        Me.txtRUniqueCode.SearchAutoCompleteAllow = False
        Me.txtRUniqueCode.Size = New System.Drawing.Size(343, 21)
        Me.txtRUniqueCode.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtRUniqueCode.SQLStore = ""
        Me.txtRUniqueCode.SQLTag = ""
        Me.txtRUniqueCode.TabIndex = 0
        Me.txtRUniqueCode.Tag = "UniqueCodeOwner"
        Me.txtRUniqueCode.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtRUniqueCode.ToolTipBallon = True
        Me.txtRUniqueCode.ToolTipValue = ""
        Me.txtRUniqueCode.UndoCurrencyFormat = False
        Me.txtRUniqueCode.UseEnterKey4Tab = False
        Me.txtRUniqueCode.UsernameCaption = "Enter Username"
        Me.txtRUniqueCode.ValueErrorMsg = ""
        Me.txtRUniqueCode.ValueIsUnique = False
        '
        'NorvinixLabel1
        '
        Me.NorvinixLabel1.AutoSize = True
        Me.NorvinixLabel1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel1.Interval = 100
        Me.NorvinixLabel1.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel1.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel1.Location = New System.Drawing.Point(6, 12)
        Me.NorvinixLabel1.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel1.MotionSpeed = 1
        Me.NorvinixLabel1.Name = "NorvinixLabel1"
        Me.NorvinixLabel1.Size = New System.Drawing.Size(84, 14)
        Me.NorvinixLabel1.StartLabelMotion = False
        Me.NorvinixLabel1.TabIndex = 40
        Me.NorvinixLabel1.Text = "Reseller Code:"
        Me.NorvinixLabel1.ToolTipBallon = True
        Me.NorvinixLabel1.ToolTipValue = ""
        '
        'NorvinixLabel2
        '
        Me.NorvinixLabel2.AutoSize = True
        Me.NorvinixLabel2.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel2.Interval = 100
        Me.NorvinixLabel2.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel2.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel2.Location = New System.Drawing.Point(6, 38)
        Me.NorvinixLabel2.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel2.MotionSpeed = 1
        Me.NorvinixLabel2.Name = "NorvinixLabel2"
        Me.NorvinixLabel2.Size = New System.Drawing.Size(110, 14)
        Me.NorvinixLabel2.StartLabelMotion = False
        Me.NorvinixLabel2.TabIndex = 42
        Me.NorvinixLabel2.Text = "Reseller Username:"
        Me.NorvinixLabel2.ToolTipBallon = True
        Me.NorvinixLabel2.ToolTipValue = ""
        '
        'txtRUsername
        '
        Me.txtRUsername.AllowCaption = False
        Me.txtRUsername.AllowFormating = False
        Me.txtRUsername.Authenticate = True
        Me.txtRUsername.AuthenticateMsg = "You have not entered sender's username"
        Me.txtRUsername.AutoSeachSeperator = "///???\\\\\\"
        Me.txtRUsername.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtRUsername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtRUsername.BaseField = ""
        Me.txtRUsername.BaseSQL4Unique = ""
        Me.txtRUsername.BaseSQL4UniqueRestricted = ""
        Me.txtRUsername.BaseSQL4UniqueTabbed = False
        Me.txtRUsername.CaptionMsg = ""
        Me.txtRUsername.Control2Change = Nothing
        Me.txtRUsername.ControlObjectDisplayCaption = Nothing
        Me.txtRUsername.ConvertToDisplayWord = Nothing
        Me.txtRUsername.Currency = ""
        Me.txtRUsername.DecryptPassword = False
        Me.txtRUsername.dotSide = ""
        Me.txtRUsername.EnableEnterSearch = False
        Me.txtRUsername.EncryptPassword = False
        Me.txtRUsername.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtRUsername.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRUsername.FontOnNone = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRUsername.FontOnPassword = Nothing
        Me.txtRUsername.FontOnUsername = Nothing
        Me.txtRUsername.FormatString = "{0:N}"
        Me.txtRUsername.GrdView = Nothing
        Me.txtRUsername.HoldingFilePath = False
        Me.txtRUsername.HoverControl = Nothing
        Me.txtRUsername.HoverMessage = ""
        Me.txtRUsername.HoverMessageLeave = ""
        Me.txtRUsername.Location = New System.Drawing.Point(144, 33)
        Me.txtRUsername.Name = "txtRUsername"
        Me.txtRUsername.NoClearStatus = False
        Me.txtRUsername.PasswordCaption = "Enter Password"
        Me.txtRUsername.SaveOnPressEnter = False
        Me.txtRUsername.SearchAutoComplete = ""
        Me.txtRUsername.SearchAutoCompleteAllow = False
        Me.txtRUsername.Size = New System.Drawing.Size(192, 21)
        Me.txtRUsername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtRUsername.SQLStore = ""
        Me.txtRUsername.SQLTag = ""
        Me.txtRUsername.TabIndex = 1
        Me.txtRUsername.Tag = "UsernameOwner"
        Me.txtRUsername.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtRUsername.ToolTipBallon = True
        Me.txtRUsername.ToolTipValue = ""
        Me.txtRUsername.UndoCurrencyFormat = False
        Me.txtRUsername.UseEnterKey4Tab = False
        Me.txtRUsername.UsernameCaption = "Enter Username"
        Me.txtRUsername.ValueErrorMsg = ""
        Me.txtRUsername.ValueIsUnique = False
        '
        'NorvinixLabel8
        '
        Me.NorvinixLabel8.AutoSize = True
        Me.NorvinixLabel8.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel8.Interval = 100
        Me.NorvinixLabel8.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel8.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel8.Location = New System.Drawing.Point(5, 174)
        Me.NorvinixLabel8.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel8.MotionSpeed = 1
        Me.NorvinixLabel8.Name = "NorvinixLabel8"
        Me.NorvinixLabel8.Size = New System.Drawing.Size(107, 14)
        Me.NorvinixLabel8.StartLabelMotion = False
        Me.NorvinixLabel8.TabIndex = 53
        Me.NorvinixLabel8.Text = "SMS Transfer Qty:"
        Me.NorvinixLabel8.ToolTipBallon = True
        Me.NorvinixLabel8.ToolTipValue = ""
        '
        'NorvinixLabel5
        '
        Me.NorvinixLabel5.AutoSize = True
        Me.NorvinixLabel5.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel5.Interval = 100
        Me.NorvinixLabel5.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel5.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel5.Location = New System.Drawing.Point(4, 119)
        Me.NorvinixLabel5.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel5.MotionSpeed = 1
        Me.NorvinixLabel5.Name = "NorvinixLabel5"
        Me.NorvinixLabel5.Size = New System.Drawing.Size(130, 14)
        Me.NorvinixLabel5.StartLabelMotion = False
        Me.NorvinixLabel5.TabIndex = 54
        Me.NorvinixLabel5.Text = "Client Company Name:"
        Me.NorvinixLabel5.ToolTipBallon = True
        Me.NorvinixLabel5.ToolTipValue = ""
        '
        'txtCCompanyName
        '
        Me.txtCCompanyName.AllowCaption = False
        Me.txtCCompanyName.AllowFormating = False
        Me.txtCCompanyName.Authenticate = True
        Me.txtCCompanyName.AuthenticateMsg = "Your have not entered recipient's unique code"
        Me.txtCCompanyName.AutoSeachSeperator = "///???\\\\\\"
        Me.txtCCompanyName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCCompanyName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtCCompanyName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCCompanyName.BaseField = ""
        Me.txtCCompanyName.BaseSQL4Unique = ""
        Me.txtCCompanyName.BaseSQL4UniqueRestricted = ""
        Me.txtCCompanyName.BaseSQL4UniqueTabbed = False
        Me.txtCCompanyName.CaptionMsg = ""
        Me.txtCCompanyName.Control2Change = Nothing
        Me.txtCCompanyName.ControlObjectDisplayCaption = Nothing
        Me.txtCCompanyName.ConvertToDisplayWord = Nothing
        Me.txtCCompanyName.Currency = ""
        Me.txtCCompanyName.DecryptPassword = False
        Me.txtCCompanyName.dotSide = ""
        Me.txtCCompanyName.EnableEnterSearch = False
        Me.txtCCompanyName.EncryptPassword = False
        Me.txtCCompanyName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCCompanyName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCCompanyName.FontOnNone = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCCompanyName.FontOnPassword = Nothing
        Me.txtCCompanyName.FontOnUsername = Nothing
        Me.txtCCompanyName.FormatString = "{0:N}"
        Me.txtCCompanyName.GrdView = Nothing
        Me.txtCCompanyName.HoldingFilePath = False
        Me.txtCCompanyName.HoverControl = Nothing
        Me.txtCCompanyName.HoverMessage = ""
        Me.txtCCompanyName.HoverMessageLeave = ""
        Me.txtCCompanyName.Location = New System.Drawing.Point(144, 115)
        Me.txtCCompanyName.Name = "txtCCompanyName"
        Me.txtCCompanyName.NoClearStatus = False
        Me.txtCCompanyName.PasswordCaption = "Enter Password"
        Me.txtCCompanyName.ReadOnly = True
        Me.txtCCompanyName.SaveOnPressEnter = False
        Me.txtCCompanyName.SearchAutoComplete = ""
        Me.txtCCompanyName.SearchAutoCompleteAllow = False
        Me.txtCCompanyName.Size = New System.Drawing.Size(261, 21)
        Me.txtCCompanyName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCCompanyName.SQLStore = ""
        Me.txtCCompanyName.SQLTag = ""
        Me.txtCCompanyName.TabIndex = 4
        Me.txtCCompanyName.Tag = "1"
        Me.txtCCompanyName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCCompanyName.ToolTipBallon = True
        Me.txtCCompanyName.ToolTipValue = ""
        Me.txtCCompanyName.UndoCurrencyFormat = False
        Me.txtCCompanyName.UseEnterKey4Tab = False
        Me.txtCCompanyName.UsernameCaption = "Enter Username"
        Me.txtCCompanyName.ValueErrorMsg = ""
        Me.txtCCompanyName.ValueIsUnique = False
        '
        'NorvinixLabel7
        '
        Me.NorvinixLabel7.AutoSize = True
        Me.NorvinixLabel7.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel7.Interval = 100
        Me.NorvinixLabel7.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel7.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel7.Location = New System.Drawing.Point(6, 203)
        Me.NorvinixLabel7.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel7.MotionSpeed = 1
        Me.NorvinixLabel7.Name = "NorvinixLabel7"
        Me.NorvinixLabel7.Size = New System.Drawing.Size(86, 14)
        Me.NorvinixLabel7.StartLabelMotion = False
        Me.NorvinixLabel7.TabIndex = 61
        Me.NorvinixLabel7.Text = "Transfer Date:"
        Me.NorvinixLabel7.ToolTipBallon = True
        Me.NorvinixLabel7.ToolTipValue = ""
        '
        'btnConnect
        '
        Me.btnConnect.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnConnect.AutoNumberGrid = True
        Me.btnConnect.BackColor = System.Drawing.Color.White
        Me.btnConnect.BackgroundImage = CType(resources.GetObject("btnConnect.BackgroundImage"), System.Drawing.Image)
        Me.btnConnect.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnConnect.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnConnect.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnConnect.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnConnect.CanGenerate = False
        Me.btnConnect.ClearAfterSaving = True
        Me.btnConnect.CommandText = ""
        Me.btnConnect.ControlCaption = "&Save Record"
        Me.btnConnect.DeleteSQL = ""
        Me.btnConnect.DeleteSQLClauseControl = Nothing
        Me.btnConnect.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnConnect.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnect.ForeColor = System.Drawing.Color.White
        Me.btnConnect.frmContainingFunction = Nothing
        Me.btnConnect.GenSQLUsingTable = ""
        Me.btnConnect.GrdView = Nothing
        Me.btnConnect.HistoryBook = ""
        Me.btnConnect.HoverControl = Nothing
        Me.btnConnect.HoverImage = Nothing
        Me.btnConnect.HoverMessage = "Hit To Delete Record"
        Me.btnConnect.HoverMessageLeave = ""
        Me.btnConnect.InsertOrUpdate = False
        Me.btnConnect.LeaveImage = Nothing
        Me.btnConnect.Location = New System.Drawing.Point(272, 235)
        Me.btnConnect.Method2InvokeAfterDelete = ""
        Me.btnConnect.Method2InvokeAfterInsert = "Print_Report"
        Me.btnConnect.Method2InvokeAfterUpdate = ""
        Me.btnConnect.Method2InvokeOnDelete = ""
        Me.btnConnect.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnConnect.Method2InvokeOnUpdate = ""
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.ProcessStatus = ""
        Me.btnConnect.ReLoadData = True
        Me.btnConnect.SetButton2Standard = True
        Me.btnConnect.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnConnect.ShowGridFillStatus = False
        Me.btnConnect.Size = New System.Drawing.Size(162, 46)
        Me.btnConnect.SQL4DataManipulation = Nothing
        Me.btnConnect.TabIndex = 8
        Me.btnConnect.TableName = ""
        Me.btnConnect.TestB4InsertSQL = False
        Me.btnConnect.Text = "Transfer Credit"
        Me.btnConnect.ToolTipBallon = True
        Me.btnConnect.ToolTipValue = ""
        Me.btnConnect.UpdateCaption = "&Update Record"
        Me.btnConnect.UserWhereClauseFromGrid4Delete = False
        Me.btnConnect.UseVisualStyleBackColor = False
        Me.btnConnect.WhereClause4Update = ""
        '
        'txtSMSQTY
        '
        Me.txtSMSQTY.AllowCaption = False
        Me.txtSMSQTY.AllowFormating = False
        Me.txtSMSQTY.Authenticate = True
        Me.txtSMSQTY.AuthenticateMsg = "You have not entered qty of sms you want to transfer"
        Me.txtSMSQTY.AutoSeachSeperator = "///???\\\\\\"
        Me.txtSMSQTY.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSMSQTY.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSMSQTY.BaseField = ""
        Me.txtSMSQTY.BaseSQL4Unique = ""
        Me.txtSMSQTY.BaseSQL4UniqueRestricted = ""
        Me.txtSMSQTY.BaseSQL4UniqueTabbed = False
        Me.txtSMSQTY.CaptionMsg = ""
        Me.txtSMSQTY.Control2Change = Nothing
        Me.txtSMSQTY.ControlObjectDisplayCaption = Nothing
        Me.txtSMSQTY.ConvertToDisplayWord = Nothing
        Me.txtSMSQTY.Currency = ""
        Me.txtSMSQTY.DecryptPassword = False
        Me.txtSMSQTY.dotSide = ""
        Me.txtSMSQTY.EnableEnterSearch = False
        Me.txtSMSQTY.EncryptPassword = False
        Me.txtSMSQTY.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.SpecialNumbers
        Me.txtSMSQTY.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtSMSQTY.FontOnNone = New System.Drawing.Font("Arial", 9.0!)
        Me.txtSMSQTY.FontOnPassword = Nothing
        Me.txtSMSQTY.FontOnUsername = Nothing
        Me.txtSMSQTY.FormatString = "{0:N}"
        Me.txtSMSQTY.GrdView = Nothing
        Me.txtSMSQTY.HoldingFilePath = False
        Me.txtSMSQTY.HoverControl = Nothing
        Me.txtSMSQTY.HoverMessage = ""
        Me.txtSMSQTY.HoverMessageLeave = ""
        Me.txtSMSQTY.Location = New System.Drawing.Point(144, 168)
        Me.txtSMSQTY.Name = "txtSMSQTY"
        Me.txtSMSQTY.NoClearStatus = False
        Me.txtSMSQTY.PasswordCaption = "Enter Password"
        Me.txtSMSQTY.SaveOnPressEnter = False
        Me.txtSMSQTY.SearchAutoComplete = ""
        Me.txtSMSQTY.SearchAutoCompleteAllow = False
        Me.txtSMSQTY.Size = New System.Drawing.Size(107, 21)
        Me.txtSMSQTY.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSMSQTY.SQLStore = ""
        Me.txtSMSQTY.SQLTag = ""
        Me.txtSMSQTY.TabIndex = 12
        Me.txtSMSQTY.Tag = "smsqty"
        Me.txtSMSQTY.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSMSQTY.ToolTipBallon = True
        Me.txtSMSQTY.ToolTipValue = "Add (-) minus sign if you are cancelling the transaction"
        Me.txtSMSQTY.UndoCurrencyFormat = False
        Me.txtSMSQTY.UseEnterKey4Tab = False
        Me.txtSMSQTY.UsernameCaption = "Enter Username"
        Me.txtSMSQTY.ValueErrorMsg = ""
        Me.txtSMSQTY.ValueIsUnique = False
        '
        'dptTranfer
        '
        Me.dptTranfer.AllowCaption = False
        Me.dptTranfer.AllowFormating = False
        Me.dptTranfer.Authenticate = False
        Me.dptTranfer.AuthenticateMsg = "Required data have not being entered"
        Me.dptTranfer.AutoSeachSeperator = "///???\\\\\\"
        Me.dptTranfer.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.dptTranfer.BackColorLostFocus = System.Drawing.Color.White
        Me.dptTranfer.BaseField = ""
        Me.dptTranfer.BaseSQL4Unique = ""
        Me.dptTranfer.BaseSQL4UniqueRestricted = ""
        Me.dptTranfer.BaseSQL4UniqueTabbed = False
        Me.dptTranfer.CaptionMsg = ""
        Me.dptTranfer.Control2Change = Nothing
        Me.dptTranfer.ControlObjectDisplayCaption = Nothing
        Me.dptTranfer.ConvertToDisplayWord = Nothing
        Me.dptTranfer.Currency = ""
        Me.dptTranfer.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignRight
        Me.dptTranfer.DecryptPassword = False
        Me.dptTranfer.dotSide = ""
        Me.dptTranfer.EnableEnterSearch = False
        Me.dptTranfer.EncryptPassword = False
        Me.dptTranfer.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.dptTranfer.fixCurrentDate = False
        Me.dptTranfer.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.dptTranfer.FontOnNone = New System.Drawing.Font("Arial", 9.0!)
        Me.dptTranfer.FontOnPassword = Nothing
        Me.dptTranfer.FontOnUsername = Nothing
        Me.dptTranfer.FormatString = "{0:N}"
        Me.dptTranfer.GrdView = Nothing
        Me.dptTranfer.HideAssociatedControl = True
        Me.dptTranfer.HoldingFilePath = False
        Me.dptTranfer.HoverControl = Nothing
        Me.dptTranfer.HoverMessage = ""
        Me.dptTranfer.HoverMessageLeave = ""
        Me.dptTranfer.Initialize2CurrentDate = True
        Me.dptTranfer.Location = New System.Drawing.Point(143, 195)
        Me.dptTranfer.Multiline = True
        Me.dptTranfer.MySQL_DateType = True
        Me.dptTranfer.Name = "dptTranfer"
        Me.dptTranfer.NoClearStatus = False
        Me.dptTranfer.OnClearInitialize = True
        Me.dptTranfer.PasswordCaption = "Enter Password"
        Me.dptTranfer.SaveOnPressEnter = False
        Me.dptTranfer.SearchAutoComplete = ""
        Me.dptTranfer.SearchAutoCompleteAllow = False
        Me.dptTranfer.Size = New System.Drawing.Size(112, 24)
        Me.dptTranfer.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.dptTranfer.SQLStore = ""
        Me.dptTranfer.SQLTag = ""
        Me.dptTranfer.TabIndex = 3
        Me.dptTranfer.Tag = "DateRecorded"
        Me.dptTranfer.Text = "2011-09-01"
        Me.dptTranfer.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.dptTranfer.ToolTipBallon = True
        Me.dptTranfer.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.dptTranfer.ToolTipValue = ""
        Me.dptTranfer.UndoCurrencyFormat = False
        Me.dptTranfer.UseEnterKey4Tab = False
        Me.dptTranfer.UsernameCaption = "Enter Username"
        Me.dptTranfer.ValueErrorMsg = ""
        Me.dptTranfer.ValueIsUnique = False
        '
        'NorvinixLabel4
        '
        Me.NorvinixLabel4.AutoSize = True
        Me.NorvinixLabel4.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel4.Interval = 100
        Me.NorvinixLabel4.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel4.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel4.Location = New System.Drawing.Point(3, 147)
        Me.NorvinixLabel4.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel4.MotionSpeed = 1
        Me.NorvinixLabel4.Name = "NorvinixLabel4"
        Me.NorvinixLabel4.Size = New System.Drawing.Size(88, 14)
        Me.NorvinixLabel4.StartLabelMotion = False
        Me.NorvinixLabel4.TabIndex = 55
        Me.NorvinixLabel4.Text = "Client Address:"
        Me.NorvinixLabel4.ToolTipBallon = True
        Me.NorvinixLabel4.ToolTipValue = ""
        '
        'txtCCompanyAddress
        '
        Me.txtCCompanyAddress.AllowCaption = False
        Me.txtCCompanyAddress.AllowFormating = False
        Me.txtCCompanyAddress.Authenticate = True
        Me.txtCCompanyAddress.AuthenticateMsg = "You have not entered recipient's username"
        Me.txtCCompanyAddress.AutoSeachSeperator = "///???\\\\\\"
        Me.txtCCompanyAddress.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCCompanyAddress.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtCCompanyAddress.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCCompanyAddress.BaseField = ""
        Me.txtCCompanyAddress.BaseSQL4Unique = ""
        Me.txtCCompanyAddress.BaseSQL4UniqueRestricted = ""
        Me.txtCCompanyAddress.BaseSQL4UniqueTabbed = False
        Me.txtCCompanyAddress.CaptionMsg = ""
        Me.txtCCompanyAddress.Control2Change = Nothing
        Me.txtCCompanyAddress.ControlObjectDisplayCaption = Nothing
        Me.txtCCompanyAddress.ConvertToDisplayWord = Nothing
        Me.txtCCompanyAddress.Currency = ""
        Me.txtCCompanyAddress.DecryptPassword = False
        Me.txtCCompanyAddress.dotSide = ""
        Me.txtCCompanyAddress.EnableEnterSearch = False
        Me.txtCCompanyAddress.EncryptPassword = False
        Me.txtCCompanyAddress.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCCompanyAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCCompanyAddress.FontOnNone = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCCompanyAddress.FontOnPassword = Nothing
        Me.txtCCompanyAddress.FontOnUsername = Nothing
        Me.txtCCompanyAddress.FormatString = "{0:N}"
        Me.txtCCompanyAddress.GrdView = Nothing
        Me.txtCCompanyAddress.HoldingFilePath = False
        Me.txtCCompanyAddress.HoverControl = Nothing
        Me.txtCCompanyAddress.HoverMessage = ""
        Me.txtCCompanyAddress.HoverMessageLeave = ""
        Me.txtCCompanyAddress.Location = New System.Drawing.Point(144, 141)
        Me.txtCCompanyAddress.Name = "txtCCompanyAddress"
        Me.txtCCompanyAddress.NoClearStatus = False
        Me.txtCCompanyAddress.PasswordCaption = "Enter Password"
        Me.txtCCompanyAddress.ReadOnly = True
        Me.txtCCompanyAddress.SaveOnPressEnter = False
        Me.txtCCompanyAddress.SearchAutoComplete = ""
        Me.txtCCompanyAddress.SearchAutoCompleteAllow = False
        Me.txtCCompanyAddress.Size = New System.Drawing.Size(547, 21)
        Me.txtCCompanyAddress.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCCompanyAddress.SQLStore = ""
        Me.txtCCompanyAddress.SQLTag = ""
        Me.txtCCompanyAddress.TabIndex = 5
        Me.txtCCompanyAddress.Tag = "1"
        Me.txtCCompanyAddress.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCCompanyAddress.ToolTipBallon = True
        Me.txtCCompanyAddress.ToolTipValue = ""
        Me.txtCCompanyAddress.UndoCurrencyFormat = False
        Me.txtCCompanyAddress.UseEnterKey4Tab = False
        Me.txtCCompanyAddress.UsernameCaption = "Enter Username"
        Me.txtCCompanyAddress.ValueErrorMsg = ""
        Me.txtCCompanyAddress.ValueIsUnique = False
        '
        'NorvinixLabel3
        '
        Me.NorvinixLabel3.AutoSize = True
        Me.NorvinixLabel3.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel3.Interval = 100
        Me.NorvinixLabel3.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel3.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel3.Location = New System.Drawing.Point(5, 66)
        Me.NorvinixLabel3.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel3.MotionSpeed = 1
        Me.NorvinixLabel3.Name = "NorvinixLabel3"
        Me.NorvinixLabel3.Size = New System.Drawing.Size(107, 14)
        Me.NorvinixLabel3.StartLabelMotion = False
        Me.NorvinixLabel3.TabIndex = 63
        Me.NorvinixLabel3.Text = "Reseller Password:"
        Me.NorvinixLabel3.ToolTipBallon = True
        Me.NorvinixLabel3.ToolTipValue = ""
        '
        'txtRPassword
        '
        Me.txtRPassword.AllowCaption = False
        Me.txtRPassword.AllowFormating = False
        Me.txtRPassword.Authenticate = True
        Me.txtRPassword.AuthenticateMsg = "You have not entered sender's password"
        Me.txtRPassword.AutoSeachSeperator = "///???\\\\\\"
        Me.txtRPassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtRPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtRPassword.BaseField = ""
        Me.txtRPassword.BaseSQL4Unique = ""
        Me.txtRPassword.BaseSQL4UniqueRestricted = ""
        Me.txtRPassword.BaseSQL4UniqueTabbed = False
        Me.txtRPassword.CaptionMsg = ""
        Me.txtRPassword.Control2Change = Nothing
        Me.txtRPassword.ControlObjectDisplayCaption = Nothing
        Me.txtRPassword.ConvertToDisplayWord = Nothing
        Me.txtRPassword.Currency = ""
        Me.txtRPassword.DecryptPassword = False
        Me.txtRPassword.dotSide = ""
        Me.txtRPassword.EnableEnterSearch = False
        Me.txtRPassword.EncryptPassword = False
        Me.txtRPassword.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtRPassword.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRPassword.FontOnNone = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRPassword.FontOnPassword = Nothing
        Me.txtRPassword.FontOnUsername = Nothing
        Me.txtRPassword.FormatString = "{0:N}"
        Me.txtRPassword.GrdView = Nothing
        Me.txtRPassword.HoldingFilePath = False
        Me.txtRPassword.HoverControl = Nothing
        Me.txtRPassword.HoverMessage = ""
        Me.txtRPassword.HoverMessageLeave = ""
        Me.txtRPassword.Location = New System.Drawing.Point(144, 60)
        Me.txtRPassword.Name = "txtRPassword"
        Me.txtRPassword.NoClearStatus = False
        Me.txtRPassword.PasswordCaption = "Enter Password"
        Me.txtRPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(38)
        Me.txtRPassword.SaveOnPressEnter = False
        Me.txtRPassword.SearchAutoComplete = ""
        Me.txtRPassword.SearchAutoCompleteAllow = False
        Me.txtRPassword.Size = New System.Drawing.Size(192, 21)
        Me.txtRPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtRPassword.SQLStore = ""
        Me.txtRPassword.SQLTag = ""
        Me.txtRPassword.TabIndex = 62
        Me.txtRPassword.Tag = "1"
        Me.txtRPassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtRPassword.ToolTipBallon = True
        Me.txtRPassword.ToolTipValue = ""
        Me.txtRPassword.UndoCurrencyFormat = False
        Me.txtRPassword.UseEnterKey4Tab = False
        Me.txtRPassword.UsernameCaption = "Enter Username"
        Me.txtRPassword.ValueErrorMsg = ""
        Me.txtRPassword.ValueIsUnique = False
        '
        'cboClientNameList
        '
        Me.cboClientNameList.AllowCaption = False
        Me.cboClientNameList.AssociateControl = Me.txtClientID
        Me.cboClientNameList.Authenticate = False
        Me.cboClientNameList.AuthenticateMsg = "Required data have not being entered"
        Me.cboClientNameList.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboClientNameList.BackColorLostFocused = System.Drawing.Color.White
        Me.cboClientNameList.BaseField = ""
        Me.cboClientNameList.BaseSQL4Unique = ""
        Me.cboClientNameList.BaseSQL4UniqueRestricted = ""
        Me.cboClientNameList.BaseSQL4UniqueTabbed = False
        Me.cboClientNameList.CaptionMsg = ""
        Me.cboClientNameList.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboClientNameList.ClearItemList = False
        Me.cboClientNameList.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboClientNameList.CommandText = "Select CompanyName,sysID from ResellerClients"
        Me.cboClientNameList.ControlObjectDisplayCaption = Nothing
        Me.cboClientNameList.EnableEnterSearch = False
        Me.cboClientNameList.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboClientNameList.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboClientNameList.FormattingEnabled = True
        Me.cboClientNameList.GrdView = Nothing
        Me.cboClientNameList.HideAsscoiatedControl = True
        Me.cboClientNameList.HoverControl = Nothing
        Me.cboClientNameList.HoverMessage = ""
        Me.cboClientNameList.HoverMessageLeave = ""
        Me.cboClientNameList.Location = New System.Drawing.Point(342, 192)
        Me.cboClientNameList.Max_Number = 2147483647
        Me.cboClientNameList.Min_Number = 1
        Me.cboClientNameList.Name = "cboClientNameList"
        Me.cboClientNameList.NoClearStatus = False
        Me.cboClientNameList.Number_Step = 1
        Me.cboClientNameList.PopulateControl = Nothing
        Me.cboClientNameList.PopulateControlx = Nothing
        Me.cboClientNameList.PopulateGridOnClick = False
        Me.cboClientNameList.RefreshAfterSave = False
        Me.cboClientNameList.RefreshAfterUpdate = False
        Me.cboClientNameList.SaveOnPressEnter = False
        Me.cboClientNameList.SelectOnly = False
        Me.cboClientNameList.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboClientNameList.Size = New System.Drawing.Size(349, 23)
        Me.cboClientNameList.SQLTag = ""
        Me.cboClientNameList.TabIndex = 64
        Me.cboClientNameList.ToolTipBallon = True
        Me.cboClientNameList.ToolTipValue = ""
        Me.cboClientNameList.UseEnterKey4Tab = False
        Me.cboClientNameList.UseFirstAssociatedControl = False
        Me.cboClientNameList.ValueErrorMsg = ""
        Me.cboClientNameList.ValueIsUnique = False
        '
        'txtClientID
        '
        Me.txtClientID.AllowCaption = False
        Me.txtClientID.AllowFormating = False
        Me.txtClientID.Authenticate = False
        Me.txtClientID.AuthenticateMsg = ""
        Me.txtClientID.AutoSeachSeperator = "///???\\\\\\"
        Me.txtClientID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtClientID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtClientID.BaseField = ""
        Me.txtClientID.BaseSQL4Unique = ""
        Me.txtClientID.BaseSQL4UniqueRestricted = ""
        Me.txtClientID.BaseSQL4UniqueTabbed = False
        Me.txtClientID.CaptionMsg = ""
        Me.txtClientID.Control2Change = Nothing
        Me.txtClientID.ControlObjectDisplayCaption = Nothing
        Me.txtClientID.ConvertToDisplayWord = Nothing
        Me.txtClientID.Currency = ""
        Me.txtClientID.DecryptPassword = False
        Me.txtClientID.dotSide = ""
        Me.txtClientID.EnableEnterSearch = False
        Me.txtClientID.EncryptPassword = False
        Me.txtClientID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtClientID.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtClientID.FontOnNone = New System.Drawing.Font("Arial", 9.0!)
        Me.txtClientID.FontOnPassword = Nothing
        Me.txtClientID.FontOnUsername = Nothing
        Me.txtClientID.FormatString = "{0:N}"
        Me.txtClientID.GrdView = Nothing
        Me.txtClientID.HoldingFilePath = False
        Me.txtClientID.HoverControl = Nothing
        Me.txtClientID.HoverMessage = ""
        Me.txtClientID.HoverMessageLeave = ""
        Me.txtClientID.Location = New System.Drawing.Point(478, 105)
        Me.txtClientID.Name = "txtClientID"
        Me.txtClientID.NoClearStatus = False
        Me.txtClientID.PasswordCaption = "Enter Password"
        Me.txtClientID.SaveOnPressEnter = False
        Me.txtClientID.SearchAutoComplete = ""
        Me.txtClientID.SearchAutoCompleteAllow = False
        Me.txtClientID.Size = New System.Drawing.Size(43, 21)
        Me.txtClientID.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtClientID.SQLStore = ""
        Me.txtClientID.SQLTag = ""
        Me.txtClientID.TabIndex = 12
        Me.txtClientID.Tag = "1"
        Me.txtClientID.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtClientID.ToolTipBallon = True
        Me.txtClientID.ToolTipValue = ""
        Me.txtClientID.UndoCurrencyFormat = False
        Me.txtClientID.UseEnterKey4Tab = False
        Me.txtClientID.UsernameCaption = "Enter Username"
        Me.txtClientID.ValueErrorMsg = ""
        Me.txtClientID.ValueIsUnique = False
        '
        'NorvinixLabel9
        '
        Me.NorvinixLabel9.AutoSize = True
        Me.NorvinixLabel9.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel9.Interval = 100
        Me.NorvinixLabel9.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel9.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel9.Location = New System.Drawing.Point(269, 198)
        Me.NorvinixLabel9.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel9.MotionSpeed = 1
        Me.NorvinixLabel9.Name = "NorvinixLabel9"
        Me.NorvinixLabel9.Size = New System.Drawing.Size(67, 14)
        Me.NorvinixLabel9.StartLabelMotion = False
        Me.NorvinixLabel9.TabIndex = 65
        Me.NorvinixLabel9.Text = "Filter Client"
        Me.NorvinixLabel9.ToolTipBallon = True
        Me.NorvinixLabel9.ToolTipValue = ""
        '
        'NorvinixButton3
        '
        Me.NorvinixButton3.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton3.AutoNumberGrid = True
        Me.NorvinixButton3.BackColor = System.Drawing.Color.White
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
        Me.NorvinixButton3.HoverMessage = "Hit To Delete Record"
        Me.NorvinixButton3.HoverMessageLeave = ""
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(6, 235)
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
        Me.NorvinixButton3.Size = New System.Drawing.Size(97, 46)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 66
        Me.NorvinixButton3.TableName = ""
        Me.NorvinixButton3.TestB4InsertSQL = False
        Me.NorvinixButton3.Text = "&Clear"
        Me.NorvinixButton3.ToolTipBallon = True
        Me.NorvinixButton3.ToolTipValue = ""
        Me.NorvinixButton3.UpdateCaption = "&Update Record"
        Me.NorvinixButton3.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton3.UseVisualStyleBackColor = False
        Me.NorvinixButton3.WhereClause4Update = ""
        '
        'cboCCode
        '
        Me.cboCCode.AllowCaption = False
        Me.cboCCode.Authenticate = False
        Me.cboCCode.AuthenticateMsg = "Required data have not being entered"
        Me.cboCCode.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboCCode.BackColorLostFocused = System.Drawing.Color.White
        Me.cboCCode.BaseField = ""
        Me.cboCCode.BaseSQL4Unique = ""
        Me.cboCCode.BaseSQL4UniqueRestricted = ""
        Me.cboCCode.BaseSQL4UniqueTabbed = False
        Me.cboCCode.CaptionMsg = ""
        Me.cboCCode.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboCCode.ClearItemList = False
        Me.cboCCode.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Single_ComboBox
        Me.cboCCode.CommandText = "select UniqueCode from resellerclients"
        Me.cboCCode.ControlObjectDisplayCaption = Nothing
        Me.cboCCode.EnableEnterSearch = False
        Me.cboCCode.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboCCode.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboCCode.FormattingEnabled = True
        Me.cboCCode.GrdView = Nothing
        Me.cboCCode.HideAsscoiatedControl = True
        Me.cboCCode.HoverControl = Nothing
        Me.cboCCode.HoverMessage = ""
        Me.cboCCode.HoverMessageLeave = ""
        Me.cboCCode.Location = New System.Drawing.Point(144, 87)
        Me.cboCCode.Max_Number = 2147483647
        Me.cboCCode.Min_Number = 1
        Me.cboCCode.Name = "cboCCode"
        Me.cboCCode.NoClearStatus = False
        Me.cboCCode.Number_Step = 1
        Me.cboCCode.PopulateControl = Nothing
        Me.cboCCode.PopulateControlx = Nothing
        Me.cboCCode.PopulateGridOnClick = False
        Me.cboCCode.RefreshAfterSave = False
        Me.cboCCode.RefreshAfterUpdate = False
        Me.cboCCode.SaveOnPressEnter = False
        Me.cboCCode.SelectOnly = False
        Me.cboCCode.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboCCode.Size = New System.Drawing.Size(343, 23)
        Me.cboCCode.SQLTag = ""
        Me.cboCCode.TabIndex = 64
        Me.cboCCode.Tag = "UniqueCodeResold"
        Me.cboCCode.ToolTipBallon = True
        Me.cboCCode.ToolTipValue = ""
        Me.cboCCode.UseEnterKey4Tab = False
        Me.cboCCode.UseFirstAssociatedControl = False
        Me.cboCCode.ValueErrorMsg = ""
        Me.cboCCode.ValueIsUnique = False
        '
        'NorvinixLabel6
        '
        Me.NorvinixLabel6.AutoSize = True
        Me.NorvinixLabel6.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel6.Interval = 100
        Me.NorvinixLabel6.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel6.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel6.Location = New System.Drawing.Point(4, 92)
        Me.NorvinixLabel6.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel6.MotionSpeed = 1
        Me.NorvinixLabel6.Name = "NorvinixLabel6"
        Me.NorvinixLabel6.Size = New System.Drawing.Size(73, 14)
        Me.NorvinixLabel6.StartLabelMotion = False
        Me.NorvinixLabel6.TabIndex = 54
        Me.NorvinixLabel6.Text = "Client Code:"
        Me.NorvinixLabel6.ToolTipBallon = True
        Me.NorvinixLabel6.ToolTipValue = ""
        '
        'txtCMobile
        '
        Me.txtCMobile.AllowCaption = False
        Me.txtCMobile.AllowFormating = False
        Me.txtCMobile.Authenticate = True
        Me.txtCMobile.AuthenticateMsg = "You have not entered sender's username"
        Me.txtCMobile.AutoSeachSeperator = "///???\\\\\\"
        Me.txtCMobile.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCMobile.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtCMobile.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCMobile.BaseField = ""
        Me.txtCMobile.BaseSQL4Unique = ""
        Me.txtCMobile.BaseSQL4UniqueRestricted = ""
        Me.txtCMobile.BaseSQL4UniqueTabbed = False
        Me.txtCMobile.CaptionMsg = ""
        Me.txtCMobile.Control2Change = Nothing
        Me.txtCMobile.ControlObjectDisplayCaption = Nothing
        Me.txtCMobile.ConvertToDisplayWord = Nothing
        Me.txtCMobile.Currency = ""
        Me.txtCMobile.DecryptPassword = False
        Me.txtCMobile.dotSide = ""
        Me.txtCMobile.EnableEnterSearch = False
        Me.txtCMobile.EncryptPassword = False
        Me.txtCMobile.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCMobile.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCMobile.FontOnNone = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCMobile.FontOnPassword = Nothing
        Me.txtCMobile.FontOnUsername = Nothing
        Me.txtCMobile.FormatString = "{0:N}"
        Me.txtCMobile.GrdView = Nothing
        Me.txtCMobile.HoldingFilePath = False
        Me.txtCMobile.HoverControl = Nothing
        Me.txtCMobile.HoverMessage = ""
        Me.txtCMobile.HoverMessageLeave = ""
        Me.txtCMobile.Location = New System.Drawing.Point(493, 115)
        Me.txtCMobile.Name = "txtCMobile"
        Me.txtCMobile.NoClearStatus = False
        Me.txtCMobile.PasswordCaption = "Enter Password"
        Me.txtCMobile.ReadOnly = True
        Me.txtCMobile.SaveOnPressEnter = False
        Me.txtCMobile.SearchAutoComplete = ""
        Me.txtCMobile.SearchAutoCompleteAllow = False
        Me.txtCMobile.Size = New System.Drawing.Size(198, 21)
        Me.txtCMobile.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCMobile.SQLStore = ""
        Me.txtCMobile.SQLTag = ""
        Me.txtCMobile.TabIndex = 1
        Me.txtCMobile.Tag = "1"
        Me.txtCMobile.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCMobile.ToolTipBallon = True
        Me.txtCMobile.ToolTipValue = ""
        Me.txtCMobile.UndoCurrencyFormat = False
        Me.txtCMobile.UseEnterKey4Tab = False
        Me.txtCMobile.UsernameCaption = "Enter Username"
        Me.txtCMobile.ValueErrorMsg = ""
        Me.txtCMobile.ValueIsUnique = False
        '
        'NorvinixLabel10
        '
        Me.NorvinixLabel10.AutoSize = True
        Me.NorvinixLabel10.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel10.Interval = 100
        Me.NorvinixLabel10.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel10.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel10.Location = New System.Drawing.Point(408, 117)
        Me.NorvinixLabel10.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel10.MotionSpeed = 1
        Me.NorvinixLabel10.Name = "NorvinixLabel10"
        Me.NorvinixLabel10.Size = New System.Drawing.Size(79, 14)
        Me.NorvinixLabel10.StartLabelMotion = False
        Me.NorvinixLabel10.TabIndex = 42
        Me.NorvinixLabel10.Text = "Client Mobile:"
        Me.NorvinixLabel10.ToolTipBallon = True
        Me.NorvinixLabel10.ToolTipValue = ""
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(703, 586)
        Me.ShapeContainer1.TabIndex = 67
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.Teal
        Me.LineShape4.BorderWidth = 2
        Me.LineShape4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 258
        Me.LineShape4.X2 = 688
        Me.LineShape4.Y1 = 174
        Me.LineShape4.Y2 = 174
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.Teal
        Me.LineShape3.BorderWidth = 2
        Me.LineShape3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LineShape3.Name = "LineShape1"
        Me.LineShape3.X1 = 2
        Me.LineShape3.X2 = 260
        Me.LineShape3.Y1 = 226
        Me.LineShape3.Y2 = 226
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.Teal
        Me.LineShape2.BorderWidth = 2
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 259
        Me.LineShape2.X2 = 260
        Me.LineShape2.Y1 = 173
        Me.LineShape2.Y2 = 224
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Teal
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 1
        Me.LineShape1.X2 = 259
        Me.LineShape1.Y1 = 224
        Me.LineShape1.Y2 = 224
        '
        'ResellerRecharge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 586)
        Me.Controls.Add(Me.NorvinixButton3)
        Me.Controls.Add(Me.NorvinixLabel9)
        Me.Controls.Add(Me.cboCCode)
        Me.Controls.Add(Me.cboClientNameList)
        Me.Controls.Add(Me.NorvinixLabel3)
        Me.Controls.Add(Me.txtRPassword)
        Me.Controls.Add(Me.dptTranfer)
        Me.Controls.Add(Me.txtClientID)
        Me.Controls.Add(Me.txtSMSQTY)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.NorvinixLabel7)
        Me.Controls.Add(Me.txtCCompanyAddress)
        Me.Controls.Add(Me.txtCCompanyName)
        Me.Controls.Add(Me.NorvinixLabel4)
        Me.Controls.Add(Me.NorvinixLabel6)
        Me.Controls.Add(Me.NorvinixLabel5)
        Me.Controls.Add(Me.NorvinixLabel8)
        Me.Controls.Add(Me.NorvinixLabel10)
        Me.Controls.Add(Me.NorvinixLabel2)
        Me.Controls.Add(Me.txtCMobile)
        Me.Controls.Add(Me.txtRUsername)
        Me.Controls.Add(Me.NorvinixLabel1)
        Me.Controls.Add(Me.txtRUniqueCode)
        Me.Controls.Add(Me.NorvinixButton2)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ResellerRecharge"
        Me.SQL = "select ID,SN,UsernameOwner,PasswordOwner,UniqueCodeOwner,UniqueCodeReseller,U" & _
            "sernameReseller,PasswordReseller,smsqty,DateRecorded,ActionType from smsresell" & _
            "er"
        Me.Text = "Recharge A Client"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtRUniqueCode As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixLabel1 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents NorvinixLabel2 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents txtRUsername As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixLabel8 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents txtCCompanyName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixLabel5 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents NorvinixLabel7 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents btnConnect As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtSMSQTY As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents dptTranfer As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents txtCCompanyAddress As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixLabel4 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents NorvinixLabel3 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents txtRPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents cboClientNameList As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents NorvinixLabel9 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtClientID As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents cboCCode As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents NorvinixLabel6 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents NorvinixLabel10 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents txtCMobile As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
