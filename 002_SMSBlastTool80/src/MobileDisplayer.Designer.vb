<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MobileDisplayer
    Inherits BaseForm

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MobileDisplayer))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CboNetworkID = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.cboProvider = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnExecute = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnBulkSMS = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.txtBody = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView()
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(329, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 16)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Network ID"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(2, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 16)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Select Network Provider"
        '
        'CboNetworkID
        '
        Me.CboNetworkID.AllowCaption = False
        Me.CboNetworkID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CboNetworkID.Authenticate = False
        Me.CboNetworkID.AuthenticateMsg = "Required data have not being entered"
        Me.CboNetworkID.BackColorFocused = System.Drawing.Color.Cornsilk
        Me.CboNetworkID.BackColorLostFocused = System.Drawing.Color.White
        Me.CboNetworkID.BaseField = ""
        Me.CboNetworkID.BaseSQL4Unique = ""
        Me.CboNetworkID.BaseSQL4UniqueRestricted = ""
        Me.CboNetworkID.BaseSQL4UniqueTabbed = False
        Me.CboNetworkID.CaptionMsg = ""
        Me.CboNetworkID.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.CboNetworkID.ClearItemList = False
        Me.CboNetworkID.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.CboNetworkID.CommandText = "select distinct Carrier from GSMProviders"
        Me.CboNetworkID.ControlObjectDisplayCaption = Nothing
        Me.CboNetworkID.EnableEnterSearch = False
        Me.CboNetworkID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.CboNetworkID.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboNetworkID.FormattingEnabled = True
        Me.CboNetworkID.GrdView = Nothing
        Me.CboNetworkID.HideAsscoiatedControl = True
        Me.CboNetworkID.HoverControl = Nothing
        Me.CboNetworkID.HoverMessage = ""
        Me.CboNetworkID.HoverMessageLeave = ""
        Me.CboNetworkID.Location = New System.Drawing.Point(400, 9)
        Me.CboNetworkID.Max_Number = 2147483647
        Me.CboNetworkID.Min_Number = 1
        Me.CboNetworkID.Name = "CboNetworkID"
        Me.CboNetworkID.NoClearStatus = False
        Me.CboNetworkID.Number_Step = 1
        Me.CboNetworkID.PopulateControl = Nothing
        Me.CboNetworkID.PopulateControlx = Nothing
        Me.CboNetworkID.PopulateGridOnClick = True
        Me.CboNetworkID.RefreshAfterSave = False
        Me.CboNetworkID.RefreshAfterUpdate = False
        Me.CboNetworkID.SaveOnPressEnter = False
        Me.CboNetworkID.SelectOnly = True
        Me.CboNetworkID.SelectOnlyColor = System.Drawing.Color.Cornsilk
        Me.CboNetworkID.Size = New System.Drawing.Size(131, 25)
        Me.CboNetworkID.SQLTag = ""
        Me.CboNetworkID.TabIndex = 1
        Me.CboNetworkID.ToolTipBallon = True
        Me.CboNetworkID.ToolTipValue = ""
        Me.CboNetworkID.UseEnterKey4Tab = False
        Me.CboNetworkID.UseFirstAssociatedControl = False
        Me.CboNetworkID.ValueErrorMsg = ""
        Me.CboNetworkID.ValueIsUnique = False
        '
        'cboProvider
        '
        Me.cboProvider.AllowCaption = False
        Me.cboProvider.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboProvider.AssociateControl = Nothing
        Me.cboProvider.Authenticate = False
        Me.cboProvider.AuthenticateMsg = "Required data have not being entered"
        Me.cboProvider.BackColorFocused = System.Drawing.Color.Cornsilk
        Me.cboProvider.BackColorLostFocused = System.Drawing.Color.White
        Me.cboProvider.BaseField = ""
        Me.cboProvider.BaseSQL4Unique = ""
        Me.cboProvider.BaseSQL4UniqueRestricted = ""
        Me.cboProvider.BaseSQL4UniqueTabbed = False
        Me.cboProvider.CaptionMsg = ""
        Me.cboProvider.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboProvider.ClearItemList = False
        Me.cboProvider.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboProvider.CommandText = "select distinct Carrier from GSMProviders"
        Me.cboProvider.ControlObjectDisplayCaption = Nothing
        Me.cboProvider.EnableEnterSearch = False
        Me.cboProvider.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboProvider.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProvider.FormattingEnabled = True
        Me.cboProvider.GrdView = Nothing
        Me.cboProvider.HideAsscoiatedControl = True
        Me.cboProvider.HoverControl = Nothing
        Me.cboProvider.HoverMessage = ""
        Me.cboProvider.HoverMessageLeave = ""
        Me.cboProvider.Location = New System.Drawing.Point(153, 9)
        Me.cboProvider.Max_Number = 2147483647
        Me.cboProvider.Min_Number = 1
        Me.cboProvider.Name = "cboProvider"
        Me.cboProvider.NoClearStatus = False
        Me.cboProvider.Number_Step = 1
        Me.cboProvider.PopulateControl = Nothing
        Me.cboProvider.PopulateControlx = Nothing
        Me.cboProvider.PopulateGridOnClick = True
        Me.cboProvider.RefreshAfterSave = False
        Me.cboProvider.RefreshAfterUpdate = False
        Me.cboProvider.SaveOnPressEnter = False
        Me.cboProvider.SelectOnly = True
        Me.cboProvider.SelectOnlyColor = System.Drawing.Color.Cornsilk
        Me.cboProvider.Size = New System.Drawing.Size(170, 25)
        Me.cboProvider.SQLTag = ""
        Me.cboProvider.TabIndex = 0
        Me.cboProvider.ToolTipBallon = True
        Me.cboProvider.ToolTipValue = ""
        Me.cboProvider.UseEnterKey4Tab = False
        Me.cboProvider.UseFirstAssociatedControl = False
        Me.cboProvider.ValueErrorMsg = ""
        Me.cboProvider.ValueIsUnique = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnClose.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnClose.AutoNumberGrid = True
        Me.btnClose.BackColor = System.Drawing.Color.White
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnClose.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnClose.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.btnClose.CanGenerate = False
        Me.btnClose.ClearAfterSaving = True
        Me.btnClose.CommandText = ""
        Me.btnClose.ControlCaption = "&Save Record"
        Me.btnClose.DeleteSQL = ""
        Me.btnClose.DeleteSQLClauseControl = Nothing
        Me.btnClose.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.frm = Me
        Me.btnClose.frmContainingFunction = Nothing
        Me.btnClose.GenSQLUsingTable = ""
        Me.btnClose.GrdView = Nothing
        Me.btnClose.HistoryBook = ""
        Me.btnClose.HoverControl = Nothing
        Me.btnClose.HoverImage = Nothing
        Me.btnClose.HoverMessage = "Hit To Close The Window"
        Me.btnClose.HoverMessageLeave = ""
        Me.btnClose.InsertOrUpdate = False
        Me.btnClose.LeaveImage = Nothing
        Me.btnClose.Location = New System.Drawing.Point(773, 1)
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
        Me.btnClose.Size = New System.Drawing.Size(48, 36)
        Me.btnClose.SQL4DataManipulation = Nothing
        Me.btnClose.TabIndex = 5
        Me.btnClose.TableName = ""
        Me.btnClose.TestB4InsertSQL = False
        Me.btnClose.Text = "C&lose"
        Me.btnClose.ToolTipBallon = True
        Me.btnClose.ToolTipValue = ""
        Me.btnClose.UpdateCaption = "&Update Record"
        Me.btnClose.UserWhereClauseFromGrid4Delete = False
        Me.btnClose.UseVisualStyleBackColor = False
        Me.btnClose.WhereClause4Update = ""
        '
        'btnExecute
        '
        Me.btnExecute.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnExecute.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnExecute.AutoNumberGrid = True
        Me.btnExecute.BackColor = System.Drawing.Color.White
        Me.btnExecute.BackgroundImage = CType(resources.GetObject("btnExecute.BackgroundImage"), System.Drawing.Image)
        Me.btnExecute.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExecute.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnExecute.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnExecute.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnExecute.CanGenerate = False
        Me.btnExecute.ClearAfterSaving = True
        Me.btnExecute.CommandText = ""
        Me.btnExecute.ControlCaption = "&Save Record"
        Me.btnExecute.DeleteSQL = ""
        Me.btnExecute.DeleteSQLClauseControl = Nothing
        Me.btnExecute.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnExecute.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExecute.ForeColor = System.Drawing.Color.White
        Me.btnExecute.frmContainingFunction = Nothing
        Me.btnExecute.GenSQLUsingTable = ""
        Me.btnExecute.GrdView = Nothing
        Me.btnExecute.HistoryBook = ""
        Me.btnExecute.HoverControl = Nothing
        Me.btnExecute.HoverImage = Nothing
        Me.btnExecute.HoverMessage = "Hit To Delete Record"
        Me.btnExecute.HoverMessageLeave = ""
        Me.btnExecute.InsertOrUpdate = False
        Me.btnExecute.LeaveImage = Nothing
        Me.btnExecute.Location = New System.Drawing.Point(535, 3)
        Me.btnExecute.Method2InvokeAfterDelete = ""
        Me.btnExecute.Method2InvokeAfterInsert = "Print_Report"
        Me.btnExecute.Method2InvokeAfterUpdate = ""
        Me.btnExecute.Method2InvokeOnDelete = ""
        Me.btnExecute.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnExecute.Method2InvokeOnUpdate = ""
        Me.btnExecute.Name = "btnExecute"
        Me.btnExecute.ProcessStatus = ""
        Me.btnExecute.ReLoadData = True
        Me.btnExecute.SetButton2Standard = True
        Me.btnExecute.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnExecute.ShowGridFillStatus = False
        Me.btnExecute.Size = New System.Drawing.Size(70, 36)
        Me.btnExecute.SQL4DataManipulation = Nothing
        Me.btnExecute.TabIndex = 2
        Me.btnExecute.TableName = ""
        Me.btnExecute.TestB4InsertSQL = False
        Me.btnExecute.Text = "S&earch"
        Me.btnExecute.ToolTipBallon = True
        Me.btnExecute.ToolTipValue = ""
        Me.btnExecute.UpdateCaption = "&Update Record"
        Me.btnExecute.UserWhereClauseFromGrid4Delete = False
        Me.btnExecute.UseVisualStyleBackColor = False
        Me.btnExecute.WhereClause4Update = ""
        '
        'btnBulkSMS
        '
        Me.btnBulkSMS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBulkSMS.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBulkSMS.AutoNumberGrid = True
        Me.btnBulkSMS.BackColor = System.Drawing.Color.White
        Me.btnBulkSMS.BackgroundImage = CType(resources.GetObject("btnBulkSMS.BackgroundImage"), System.Drawing.Image)
        Me.btnBulkSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBulkSMS.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnBulkSMS.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBulkSMS.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnBulkSMS.CanGenerate = False
        Me.btnBulkSMS.ClearAfterSaving = True
        Me.btnBulkSMS.CommandText = ""
        Me.btnBulkSMS.ControlCaption = "&Save Record"
        Me.btnBulkSMS.DeleteSQL = ""
        Me.btnBulkSMS.DeleteSQLClauseControl = Nothing
        Me.btnBulkSMS.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnBulkSMS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBulkSMS.ForeColor = System.Drawing.Color.White
        Me.btnBulkSMS.frmContainingFunction = Nothing
        Me.btnBulkSMS.GenSQLUsingTable = ""
        Me.btnBulkSMS.GrdView = Nothing
        Me.btnBulkSMS.HistoryBook = ""
        Me.btnBulkSMS.HoverControl = Nothing
        Me.btnBulkSMS.HoverImage = Nothing
        Me.btnBulkSMS.HoverMessage = "Hit To Delete Record"
        Me.btnBulkSMS.HoverMessageLeave = ""
        Me.btnBulkSMS.InsertOrUpdate = False
        Me.btnBulkSMS.LeaveImage = Nothing
        Me.btnBulkSMS.Location = New System.Drawing.Point(612, 3)
        Me.btnBulkSMS.Method2InvokeAfterDelete = ""
        Me.btnBulkSMS.Method2InvokeAfterInsert = "Print_Report"
        Me.btnBulkSMS.Method2InvokeAfterUpdate = ""
        Me.btnBulkSMS.Method2InvokeOnDelete = ""
        Me.btnBulkSMS.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnBulkSMS.Method2InvokeOnUpdate = ""
        Me.btnBulkSMS.Name = "btnBulkSMS"
        Me.btnBulkSMS.ProcessStatus = ""
        Me.btnBulkSMS.ReLoadData = True
        Me.btnBulkSMS.SetButton2Standard = True
        Me.btnBulkSMS.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnBulkSMS.ShowGridFillStatus = False
        Me.btnBulkSMS.Size = New System.Drawing.Size(96, 36)
        Me.btnBulkSMS.SQL4DataManipulation = Nothing
        Me.btnBulkSMS.TabIndex = 3
        Me.btnBulkSMS.TableName = ""
        Me.btnBulkSMS.TestB4InsertSQL = False
        Me.btnBulkSMS.Text = "&Send SMS"
        Me.btnBulkSMS.ToolTipBallon = True
        Me.btnBulkSMS.ToolTipValue = ""
        Me.btnBulkSMS.UpdateCaption = "&Update Record"
        Me.btnBulkSMS.UserWhereClauseFromGrid4Delete = False
        Me.btnBulkSMS.UseVisualStyleBackColor = False
        Me.btnBulkSMS.WhereClause4Update = ""
        '
        'txtBody
        '
        Me.txtBody.AllowCaption = False
        Me.txtBody.AllowFormating = False
        Me.txtBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtBody.Authenticate = False
        Me.txtBody.AuthenticateMsg = "Required data have not being entered"
        Me.txtBody.AutoSeachSeperator = "///???\\\"
        Me.txtBody.BackColor = System.Drawing.Color.Cornsilk
        Me.txtBody.BackColorGotFocus = System.Drawing.Color.Cornsilk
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
        Me.txtBody.Location = New System.Drawing.Point(3, 40)
        Me.txtBody.Multiline = True
        Me.txtBody.Name = "txtBody"
        Me.txtBody.NoClearStatus = False
        Me.txtBody.PasswordCaption = "Enter Password"
        Me.txtBody.ReadOnly = True
        Me.txtBody.SaveOnPressEnter = False
        Me.txtBody.SearchAutoComplete = ""
        Me.txtBody.SearchAutoCompleteAllow = False
        Me.txtBody.Size = New System.Drawing.Size(526, 543)
        Me.txtBody.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtBody.SQLStore = ""
        Me.txtBody.SQLTag = ""
        Me.txtBody.TabIndex = 25
        Me.txtBody.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtBody.ToolTipBallon = True
        Me.txtBody.ToolTipValue = ""
        Me.txtBody.UndoCurrencyFormat = False
        Me.txtBody.UseEnterKey4Tab = False
        Me.txtBody.UsernameCaption = "Enter Username"
        Me.txtBody.ValueErrorMsg = ""
        Me.txtBody.ValueIsUnique = False
        '
        'grd
        '
        Me.grd.AdminPower = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LemonChiffon
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.AllowUserToAddRows = False
        Me.grd.AutoNumberFirstRows = False
        Me.grd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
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
        Me.grd.CommandText = ""
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.FillControl = False
        Me.grd.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grd.Font = New System.Drawing.Font("Arial", 9.0!)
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
        Me.grd.Location = New System.Drawing.Point(534, 40)
        Me.grd.LocationOfPageNo = 36
        Me.grd.MultiSelect = False
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersVisible = False
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(287, 543)
        Me.grd.Start = False
        Me.grd.TabIndex = 26
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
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
        Me.NorvinixButton1.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.NorvinixButton1.CanGenerate = False
        Me.NorvinixButton1.ClearAfterSaving = True
        Me.NorvinixButton1.CommandText = ""
        Me.NorvinixButton1.ControlCaption = "&Save Record"
        Me.NorvinixButton1.DeleteSQL = ""
        Me.NorvinixButton1.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton1.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton1.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton1.frmContainingFunction = Nothing
        Me.NorvinixButton1.GenSQLUsingTable = ""
        Me.NorvinixButton1.GrdView = Nothing
        Me.NorvinixButton1.HistoryBook = ""
        Me.NorvinixButton1.HoverControl = Nothing
        Me.NorvinixButton1.HoverImage = Nothing
        Me.NorvinixButton1.HoverMessage = "Hit To Delete Record"
        Me.NorvinixButton1.HoverMessageLeave = ""
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(714, 2)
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
        Me.NorvinixButton1.Size = New System.Drawing.Size(55, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 4
        Me.NorvinixButton1.TableName = ""
        Me.NorvinixButton1.TestB4InsertSQL = False
        Me.NorvinixButton1.Text = "&Copy"
        Me.NorvinixButton1.ToolTipBallon = True
        Me.NorvinixButton1.ToolTipValue = ""
        Me.NorvinixButton1.UpdateCaption = "&Update Record"
        Me.NorvinixButton1.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton1.UseVisualStyleBackColor = False
        Me.NorvinixButton1.WhereClause4Update = ""
        '
        'MobileDisplayer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 586)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.txtBody)
        Me.Controls.Add(Me.btnBulkSMS)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnExecute)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CboNetworkID)
        Me.Controls.Add(Me.cboProvider)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = True
        Me.Name = "MobileDisplayer"
        Me.ShowIcon = True
        Me.Text = "Generated Mobile Report"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CboNetworkID As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents cboProvider As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents btnClose As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnExecute As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnBulkSMS As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtBody As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
End Class
