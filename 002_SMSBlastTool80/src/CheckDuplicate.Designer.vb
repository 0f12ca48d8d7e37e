<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckDuplicate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CheckDuplicate))
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.chkAllContacts = New SMS_Blast_Tool_8._0.NorvinixRadioButton
        Me.btnExecute = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.CkhByGroupName = New SMS_Blast_Tool_8._0.NorvinixRadioButton
        Me.cboUser = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.txtGroupID = New System.Windows.Forms.TextBox
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnDelete = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnDeleteAll = New SMS_Blast_Tool_8._0.NorvinixButton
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
        Me.grd.DoubleClick2Act = True
        Me.grd.EnableHeadersVisualStyles = False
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
        Me.grd.Location = New System.Drawing.Point(2, 112)
        Me.grd.LocationOfPageNo = CType(36, Short)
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
        Me.grd.Size = New System.Drawing.Size(658, 472)
        Me.grd.Start = False
        Me.grd.TabIndex = 21
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'chkAllContacts
        '
        Me.chkAllContacts.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkAllContacts.AutoSize = True
        Me.chkAllContacts.BackColor = System.Drawing.Color.Transparent
        Me.chkAllContacts.CheckedLabel = ""
        Me.chkAllContacts.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.chkAllContacts.Control2Disable1 = Nothing
        Me.chkAllContacts.Control2Disable2 = Nothing
        Me.chkAllContacts.Control2Enable = Nothing
        Me.chkAllContacts.Control2EnableSecond = Nothing
        Me.chkAllContacts.Control2HideOnChecked = Nothing
        Me.chkAllContacts.Control2UnHideOnChecked = Nothing
        Me.chkAllContacts.ControlNormalColor = System.Drawing.Color.White
        Me.chkAllContacts.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllContacts.HoverControl = Nothing
        Me.chkAllContacts.HoverMessage = ""
        Me.chkAllContacts.HoverMessageLeave = ""
        Me.chkAllContacts.Location = New System.Drawing.Point(10, 56)
        Me.chkAllContacts.Name = "chkAllContacts"
        Me.chkAllContacts.NoClearStatus = False
        Me.chkAllContacts.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.chkAllContacts.SetTextOnEnable = Nothing
        Me.chkAllContacts.Size = New System.Drawing.Size(156, 17)
        Me.chkAllContacts.TabIndex = 23
        Me.chkAllContacts.Text = "Search The Entire Contact"
        Me.chkAllContacts.ToolTipBallon = True
        Me.chkAllContacts.ToolTipValue = ""
        Me.chkAllContacts.UnCheckedLabel = ""
        Me.chkAllContacts.UseEnterKey4Tab = False
        Me.chkAllContacts.UseVisualStyleBackColor = False
        '
        'btnExecute
        '
        Me.btnExecute.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnExecute.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnExecute.AutoNumberGrid = True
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
        Me.btnExecute.HoverMessage = "Hit To Save/Update Record"
        Me.btnExecute.HoverMessageLeave = ""
        Me.btnExecute.InsertOrUpdate = True
        Me.btnExecute.LeaveImage = Nothing
        Me.btnExecute.Location = New System.Drawing.Point(418, 11)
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
        Me.btnExecute.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnExecute.ShowGridFillStatus = False
        Me.btnExecute.Size = New System.Drawing.Size(90, 36)
        Me.btnExecute.SQL4DataManipulation = Nothing
        Me.btnExecute.TabIndex = 24
        Me.btnExecute.TableName = ""
        Me.btnExecute.TestB4InsertSQL = False
        Me.btnExecute.Text = "&Execute"
        Me.btnExecute.ToolTipBallon = True
        Me.btnExecute.ToolTipValue = ""
        Me.btnExecute.UpdateCaption = "&Update Record"
        Me.btnExecute.UserWhereClauseFromGrid4Delete = False
        Me.btnExecute.UseVisualStyleBackColor = True
        Me.btnExecute.WhereClause4Update = ""
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton1.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton1.AutoNumberGrid = True
        Me.NorvinixButton1.BackgroundImage = CType(resources.GetObject("NorvinixButton1.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton1.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton1.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton1.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton1.CanGenerate = False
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
        Me.NorvinixButton1.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton1.HoverMessageLeave = ""
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(589, 11)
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
        Me.NorvinixButton1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(60, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 25
        Me.NorvinixButton1.TableName = ""
        Me.NorvinixButton1.TestB4InsertSQL = False
        Me.NorvinixButton1.Text = "C&lose"
        Me.NorvinixButton1.ToolTipBallon = True
        Me.NorvinixButton1.ToolTipValue = ""
        Me.NorvinixButton1.UpdateCaption = "&Update Record"
        Me.NorvinixButton1.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton1.UseVisualStyleBackColor = True
        Me.NorvinixButton1.WhereClause4Update = ""
        '
        'CkhByGroupName
        '
        Me.CkhByGroupName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CkhByGroupName.AutoSize = True
        Me.CkhByGroupName.BackColor = System.Drawing.Color.Transparent
        Me.CkhByGroupName.Checked = True
        Me.CkhByGroupName.CheckedLabel = ""
        Me.CkhByGroupName.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.CkhByGroupName.Control2Disable1 = Nothing
        Me.CkhByGroupName.Control2Disable2 = Nothing
        Me.CkhByGroupName.Control2Enable = Nothing
        Me.CkhByGroupName.Control2EnableSecond = Nothing
        Me.CkhByGroupName.Control2HideOnChecked = Nothing
        Me.CkhByGroupName.Control2UnHideOnChecked = Nothing
        Me.CkhByGroupName.ControlNormalColor = System.Drawing.Color.White
        Me.CkhByGroupName.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkhByGroupName.HoverControl = Nothing
        Me.CkhByGroupName.HoverMessage = ""
        Me.CkhByGroupName.HoverMessageLeave = ""
        Me.CkhByGroupName.Location = New System.Drawing.Point(9, 15)
        Me.CkhByGroupName.Name = "CkhByGroupName"
        Me.CkhByGroupName.NoClearStatus = False
        Me.CkhByGroupName.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.CkhByGroupName.SetTextOnEnable = Nothing
        Me.CkhByGroupName.Size = New System.Drawing.Size(194, 17)
        Me.CkhByGroupName.TabIndex = 26
        Me.CkhByGroupName.TabStop = True
        Me.CkhByGroupName.Text = "Search Duplicate By Group Name"
        Me.CkhByGroupName.ToolTipBallon = True
        Me.CkhByGroupName.ToolTipValue = ""
        Me.CkhByGroupName.UnCheckedLabel = ""
        Me.CkhByGroupName.UseEnterKey4Tab = False
        Me.CkhByGroupName.UseVisualStyleBackColor = True
        '
        'cboUser
        '
        Me.cboUser.AllowCaption = False
        Me.cboUser.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboUser.AssociateControl = Me.txtGroupID
        Me.cboUser.Authenticate = True
        Me.cboUser.AuthenticateMsg = "You have not selected Group"
        Me.cboUser.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboUser.BackColorLostFocused = System.Drawing.Color.White
        Me.cboUser.BaseField = ""
        Me.cboUser.BaseSQL4Unique = ""
        Me.cboUser.BaseSQL4UniqueRestricted = ""
        Me.cboUser.BaseSQL4UniqueTabbed = False
        Me.cboUser.CaptionMsg = ""
        Me.cboUser.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboUser.ClearItemList = False
        Me.cboUser.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboUser.CommandText = "Select GroupName, Transcode from AddressGroup"
        Me.cboUser.ControlObjectDisplayCaption = Nothing
        Me.cboUser.EnableEnterSearch = False
        Me.cboUser.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboUser.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUser.FormattingEnabled = True
        Me.cboUser.frm = Me
        Me.cboUser.GrdView = Nothing
        Me.cboUser.HideAsscoiatedControl = True
        Me.cboUser.HoverControl = Nothing
        Me.cboUser.HoverMessage = ""
        Me.cboUser.HoverMessageLeave = ""
        Me.cboUser.Location = New System.Drawing.Point(207, 13)
        Me.cboUser.Max_Number = 2147483647
        Me.cboUser.Min_Number = 1
        Me.cboUser.Name = "cboUser"
        Me.cboUser.NoClearStatus = True
        Me.cboUser.Number_Step = 1
        Me.cboUser.PopulateControl = Nothing
        Me.cboUser.PopulateControlx = Nothing
        Me.cboUser.PopulateGridOnClick = False
        Me.cboUser.RefreshAfterSave = False
        Me.cboUser.RefreshAfterUpdate = False
        Me.cboUser.SaveOnPressEnter = False
        Me.cboUser.SelectOnly = True
        Me.cboUser.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboUser.Size = New System.Drawing.Size(205, 22)
        Me.cboUser.SQLTag = ""
        Me.cboUser.TabIndex = 27
        Me.cboUser.Tag = "1"
        Me.cboUser.ToolTipBallon = True
        Me.cboUser.ToolTipValue = ""
        Me.cboUser.UseEnterKey4Tab = False
        Me.cboUser.UseFirstAssociatedControl = False
        Me.cboUser.ValueErrorMsg = ""
        Me.cboUser.ValueIsUnique = False
        '
        'txtGroupID
        '
        Me.txtGroupID.Location = New System.Drawing.Point(171, 54)
        Me.txtGroupID.Name = "txtGroupID"
        Me.txtGroupID.Size = New System.Drawing.Size(15, 21)
        Me.txtGroupID.TabIndex = 32
        '
        'NorvinixButton2
        '
        Me.NorvinixButton2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton2.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton2.AutoNumberGrid = True
        Me.NorvinixButton2.BackgroundImage = CType(resources.GetObject("NorvinixButton2.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton2.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton2.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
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
        Me.NorvinixButton2.HoverMessage = "Hit To Reset The Form"
        Me.NorvinixButton2.HoverMessageLeave = ""
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(514, 11)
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
        Me.NorvinixButton2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(69, 36)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 28
        Me.NorvinixButton2.TableName = ""
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "&Clear"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = True
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDelete.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnDelete.AutoNumberGrid = True
        Me.btnDelete.BackgroundImage = CType(resources.GetObject("btnDelete.BackgroundImage"), System.Drawing.Image)
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelete.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnDelete.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnDelete.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDelete.CanGenerate = False
        Me.btnDelete.ClearAfterSaving = True
        Me.btnDelete.CommandText = ""
        Me.btnDelete.ControlCaption = "&Save Record"
        Me.btnDelete.DeleteSQL = ""
        Me.btnDelete.DeleteSQLClauseControl = Nothing
        Me.btnDelete.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.frmContainingFunction = Nothing
        Me.btnDelete.GenSQLUsingTable = ""
        Me.btnDelete.GrdView = Nothing
        Me.btnDelete.HistoryBook = ""
        Me.btnDelete.HoverControl = Nothing
        Me.btnDelete.HoverImage = Nothing
        Me.btnDelete.HoverMessage = "Hit To Save/Update Record"
        Me.btnDelete.HoverMessageLeave = ""
        Me.btnDelete.InsertOrUpdate = True
        Me.btnDelete.LeaveImage = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(207, 51)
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
        Me.btnDelete.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnDelete.ShowGridFillStatus = False
        Me.btnDelete.Size = New System.Drawing.Size(205, 36)
        Me.btnDelete.SQL4DataManipulation = Nothing
        Me.btnDelete.TabIndex = 29
        Me.btnDelete.TableName = ""
        Me.btnDelete.TestB4InsertSQL = False
        Me.btnDelete.Text = "&Delete One Duplicate"
        Me.btnDelete.ToolTipBallon = True
        Me.btnDelete.ToolTipValue = ""
        Me.btnDelete.UpdateCaption = "&Update Record"
        Me.btnDelete.UserWhereClauseFromGrid4Delete = False
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.WhereClause4Update = ""
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(100, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(431, 15)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "To Delete One By One; Double Click Row That Contains Data You Want to Delete"
        '
        'btnDeleteAll
        '
        Me.btnDeleteAll.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDeleteAll.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnDeleteAll.AutoNumberGrid = True
        Me.btnDeleteAll.BackgroundImage = CType(resources.GetObject("btnDeleteAll.BackgroundImage"), System.Drawing.Image)
        Me.btnDeleteAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDeleteAll.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnDeleteAll.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnDeleteAll.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDeleteAll.CanGenerate = False
        Me.btnDeleteAll.ClearAfterSaving = True
        Me.btnDeleteAll.CommandText = ""
        Me.btnDeleteAll.ControlCaption = "&Save Record"
        Me.btnDeleteAll.DeleteSQL = ""
        Me.btnDeleteAll.DeleteSQLClauseControl = Nothing
        Me.btnDeleteAll.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnDeleteAll.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteAll.ForeColor = System.Drawing.Color.White
        Me.btnDeleteAll.frmContainingFunction = Nothing
        Me.btnDeleteAll.GenSQLUsingTable = ""
        Me.btnDeleteAll.GrdView = Nothing
        Me.btnDeleteAll.HistoryBook = ""
        Me.btnDeleteAll.HoverControl = Nothing
        Me.btnDeleteAll.HoverImage = Nothing
        Me.btnDeleteAll.HoverMessage = "Hit To Save/Update Record"
        Me.btnDeleteAll.HoverMessageLeave = ""
        Me.btnDeleteAll.InsertOrUpdate = True
        Me.btnDeleteAll.LeaveImage = Nothing
        Me.btnDeleteAll.Location = New System.Drawing.Point(418, 51)
        Me.btnDeleteAll.Method2InvokeAfterDelete = ""
        Me.btnDeleteAll.Method2InvokeAfterInsert = "Print_Report"
        Me.btnDeleteAll.Method2InvokeAfterUpdate = ""
        Me.btnDeleteAll.Method2InvokeOnDelete = ""
        Me.btnDeleteAll.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnDeleteAll.Method2InvokeOnUpdate = ""
        Me.btnDeleteAll.Name = "btnDeleteAll"
        Me.btnDeleteAll.ProcessStatus = ""
        Me.btnDeleteAll.ReLoadData = True
        Me.btnDeleteAll.SetButton2Standard = True
        Me.btnDeleteAll.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnDeleteAll.ShowGridFillStatus = False
        Me.btnDeleteAll.Size = New System.Drawing.Size(231, 36)
        Me.btnDeleteAll.SQL4DataManipulation = Nothing
        Me.btnDeleteAll.TabIndex = 31
        Me.btnDeleteAll.TableName = ""
        Me.btnDeleteAll.TestB4InsertSQL = False
        Me.btnDeleteAll.Text = "&Delete All Duplicated Contacts"
        Me.btnDeleteAll.ToolTipBallon = True
        Me.btnDeleteAll.ToolTipValue = ""
        Me.btnDeleteAll.UpdateCaption = "&Update Record"
        Me.btnDeleteAll.UserWhereClauseFromGrid4Delete = False
        Me.btnDeleteAll.UseVisualStyleBackColor = True
        Me.btnDeleteAll.WhereClause4Update = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txtGroupID)
        Me.GroupBox1.Controls.Add(Me.btnDeleteAll)
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.NorvinixButton2)
        Me.GroupBox1.Controls.Add(Me.cboUser)
        Me.GroupBox1.Controls.Add(Me.CkhByGroupName)
        Me.GroupBox1.Controls.Add(Me.NorvinixButton1)
        Me.GroupBox1.Controls.Add(Me.btnExecute)
        Me.GroupBox1.Controls.Add(Me.chkAllContacts)
        Me.GroupBox1.Location = New System.Drawing.Point(2, -1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(658, 90)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        '
        'CheckDuplicate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Check_Dup"
        Me.ClientSize = New System.Drawing.Size(663, 587)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grd)
        Me.Name = "CheckDuplicate"
        Me.Text = "Check Contact Duplicate"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents chkAllContacts As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents btnExecute As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents CkhByGroupName As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents cboUser As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDeleteAll As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtGroupID As System.Windows.Forms.TextBox
End Class
