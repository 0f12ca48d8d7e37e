<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddressEmailBookIMport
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddressEmailBookIMport))
        Me.grd = New NorvinixGridView()
        Me.txtGruopID = New NorvinixTextBox()
        Me.btnRemove1 = New NorvinixButton()
        Me.btnRemoveAll = New NorvinixButton()
        Me.NorvinixButton1 = New NorvinixButton()
        Me.btnLoad = New NorvinixButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.NorvinixButton3 = New NorvinixButton()
        Me.btnbirthday = New NorvinixButton()
        Me.dptbirthday = New NorvinixDatePicker()
        Me.NorvinixLabel1 = New NorvinixLabel()
        Me.dtV = New System.Windows.Forms.DateTimePicker()
        Me.cboStaff = New NorvinixCheckBox()
        Me.cboStaffName = New NorvinixComboBox()
        Me.txtSysID = New System.Windows.Forms.TextBox()
        Me.txtMobileNo = New NorvinixTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSurnameSearch = New NorvinixTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboSearchGruop = New NorvinixComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grd.AutoNumberFirstRows = True
        Me.grd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = ""
        Me.grd.Column2HideOption = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = ""
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd.DefaultCellStyle = DataGridViewCellStyle3
        Me.grd.DefaultOrientation = NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.FillControl = True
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
        Me.grd.Location = New System.Drawing.Point(3, 58)
        Me.grd.LocationOfPageNo = 36
        Me.grd.MultiSelect = False
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.ReadOnly = True
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersVisible = False
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(623, 489)
        Me.grd.Start = False
        Me.grd.TabIndex = 36
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'txtGruopID
        '
        Me.txtGruopID.AccessibleName = "1"
        Me.txtGruopID.AllowCaption = False
        Me.txtGruopID.AllowFormating = False
        Me.txtGruopID.Authenticate = False
        Me.txtGruopID.AuthenticateMsg = "Required data have not being entered"
        Me.txtGruopID.AutoSeachSeperator = "///???\\\\\\"
        Me.txtGruopID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtGruopID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtGruopID.BaseField = ""
        Me.txtGruopID.BaseSQL4Unique = ""
        Me.txtGruopID.BaseSQL4UniqueRestricted = ""
        Me.txtGruopID.BaseSQL4UniqueTabbed = False
        Me.txtGruopID.CaptionMsg = ""
        Me.txtGruopID.Control2Change = Nothing
        Me.txtGruopID.ControlObjectDisplayCaption = Nothing
        Me.txtGruopID.ConvertToDisplayWord = Nothing
        Me.txtGruopID.Currency = ""
        Me.txtGruopID.DecryptPassword = False
        Me.txtGruopID.dotSide = ""
        Me.txtGruopID.EnableEnterSearch = False
        Me.txtGruopID.EncryptPassword = False
        Me.txtGruopID.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtGruopID.FontOnNone = Nothing
        Me.txtGruopID.FontOnPassword = Nothing
        Me.txtGruopID.FontOnUsername = Nothing
        Me.txtGruopID.FormatString = "{0:N}"
        Me.txtGruopID.GrdView = Nothing
        Me.txtGruopID.HoldingFilePath = False
        Me.txtGruopID.HoverControl = Nothing
        Me.txtGruopID.HoverMessage = ""
        Me.txtGruopID.HoverMessageLeave = ""
        Me.txtGruopID.Location = New System.Drawing.Point(524, 7)
        Me.txtGruopID.Name = "txtGruopID"
        Me.txtGruopID.NoClearStatus = False
        Me.txtGruopID.PasswordCaption = "Enter Password"
        Me.txtGruopID.SaveOnPressEnter = False
        Me.txtGruopID.SearchAutoComplete = ""
        Me.txtGruopID.SearchAutoCompleteAllow = False
        Me.txtGruopID.Size = New System.Drawing.Size(82, 21)
        Me.txtGruopID.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtGruopID.SQLStore = ""
        Me.txtGruopID.SQLTag = ""
        Me.txtGruopID.TabIndex = 39
        Me.txtGruopID.Tag = "GroupID"
        Me.txtGruopID.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtGruopID.ToolTipBallon = True
        Me.txtGruopID.ToolTipValue = ""
        Me.txtGruopID.UndoCurrencyFormat = False
        Me.txtGruopID.UseEnterKey4Tab = False
        Me.txtGruopID.UsernameCaption = "Enter Username"
        Me.txtGruopID.ValueErrorMsg = ""
        Me.txtGruopID.ValueIsUnique = False
        '
        'btnRemove1
        '
        Me.btnRemove1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove1.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnRemove1.AutoNumberGrid = True
        Me.btnRemove1.BackgroundImage = CType(resources.GetObject("btnRemove1.BackgroundImage"), System.Drawing.Image)
        Me.btnRemove1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRemove1.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnRemove1.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnRemove1.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnRemove1.CanGenerate = False
        Me.btnRemove1.ClearAfterSaving = True
        Me.btnRemove1.CommandText = ""
        Me.btnRemove1.ControlCaption = "&Save Record"
        Me.btnRemove1.DeleteSQL = ""
        Me.btnRemove1.DeleteSQLClauseControl = Nothing
        Me.btnRemove1.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnRemove1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove1.ForeColor = System.Drawing.Color.White
        Me.btnRemove1.frmContainingFunction = Nothing
        Me.btnRemove1.GenSQLUsingTable = ""
        Me.btnRemove1.GrdView = Nothing
        Me.btnRemove1.HistoryBook = ""
        Me.btnRemove1.HoverControl = Nothing
        Me.btnRemove1.HoverImage = Nothing
        Me.btnRemove1.HoverMessage = "Hit To Delete Record"
        Me.btnRemove1.HoverMessageLeave = ""
        Me.btnRemove1.InsertOrUpdate = True
        Me.btnRemove1.LeaveImage = Nothing
        Me.btnRemove1.Location = New System.Drawing.Point(635, 268)
        Me.btnRemove1.Method2InvokeAfterDelete = ""
        Me.btnRemove1.Method2InvokeAfterInsert = "Print_Report"
        Me.btnRemove1.Method2InvokeAfterUpdate = ""
        Me.btnRemove1.Method2InvokeOnDelete = ""
        Me.btnRemove1.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnRemove1.Method2InvokeOnUpdate = ""
        Me.btnRemove1.Name = "btnRemove1"
        Me.btnRemove1.ProcessStatus = ""
        Me.btnRemove1.ReLoadData = True
        Me.btnRemove1.SetButton2Standard = True
        Me.btnRemove1.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnRemove1.ShowGridFillStatus = False
        Me.btnRemove1.Size = New System.Drawing.Size(91, 36)
        Me.btnRemove1.SQL4DataManipulation = Nothing
        Me.btnRemove1.TabIndex = 41
        Me.btnRemove1.TableName = ""
        Me.btnRemove1.TestB4InsertSQL = False
        Me.btnRemove1.Text = ">"
        Me.btnRemove1.ToolTipBallon = True
        Me.btnRemove1.ToolTipValue = ""
        Me.btnRemove1.UpdateCaption = "&Update Record"
        Me.btnRemove1.UserWhereClauseFromGrid4Delete = False
        Me.btnRemove1.UseVisualStyleBackColor = True
        Me.btnRemove1.WhereClause4Update = ""
        '
        'btnRemoveAll
        '
        Me.btnRemoveAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemoveAll.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnRemoveAll.AutoNumberGrid = True
        Me.btnRemoveAll.BackgroundImage = CType(resources.GetObject("btnRemoveAll.BackgroundImage"), System.Drawing.Image)
        Me.btnRemoveAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRemoveAll.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnRemoveAll.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnRemoveAll.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnRemoveAll.CanGenerate = False
        Me.btnRemoveAll.ClearAfterSaving = True
        Me.btnRemoveAll.CommandText = ""
        Me.btnRemoveAll.ControlCaption = "&Save Record"
        Me.btnRemoveAll.DeleteSQL = ""
        Me.btnRemoveAll.DeleteSQLClauseControl = Nothing
        Me.btnRemoveAll.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnRemoveAll.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveAll.ForeColor = System.Drawing.Color.White
        Me.btnRemoveAll.frmContainingFunction = Nothing
        Me.btnRemoveAll.GenSQLUsingTable = ""
        Me.btnRemoveAll.GrdView = Nothing
        Me.btnRemoveAll.HistoryBook = ""
        Me.btnRemoveAll.HoverControl = Nothing
        Me.btnRemoveAll.HoverImage = Nothing
        Me.btnRemoveAll.HoverMessage = "Hit To Delete Record"
        Me.btnRemoveAll.HoverMessageLeave = ""
        Me.btnRemoveAll.InsertOrUpdate = True
        Me.btnRemoveAll.LeaveImage = Nothing
        Me.btnRemoveAll.Location = New System.Drawing.Point(635, 307)
        Me.btnRemoveAll.Method2InvokeAfterDelete = ""
        Me.btnRemoveAll.Method2InvokeAfterInsert = "Print_Report"
        Me.btnRemoveAll.Method2InvokeAfterUpdate = ""
        Me.btnRemoveAll.Method2InvokeOnDelete = ""
        Me.btnRemoveAll.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnRemoveAll.Method2InvokeOnUpdate = ""
        Me.btnRemoveAll.Name = "btnRemoveAll"
        Me.btnRemoveAll.ProcessStatus = ""
        Me.btnRemoveAll.ReLoadData = True
        Me.btnRemoveAll.SetButton2Standard = True
        Me.btnRemoveAll.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnRemoveAll.ShowGridFillStatus = False
        Me.btnRemoveAll.Size = New System.Drawing.Size(91, 36)
        Me.btnRemoveAll.SQL4DataManipulation = Nothing
        Me.btnRemoveAll.TabIndex = 42
        Me.btnRemoveAll.TableName = ""
        Me.btnRemoveAll.TestB4InsertSQL = False
        Me.btnRemoveAll.Text = ">>"
        Me.btnRemoveAll.ToolTipBallon = True
        Me.btnRemoveAll.ToolTipValue = ""
        Me.btnRemoveAll.UpdateCaption = "&Update Record"
        Me.btnRemoveAll.UserWhereClauseFromGrid4Delete = False
        Me.btnRemoveAll.UseVisualStyleBackColor = True
        Me.btnRemoveAll.WhereClause4Update = ""
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NorvinixButton1.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton1.AutoNumberGrid = True
        Me.NorvinixButton1.BackColor = System.Drawing.Color.White
        Me.NorvinixButton1.BackgroundImage = CType(resources.GetObject("NorvinixButton1.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton1.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton1.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton1.ButtonType = NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton1.CanGenerate = False
        Me.NorvinixButton1.ClearAfterSaving = True
        Me.NorvinixButton1.CommandText = ""
        Me.NorvinixButton1.ControlCaption = "&Save Record"
        Me.NorvinixButton1.DeleteSQL = ""
        Me.NorvinixButton1.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton1.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton1.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton1.frm = Me
        Me.NorvinixButton1.frmContainingFunction = Nothing
        Me.NorvinixButton1.GenSQLUsingTable = ""
        Me.NorvinixButton1.GrdView = Nothing
        Me.NorvinixButton1.HistoryBook = ""
        Me.NorvinixButton1.HoverControl = Nothing
        Me.NorvinixButton1.HoverImage = Nothing
        Me.NorvinixButton1.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton1.HoverMessageLeave = ""
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(635, 511)
        Me.NorvinixButton1.Method2InvokeAfterDelete = ""
        Me.NorvinixButton1.Method2InvokeAfterInsert = ""
        Me.NorvinixButton1.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton1.Method2InvokeOnDelete = ""
        Me.NorvinixButton1.Method2InvokeOnInsert = ""
        Me.NorvinixButton1.Method2InvokeOnUpdate = ""
        Me.NorvinixButton1.Name = "NorvinixButton1"
        Me.NorvinixButton1.ProcessStatus = ""
        Me.NorvinixButton1.ReLoadData = True
        Me.NorvinixButton1.SetButton2Standard = True
        Me.NorvinixButton1.SetCustomImage = NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(91, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 44
        Me.NorvinixButton1.TableName = ""
        Me.NorvinixButton1.TestB4InsertSQL = False
        Me.NorvinixButton1.Text = "C&lose"
        Me.NorvinixButton1.ToolTipBallon = True
        Me.NorvinixButton1.ToolTipValue = ""
        Me.NorvinixButton1.UpdateCaption = "&Update Record"
        Me.NorvinixButton1.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton1.UseVisualStyleBackColor = False
        Me.NorvinixButton1.WhereClause4Update = ""
        '
        'btnLoad
        '
        Me.btnLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLoad.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnLoad.AutoNumberGrid = True
        Me.btnLoad.BackColor = System.Drawing.Color.White
        Me.btnLoad.BackgroundImage = CType(resources.GetObject("btnLoad.BackgroundImage"), System.Drawing.Image)
        Me.btnLoad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLoad.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnLoad.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnLoad.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnLoad.CanGenerate = False
        Me.btnLoad.ClearAfterSaving = True
        Me.btnLoad.CommandText = ""
        Me.btnLoad.ControlCaption = "&Save Record"
        Me.btnLoad.DeleteSQL = ""
        Me.btnLoad.DeleteSQLClauseControl = Nothing
        Me.btnLoad.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnLoad.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.ForeColor = System.Drawing.Color.White
        Me.btnLoad.frm = Me
        Me.btnLoad.frmContainingFunction = Nothing
        Me.btnLoad.GenSQLUsingTable = ""
        Me.btnLoad.GrdView = Nothing
        Me.btnLoad.HistoryBook = ""
        Me.btnLoad.HoverControl = Nothing
        Me.btnLoad.HoverImage = Nothing
        Me.btnLoad.HoverMessage = "Hit To Delete Record"
        Me.btnLoad.HoverMessageLeave = ""
        Me.btnLoad.InsertOrUpdate = False
        Me.btnLoad.LeaveImage = Nothing
        Me.btnLoad.Location = New System.Drawing.Point(635, 460)
        Me.btnLoad.Method2InvokeAfterDelete = ""
        Me.btnLoad.Method2InvokeAfterInsert = ""
        Me.btnLoad.Method2InvokeAfterUpdate = ""
        Me.btnLoad.Method2InvokeOnDelete = ""
        Me.btnLoad.Method2InvokeOnInsert = ""
        Me.btnLoad.Method2InvokeOnUpdate = ""
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.ProcessStatus = ""
        Me.btnLoad.ReLoadData = True
        Me.btnLoad.SetButton2Standard = True
        Me.btnLoad.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnLoad.ShowGridFillStatus = False
        Me.btnLoad.Size = New System.Drawing.Size(91, 36)
        Me.btnLoad.SQL4DataManipulation = Nothing
        Me.btnLoad.TabIndex = 45
        Me.btnLoad.TableName = ""
        Me.btnLoad.TestB4InsertSQL = False
        Me.btnLoad.Text = "L&oad"
        Me.btnLoad.ToolTipBallon = True
        Me.btnLoad.ToolTipValue = ""
        Me.btnLoad.UpdateCaption = "&Update Record"
        Me.btnLoad.UserWhereClauseFromGrid4Delete = False
        Me.btnLoad.UseVisualStyleBackColor = False
        Me.btnLoad.WhereClause4Update = ""
        '
        'NorvinixButton3
        '
        Me.NorvinixButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NorvinixButton3.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton3.AutoNumberGrid = True
        Me.NorvinixButton3.BackColor = System.Drawing.Color.White
        Me.NorvinixButton3.BackgroundImage = CType(resources.GetObject("NorvinixButton3.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton3.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton3.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton3.ButtonType = NorvinixButton.ActionButton.RefreshGridView
        Me.NorvinixButton3.CanGenerate = False
        Me.NorvinixButton3.ClearAfterSaving = True
        Me.NorvinixButton3.CommandText = ""
        Me.NorvinixButton3.ControlCaption = "&Save Record"
        Me.NorvinixButton3.DeleteSQL = ""
        Me.NorvinixButton3.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton3.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton3.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton3.frm = Me
        Me.NorvinixButton3.frmContainingFunction = Nothing
        Me.NorvinixButton3.GenSQLUsingTable = ""
        Me.NorvinixButton3.GrdView = Me.grd
        Me.NorvinixButton3.HistoryBook = ""
        Me.NorvinixButton3.HoverControl = Nothing
        Me.NorvinixButton3.HoverImage = Nothing
        Me.NorvinixButton3.HoverMessage = "Hit To Delete Record"
        Me.NorvinixButton3.HoverMessageLeave = ""
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(636, 19)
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
        Me.NorvinixButton3.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.NorvinixButton3.ShowGridFillStatus = False
        Me.NorvinixButton3.Size = New System.Drawing.Size(92, 36)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 46
        Me.NorvinixButton3.TableName = ""
        Me.NorvinixButton3.TestB4InsertSQL = False
        Me.NorvinixButton3.Text = "&Refresh"
        Me.NorvinixButton3.ToolTipBallon = True
        Me.NorvinixButton3.ToolTipValue = ""
        Me.NorvinixButton3.UpdateCaption = "&Update Record"
        Me.NorvinixButton3.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton3.UseVisualStyleBackColor = False
        Me.NorvinixButton3.WhereClause4Update = ""
        '
        'btnbirthday
        '
        Me.btnbirthday.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnbirthday.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnbirthday.AutoNumberGrid = True
        Me.btnbirthday.BackColor = System.Drawing.Color.White
        Me.btnbirthday.BackgroundImage = CType(resources.GetObject("btnbirthday.BackgroundImage"), System.Drawing.Image)
        Me.btnbirthday.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnbirthday.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnbirthday.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnbirthday.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnbirthday.CanGenerate = False
        Me.btnbirthday.ClearAfterSaving = True
        Me.btnbirthday.CommandText = ""
        Me.btnbirthday.ControlCaption = "&Save Record"
        Me.btnbirthday.DeleteSQL = ""
        Me.btnbirthday.DeleteSQLClauseControl = Nothing
        Me.btnbirthday.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnbirthday.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbirthday.ForeColor = System.Drawing.Color.White
        Me.btnbirthday.frm = Me
        Me.btnbirthday.frmContainingFunction = Nothing
        Me.btnbirthday.GenSQLUsingTable = ""
        Me.btnbirthday.GrdView = Nothing
        Me.btnbirthday.HistoryBook = ""
        Me.btnbirthday.HoverControl = Nothing
        Me.btnbirthday.HoverImage = Nothing
        Me.btnbirthday.HoverMessage = "Hit To Find Record"
        Me.btnbirthday.HoverMessageLeave = ""
        Me.btnbirthday.InsertOrUpdate = False
        Me.btnbirthday.LeaveImage = Nothing
        Me.btnbirthday.Location = New System.Drawing.Point(635, 111)
        Me.btnbirthday.Method2InvokeAfterDelete = ""
        Me.btnbirthday.Method2InvokeAfterInsert = "Print_Report"
        Me.btnbirthday.Method2InvokeAfterUpdate = ""
        Me.btnbirthday.Method2InvokeOnDelete = ""
        Me.btnbirthday.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnbirthday.Method2InvokeOnUpdate = ""
        Me.btnbirthday.Name = "btnbirthday"
        Me.btnbirthday.ProcessStatus = ""
        Me.btnbirthday.ReLoadData = True
        Me.btnbirthday.SetButton2Standard = True
        Me.btnbirthday.SetCustomImage = NorvinixButton.SetCustomImageOption.SearchImageButton
        Me.btnbirthday.ShowGridFillStatus = False
        Me.btnbirthday.Size = New System.Drawing.Size(93, 50)
        Me.btnbirthday.SQL4DataManipulation = Nothing
        Me.btnbirthday.TabIndex = 53
        Me.btnbirthday.TableName = ""
        Me.btnbirthday.TestB4InsertSQL = False
        Me.btnbirthday.Text = "&View Birthday"
        Me.btnbirthday.ToolTipBallon = True
        Me.btnbirthday.ToolTipValue = ""
        Me.btnbirthday.UpdateCaption = "&Update Record"
        Me.btnbirthday.UserWhereClauseFromGrid4Delete = False
        Me.btnbirthday.UseVisualStyleBackColor = False
        Me.btnbirthday.WhereClause4Update = ""
        '
        'dptbirthday
        '
        Me.dptbirthday.AllowCaption = False
        Me.dptbirthday.AllowFormating = False
        Me.dptbirthday.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dptbirthday.Authenticate = False
        Me.dptbirthday.AuthenticateMsg = "Required data have not being entered"
        Me.dptbirthday.AutoSeachSeperator = "///???\\\\\\"
        Me.dptbirthday.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.dptbirthday.BackColorLostFocus = System.Drawing.Color.White
        Me.dptbirthday.BaseField = ""
        Me.dptbirthday.BaseSQL4Unique = ""
        Me.dptbirthday.BaseSQL4UniqueRestricted = ""
        Me.dptbirthday.BaseSQL4UniqueTabbed = False
        Me.dptbirthday.CaptionMsg = ""
        Me.dptbirthday.Control2Change = Nothing
        Me.dptbirthday.ControlObjectDisplayCaption = Nothing
        Me.dptbirthday.ConvertToDisplayWord = Nothing
        Me.dptbirthday.Currency = ""
        Me.dptbirthday.DateTimeAlign = NorvinixDatePicker.AlignDateTime.DTPAlignRight
        Me.dptbirthday.DecryptPassword = False
        Me.dptbirthday.dotSide = ""
        Me.dptbirthday.EnableEnterSearch = False
        Me.dptbirthday.EncryptPassword = False
        Me.dptbirthday.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.dptbirthday.fixCurrentDate = False
        Me.dptbirthday.FontOnNone = Nothing
        Me.dptbirthday.FontOnPassword = Nothing
        Me.dptbirthday.FontOnUsername = Nothing
        Me.dptbirthday.FormatString = "{0:N}"
        Me.dptbirthday.GrdView = Nothing
        Me.dptbirthday.HideAssociatedControl = True
        Me.dptbirthday.HoldingFilePath = False
        Me.dptbirthday.HoverControl = Nothing
        Me.dptbirthday.HoverMessage = ""
        Me.dptbirthday.HoverMessageLeave = ""
        Me.dptbirthday.Initialize2CurrentDate = True
        Me.dptbirthday.Location = New System.Drawing.Point(633, 80)
        Me.dptbirthday.Multiline = True
        Me.dptbirthday.MySQL_DateType = True
        Me.dptbirthday.Name = "dptbirthday"
        Me.dptbirthday.NoClearStatus = False
        Me.dptbirthday.OnClearInitialize = True
        Me.dptbirthday.PasswordCaption = "Enter Password"
        Me.dptbirthday.SaveOnPressEnter = False
        Me.dptbirthday.SearchAutoComplete = ""
        Me.dptbirthday.SearchAutoCompleteAllow = False
        Me.dptbirthday.Size = New System.Drawing.Size(95, 25)
        Me.dptbirthday.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.dptbirthday.SQLStore = ""
        Me.dptbirthday.SQLTag = ""
        Me.dptbirthday.TabIndex = 52
        Me.dptbirthday.Text = "2011-09-01"
        Me.dptbirthday.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.dptbirthday.ToolTipBallon = True
        Me.dptbirthday.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.dptbirthday.ToolTipValue = ""
        Me.dptbirthday.UndoCurrencyFormat = False
        Me.dptbirthday.UseEnterKey4Tab = False
        Me.dptbirthday.UsernameCaption = "Enter Username"
        Me.dptbirthday.ValueErrorMsg = ""
        Me.dptbirthday.ValueIsUnique = False
        '
        'NorvinixLabel1
        '
        Me.NorvinixLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NorvinixLabel1.AutoSize = True
        Me.NorvinixLabel1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel1.Interval = 100
        Me.NorvinixLabel1.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel1.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel1.Location = New System.Drawing.Point(632, 62)
        Me.NorvinixLabel1.MotionDirection = NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel1.MotionSpeed = 1
        Me.NorvinixLabel1.Name = "NorvinixLabel1"
        Me.NorvinixLabel1.Size = New System.Drawing.Size(89, 14)
        Me.NorvinixLabel1.StartLabelMotion = False
        Me.NorvinixLabel1.TabIndex = 54
        Me.NorvinixLabel1.Text = "Select Birthday"
        Me.NorvinixLabel1.ToolTipBallon = True
        Me.NorvinixLabel1.ToolTipValue = ""
        '
        'dtV
        '
        Me.dtV.Location = New System.Drawing.Point(844, 227)
        Me.dtV.Name = "dtV"
        Me.dtV.Size = New System.Drawing.Size(18, 21)
        Me.dtV.TabIndex = 65
        Me.dtV.Visible = False
        '
        'cboStaff
        '
        Me.cboStaff.ActionControl = Nothing
        Me.cboStaff.ActionControl1 = Nothing
        Me.cboStaff.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.cboStaff.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboStaff.AutoSize = True
        Me.cboStaff.BackColor = System.Drawing.Color.Transparent
        Me.cboStaff.CheckedLabel = ""
        Me.cboStaff.Control2Enable1 = Nothing
        Me.cboStaff.Control2Enable2 = Nothing
        Me.cboStaff.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStaff.ForeColor = System.Drawing.Color.Black
        Me.cboStaff.ForRadionNCheckBox = True
        Me.cboStaff.Hide_Show_Control = NorvinixCheckBox.HideShowControl.EnableDisableControl
        Me.cboStaff.HoverControl = Nothing
        Me.cboStaff.HoverMessage = ""
        Me.cboStaff.HoverMessageLeave = ""
        Me.cboStaff.Location = New System.Drawing.Point(453, 7)
        Me.cboStaff.Name = "cboStaff"
        Me.cboStaff.NoClearStatus = False
        Me.cboStaff.SetOnChecked = NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.cboStaff.SetOnCheckedControl1 = Nothing
        Me.cboStaff.SetOnCheckedControl2 = Nothing
        Me.cboStaff.SetOnCheckedTextValue = ""
        Me.cboStaff.SetOnUnCheckedControl1 = Nothing
        Me.cboStaff.SetOnUnCheckedControl2 = Nothing
        Me.cboStaff.SetOnUnCheckedTextValue = ""
        Me.cboStaff.Size = New System.Drawing.Size(138, 17)
        Me.cboStaff.TabIndex = 184
        Me.cboStaff.Text = "By Registering Staff"
        Me.cboStaff.ToolTipBallon = True
        Me.cboStaff.ToolTipValue = ""
        Me.cboStaff.UnCheckedLabel = ""
        Me.cboStaff.UseEnterKey4Tab = False
        Me.cboStaff.UseVisualStyleBackColor = True
        '
        'cboStaffName
        '
        Me.cboStaffName.AllowCaption = False
        Me.cboStaffName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboStaffName.AssociateControl = Me.txtSysID
        Me.cboStaffName.Authenticate = False
        Me.cboStaffName.AuthenticateMsg = "Required data have not being entered"
        Me.cboStaffName.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboStaffName.BackColorLostFocused = System.Drawing.Color.White
        Me.cboStaffName.BaseField = ""
        Me.cboStaffName.BaseSQL4Unique = ""
        Me.cboStaffName.BaseSQL4UniqueRestricted = ""
        Me.cboStaffName.BaseSQL4UniqueTabbed = False
        Me.cboStaffName.CaptionMsg = ""
        Me.cboStaffName.CharacterCasing = NorvinixComboBox.CasingCharacter.Normal
        Me.cboStaffName.ClearItemList = False
        Me.cboStaffName.ComboBoxType = NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboStaffName.CommandText = "select StaffNames,TransCode from applicationusers"
        Me.cboStaffName.ControlObjectDisplayCaption = Nothing
        Me.cboStaffName.EnableEnterSearch = False
        Me.cboStaffName.EntryCharacterType = NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboStaffName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboStaffName.FormattingEnabled = True
        Me.cboStaffName.GrdView = Nothing
        Me.cboStaffName.HideAsscoiatedControl = True
        Me.cboStaffName.HoverControl = Nothing
        Me.cboStaffName.HoverMessage = ""
        Me.cboStaffName.HoverMessageLeave = ""
        Me.cboStaffName.Location = New System.Drawing.Point(453, 28)
        Me.cboStaffName.Max_Number = 2147483647
        Me.cboStaffName.Name = "cboStaffName"
        Me.cboStaffName.NoClearStatus = False
        Me.cboStaffName.Number_Step = 1
        Me.cboStaffName.PopulateControl = Nothing
        Me.cboStaffName.PopulateControlx = Nothing
        Me.cboStaffName.PopulateGridOnClick = False
        Me.cboStaffName.RefreshAfterSave = False
        Me.cboStaffName.RefreshAfterUpdate = False
        Me.cboStaffName.SaveOnPressEnter = False
        Me.cboStaffName.SelectOnly = False
        Me.cboStaffName.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboStaffName.Size = New System.Drawing.Size(176, 22)
        Me.cboStaffName.SQLTag = ""
        Me.cboStaffName.TabIndex = 183
        Me.cboStaffName.ToolTipBallon = True
        Me.cboStaffName.ToolTipValue = ""
        Me.cboStaffName.UseEnterKey4Tab = False
        Me.cboStaffName.UseFirstAssociatedControl = False
        Me.cboStaffName.ValueErrorMsg = ""
        Me.cboStaffName.ValueIsUnique = False
        '
        'txtSysID
        '
        Me.txtSysID.AccessibleName = "1"
        Me.txtSysID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSysID.Location = New System.Drawing.Point(652, 224)
        Me.txtSysID.Name = "txtSysID"
        Me.txtSysID.Size = New System.Drawing.Size(17, 21)
        Me.txtSysID.TabIndex = 210
        Me.txtSysID.Tag = "sysID"
        Me.txtSysID.Visible = False
        '
        'txtMobileNo
        '
        Me.txtMobileNo.AllowCaption = False
        Me.txtMobileNo.AllowFormating = False
        Me.txtMobileNo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtMobileNo.Authenticate = False
        Me.txtMobileNo.AuthenticateMsg = "Required data have not being entered"
        Me.txtMobileNo.AutoSeachSeperator = "///???\\\\\\"
        Me.txtMobileNo.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtMobileNo.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMobileNo.BaseField = ""
        Me.txtMobileNo.BaseSQL4Unique = ""
        Me.txtMobileNo.BaseSQL4UniqueRestricted = ""
        Me.txtMobileNo.BaseSQL4UniqueTabbed = False
        Me.txtMobileNo.CaptionMsg = ""
        Me.txtMobileNo.Control2Change = Nothing
        Me.txtMobileNo.ControlObjectDisplayCaption = Nothing
        Me.txtMobileNo.ConvertToDisplayWord = Nothing
        Me.txtMobileNo.Currency = ""
        Me.txtMobileNo.DecryptPassword = False
        Me.txtMobileNo.dotSide = ""
        Me.txtMobileNo.EnableEnterSearch = False
        Me.txtMobileNo.EncryptPassword = False
        Me.txtMobileNo.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtMobileNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileNo.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileNo.FontOnPassword = Nothing
        Me.txtMobileNo.FontOnUsername = Nothing
        Me.txtMobileNo.FormatString = "{0:N}"
        Me.txtMobileNo.GrdView = Nothing
        Me.txtMobileNo.HoldingFilePath = False
        Me.txtMobileNo.HoverControl = Nothing
        Me.txtMobileNo.HoverMessage = ""
        Me.txtMobileNo.HoverMessageLeave = ""
        Me.txtMobileNo.Location = New System.Drawing.Point(302, 29)
        Me.txtMobileNo.Name = "txtMobileNo"
        Me.txtMobileNo.NoClearStatus = False
        Me.txtMobileNo.PasswordCaption = "Enter Password"
        Me.txtMobileNo.SaveOnPressEnter = False
        Me.txtMobileNo.SearchAutoComplete = ""
        Me.txtMobileNo.SearchAutoCompleteAllow = False
        Me.txtMobileNo.Size = New System.Drawing.Size(142, 20)
        Me.txtMobileNo.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtMobileNo.SQLStore = ""
        Me.txtMobileNo.SQLTag = ""
        Me.txtMobileNo.TabIndex = 182
        Me.txtMobileNo.Tag = ""
        Me.txtMobileNo.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtMobileNo.ToolTipBallon = True
        Me.txtMobileNo.ToolTipValue = ""
        Me.txtMobileNo.UndoCurrencyFormat = False
        Me.txtMobileNo.UseEnterKey4Tab = False
        Me.txtMobileNo.UsernameCaption = "Enter Username"
        Me.txtMobileNo.ValueErrorMsg = ""
        Me.txtMobileNo.ValueIsUnique = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(319, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 181
        Me.Label3.Text = "Search By Email"
        '
        'txtSurnameSearch
        '
        Me.txtSurnameSearch.AllowCaption = False
        Me.txtSurnameSearch.AllowFormating = False
        Me.txtSurnameSearch.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSurnameSearch.Authenticate = False
        Me.txtSurnameSearch.AuthenticateMsg = "Required data have not being entered"
        Me.txtSurnameSearch.AutoSeachSeperator = "///???\\\\\\"
        Me.txtSurnameSearch.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSurnameSearch.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSurnameSearch.BaseField = ""
        Me.txtSurnameSearch.BaseSQL4Unique = ""
        Me.txtSurnameSearch.BaseSQL4UniqueRestricted = ""
        Me.txtSurnameSearch.BaseSQL4UniqueTabbed = False
        Me.txtSurnameSearch.CaptionMsg = ""
        Me.txtSurnameSearch.Control2Change = Nothing
        Me.txtSurnameSearch.ControlObjectDisplayCaption = Nothing
        Me.txtSurnameSearch.ConvertToDisplayWord = Nothing
        Me.txtSurnameSearch.Currency = ""
        Me.txtSurnameSearch.DecryptPassword = False
        Me.txtSurnameSearch.dotSide = ""
        Me.txtSurnameSearch.EnableEnterSearch = False
        Me.txtSurnameSearch.EncryptPassword = False
        Me.txtSurnameSearch.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSurnameSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurnameSearch.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurnameSearch.FontOnPassword = Nothing
        Me.txtSurnameSearch.FontOnUsername = Nothing
        Me.txtSurnameSearch.FormatString = "{0:N}"
        Me.txtSurnameSearch.GrdView = Nothing
        Me.txtSurnameSearch.HoldingFilePath = False
        Me.txtSurnameSearch.HoverControl = Nothing
        Me.txtSurnameSearch.HoverMessage = ""
        Me.txtSurnameSearch.HoverMessageLeave = ""
        Me.txtSurnameSearch.Location = New System.Drawing.Point(153, 28)
        Me.txtSurnameSearch.Name = "txtSurnameSearch"
        Me.txtSurnameSearch.NoClearStatus = False
        Me.txtSurnameSearch.PasswordCaption = "Enter Password"
        Me.txtSurnameSearch.SaveOnPressEnter = False
        Me.txtSurnameSearch.SearchAutoComplete = ""
        Me.txtSurnameSearch.SearchAutoCompleteAllow = False
        Me.txtSurnameSearch.Size = New System.Drawing.Size(143, 20)
        Me.txtSurnameSearch.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSurnameSearch.SQLStore = ""
        Me.txtSurnameSearch.SQLTag = ""
        Me.txtSurnameSearch.TabIndex = 180
        Me.txtSurnameSearch.Tag = ""
        Me.txtSurnameSearch.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSurnameSearch.ToolTipBallon = True
        Me.txtSurnameSearch.ToolTipValue = ""
        Me.txtSurnameSearch.UndoCurrencyFormat = False
        Me.txtSurnameSearch.UseEnterKey4Tab = False
        Me.txtSurnameSearch.UsernameCaption = "Enter Username"
        Me.txtSurnameSearch.ValueErrorMsg = ""
        Me.txtSurnameSearch.ValueIsUnique = False
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(163, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(117, 13)
        Me.Label16.TabIndex = 179
        Me.Label16.Text = "Search By Surname"
        '
        'cboSearchGruop
        '
        Me.cboSearchGruop.AllowCaption = False
        Me.cboSearchGruop.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboSearchGruop.AssociateControl = Me.txtGruopID
        Me.cboSearchGruop.Authenticate = False
        Me.cboSearchGruop.AuthenticateMsg = "Required data have not being entered"
        Me.cboSearchGruop.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboSearchGruop.BackColorLostFocused = System.Drawing.Color.White
        Me.cboSearchGruop.BaseField = ""
        Me.cboSearchGruop.BaseSQL4Unique = ""
        Me.cboSearchGruop.BaseSQL4UniqueRestricted = ""
        Me.cboSearchGruop.BaseSQL4UniqueTabbed = False
        Me.cboSearchGruop.CaptionMsg = ""
        Me.cboSearchGruop.CharacterCasing = NorvinixComboBox.CasingCharacter.Normal
        Me.cboSearchGruop.ClearItemList = False
        Me.cboSearchGruop.ComboBoxType = NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboSearchGruop.CommandText = "Select GroupName, TransCode from AddressGroup"
        Me.cboSearchGruop.ControlObjectDisplayCaption = Nothing
        Me.cboSearchGruop.EnableEnterSearch = False
        Me.cboSearchGruop.EntryCharacterType = NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboSearchGruop.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboSearchGruop.FormattingEnabled = True
        Me.cboSearchGruop.GrdView = Me.grd
        Me.cboSearchGruop.HideAsscoiatedControl = True
        Me.cboSearchGruop.HoverControl = Nothing
        Me.cboSearchGruop.HoverMessage = ""
        Me.cboSearchGruop.HoverMessageLeave = ""
        Me.cboSearchGruop.Location = New System.Drawing.Point(11, 27)
        Me.cboSearchGruop.Max_Number = 2147483647
        Me.cboSearchGruop.Min_Number = 1
        Me.cboSearchGruop.Name = "cboSearchGruop"
        Me.cboSearchGruop.NoClearStatus = False
        Me.cboSearchGruop.Number_Step = 1
        Me.cboSearchGruop.PopulateControl = Me.grd
        Me.cboSearchGruop.PopulateControlx = Nothing
        Me.cboSearchGruop.PopulateGridOnClick = True
        Me.cboSearchGruop.RefreshAfterSave = False
        Me.cboSearchGruop.RefreshAfterUpdate = False
        Me.cboSearchGruop.SaveOnPressEnter = False
        Me.cboSearchGruop.SelectOnly = True
        Me.cboSearchGruop.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboSearchGruop.Size = New System.Drawing.Size(136, 22)
        Me.cboSearchGruop.SQLTag = ""
        Me.cboSearchGruop.TabIndex = 178
        Me.cboSearchGruop.Tag = "1"
        Me.cboSearchGruop.ToolTipBallon = True
        Me.cboSearchGruop.ToolTipValue = ""
        Me.cboSearchGruop.UseEnterKey4Tab = False
        Me.cboSearchGruop.UseFirstAssociatedControl = False
        Me.cboSearchGruop.ValueErrorMsg = ""
        Me.cboSearchGruop.ValueIsUnique = False
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(12, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 13)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "Search By Group Name"
        '
        'AddressEmailBookIMport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 553)
        Me.Controls.Add(Me.txtSysID)
        Me.Controls.Add(Me.cboStaff)
        Me.Controls.Add(Me.cboStaffName)
        Me.Controls.Add(Me.txtMobileNo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSurnameSearch)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cboSearchGruop)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dtV)
        Me.Controls.Add(Me.NorvinixLabel1)
        Me.Controls.Add(Me.btnbirthday)
        Me.Controls.Add(Me.dptbirthday)
        Me.Controls.Add(Me.NorvinixButton3)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.btnRemoveAll)
        Me.Controls.Add(Me.btnRemove1)
        Me.Controls.Add(Me.txtGruopID)
        Me.Controls.Add(Me.grd)
        Me.Name = "AddressEmailBookIMport"
        Me.Text = "Import"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents txtGruopID As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnRemove1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnRemoveAll As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnLoad As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents dptbirthday As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents btnbirthday As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixLabel1 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents dtV As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboStaff As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents cboStaffName As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents txtMobileNo As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSurnameSearch As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboSearchGruop As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSysID As System.Windows.Forms.TextBox
End Class
