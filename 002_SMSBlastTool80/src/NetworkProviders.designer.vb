<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetworkProviders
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NetworkProviders))
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.btnDelete = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSave = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtNetwordID = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnClear = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboProvider = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.grd.CommandText = "Select now() as SN,sysID ,Carrier,UniqueNetworkID from GSMProviders order by ca" & _
            "rrier,UniqueNetworkID"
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
        Me.grd.Font = New System.Drawing.Font("Tahoma", 9.0!)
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
        Me.grd.Location = New System.Drawing.Point(2, 125)
        Me.grd.LocationOfPageNo = 36
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersVisible = False
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(559, 453)
        Me.grd.Start = False
        Me.grd.TabIndex = 0
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDelete.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnDelete.AutoNumberGrid = True
        Me.btnDelete.BackColor = System.Drawing.Color.White
        Me.btnDelete.BackgroundImage = CType(resources.GetObject("btnDelete.BackgroundImage"), System.Drawing.Image)
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelete.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnDelete.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnDelete.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDelete.CanGenerate = False
        Me.btnDelete.CcControl = Me.btnSave
        Me.btnDelete.ClearAfterSaving = True
        Me.btnDelete.CommandText = ""
        Me.btnDelete.ControlCaption = "&Save Record"
        Me.btnDelete.DeleteSQL = ""
        Me.btnDelete.DeleteSQLClauseControl = Nothing
        Me.btnDelete.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.frm = Me
        Me.btnDelete.frmContainingFunction = Nothing
        Me.btnDelete.GenSQLUsingTable = ""
        Me.btnDelete.GrdView = Nothing
        Me.btnDelete.HistoryBook = ""
        Me.btnDelete.HoverControl = Nothing
        Me.btnDelete.HoverImage = Nothing
        Me.btnDelete.HoverMessage = "Hit To Delete Record"
        Me.btnDelete.HoverMessageLeave = ""
        Me.btnDelete.InsertOrUpdate = False
        Me.btnDelete.LeaveImage = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(98, 77)
        Me.btnDelete.Method2InvokeAfterDelete = ""
        Me.btnDelete.Method2InvokeAfterInsert = "Print_Report"
        Me.btnDelete.Method2InvokeAfterUpdate = ""
        Me.btnDelete.Method2InvokeOnDelete = ""
        Me.btnDelete.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnDelete.Method2InvokeOnUpdate = ""
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.ProcessStatus = ""
        Me.btnDelete.ReLoadData = True
        Me.btnDelete.SetButton2Standard = True
        Me.btnDelete.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.DeleteImageButton
        Me.btnDelete.ShowGridFillStatus = False
        Me.btnDelete.Size = New System.Drawing.Size(117, 36)
        Me.btnDelete.SQL4DataManipulation = Nothing
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.TableName = ""
        Me.btnDelete.TestB4InsertSQL = False
        Me.btnDelete.Text = "&Delete Record"
        Me.btnDelete.ToolTipBallon = True
        Me.btnDelete.ToolTipValue = ""
        Me.btnDelete.UpdateCaption = "&Update Record"
        Me.btnDelete.UserWhereClauseFromGrid4Delete = False
        Me.btnDelete.UseVisualStyleBackColor = False
        Me.btnDelete.WhereClause4Update = ""
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSave.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSave.AutoNumberGrid = True
        Me.btnSave.BackColor = System.Drawing.Color.White
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSave.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSave.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSave.CanGenerate = False
        Me.btnSave.ClearAfterSaving = True
        Me.btnSave.CommandText = ""
        Me.btnSave.ControlCaption = "&Save Record"
        Me.btnSave.DeleteSQL = ""
        Me.btnSave.DeleteSQLClauseControl = Nothing
        Me.btnSave.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.frm = Me
        Me.btnSave.frmContainingFunction = Nothing
        Me.btnSave.GenSQLUsingTable = ""
        Me.btnSave.GrdView = Nothing
        Me.btnSave.HistoryBook = ""
        Me.btnSave.HoverControl = Nothing
        Me.btnSave.HoverImage = Nothing
        Me.btnSave.HoverMessage = "Hit To Save/Update Record"
        Me.btnSave.HoverMessageLeave = ""
        Me.btnSave.InsertOrUpdate = False
        Me.btnSave.LeaveImage = Nothing
        Me.btnSave.Location = New System.Drawing.Point(222, 77)
        Me.btnSave.Method2InvokeAfterDelete = ""
        Me.btnSave.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSave.Method2InvokeAfterUpdate = ""
        Me.btnSave.Method2InvokeOnDelete = ""
        Me.btnSave.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSave.Method2InvokeOnUpdate = ""
        Me.btnSave.Name = "btnSave"
        Me.btnSave.ProcessStatus = ""
        Me.btnSave.ReLoadData = True
        Me.btnSave.SetButton2Standard = True
        Me.btnSave.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnSave.ShowGridFillStatus = False
        Me.btnSave.Size = New System.Drawing.Size(145, 36)
        Me.btnSave.SQL4DataManipulation = Nothing
        Me.btnSave.TabIndex = 2
        Me.btnSave.TableName = ""
        Me.btnSave.TestB4InsertSQL = False
        Me.btnSave.Text = "&Save Record"
        Me.btnSave.ToolTipBallon = True
        Me.btnSave.ToolTipValue = ""
        Me.btnSave.UpdateCaption = "&Update Record"
        Me.btnSave.UserWhereClauseFromGrid4Delete = False
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnSave.WhereClause4Update = ""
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
        Me.btnClose.Location = New System.Drawing.Point(373, 77)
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
        Me.btnClose.Size = New System.Drawing.Size(87, 36)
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
        'txtNetwordID
        '
        Me.txtNetwordID.AllowCaption = False
        Me.txtNetwordID.AllowFormating = False
        Me.txtNetwordID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtNetwordID.Authenticate = False
        Me.txtNetwordID.AuthenticateMsg = "Required data have not being entered"
        Me.txtNetwordID.AutoSeachSeperator = "///???\\\"
        Me.txtNetwordID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtNetwordID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtNetwordID.BaseField = ""
        Me.txtNetwordID.BaseSQL4Unique = ""
        Me.txtNetwordID.BaseSQL4UniqueRestricted = ""
        Me.txtNetwordID.BaseSQL4UniqueTabbed = False
        Me.txtNetwordID.CaptionMsg = ""
        Me.txtNetwordID.Control2Change = Nothing
        Me.txtNetwordID.ControlObjectDisplayCaption = Nothing
        Me.txtNetwordID.ConvertToDisplayWord = Nothing
        Me.txtNetwordID.Currency = ""
        Me.txtNetwordID.DecryptPassword = False
        Me.txtNetwordID.dotSide = ""
        Me.txtNetwordID.EnableEnterSearch = False
        Me.txtNetwordID.EncryptPassword = False
        Me.txtNetwordID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtNetwordID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetwordID.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetwordID.FontOnPassword = Nothing
        Me.txtNetwordID.FontOnUsername = Nothing
        Me.txtNetwordID.FormatString = "{0:N}"
        Me.txtNetwordID.GrdView = Nothing
        Me.txtNetwordID.HoldingFilePath = False
        Me.txtNetwordID.HoverControl = Nothing
        Me.txtNetwordID.HoverMessage = ""
        Me.txtNetwordID.HoverMessageLeave = ""
        Me.txtNetwordID.Location = New System.Drawing.Point(171, 45)
        Me.txtNetwordID.Name = "txtNetwordID"
        Me.txtNetwordID.NoClearStatus = False
        Me.txtNetwordID.PasswordCaption = "Enter Password"
        Me.txtNetwordID.SaveOnPressEnter = False
        Me.txtNetwordID.SearchAutoComplete = ""
        Me.txtNetwordID.SearchAutoCompleteAllow = False
        Me.txtNetwordID.Size = New System.Drawing.Size(288, 22)
        Me.txtNetwordID.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtNetwordID.SQLStore = ""
        Me.txtNetwordID.SQLTag = ""
        Me.txtNetwordID.TabIndex = 1
        Me.txtNetwordID.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtNetwordID.ToolTipBallon = True
        Me.txtNetwordID.ToolTipValue = ""
        Me.txtNetwordID.UndoCurrencyFormat = False
        Me.txtNetwordID.UseEnterKey4Tab = False
        Me.txtNetwordID.UsernameCaption = "Enter Username"
        Me.txtNetwordID.ValueErrorMsg = ""
        Me.txtNetwordID.ValueIsUnique = False
        '
        'btnClear
        '
        Me.btnClear.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnClear.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnClear.AutoNumberGrid = True
        Me.btnClear.BackColor = System.Drawing.Color.White
        Me.btnClear.BackgroundImage = CType(resources.GetObject("btnClear.BackgroundImage"), System.Drawing.Image)
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClear.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnClear.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnClear.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnClear.CanGenerate = False
        Me.btnClear.CcControl = Me.btnSave
        Me.btnClear.ClearAfterSaving = True
        Me.btnClear.CommandText = ""
        Me.btnClear.ControlCaption = "&Save Record"
        Me.btnClear.DeleteSQL = ""
        Me.btnClear.DeleteSQLClauseControl = Nothing
        Me.btnClear.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.White
        Me.btnClear.frm = Me
        Me.btnClear.frmContainingFunction = Nothing
        Me.btnClear.GenSQLUsingTable = ""
        Me.btnClear.GrdView = Nothing
        Me.btnClear.HistoryBook = ""
        Me.btnClear.HoverControl = Nothing
        Me.btnClear.HoverImage = Nothing
        Me.btnClear.HoverMessage = "Hit To Reset The Form"
        Me.btnClear.HoverMessageLeave = ""
        Me.btnClear.InsertOrUpdate = False
        Me.btnClear.LeaveImage = Nothing
        Me.btnClear.Location = New System.Drawing.Point(13, 77)
        Me.btnClear.Method2InvokeAfterDelete = ""
        Me.btnClear.Method2InvokeAfterInsert = "Print_Report"
        Me.btnClear.Method2InvokeAfterUpdate = ""
        Me.btnClear.Method2InvokeOnDelete = ""
        Me.btnClear.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnClear.Method2InvokeOnUpdate = ""
        Me.btnClear.Name = "btnClear"
        Me.btnClear.ProcessStatus = ""
        Me.btnClear.ReLoadData = True
        Me.btnClear.SetButton2Standard = True
        Me.btnClear.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.btnClear.ShowGridFillStatus = False
        Me.btnClear.Size = New System.Drawing.Size(79, 36)
        Me.btnClear.SQL4DataManipulation = Nothing
        Me.btnClear.TabIndex = 4
        Me.btnClear.TableName = ""
        Me.btnClear.TestB4InsertSQL = False
        Me.btnClear.Text = "&Clear"
        Me.btnClear.ToolTipBallon = True
        Me.btnClear.ToolTipValue = ""
        Me.btnClear.UpdateCaption = "&Update Record"
        Me.btnClear.UserWhereClauseFromGrid4Delete = False
        Me.btnClear.UseVisualStyleBackColor = False
        Me.btnClear.WhereClause4Update = ""
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Enter Network Provider"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 17)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Enter Unique Network ID"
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
        Me.cboProvider.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProvider.FormattingEnabled = True
        Me.cboProvider.GrdView = Nothing
        Me.cboProvider.HideAsscoiatedControl = True
        Me.cboProvider.HoverControl = Nothing
        Me.cboProvider.HoverMessage = ""
        Me.cboProvider.HoverMessageLeave = ""
        Me.cboProvider.Location = New System.Drawing.Point(171, 14)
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
        Me.cboProvider.SelectOnly = False
        Me.cboProvider.SelectOnlyColor = System.Drawing.Color.Cornsilk
        Me.cboProvider.Size = New System.Drawing.Size(288, 22)
        Me.cboProvider.SQLTag = ""
        Me.cboProvider.TabIndex = 0
        Me.cboProvider.ToolTipBallon = True
        Me.cboProvider.ToolTipValue = ""
        Me.cboProvider.UseEnterKey4Tab = False
        Me.cboProvider.UseFirstAssociatedControl = False
        Me.cboProvider.ValueErrorMsg = ""
        Me.cboProvider.ValueIsUnique = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.cboProvider)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnClear)
        Me.GroupBox1.Controls.Add(Me.txtNetwordID)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Location = New System.Drawing.Point(43, -2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(474, 121)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'NetworkProviders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Network_Providers"
        Me.ClientSize = New System.Drawing.Size(564, 580)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grd)
        Me.Name = "NetworkProviders"
        Me.Text = "Network Providers"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnClose As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSave As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtNetwordID As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnClear As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboProvider As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
