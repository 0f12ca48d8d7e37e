<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MessageReport))
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboProvider = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.Messaging = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ResendMsg = New System.Windows.Forms.ToolStripMenuItem
        Me.ResendAndDeleteCurrentMessageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditBybatch = New System.Windows.Forms.ToolStripMenuItem
        Me.ResendAllMsg = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteMsg = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteCurrentBatch = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteAMsg = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuexport2Excel = New System.Windows.Forms.ToolStripMenuItem
        Me.btnExecute = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.ToDate = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.FromDate = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkUseD = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnReset = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.OptFill = New SMS_Blast_Tool_8._0.NorvinixRadioButton
        Me.OptStretch = New SMS_Blast_Tool_8._0.NorvinixRadioButton
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtFV = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.cboSmsMode = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboCriteria = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.cboField = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Messaging.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(566, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 15)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Select Message Status"
        '
        'cboProvider
        '
        Me.cboProvider.AllowCaption = False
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
        Me.cboProvider.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProvider.FormattingEnabled = True
        Me.cboProvider.GrdView = Nothing
        Me.cboProvider.HideAsscoiatedControl = True
        Me.cboProvider.HoverControl = Nothing
        Me.cboProvider.HoverMessage = ""
        Me.cboProvider.HoverMessageLeave = ""
        Me.cboProvider.Location = New System.Drawing.Point(702, 45)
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
        Me.cboProvider.Size = New System.Drawing.Size(188, 26)
        Me.cboProvider.SQLTag = ""
        Me.cboProvider.TabIndex = 0
        Me.cboProvider.Tag = "1"
        Me.cboProvider.ToolTipBallon = True
        Me.cboProvider.ToolTipValue = ""
        Me.cboProvider.UseEnterKey4Tab = False
        Me.cboProvider.UseFirstAssociatedControl = False
        Me.cboProvider.ValueErrorMsg = ""
        Me.cboProvider.ValueIsUnique = False
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeRows = False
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
        Me.grd.CommandText = ""
        Me.grd.ContextMenuStrip = Me.Messaging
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
        Me.grd.Location = New System.Drawing.Point(4, 117)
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
        Me.grd.Size = New System.Drawing.Size(899, 467)
        Me.grd.Start = False
        Me.grd.TabIndex = 26
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'Messaging
        '
        Me.Messaging.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResendMsg, Me.ResendAndDeleteCurrentMessageToolStripMenuItem, Me.mnuEditBybatch, Me.ResendAllMsg, Me.DeleteMsg, Me.mnuDeleteCurrentBatch, Me.DeleteAMsg, Me.mnuexport2Excel})
        Me.Messaging.Name = "Messaging"
        Me.Messaging.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.Messaging.Size = New System.Drawing.Size(248, 180)
        Me.Messaging.Text = "Delete Current Message"
        '
        'ResendMsg
        '
        Me.ResendMsg.Name = "ResendMsg"
        Me.ResendMsg.Size = New System.Drawing.Size(247, 22)
        Me.ResendMsg.Text = "Edit Current Message"
        '
        'ResendAndDeleteCurrentMessageToolStripMenuItem
        '
        Me.ResendAndDeleteCurrentMessageToolStripMenuItem.Name = "ResendAndDeleteCurrentMessageToolStripMenuItem"
        Me.ResendAndDeleteCurrentMessageToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.ResendAndDeleteCurrentMessageToolStripMenuItem.Text = "Edit And Delete Current Message"
        '
        'mnuEditBybatch
        '
        Me.mnuEditBybatch.Name = "mnuEditBybatch"
        Me.mnuEditBybatch.Size = New System.Drawing.Size(247, 22)
        Me.mnuEditBybatch.Text = "Edit Current Batch"
        '
        'ResendAllMsg
        '
        Me.ResendAllMsg.Name = "ResendAllMsg"
        Me.ResendAllMsg.Size = New System.Drawing.Size(247, 22)
        Me.ResendAllMsg.Text = "Resend All Displayed Message(s)"
        '
        'DeleteMsg
        '
        Me.DeleteMsg.Name = "DeleteMsg"
        Me.DeleteMsg.Size = New System.Drawing.Size(247, 22)
        Me.DeleteMsg.Text = "Delete Current Message"
        '
        'mnuDeleteCurrentBatch
        '
        Me.mnuDeleteCurrentBatch.Name = "mnuDeleteCurrentBatch"
        Me.mnuDeleteCurrentBatch.Size = New System.Drawing.Size(247, 22)
        Me.mnuDeleteCurrentBatch.Text = "Delete Current Batch"
        '
        'DeleteAMsg
        '
        Me.DeleteAMsg.Name = "DeleteAMsg"
        Me.DeleteAMsg.Size = New System.Drawing.Size(247, 22)
        Me.DeleteAMsg.Text = "Delete All Displayed Message(s)"
        '
        'mnuexport2Excel
        '
        Me.mnuexport2Excel.Name = "mnuexport2Excel"
        Me.mnuexport2Excel.Size = New System.Drawing.Size(247, 22)
        Me.mnuexport2Excel.Text = "Export To Excel"
        '
        'btnExecute
        '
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
        Me.btnExecute.HoverMessage = "Hit To Save/Update Record"
        Me.btnExecute.HoverMessageLeave = ""
        Me.btnExecute.InsertOrUpdate = False
        Me.btnExecute.LeaveImage = Nothing
        Me.btnExecute.Location = New System.Drawing.Point(426, 73)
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
        Me.btnExecute.Size = New System.Drawing.Size(166, 36)
        Me.btnExecute.SQL4DataManipulation = Nothing
        Me.btnExecute.TabIndex = 1
        Me.btnExecute.TableName = ""
        Me.btnExecute.TestB4InsertSQL = False
        Me.btnExecute.Text = "Generate Reports"
        Me.btnExecute.ToolTipBallon = True
        Me.btnExecute.ToolTipValue = ""
        Me.btnExecute.UpdateCaption = "&Update Record"
        Me.btnExecute.UserWhereClauseFromGrid4Delete = False
        Me.btnExecute.UseVisualStyleBackColor = False
        Me.btnExecute.WhereClause4Update = ""
        '
        'ToDate
        '
        Me.ToDate.AllowCaption = False
        Me.ToDate.AllowFormating = False
        Me.ToDate.Authenticate = False
        Me.ToDate.AuthenticateMsg = "Required data have not being entered"
        Me.ToDate.AutoSeachSeperator = "///???\\\\\\"
        Me.ToDate.BackColor = System.Drawing.Color.White
        Me.ToDate.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.ToDate.BackColorLostFocus = System.Drawing.Color.White
        Me.ToDate.BaseField = ""
        Me.ToDate.BaseSQL4Unique = ""
        Me.ToDate.BaseSQL4UniqueRestricted = ""
        Me.ToDate.BaseSQL4UniqueTabbed = False
        Me.ToDate.CaptionMsg = ""
        Me.ToDate.Control2Change = Nothing
        Me.ToDate.ControlObjectDisplayCaption = Nothing
        Me.ToDate.ConvertToDisplayWord = Nothing
        Me.ToDate.Currency = ""
        Me.ToDate.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignRight
        Me.ToDate.DecryptPassword = False
        Me.ToDate.dotSide = ""
        Me.ToDate.EnableEnterSearch = False
        Me.ToDate.EncryptPassword = False
        Me.ToDate.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.ToDate.fixCurrentDate = False
        Me.ToDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToDate.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToDate.FontOnPassword = Nothing
        Me.ToDate.FontOnUsername = Nothing
        Me.ToDate.FormatString = "{0:N}"
        Me.ToDate.GrdView = Nothing
        Me.ToDate.HideAssociatedControl = True
        Me.ToDate.HoldingFilePath = False
        Me.ToDate.HoverControl = Nothing
        Me.ToDate.HoverMessage = ""
        Me.ToDate.HoverMessageLeave = ""
        Me.ToDate.Initialize2CurrentDate = True
        Me.ToDate.Location = New System.Drawing.Point(311, 21)
        Me.ToDate.Multiline = True
        Me.ToDate.MySQL_DateType = True
        Me.ToDate.Name = "ToDate"
        Me.ToDate.NoClearStatus = False
        Me.ToDate.OnClearInitialize = True
        Me.ToDate.PasswordCaption = "Enter Password"
        Me.ToDate.ReadOnly = True
        Me.ToDate.SaveOnPressEnter = False
        Me.ToDate.SearchAutoComplete = ""
        Me.ToDate.SearchAutoCompleteAllow = False
        Me.ToDate.Size = New System.Drawing.Size(109, 24)
        Me.ToDate.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.ToDate.SQLStore = ""
        Me.ToDate.SQLTag = ""
        Me.ToDate.TabIndex = 3
        Me.ToDate.Text = "2012-02-14"
        Me.ToDate.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.ToDate.ToolTipBallon = True
        Me.ToDate.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.ToDate.ToolTipValue = ""
        Me.ToDate.UndoCurrencyFormat = False
        Me.ToDate.UseEnterKey4Tab = False
        Me.ToDate.UsernameCaption = "Enter Username"
        Me.ToDate.ValueErrorMsg = ""
        Me.ToDate.ValueIsUnique = False
        '
        'FromDate
        '
        Me.FromDate.AllowCaption = False
        Me.FromDate.AllowFormating = False
        Me.FromDate.Authenticate = False
        Me.FromDate.AuthenticateMsg = "Required data have not being entered"
        Me.FromDate.AutoSeachSeperator = "///???\\\\\\"
        Me.FromDate.BackColor = System.Drawing.Color.White
        Me.FromDate.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.FromDate.BackColorLostFocus = System.Drawing.Color.White
        Me.FromDate.BaseField = ""
        Me.FromDate.BaseSQL4Unique = ""
        Me.FromDate.BaseSQL4UniqueRestricted = ""
        Me.FromDate.BaseSQL4UniqueTabbed = False
        Me.FromDate.CaptionMsg = ""
        Me.FromDate.Control2Change = Nothing
        Me.FromDate.ControlObjectDisplayCaption = Nothing
        Me.FromDate.ConvertToDisplayWord = Nothing
        Me.FromDate.Currency = ""
        Me.FromDate.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignRight
        Me.FromDate.DecryptPassword = False
        Me.FromDate.dotSide = ""
        Me.FromDate.EnableEnterSearch = False
        Me.FromDate.EncryptPassword = False
        Me.FromDate.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.FromDate.fixCurrentDate = False
        Me.FromDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromDate.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromDate.FontOnPassword = Nothing
        Me.FromDate.FontOnUsername = Nothing
        Me.FromDate.FormatString = "{0:N}"
        Me.FromDate.GrdView = Nothing
        Me.FromDate.HideAssociatedControl = True
        Me.FromDate.HoldingFilePath = False
        Me.FromDate.HoverControl = Nothing
        Me.FromDate.HoverMessage = ""
        Me.FromDate.HoverMessageLeave = ""
        Me.FromDate.Initialize2CurrentDate = True
        Me.FromDate.Location = New System.Drawing.Point(180, 20)
        Me.FromDate.Multiline = True
        Me.FromDate.MySQL_DateType = True
        Me.FromDate.Name = "FromDate"
        Me.FromDate.NoClearStatus = False
        Me.FromDate.OnClearInitialize = True
        Me.FromDate.PasswordCaption = "Enter Password"
        Me.FromDate.ReadOnly = True
        Me.FromDate.SaveOnPressEnter = False
        Me.FromDate.SearchAutoComplete = ""
        Me.FromDate.SearchAutoCompleteAllow = False
        Me.FromDate.Size = New System.Drawing.Size(103, 25)
        Me.FromDate.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.FromDate.SQLStore = ""
        Me.FromDate.SQLTag = ""
        Me.FromDate.TabIndex = 2
        Me.FromDate.Text = "2012-02-14"
        Me.FromDate.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.FromDate.ToolTipBallon = True
        Me.FromDate.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.FromDate.ToolTipValue = ""
        Me.FromDate.UndoCurrencyFormat = False
        Me.FromDate.UseEnterKey4Tab = False
        Me.FromDate.UsernameCaption = "Enter Username"
        Me.FromDate.ValueErrorMsg = ""
        Me.FromDate.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(83, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 15)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Select Date From"
        '
        'chkUseD
        '
        Me.chkUseD.ActionControl = Nothing
        Me.chkUseD.ActionControl1 = Nothing
        Me.chkUseD.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkUseD.AutoSize = True
        Me.chkUseD.BackColor = System.Drawing.Color.Transparent
        Me.chkUseD.CheckedLabel = ""
        Me.chkUseD.Control2Enable1 = Nothing
        Me.chkUseD.Control2Enable2 = Nothing
        Me.chkUseD.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseD.ForRadionNCheckBox = False
        Me.chkUseD.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkUseD.HoverControl = Nothing
        Me.chkUseD.HoverMessage = ""
        Me.chkUseD.HoverMessageLeave = ""
        Me.chkUseD.Location = New System.Drawing.Point(12, 25)
        Me.chkUseD.Name = "chkUseD"
        Me.chkUseD.NoClearStatus = False
        Me.chkUseD.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkUseD.SetOnCheckedControl1 = Nothing
        Me.chkUseD.SetOnCheckedControl2 = Nothing
        Me.chkUseD.SetOnCheckedTextValue = ""
        Me.chkUseD.SetOnUnCheckedControl1 = Nothing
        Me.chkUseD.SetOnUnCheckedControl2 = Nothing
        Me.chkUseD.SetOnUnCheckedTextValue = ""
        Me.chkUseD.Size = New System.Drawing.Size(72, 19)
        Me.chkUseD.TabIndex = 31
        Me.chkUseD.Text = "Use Date"
        Me.chkUseD.ToolTipBallon = True
        Me.chkUseD.ToolTipValue = ""
        Me.chkUseD.UnCheckedLabel = ""
        Me.chkUseD.UseEnterKey4Tab = False
        Me.chkUseD.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(287, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 15)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "To"
        '
        'btnReset
        '
        Me.btnReset.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnReset.AutoNumberGrid = True
        Me.btnReset.BackColor = System.Drawing.Color.White
        Me.btnReset.BackgroundImage = CType(resources.GetObject("btnReset.BackgroundImage"), System.Drawing.Image)
        Me.btnReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReset.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnReset.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnReset.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnReset.CanGenerate = False
        Me.btnReset.ClearAfterSaving = True
        Me.btnReset.CommandText = ""
        Me.btnReset.ControlCaption = "&Save Record"
        Me.btnReset.DeleteSQL = ""
        Me.btnReset.DeleteSQLClauseControl = Nothing
        Me.btnReset.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnReset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.White
        Me.btnReset.frmContainingFunction = Nothing
        Me.btnReset.GenSQLUsingTable = ""
        Me.btnReset.GrdView = Nothing
        Me.btnReset.HistoryBook = ""
        Me.btnReset.HoverControl = Nothing
        Me.btnReset.HoverImage = Nothing
        Me.btnReset.HoverMessage = "Hit To Reset The Form"
        Me.btnReset.HoverMessageLeave = ""
        Me.btnReset.InsertOrUpdate = False
        Me.btnReset.LeaveImage = Nothing
        Me.btnReset.Location = New System.Drawing.Point(673, 76)
        Me.btnReset.Method2InvokeAfterDelete = ""
        Me.btnReset.Method2InvokeAfterInsert = "Print_Report"
        Me.btnReset.Method2InvokeAfterUpdate = ""
        Me.btnReset.Method2InvokeOnDelete = ""
        Me.btnReset.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnReset.Method2InvokeOnUpdate = ""
        Me.btnReset.Name = "btnReset"
        Me.btnReset.ProcessStatus = ""
        Me.btnReset.ReLoadData = True
        Me.btnReset.SetButton2Standard = True
        Me.btnReset.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.btnReset.ShowGridFillStatus = False
        Me.btnReset.Size = New System.Drawing.Size(82, 36)
        Me.btnReset.SQL4DataManipulation = Nothing
        Me.btnReset.TabIndex = 4
        Me.btnReset.TableName = ""
        Me.btnReset.TestB4InsertSQL = False
        Me.btnReset.Text = "&Reset"
        Me.btnReset.ToolTipBallon = True
        Me.btnReset.ToolTipValue = ""
        Me.btnReset.UpdateCaption = "&Update Record"
        Me.btnReset.UserWhereClauseFromGrid4Delete = False
        Me.btnReset.UseVisualStyleBackColor = False
        Me.btnReset.WhereClause4Update = ""
        '
        'OptFill
        '
        Me.OptFill.AutoSize = True
        Me.OptFill.BackColor = System.Drawing.Color.Transparent
        Me.OptFill.Checked = True
        Me.OptFill.CheckedLabel = ""
        Me.OptFill.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.OptFill.Control2Disable1 = Nothing
        Me.OptFill.Control2Disable2 = Nothing
        Me.OptFill.Control2Enable = Nothing
        Me.OptFill.Control2EnableSecond = Nothing
        Me.OptFill.Control2HideOnChecked = Nothing
        Me.OptFill.Control2UnHideOnChecked = Nothing
        Me.OptFill.ControlNormalColor = System.Drawing.Color.White
        Me.OptFill.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptFill.HoverControl = Nothing
        Me.OptFill.HoverMessage = ""
        Me.OptFill.HoverMessageLeave = ""
        Me.OptFill.Location = New System.Drawing.Point(462, 16)
        Me.OptFill.Name = "OptFill"
        Me.OptFill.NoClearStatus = False
        Me.OptFill.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.OptFill.SetTextOnEnable = Nothing
        Me.OptFill.Size = New System.Drawing.Size(65, 19)
        Me.OptFill.TabIndex = 6
        Me.OptFill.TabStop = True
        Me.OptFill.Text = "Fill Grid"
        Me.OptFill.ToolTipBallon = True
        Me.OptFill.ToolTipValue = ""
        Me.OptFill.UnCheckedLabel = ""
        Me.OptFill.UseEnterKey4Tab = False
        Me.OptFill.UseVisualStyleBackColor = False
        '
        'OptStretch
        '
        Me.OptStretch.AutoSize = True
        Me.OptStretch.BackColor = System.Drawing.Color.Transparent
        Me.OptStretch.CheckedLabel = ""
        Me.OptStretch.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.OptStretch.Control2Disable1 = Nothing
        Me.OptStretch.Control2Disable2 = Nothing
        Me.OptStretch.Control2Enable = Nothing
        Me.OptStretch.Control2EnableSecond = Nothing
        Me.OptStretch.Control2HideOnChecked = Nothing
        Me.OptStretch.Control2UnHideOnChecked = Nothing
        Me.OptStretch.ControlNormalColor = System.Drawing.Color.White
        Me.OptStretch.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptStretch.HoverControl = Nothing
        Me.OptStretch.HoverMessage = ""
        Me.OptStretch.HoverMessageLeave = ""
        Me.OptStretch.Location = New System.Drawing.Point(462, 41)
        Me.OptStretch.Name = "OptStretch"
        Me.OptStretch.NoClearStatus = False
        Me.OptStretch.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.OptStretch.SetTextOnEnable = Nothing
        Me.OptStretch.Size = New System.Drawing.Size(87, 19)
        Me.OptStretch.TabIndex = 7
        Me.OptStretch.Text = "Stretch Grid"
        Me.OptStretch.ToolTipBallon = True
        Me.OptStretch.ToolTipValue = ""
        Me.OptStretch.UnCheckedLabel = ""
        Me.OptStretch.UseEnterKey4Tab = False
        Me.OptStretch.UseVisualStyleBackColor = False
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton1.AutoNumberGrid = True
        Me.NorvinixButton1.BackColor = System.Drawing.Color.White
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
        Me.NorvinixButton1.Location = New System.Drawing.Point(811, 76)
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
        Me.NorvinixButton1.Size = New System.Drawing.Size(82, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 5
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txtFV)
        Me.GroupBox1.Controls.Add(Me.cboSmsMode)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.OptStretch)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.NorvinixButton1)
        Me.GroupBox1.Controls.Add(Me.btnReset)
        Me.GroupBox1.Controls.Add(Me.OptFill)
        Me.GroupBox1.Controls.Add(Me.FromDate)
        Me.GroupBox1.Controls.Add(Me.ToDate)
        Me.GroupBox1.Controls.Add(Me.chkUseD)
        Me.GroupBox1.Controls.Add(Me.cboCriteria)
        Me.GroupBox1.Controls.Add(Me.cboField)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cboProvider)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btnExecute)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(5, -3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(899, 115)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        '
        'txtFV
        '
        Me.txtFV.AllowCaption = False
        Me.txtFV.AllowFormating = False
        Me.txtFV.Authenticate = False
        Me.txtFV.AuthenticateMsg = "Required data have not being entered"
        Me.txtFV.AutoSeachSeperator = "///???\\\\\\"
        Me.txtFV.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtFV.BackColorLostFocus = System.Drawing.Color.White
        Me.txtFV.BaseField = ""
        Me.txtFV.BaseSQL4Unique = ""
        Me.txtFV.BaseSQL4UniqueRestricted = ""
        Me.txtFV.BaseSQL4UniqueTabbed = False
        Me.txtFV.CaptionMsg = ""
        Me.txtFV.Control2Change = Nothing
        Me.txtFV.ControlObjectDisplayCaption = Nothing
        Me.txtFV.ConvertToDisplayWord = Nothing
        Me.txtFV.Currency = ""
        Me.txtFV.DecryptPassword = False
        Me.txtFV.dotSide = ""
        Me.txtFV.EnableEnterSearch = False
        Me.txtFV.EncryptPassword = False
        Me.txtFV.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtFV.FontOnNone = Nothing
        Me.txtFV.FontOnPassword = Nothing
        Me.txtFV.FontOnUsername = Nothing
        Me.txtFV.FormatString = "{0:N}"
        Me.txtFV.GrdView = Nothing
        Me.txtFV.HoldingFilePath = False
        Me.txtFV.HoverControl = Nothing
        Me.txtFV.HoverMessage = ""
        Me.txtFV.HoverMessageLeave = ""
        Me.txtFV.Location = New System.Drawing.Point(324, 84)
        Me.txtFV.Name = "txtFV"
        Me.txtFV.NoClearStatus = False
        Me.txtFV.PasswordCaption = "Enter Password"
        Me.txtFV.SaveOnPressEnter = False
        Me.txtFV.SearchAutoComplete = ""
        Me.txtFV.SearchAutoCompleteAllow = False
        Me.txtFV.Size = New System.Drawing.Size(96, 21)
        Me.txtFV.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtFV.SQLStore = ""
        Me.txtFV.SQLTag = ""
        Me.txtFV.TabIndex = 34
        Me.txtFV.Tag = "1"
        Me.txtFV.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtFV.ToolTipBallon = True
        Me.txtFV.ToolTipValue = ""
        Me.txtFV.UndoCurrencyFormat = False
        Me.txtFV.UseEnterKey4Tab = False
        Me.txtFV.UsernameCaption = "Enter Username"
        Me.txtFV.ValueErrorMsg = ""
        Me.txtFV.ValueIsUnique = False
        '
        'cboSmsMode
        '
        Me.cboSmsMode.AllowCaption = False
        Me.cboSmsMode.AssociateControl = Nothing
        Me.cboSmsMode.Authenticate = False
        Me.cboSmsMode.AuthenticateMsg = "Required data have not being entered"
        Me.cboSmsMode.BackColorFocused = System.Drawing.Color.Cornsilk
        Me.cboSmsMode.BackColorLostFocused = System.Drawing.Color.White
        Me.cboSmsMode.BaseField = ""
        Me.cboSmsMode.BaseSQL4Unique = ""
        Me.cboSmsMode.BaseSQL4UniqueRestricted = ""
        Me.cboSmsMode.BaseSQL4UniqueTabbed = False
        Me.cboSmsMode.CaptionMsg = ""
        Me.cboSmsMode.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboSmsMode.ClearItemList = False
        Me.cboSmsMode.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboSmsMode.CommandText = "select distinct Carrier from GSMProviders"
        Me.cboSmsMode.ControlObjectDisplayCaption = Nothing
        Me.cboSmsMode.EnableEnterSearch = False
        Me.cboSmsMode.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboSmsMode.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSmsMode.FormattingEnabled = True
        Me.cboSmsMode.GrdView = Nothing
        Me.cboSmsMode.HideAsscoiatedControl = True
        Me.cboSmsMode.HoverControl = Nothing
        Me.cboSmsMode.HoverMessage = ""
        Me.cboSmsMode.HoverMessageLeave = ""
        Me.cboSmsMode.Items.AddRange(New Object() {"Modem", "Internet", "Both"})
        Me.cboSmsMode.Location = New System.Drawing.Point(702, 13)
        Me.cboSmsMode.Max_Number = 2147483647
        Me.cboSmsMode.Min_Number = 1
        Me.cboSmsMode.Name = "cboSmsMode"
        Me.cboSmsMode.NoClearStatus = False
        Me.cboSmsMode.Number_Step = 1
        Me.cboSmsMode.PopulateControl = Nothing
        Me.cboSmsMode.PopulateControlx = Nothing
        Me.cboSmsMode.PopulateGridOnClick = True
        Me.cboSmsMode.RefreshAfterSave = False
        Me.cboSmsMode.RefreshAfterUpdate = False
        Me.cboSmsMode.SaveOnPressEnter = False
        Me.cboSmsMode.SelectOnly = True
        Me.cboSmsMode.SelectOnlyColor = System.Drawing.Color.Cornsilk
        Me.cboSmsMode.Size = New System.Drawing.Size(188, 26)
        Me.cboSmsMode.SQLTag = ""
        Me.cboSmsMode.TabIndex = 33
        Me.cboSmsMode.Tag = ""
        Me.cboSmsMode.ToolTipBallon = True
        Me.cboSmsMode.ToolTipValue = ""
        Me.cboSmsMode.UseEnterKey4Tab = False
        Me.cboSmsMode.UseFirstAssociatedControl = False
        Me.cboSmsMode.ValueErrorMsg = ""
        Me.cboSmsMode.ValueIsUnique = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(566, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 15)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Sms Mode:"
        '
        'cboCriteria
        '
        Me.cboCriteria.AllowCaption = False
        Me.cboCriteria.AssociateControl = Nothing
        Me.cboCriteria.Authenticate = False
        Me.cboCriteria.AuthenticateMsg = "Required data have not being entered"
        Me.cboCriteria.BackColorFocused = System.Drawing.Color.Cornsilk
        Me.cboCriteria.BackColorLostFocused = System.Drawing.Color.White
        Me.cboCriteria.BaseField = ""
        Me.cboCriteria.BaseSQL4Unique = ""
        Me.cboCriteria.BaseSQL4UniqueRestricted = ""
        Me.cboCriteria.BaseSQL4UniqueTabbed = False
        Me.cboCriteria.CaptionMsg = ""
        Me.cboCriteria.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboCriteria.ClearItemList = False
        Me.cboCriteria.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboCriteria.CommandText = "select distinct Carrier from GSMProviders"
        Me.cboCriteria.ControlObjectDisplayCaption = Nothing
        Me.cboCriteria.EnableEnterSearch = False
        Me.cboCriteria.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboCriteria.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCriteria.FormattingEnabled = True
        Me.cboCriteria.GrdView = Nothing
        Me.cboCriteria.HideAsscoiatedControl = True
        Me.cboCriteria.HoverControl = Nothing
        Me.cboCriteria.HoverMessage = ""
        Me.cboCriteria.HoverMessageLeave = ""
        Me.cboCriteria.Items.AddRange(New Object() {"Equal To", "Not Equal To", "Less Than", "Greater Than", "Like(Left)", "Like(Right)", "Like (Middle)"})
        Me.cboCriteria.Location = New System.Drawing.Point(93, 81)
        Me.cboCriteria.Max_Number = 2147483647
        Me.cboCriteria.Min_Number = 1
        Me.cboCriteria.Name = "cboCriteria"
        Me.cboCriteria.NoClearStatus = False
        Me.cboCriteria.Number_Step = 1
        Me.cboCriteria.PopulateControl = Nothing
        Me.cboCriteria.PopulateControlx = Nothing
        Me.cboCriteria.PopulateGridOnClick = True
        Me.cboCriteria.RefreshAfterSave = False
        Me.cboCriteria.RefreshAfterUpdate = False
        Me.cboCriteria.SaveOnPressEnter = False
        Me.cboCriteria.SelectOnly = True
        Me.cboCriteria.SelectOnlyColor = System.Drawing.Color.Cornsilk
        Me.cboCriteria.Size = New System.Drawing.Size(116, 26)
        Me.cboCriteria.SQLTag = ""
        Me.cboCriteria.TabIndex = 0
        Me.cboCriteria.Tag = "1"
        Me.cboCriteria.ToolTipBallon = True
        Me.cboCriteria.ToolTipValue = ""
        Me.cboCriteria.UseEnterKey4Tab = False
        Me.cboCriteria.UseFirstAssociatedControl = False
        Me.cboCriteria.ValueErrorMsg = ""
        Me.cboCriteria.ValueIsUnique = False
        '
        'cboField
        '
        Me.cboField.AllowCaption = False
        Me.cboField.AssociateControl = Nothing
        Me.cboField.Authenticate = False
        Me.cboField.AuthenticateMsg = "Required data have not being entered"
        Me.cboField.BackColorFocused = System.Drawing.Color.Cornsilk
        Me.cboField.BackColorLostFocused = System.Drawing.Color.White
        Me.cboField.BaseField = ""
        Me.cboField.BaseSQL4Unique = ""
        Me.cboField.BaseSQL4UniqueRestricted = ""
        Me.cboField.BaseSQL4UniqueTabbed = False
        Me.cboField.CaptionMsg = ""
        Me.cboField.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboField.ClearItemList = False
        Me.cboField.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboField.CommandText = "select distinct Carrier from GSMProviders"
        Me.cboField.ControlObjectDisplayCaption = Nothing
        Me.cboField.EnableEnterSearch = False
        Me.cboField.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboField.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboField.FormattingEnabled = True
        Me.cboField.GrdView = Nothing
        Me.cboField.HideAsscoiatedControl = True
        Me.cboField.HoverControl = Nothing
        Me.cboField.HoverMessage = ""
        Me.cboField.HoverMessageLeave = ""
        Me.cboField.Items.AddRange(New Object() {"Sender name", "Report location", "Port name", "Msg Type", "GSM", "Message Body"})
        Me.cboField.Location = New System.Drawing.Point(93, 54)
        Me.cboField.Max_Number = 2147483647
        Me.cboField.Min_Number = 1
        Me.cboField.Name = "cboField"
        Me.cboField.NoClearStatus = False
        Me.cboField.Number_Step = 1
        Me.cboField.PopulateControl = Nothing
        Me.cboField.PopulateControlx = Nothing
        Me.cboField.PopulateGridOnClick = True
        Me.cboField.RefreshAfterSave = False
        Me.cboField.RefreshAfterUpdate = False
        Me.cboField.SaveOnPressEnter = False
        Me.cboField.SelectOnly = True
        Me.cboField.SelectOnlyColor = System.Drawing.Color.Cornsilk
        Me.cboField.Size = New System.Drawing.Size(327, 26)
        Me.cboField.SQLTag = ""
        Me.cboField.TabIndex = 0
        Me.cboField.Tag = "1"
        Me.cboField.ToolTipBallon = True
        Me.cboField.ToolTipValue = ""
        Me.cboField.UseEnterKey4Tab = False
        Me.cboField.UseFirstAssociatedControl = False
        Me.cboField.ValueErrorMsg = ""
        Me.cboField.ValueIsUnique = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 15)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Select Criteria"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(218, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 15)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "Enter Search value"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 15)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Select Field"
        '
        'MessageReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Message_Reports"
        Me.ClientSize = New System.Drawing.Size(907, 586)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grd)
        Me.MaximizeBox = True
        Me.Name = "MessageReport"
        Me.ShowIcon = True
        Me.Text = "Message Report"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Messaging.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboProvider As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents btnExecute As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents ToDate As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents FromDate As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkUseD As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnReset As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents OptFill As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents OptStretch As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents Messaging As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ResendMsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAMsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents ResendAndDeleteCurrentMessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResendAllMsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents mnuexport2Excel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cboSmsMode As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents mnuEditBybatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteCurrentBatch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cboField As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboCriteria As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFV As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
