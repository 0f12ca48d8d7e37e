<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddressBook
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddressBook))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.lstGroudID = New System.Windows.Forms.ListBox
        Me.NorvinixCheckBox1 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixDatePicker1 = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.btnDuplicate = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSave = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtSearchMobile = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtSurnameSearch = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboSearchGruop = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnEmptyGroup = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtSurname = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtUserID = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtTransCode = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtGruopID = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.NorvinixTextBox2 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixTextBox4 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.cboUser = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.NorvinixTextBox1 = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtMobileNos = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.NorvinixButton4 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnDelete = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chkStatus = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.lstGroup = New System.Windows.Forms.ListBox
        Me.btnClear = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnUpdateGruop = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSaveGroup = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnDeleteGroup = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtGroup = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Location = New System.Drawing.Point(2, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SplitContainer1.Panel2.BackgroundImage = My.Resources.Resources.Background_Normal
        Me.SplitContainer1.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitContainer1.Panel2.Controls.Add(Me.lstGroudID)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NorvinixCheckBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnDuplicate)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NorvinixButton2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnEmptyGroup)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label15)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NorvinixDatePicker1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtUserID)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtTransCode)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtGruopID)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label9)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NorvinixTextBox2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NorvinixTextBox4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtSurname)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cboUser)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NorvinixTextBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.txtMobileNos)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NorvinixButton1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NorvinixButton4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnSave)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnDelete)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grd)
        Me.SplitContainer1.Size = New System.Drawing.Size(821, 585)
        Me.SplitContainer1.SplitterDistance = 261
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        '
        'lstGroudID
        '
        Me.lstGroudID.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstGroudID.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGroudID.FormattingEnabled = True
        Me.lstGroudID.ItemHeight = 19
        Me.lstGroudID.Location = New System.Drawing.Point(20, 212)
        Me.lstGroudID.Name = "lstGroudID"
        Me.lstGroudID.Size = New System.Drawing.Size(84, 23)
        Me.lstGroudID.TabIndex = 193
        Me.ToolTip1.SetToolTip(Me.lstGroudID, "Double click to update and delete")
        Me.lstGroudID.Visible = False
        '
        'NorvinixCheckBox1
        '
        Me.NorvinixCheckBox1.ActionControl = Nothing
        Me.NorvinixCheckBox1.ActionControl1 = Nothing
        Me.NorvinixCheckBox1.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NorvinixCheckBox1.AutoSize = True
        Me.NorvinixCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox1.CheckedLabel = ""
        Me.NorvinixCheckBox1.Control2Enable1 = Nothing
        Me.NorvinixCheckBox1.Control2Enable2 = Nothing
        Me.NorvinixCheckBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox1.ForRadionNCheckBox = False
        Me.NorvinixCheckBox1.HoverControl = Nothing
        Me.NorvinixCheckBox1.HoverMessage = ""
        Me.NorvinixCheckBox1.HoverMessageLeave = ""
        Me.NorvinixCheckBox1.Location = New System.Drawing.Point(255, 143)
        Me.NorvinixCheckBox1.Name = "NorvinixCheckBox1"
        Me.NorvinixCheckBox1.NoClearStatus = False
        Me.NorvinixCheckBox1.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetTextValue
        Me.NorvinixCheckBox1.SetOnCheckedControl1 = Me.NorvinixDatePicker1
        Me.NorvinixCheckBox1.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedTextValue = "0000-00-00"
        Me.NorvinixCheckBox1.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox1.Size = New System.Drawing.Size(195, 18)
        Me.NorvinixCheckBox1.TabIndex = 98
        Me.NorvinixCheckBox1.Text = "Tick If you dont know birthday"
        Me.NorvinixCheckBox1.ToolTipBallon = True
        Me.NorvinixCheckBox1.ToolTipValue = ""
        Me.NorvinixCheckBox1.UnCheckedLabel = ""
        Me.NorvinixCheckBox1.UseEnterKey4Tab = False
        Me.NorvinixCheckBox1.UseVisualStyleBackColor = True
        '
        'NorvinixDatePicker1
        '
        Me.NorvinixDatePicker1.AllowCaption = False
        Me.NorvinixDatePicker1.AllowFormating = False
        Me.NorvinixDatePicker1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NorvinixDatePicker1.Authenticate = False
        Me.NorvinixDatePicker1.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixDatePicker1.AutoSeachSeperator = "///???\\\"
        Me.NorvinixDatePicker1.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixDatePicker1.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixDatePicker1.BaseField = ""
        Me.NorvinixDatePicker1.BaseSQL4Unique = ""
        Me.NorvinixDatePicker1.BaseSQL4UniqueRestricted = ""
        Me.NorvinixDatePicker1.BaseSQL4UniqueTabbed = False
        Me.NorvinixDatePicker1.CaptionMsg = ""
        Me.NorvinixDatePicker1.Control2Change = Nothing
        Me.NorvinixDatePicker1.ControlObjectDisplayCaption = Nothing
        Me.NorvinixDatePicker1.ConvertToDisplayWord = Nothing
        Me.NorvinixDatePicker1.Currency = ""
        Me.NorvinixDatePicker1.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignRight
        Me.NorvinixDatePicker1.DecryptPassword = False
        Me.NorvinixDatePicker1.dotSide = ""
        Me.NorvinixDatePicker1.EnableEnterSearch = False
        Me.NorvinixDatePicker1.EncryptPassword = False
        Me.NorvinixDatePicker1.fixCurrentDate = False
        Me.NorvinixDatePicker1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixDatePicker1.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixDatePicker1.FontOnPassword = Nothing
        Me.NorvinixDatePicker1.FontOnUsername = Nothing
        Me.NorvinixDatePicker1.FormatString = "{0:N}"
        Me.NorvinixDatePicker1.GrdView = Nothing
        Me.NorvinixDatePicker1.HideAssociatedControl = True
        Me.NorvinixDatePicker1.HoldingFilePath = False
        Me.NorvinixDatePicker1.HoverControl = Nothing
        Me.NorvinixDatePicker1.HoverMessage = ""
        Me.NorvinixDatePicker1.HoverMessageLeave = ""
        Me.NorvinixDatePicker1.Initialize2CurrentDate = True
        Me.NorvinixDatePicker1.Location = New System.Drawing.Point(110, 140)
        Me.NorvinixDatePicker1.Multiline = True
        Me.NorvinixDatePicker1.MySQL_DateType = True
        Me.NorvinixDatePicker1.Name = "NorvinixDatePicker1"
        Me.NorvinixDatePicker1.NoClearStatus = True
        Me.NorvinixDatePicker1.OnClearInitialize = True
        Me.NorvinixDatePicker1.PasswordCaption = "Enter Password"
        Me.NorvinixDatePicker1.SaveOnPressEnter = False
        Me.NorvinixDatePicker1.SearchAutoComplete = ""
        Me.NorvinixDatePicker1.SearchAutoCompleteAllow = False
        Me.NorvinixDatePicker1.Size = New System.Drawing.Size(140, 24)
        Me.NorvinixDatePicker1.SQLStore = ""
        Me.NorvinixDatePicker1.SQLTag = ""
        Me.NorvinixDatePicker1.TabIndex = 5
        Me.NorvinixDatePicker1.Tag = "DOB"
        Me.NorvinixDatePicker1.Text = "2014-02-22"
        Me.NorvinixDatePicker1.ToolTipBallon = True
        Me.NorvinixDatePicker1.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.NorvinixDatePicker1.ToolTipValue = ""
        Me.NorvinixDatePicker1.UndoCurrencyFormat = False
        Me.NorvinixDatePicker1.UseEnterKey4Tab = False
        Me.NorvinixDatePicker1.UsernameCaption = "Enter Username"
        Me.NorvinixDatePicker1.ValueErrorMsg = ""
        Me.NorvinixDatePicker1.ValueIsUnique = False
        '
        'btnDuplicate
        '
        Me.btnDuplicate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDuplicate.AutoNumberGrid = True
        Me.btnDuplicate.BackColor = System.Drawing.Color.White
        Me.btnDuplicate.BackgroundImage = CType(resources.GetObject("btnDuplicate.BackgroundImage"), System.Drawing.Image)
        Me.btnDuplicate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDuplicate.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDuplicate.CanGenerate = False
        Me.btnDuplicate.CcControl = Me.btnSave
        Me.btnDuplicate.ClearAfterSaving = True
        Me.btnDuplicate.CommandText = ""
        Me.btnDuplicate.ControlCaption = "&Save Record"
        Me.btnDuplicate.DeleteSQL = ""
        Me.btnDuplicate.DeleteSQLClauseControl = Nothing
        Me.btnDuplicate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDuplicate.ForeColor = System.Drawing.Color.White
        Me.btnDuplicate.frm = Me.SplitContainer1.Panel2
        Me.btnDuplicate.frmContainingFunction = Nothing
        Me.btnDuplicate.GenSQLUsingTable = ""
        Me.btnDuplicate.GrdView = Me.grd
        Me.btnDuplicate.HistoryBook = ""
        Me.btnDuplicate.HoverControl = Nothing
        Me.btnDuplicate.HoverImage = Nothing
        Me.btnDuplicate.HoverMessage = ""
        Me.btnDuplicate.HoverMessageLeave = ""
        Me.btnDuplicate.InsertOrUpdate = False
        Me.btnDuplicate.LeaveImage = Nothing
        Me.btnDuplicate.Location = New System.Drawing.Point(68, 239)
        Me.btnDuplicate.Method2InvokeAfterDelete = ""
        Me.btnDuplicate.Method2InvokeAfterInsert = "Print_Report"
        Me.btnDuplicate.Method2InvokeAfterUpdate = ""
        Me.btnDuplicate.Method2InvokeOnDelete = ""
        Me.btnDuplicate.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnDuplicate.Method2InvokeOnUpdate = ""
        Me.btnDuplicate.Name = "btnDuplicate"
        Me.btnDuplicate.ProcessStatus = ""
        Me.btnDuplicate.ReLoadData = True
        Me.btnDuplicate.SetButton2Standard = True
        Me.btnDuplicate.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.EditImageButton
        Me.btnDuplicate.ShowGridFillStatus = False
        Me.btnDuplicate.Size = New System.Drawing.Size(85, 43)
        Me.btnDuplicate.SQL4DataManipulation = Nothing
        Me.btnDuplicate.TabIndex = 9
        Me.btnDuplicate.TableName = ""
        Me.btnDuplicate.TestB4InsertSQL = False
        Me.btnDuplicate.Text = "&Check Dup."
        Me.btnDuplicate.ToolTipBallon = True
        Me.btnDuplicate.ToolTipValue = ""
        Me.btnDuplicate.UpdateCaption = "&Update Record"
        Me.btnDuplicate.UserWhereClauseFromGrid4Delete = False
        Me.btnDuplicate.UseVisualStyleBackColor = False
        Me.btnDuplicate.WhereClause4Update = ""
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.AutoNumberGrid = True
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSave.CanGenerate = False
        Me.btnSave.ClearAfterSaving = True
        Me.btnSave.CommandText = ""
        Me.btnSave.ControlCaption = "&Save Record"
        Me.btnSave.DeleteSQL = ""
        Me.btnSave.DeleteSQLClauseControl = Nothing
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.frm = Me.SplitContainer1.Panel2
        Me.btnSave.frmContainingFunction = Me
        Me.btnSave.GenSQLUsingTable = ""
        Me.btnSave.GrdView = Me.grd
        Me.btnSave.HistoryBook = ""
        Me.btnSave.HoverControl = Nothing
        Me.btnSave.HoverImage = Nothing
        Me.btnSave.HoverMessage = "Hit To Save/Update Record"
        Me.btnSave.HoverMessageLeave = ""
        Me.btnSave.InsertOrUpdate = False
        Me.btnSave.LeaveImage = Nothing
        Me.btnSave.Location = New System.Drawing.Point(274, 239)
        Me.btnSave.Method2InvokeAfterDelete = ""
        Me.btnSave.Method2InvokeAfterInsert = "perform_afterall"
        Me.btnSave.Method2InvokeAfterUpdate = "perform_afterall"
        Me.btnSave.Method2InvokeOnDelete = ""
        Me.btnSave.Method2InvokeOnInsert = "CheckMobileNos"
        Me.btnSave.Method2InvokeOnUpdate = "perform_before_Update"
        Me.btnSave.Name = "btnSave"
        Me.btnSave.ProcessStatus = ""
        Me.btnSave.ReLoadData = True
        Me.btnSave.SetButton2Standard = True
        Me.btnSave.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSave.ShowGridFillStatus = False
        Me.btnSave.Size = New System.Drawing.Size(112, 43)
        Me.btnSave.SQL4DataManipulation = Nothing
        Me.btnSave.TabIndex = 7
        Me.btnSave.TableName = "addressbook"
        Me.btnSave.TestB4InsertSQL = False
        Me.btnSave.Text = "&Save Record"
        Me.btnSave.ToolTipBallon = True
        Me.btnSave.ToolTipValue = ""
        Me.btnSave.UpdateCaption = "&Update Record"
        Me.btnSave.UserWhereClauseFromGrid4Delete = True
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnSave.WhereClause4Update = ""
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
        Me.grd.Column2Hide = "1"
        Me.grd.Column2HideOption = True
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = resources.GetString("grd.CommandText")
        Me.grd.Control2Change = Me.btnSave
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.FillControl = True
        Me.grd.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grd.frm = Me.SplitContainer1.Panel2
        Me.grd.GridCellFont = Nothing
        Me.grd.GridHeaderPen = System.Drawing.Color.White
        Me.grd.HeaderFont = Nothing
        Me.grd.HoverControl = Nothing
        Me.grd.HoverMessage = ""
        Me.grd.HoverMessageLeave = ""
        Me.grd.IsUniqueCol4WhereCluaseANumber = False
        Me.grd.IsUniqueCol4WhereCluaseANumberB = True
        Me.grd.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grd.Labelfont = Nothing
        Me.grd.LabelForeColor = System.Drawing.Color.Red
        Me.grd.LabelName = ""
        Me.grd.Location = New System.Drawing.Point(4, 383)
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
        Me.grd.Size = New System.Drawing.Size(551, 202)
        Me.grd.Start = False
        Me.grd.TabIndex = 20
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'NorvinixButton2
        '
        Me.NorvinixButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NorvinixButton2.AutoNumberGrid = True
        Me.NorvinixButton2.BackColor = System.Drawing.Color.White
        Me.NorvinixButton2.BackgroundImage = CType(resources.GetObject("NorvinixButton2.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.NorvinixButton2.CanGenerate = False
        Me.NorvinixButton2.CcControl = Me.btnSave
        Me.NorvinixButton2.ClearAfterSaving = True
        Me.NorvinixButton2.CommandText = ""
        Me.NorvinixButton2.ControlCaption = "&Save Record"
        Me.NorvinixButton2.DeleteSQL = ""
        Me.NorvinixButton2.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton2.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton2.frm = Me.SplitContainer1.Panel2
        Me.NorvinixButton2.frmContainingFunction = Nothing
        Me.NorvinixButton2.GenSQLUsingTable = ""
        Me.NorvinixButton2.GrdView = Me.grd
        Me.NorvinixButton2.HistoryBook = ""
        Me.NorvinixButton2.HoverControl = Nothing
        Me.NorvinixButton2.HoverImage = Nothing
        Me.NorvinixButton2.HoverMessage = "Hit To Preview Report Before Printing"
        Me.NorvinixButton2.HoverMessageLeave = ""
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(392, 239)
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
        Me.NorvinixButton2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.PrintImageButton
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(96, 43)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 10
        Me.NorvinixButton2.TableName = ""
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "&Report"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = False
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txtSearchMobile)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtSurnameSearch)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.cboSearchGruop)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(2, 297)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(546, 65)
        Me.GroupBox1.TabIndex = 80
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search Criteria For Record Editing"
        '
        'txtSearchMobile
        '
        Me.txtSearchMobile.AllowCaption = False
        Me.txtSearchMobile.AllowFormating = False
        Me.txtSearchMobile.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSearchMobile.Authenticate = False
        Me.txtSearchMobile.AuthenticateMsg = "Required data have not being entered"
        Me.txtSearchMobile.AutoSeachSeperator = "///???\\\"
        Me.txtSearchMobile.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSearchMobile.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSearchMobile.BaseField = ""
        Me.txtSearchMobile.BaseSQL4Unique = ""
        Me.txtSearchMobile.BaseSQL4UniqueRestricted = ""
        Me.txtSearchMobile.BaseSQL4UniqueTabbed = False
        Me.txtSearchMobile.CaptionMsg = ""
        Me.txtSearchMobile.Control2Change = Nothing
        Me.txtSearchMobile.ControlObjectDisplayCaption = Nothing
        Me.txtSearchMobile.ConvertToDisplayWord = Nothing
        Me.txtSearchMobile.Currency = ""
        Me.txtSearchMobile.DecryptPassword = False
        Me.txtSearchMobile.dotSide = ""
        Me.txtSearchMobile.EnableEnterSearch = False
        Me.txtSearchMobile.EncryptPassword = False
        Me.txtSearchMobile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchMobile.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchMobile.FontOnPassword = Nothing
        Me.txtSearchMobile.FontOnUsername = Nothing
        Me.txtSearchMobile.FormatString = "{0:N}"
        Me.txtSearchMobile.GrdView = Nothing
        Me.txtSearchMobile.HoldingFilePath = False
        Me.txtSearchMobile.HoverControl = Nothing
        Me.txtSearchMobile.HoverMessage = ""
        Me.txtSearchMobile.HoverMessageLeave = ""
        Me.txtSearchMobile.Location = New System.Drawing.Point(179, 37)
        Me.txtSearchMobile.Multiline = True
        Me.txtSearchMobile.Name = "txtSearchMobile"
        Me.txtSearchMobile.NoClearStatus = False
        Me.txtSearchMobile.PasswordCaption = "Enter Password"
        Me.txtSearchMobile.SaveOnPressEnter = False
        Me.txtSearchMobile.SearchAutoComplete = ""
        Me.txtSearchMobile.SearchAutoCompleteAllow = False
        Me.txtSearchMobile.Size = New System.Drawing.Size(128, 23)
        Me.txtSearchMobile.SQLStore = ""
        Me.txtSearchMobile.SQLTag = ""
        Me.txtSearchMobile.TabIndex = 1
        Me.txtSearchMobile.Tag = "1"
        Me.txtSearchMobile.ToolTipBallon = True
        Me.txtSearchMobile.ToolTipValue = ""
        Me.txtSearchMobile.UndoCurrencyFormat = False
        Me.txtSearchMobile.UseEnterKey4Tab = False
        Me.txtSearchMobile.UsernameCaption = "Enter Username"
        Me.txtSearchMobile.ValueErrorMsg = ""
        Me.txtSearchMobile.ValueIsUnique = False
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(193, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 14)
        Me.Label17.TabIndex = 86
        Me.Label17.Text = "Search By Mobile"
        '
        'txtSurnameSearch
        '
        Me.txtSurnameSearch.AllowCaption = False
        Me.txtSurnameSearch.AllowFormating = False
        Me.txtSurnameSearch.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSurnameSearch.Authenticate = False
        Me.txtSurnameSearch.AuthenticateMsg = "Required data have not being entered"
        Me.txtSurnameSearch.AutoSeachSeperator = "///???\\\"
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
        Me.txtSurnameSearch.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurnameSearch.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurnameSearch.FontOnPassword = Nothing
        Me.txtSurnameSearch.FontOnUsername = Nothing
        Me.txtSurnameSearch.FormatString = "{0:N}"
        Me.txtSurnameSearch.GrdView = Nothing
        Me.txtSurnameSearch.HoldingFilePath = False
        Me.txtSurnameSearch.HoverControl = Nothing
        Me.txtSurnameSearch.HoverMessage = ""
        Me.txtSurnameSearch.HoverMessageLeave = ""
        Me.txtSurnameSearch.Location = New System.Drawing.Point(18, 37)
        Me.txtSurnameSearch.Multiline = True
        Me.txtSurnameSearch.Name = "txtSurnameSearch"
        Me.txtSurnameSearch.NoClearStatus = False
        Me.txtSurnameSearch.PasswordCaption = "Enter Password"
        Me.txtSurnameSearch.SaveOnPressEnter = False
        Me.txtSurnameSearch.SearchAutoComplete = ""
        Me.txtSurnameSearch.SearchAutoCompleteAllow = False
        Me.txtSurnameSearch.Size = New System.Drawing.Size(155, 23)
        Me.txtSurnameSearch.SQLStore = ""
        Me.txtSurnameSearch.SQLTag = ""
        Me.txtSurnameSearch.TabIndex = 0
        Me.txtSurnameSearch.Tag = "1"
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
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(38, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(115, 14)
        Me.Label16.TabIndex = 84
        Me.Label16.Text = "Search By Surname:"
        '
        'cboSearchGruop
        '
        Me.cboSearchGruop.AllowCaption = False
        Me.cboSearchGruop.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboSearchGruop.Authenticate = False
        Me.cboSearchGruop.AuthenticateMsg = "Required data have not being entered"
        Me.cboSearchGruop.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboSearchGruop.BackColorLostFocused = System.Drawing.Color.White
        Me.cboSearchGruop.BaseField = ""
        Me.cboSearchGruop.BaseSQL4Unique = ""
        Me.cboSearchGruop.BaseSQL4UniqueRestricted = ""
        Me.cboSearchGruop.BaseSQL4UniqueTabbed = False
        Me.cboSearchGruop.CaptionMsg = ""
        Me.cboSearchGruop.ClearItemList = False
        Me.cboSearchGruop.CommandText = Nothing
        Me.cboSearchGruop.ControlObjectDisplayCaption = Nothing
        Me.cboSearchGruop.EnableEnterSearch = False
        Me.cboSearchGruop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearchGruop.FormattingEnabled = True
        Me.cboSearchGruop.GrdView = Nothing
        Me.cboSearchGruop.HideAsscoiatedControl = True
        Me.cboSearchGruop.HoverControl = Nothing
        Me.cboSearchGruop.HoverMessage = ""
        Me.cboSearchGruop.HoverMessageLeave = ""
        Me.cboSearchGruop.Location = New System.Drawing.Point(310, 37)
        Me.cboSearchGruop.Max_Number = 2147483647
        Me.cboSearchGruop.Min_Number = 1
        Me.cboSearchGruop.Name = "cboSearchGruop"
        Me.cboSearchGruop.NoClearStatus = False
        Me.cboSearchGruop.Number_Step = 1
        Me.cboSearchGruop.PopulateControl = Nothing
        Me.cboSearchGruop.PopulateControlx = Nothing
        Me.cboSearchGruop.PopulateGridOnClick = False
        Me.cboSearchGruop.RefreshAfterSave = False
        Me.cboSearchGruop.RefreshAfterUpdate = False
        Me.cboSearchGruop.SaveOnPressEnter = False
        Me.cboSearchGruop.SelectOnly = True
        Me.cboSearchGruop.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboSearchGruop.Size = New System.Drawing.Size(229, 22)
        Me.cboSearchGruop.SQLTag = ""
        Me.cboSearchGruop.TabIndex = 2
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
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(351, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(143, 14)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "Search By Address Group"
        '
        'btnEmptyGroup
        '
        Me.btnEmptyGroup.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEmptyGroup.AutoNumberGrid = True
        Me.btnEmptyGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEmptyGroup.BackgroundImage = CType(resources.GetObject("btnEmptyGroup.BackgroundImage"), System.Drawing.Image)
        Me.btnEmptyGroup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEmptyGroup.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnEmptyGroup.CanGenerate = False
        Me.btnEmptyGroup.CcControl = Me.btnSave
        Me.btnEmptyGroup.ClearAfterSaving = True
        Me.btnEmptyGroup.CommandText = ""
        Me.btnEmptyGroup.ControlCaption = "&Save Record"
        Me.btnEmptyGroup.DeleteSQL = "Delete  from addressbook"
        Me.btnEmptyGroup.DeleteSQLClauseControl = Me.txtSurname
        Me.btnEmptyGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmptyGroup.ForeColor = System.Drawing.Color.White
        Me.btnEmptyGroup.frm = Me.SplitContainer1.Panel2
        Me.btnEmptyGroup.frmContainingFunction = Nothing
        Me.btnEmptyGroup.GenSQLUsingTable = ""
        Me.btnEmptyGroup.GrdView = Me.grd
        Me.btnEmptyGroup.HistoryBook = ""
        Me.btnEmptyGroup.HoverControl = Nothing
        Me.btnEmptyGroup.HoverImage = Nothing
        Me.btnEmptyGroup.HoverMessage = "Hit To Close The Window"
        Me.btnEmptyGroup.HoverMessageLeave = ""
        Me.btnEmptyGroup.InsertOrUpdate = False
        Me.btnEmptyGroup.LeaveImage = Nothing
        Me.btnEmptyGroup.Location = New System.Drawing.Point(423, 83)
        Me.btnEmptyGroup.Method2InvokeAfterDelete = ""
        Me.btnEmptyGroup.Method2InvokeAfterInsert = "Print_Report"
        Me.btnEmptyGroup.Method2InvokeAfterUpdate = ""
        Me.btnEmptyGroup.Method2InvokeOnDelete = ""
        Me.btnEmptyGroup.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnEmptyGroup.Method2InvokeOnUpdate = ""
        Me.btnEmptyGroup.Name = "btnEmptyGroup"
        Me.btnEmptyGroup.ProcessStatus = ""
        Me.btnEmptyGroup.ReLoadData = True
        Me.btnEmptyGroup.SetButton2Standard = True
        Me.btnEmptyGroup.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnEmptyGroup.ShowGridFillStatus = False
        Me.btnEmptyGroup.Size = New System.Drawing.Size(115, 26)
        Me.btnEmptyGroup.SQL4DataManipulation = Nothing
        Me.btnEmptyGroup.TabIndex = 13
        Me.btnEmptyGroup.TableName = "addressbook"
        Me.btnEmptyGroup.TestB4InsertSQL = False
        Me.btnEmptyGroup.Text = "&Empty Group"
        Me.btnEmptyGroup.ToolTipBallon = True
        Me.btnEmptyGroup.ToolTipValue = ""
        Me.btnEmptyGroup.UpdateCaption = "&Update Record"
        Me.btnEmptyGroup.UserWhereClauseFromGrid4Delete = False
        Me.btnEmptyGroup.UseVisualStyleBackColor = False
        Me.btnEmptyGroup.WhereClause4Update = ""
        '
        'txtSurname
        '
        Me.txtSurname.AllowCaption = False
        Me.txtSurname.AllowFormating = False
        Me.txtSurname.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSurname.Authenticate = True
        Me.txtSurname.AuthenticateMsg = "You have not entered surname"
        Me.txtSurname.AutoSeachSeperator = "///???\\\"
        Me.txtSurname.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSurname.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSurname.BaseField = ""
        Me.txtSurname.BaseSQL4Unique = ""
        Me.txtSurname.BaseSQL4UniqueRestricted = ""
        Me.txtSurname.BaseSQL4UniqueTabbed = False
        Me.txtSurname.CaptionMsg = ""
        Me.txtSurname.Control2Change = Nothing
        Me.txtSurname.ControlObjectDisplayCaption = Nothing
        Me.txtSurname.ConvertToDisplayWord = Nothing
        Me.txtSurname.Currency = ""
        Me.txtSurname.DecryptPassword = False
        Me.txtSurname.dotSide = ""
        Me.txtSurname.EnableEnterSearch = False
        Me.txtSurname.EncryptPassword = False
        Me.txtSurname.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurname.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurname.FontOnPassword = Nothing
        Me.txtSurname.FontOnUsername = Nothing
        Me.txtSurname.FormatString = "{0:N}"
        Me.txtSurname.GrdView = Nothing
        Me.txtSurname.HoldingFilePath = False
        Me.txtSurname.HoverControl = Nothing
        Me.txtSurname.HoverMessage = ""
        Me.txtSurname.HoverMessageLeave = ""
        Me.txtSurname.Location = New System.Drawing.Point(110, 8)
        Me.txtSurname.Name = "txtSurname"
        Me.txtSurname.NoClearStatus = False
        Me.txtSurname.PasswordCaption = "Enter Password"
        Me.txtSurname.SaveOnPressEnter = False
        Me.txtSurname.SearchAutoComplete = ""
        Me.txtSurname.SearchAutoCompleteAllow = False
        Me.txtSurname.Size = New System.Drawing.Size(428, 22)
        Me.txtSurname.SQLStore = ""
        Me.txtSurname.SQLTag = ""
        Me.txtSurname.TabIndex = 0
        Me.txtSurname.Tag = "Surname"
        Me.txtSurname.ToolTipBallon = True
        Me.txtSurname.ToolTipValue = ""
        Me.txtSurname.UndoCurrencyFormat = False
        Me.txtSurname.UseEnterKey4Tab = False
        Me.txtSurname.UsernameCaption = "Enter Username"
        Me.txtSurname.ValueErrorMsg = ""
        Me.txtSurname.ValueIsUnique = False
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(13, 145)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 14)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "Date Of Birth:"
        '
        'txtUserID
        '
        Me.txtUserID.AccessibleName = "1"
        Me.txtUserID.AllowCaption = False
        Me.txtUserID.AllowFormating = False
        Me.txtUserID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUserID.Authenticate = False
        Me.txtUserID.AuthenticateMsg = ""
        Me.txtUserID.AutoSeachSeperator = "///???\\\"
        Me.txtUserID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtUserID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUserID.BaseField = ""
        Me.txtUserID.BaseSQL4Unique = ""
        Me.txtUserID.BaseSQL4UniqueRestricted = ""
        Me.txtUserID.BaseSQL4UniqueTabbed = False
        Me.txtUserID.CaptionMsg = ""
        Me.txtUserID.Control2Change = Nothing
        Me.txtUserID.ControlObjectDisplayCaption = Nothing
        Me.txtUserID.ConvertToDisplayWord = Nothing
        Me.txtUserID.Currency = ""
        Me.txtUserID.DecryptPassword = False
        Me.txtUserID.dotSide = ""
        Me.txtUserID.EnableEnterSearch = False
        Me.txtUserID.EncryptPassword = False
        Me.txtUserID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.FontOnPassword = Nothing
        Me.txtUserID.FontOnUsername = Nothing
        Me.txtUserID.FormatString = "{0:N}"
        Me.txtUserID.GrdView = Nothing
        Me.txtUserID.HoldingFilePath = False
        Me.txtUserID.HoverControl = Nothing
        Me.txtUserID.HoverMessage = ""
        Me.txtUserID.HoverMessageLeave = ""
        Me.txtUserID.Location = New System.Drawing.Point(57, 186)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.NoClearStatus = True
        Me.txtUserID.PasswordCaption = "Enter Password"
        Me.txtUserID.SaveOnPressEnter = False
        Me.txtUserID.SearchAutoComplete = ""
        Me.txtUserID.SearchAutoCompleteAllow = False
        Me.txtUserID.Size = New System.Drawing.Size(17, 20)
        Me.txtUserID.SQLStore = ""
        Me.txtUserID.SQLTag = ""
        Me.txtUserID.TabIndex = 192
        Me.txtUserID.Tag = "UserID"
        Me.txtUserID.Text = "1"
        Me.txtUserID.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxUserID
        Me.txtUserID.ToolTipBallon = True
        Me.txtUserID.ToolTipValue = ""
        Me.txtUserID.UndoCurrencyFormat = False
        Me.txtUserID.UseEnterKey4Tab = False
        Me.txtUserID.UsernameCaption = "Enter Username"
        Me.txtUserID.ValueErrorMsg = "Folder Name Existing"
        Me.txtUserID.ValueIsUnique = False
        Me.txtUserID.Visible = False
        '
        'txtTransCode
        '
        Me.txtTransCode.AccessibleName = "0"
        Me.txtTransCode.AllowCaption = False
        Me.txtTransCode.AllowFormating = False
        Me.txtTransCode.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtTransCode.Authenticate = False
        Me.txtTransCode.AuthenticateMsg = "Please reselect group"
        Me.txtTransCode.AutoSeachSeperator = "///???\\\"
        Me.txtTransCode.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtTransCode.BackColorLostFocus = System.Drawing.Color.White
        Me.txtTransCode.BaseField = ""
        Me.txtTransCode.BaseSQL4Unique = ""
        Me.txtTransCode.BaseSQL4UniqueRestricted = ""
        Me.txtTransCode.BaseSQL4UniqueTabbed = False
        Me.txtTransCode.CaptionMsg = ""
        Me.txtTransCode.Control2Change = Nothing
        Me.txtTransCode.ControlObjectDisplayCaption = Nothing
        Me.txtTransCode.ConvertToDisplayWord = Nothing
        Me.txtTransCode.Currency = ""
        Me.txtTransCode.DecryptPassword = False
        Me.txtTransCode.dotSide = ""
        Me.txtTransCode.EnableEnterSearch = False
        Me.txtTransCode.EncryptPassword = False
        Me.txtTransCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransCode.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransCode.FontOnPassword = Nothing
        Me.txtTransCode.FontOnUsername = Nothing
        Me.txtTransCode.FormatString = "{0:N}"
        Me.txtTransCode.GrdView = Nothing
        Me.txtTransCode.HoldingFilePath = False
        Me.txtTransCode.HoverControl = Nothing
        Me.txtTransCode.HoverMessage = ""
        Me.txtTransCode.HoverMessageLeave = ""
        Me.txtTransCode.Location = New System.Drawing.Point(514, 145)
        Me.txtTransCode.Name = "txtTransCode"
        Me.txtTransCode.NoClearStatus = True
        Me.txtTransCode.PasswordCaption = "Enter Password"
        Me.txtTransCode.SaveOnPressEnter = False
        Me.txtTransCode.SearchAutoComplete = ""
        Me.txtTransCode.SearchAutoCompleteAllow = False
        Me.txtTransCode.Size = New System.Drawing.Size(41, 20)
        Me.txtTransCode.SQLStore = ""
        Me.txtTransCode.SQLTag = ""
        Me.txtTransCode.TabIndex = 16
        Me.txtTransCode.Tag = "TransCode"
        Me.txtTransCode.ToolTipBallon = True
        Me.txtTransCode.ToolTipValue = ""
        Me.txtTransCode.UndoCurrencyFormat = False
        Me.txtTransCode.UseEnterKey4Tab = False
        Me.txtTransCode.UsernameCaption = "Enter Username"
        Me.txtTransCode.ValueErrorMsg = ""
        Me.txtTransCode.ValueIsUnique = False
        Me.txtTransCode.Visible = False
        '
        'txtGruopID
        '
        Me.txtGruopID.AccessibleName = "0"
        Me.txtGruopID.AllowCaption = False
        Me.txtGruopID.AllowFormating = False
        Me.txtGruopID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtGruopID.Authenticate = True
        Me.txtGruopID.AuthenticateMsg = "Please reselect group"
        Me.txtGruopID.AutoSeachSeperator = "///???\\\"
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
        Me.txtGruopID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGruopID.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGruopID.FontOnPassword = Nothing
        Me.txtGruopID.FontOnUsername = Nothing
        Me.txtGruopID.FormatString = "{0:N}"
        Me.txtGruopID.GrdView = Nothing
        Me.txtGruopID.HoldingFilePath = False
        Me.txtGruopID.HoverControl = Nothing
        Me.txtGruopID.HoverMessage = ""
        Me.txtGruopID.HoverMessageLeave = ""
        Me.txtGruopID.Location = New System.Drawing.Point(85, 193)
        Me.txtGruopID.Name = "txtGruopID"
        Me.txtGruopID.NoClearStatus = True
        Me.txtGruopID.PasswordCaption = "Enter Password"
        Me.txtGruopID.SaveOnPressEnter = False
        Me.txtGruopID.SearchAutoComplete = ""
        Me.txtGruopID.SearchAutoCompleteAllow = False
        Me.txtGruopID.Size = New System.Drawing.Size(14, 20)
        Me.txtGruopID.SQLStore = ""
        Me.txtGruopID.SQLTag = ""
        Me.txtGruopID.TabIndex = 16
        Me.txtGruopID.Tag = "GroupID"
        Me.txtGruopID.ToolTipBallon = True
        Me.txtGruopID.ToolTipValue = ""
        Me.txtGruopID.UndoCurrencyFormat = False
        Me.txtGruopID.UseEnterKey4Tab = False
        Me.txtGruopID.UsernameCaption = "Enter Username"
        Me.txtGruopID.ValueErrorMsg = ""
        Me.txtGruopID.ValueIsUnique = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(12, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 16)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "Note:"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(12, 115)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 16)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Email Address:"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Brown
        Me.Label8.Location = New System.Drawing.Point(13, 89)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 16)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Select Group:"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Brown
        Me.Label6.Location = New System.Drawing.Point(13, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 16)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Mobile:"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(13, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 16)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "Othernames:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Brown
        Me.Label5.Location = New System.Drawing.Point(13, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 16)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Surname:"
        '
        'NorvinixTextBox2
        '
        Me.NorvinixTextBox2.AllowCaption = False
        Me.NorvinixTextBox2.AllowFormating = False
        Me.NorvinixTextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NorvinixTextBox2.Authenticate = False
        Me.NorvinixTextBox2.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox2.AutoSeachSeperator = "///???\\\"
        Me.NorvinixTextBox2.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox2.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox2.BaseField = ""
        Me.NorvinixTextBox2.BaseSQL4Unique = ""
        Me.NorvinixTextBox2.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox2.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox2.CaptionMsg = ""
        Me.NorvinixTextBox2.Control2Change = Nothing
        Me.NorvinixTextBox2.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox2.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox2.Currency = ""
        Me.NorvinixTextBox2.DecryptPassword = False
        Me.NorvinixTextBox2.dotSide = ""
        Me.NorvinixTextBox2.EnableEnterSearch = False
        Me.NorvinixTextBox2.EncryptPassword = False
        Me.NorvinixTextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox2.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox2.FontOnPassword = Nothing
        Me.NorvinixTextBox2.FontOnUsername = Nothing
        Me.NorvinixTextBox2.FormatString = "{0:N}"
        Me.NorvinixTextBox2.GrdView = Nothing
        Me.NorvinixTextBox2.HoldingFilePath = False
        Me.NorvinixTextBox2.HoverControl = Nothing
        Me.NorvinixTextBox2.HoverMessage = ""
        Me.NorvinixTextBox2.HoverMessageLeave = ""
        Me.NorvinixTextBox2.Location = New System.Drawing.Point(110, 167)
        Me.NorvinixTextBox2.Multiline = True
        Me.NorvinixTextBox2.Name = "NorvinixTextBox2"
        Me.NorvinixTextBox2.NoClearStatus = False
        Me.NorvinixTextBox2.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox2.SaveOnPressEnter = False
        Me.NorvinixTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NorvinixTextBox2.SearchAutoComplete = ""
        Me.NorvinixTextBox2.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox2.Size = New System.Drawing.Size(428, 68)
        Me.NorvinixTextBox2.SQLStore = ""
        Me.NorvinixTextBox2.SQLTag = ""
        Me.NorvinixTextBox2.TabIndex = 6
        Me.NorvinixTextBox2.Tag = "GeneralNote"
        Me.NorvinixTextBox2.ToolTipBallon = True
        Me.NorvinixTextBox2.ToolTipValue = ""
        Me.NorvinixTextBox2.UndoCurrencyFormat = False
        Me.NorvinixTextBox2.UseEnterKey4Tab = False
        Me.NorvinixTextBox2.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox2.ValueErrorMsg = ""
        Me.NorvinixTextBox2.ValueIsUnique = False
        '
        'NorvinixTextBox4
        '
        Me.NorvinixTextBox4.AllowCaption = False
        Me.NorvinixTextBox4.AllowFormating = False
        Me.NorvinixTextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NorvinixTextBox4.Authenticate = False
        Me.NorvinixTextBox4.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox4.AutoSeachSeperator = "///???\\\"
        Me.NorvinixTextBox4.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox4.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox4.BaseField = ""
        Me.NorvinixTextBox4.BaseSQL4Unique = ""
        Me.NorvinixTextBox4.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox4.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox4.CaptionMsg = ""
        Me.NorvinixTextBox4.Control2Change = Nothing
        Me.NorvinixTextBox4.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox4.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox4.Currency = ""
        Me.NorvinixTextBox4.DecryptPassword = False
        Me.NorvinixTextBox4.dotSide = ""
        Me.NorvinixTextBox4.EnableEnterSearch = False
        Me.NorvinixTextBox4.EncryptPassword = False
        Me.NorvinixTextBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox4.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox4.FontOnPassword = Nothing
        Me.NorvinixTextBox4.FontOnUsername = Nothing
        Me.NorvinixTextBox4.FormatString = "{0:N}"
        Me.NorvinixTextBox4.GrdView = Nothing
        Me.NorvinixTextBox4.HoldingFilePath = False
        Me.NorvinixTextBox4.HoverControl = Nothing
        Me.NorvinixTextBox4.HoverMessage = ""
        Me.NorvinixTextBox4.HoverMessageLeave = ""
        Me.NorvinixTextBox4.Location = New System.Drawing.Point(110, 113)
        Me.NorvinixTextBox4.Name = "NorvinixTextBox4"
        Me.NorvinixTextBox4.NoClearStatus = False
        Me.NorvinixTextBox4.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox4.SaveOnPressEnter = False
        Me.NorvinixTextBox4.SearchAutoComplete = ""
        Me.NorvinixTextBox4.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox4.Size = New System.Drawing.Size(428, 22)
        Me.NorvinixTextBox4.SQLStore = ""
        Me.NorvinixTextBox4.SQLTag = ""
        Me.NorvinixTextBox4.TabIndex = 4
        Me.NorvinixTextBox4.Tag = "EmailAddress"
        Me.NorvinixTextBox4.ToolTipBallon = True
        Me.NorvinixTextBox4.ToolTipValue = ""
        Me.NorvinixTextBox4.UndoCurrencyFormat = False
        Me.NorvinixTextBox4.UseEnterKey4Tab = False
        Me.NorvinixTextBox4.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox4.ValueErrorMsg = ""
        Me.NorvinixTextBox4.ValueIsUnique = False
        '
        'cboUser
        '
        Me.cboUser.AllowCaption = False
        Me.cboUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboUser.AssociateControl = Me.txtGruopID
        Me.cboUser.Authenticate = True
        Me.cboUser.AuthenticateMsg = "You have not selected Group"
        Me.cboUser.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboUser.BackColorLostFocused = System.Drawing.Color.White
        Me.cboUser.BaseField = ""
        Me.cboUser.BaseSQL4Unique = ""
        Me.cboUser.BaseSQL4UniqueRestricted = ""
        Me.cboUser.BaseSQL4UniqueTabbed = False
        Me.cboUser.CaptionMsg = ""
        Me.cboUser.ClearItemList = False
        Me.cboUser.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboUser.CommandText = "Select GroupName, TransCode from AddressGroup"
        Me.cboUser.ControlObjectDisplayCaption = Nothing
        Me.cboUser.EnableEnterSearch = False
        Me.cboUser.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUser.FormattingEnabled = True
        Me.cboUser.frm = Me
        Me.cboUser.GrdView = Nothing
        Me.cboUser.HideAsscoiatedControl = True
        Me.cboUser.HoverControl = Nothing
        Me.cboUser.HoverMessage = ""
        Me.cboUser.HoverMessageLeave = ""
        Me.cboUser.Location = New System.Drawing.Point(110, 86)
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
        Me.cboUser.Size = New System.Drawing.Size(307, 22)
        Me.cboUser.SQLTag = ""
        Me.cboUser.TabIndex = 3
        Me.cboUser.Tag = "1"
        Me.cboUser.ThirdAssociatedControl = Nothing
        Me.cboUser.ToolTipBallon = True
        Me.cboUser.ToolTipValue = ""
        Me.cboUser.UseEnterKey4Tab = False
        Me.cboUser.UseFirstAssociatedControl = False
        Me.cboUser.ValueErrorMsg = ""
        Me.cboUser.ValueIsUnique = False
        '
        'NorvinixTextBox1
        '
        Me.NorvinixTextBox1.AllowCaption = False
        Me.NorvinixTextBox1.AllowFormating = False
        Me.NorvinixTextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NorvinixTextBox1.Authenticate = True
        Me.NorvinixTextBox1.AuthenticateMsg = "You have not entered mobile number"
        Me.NorvinixTextBox1.AutoSeachSeperator = "///???\\\"
        Me.NorvinixTextBox1.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox1.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox1.BaseField = ""
        Me.NorvinixTextBox1.BaseSQL4Unique = ""
        Me.NorvinixTextBox1.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox1.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox1.CaptionMsg = ""
        Me.NorvinixTextBox1.Control2Change = Nothing
        Me.NorvinixTextBox1.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox1.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox1.Currency = ""
        Me.NorvinixTextBox1.DecryptPassword = False
        Me.NorvinixTextBox1.dotSide = ""
        Me.NorvinixTextBox1.EnableEnterSearch = False
        Me.NorvinixTextBox1.EncryptPassword = False
        Me.NorvinixTextBox1.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.MobileNumbers
        Me.NorvinixTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox1.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox1.FontOnPassword = Nothing
        Me.NorvinixTextBox1.FontOnUsername = Nothing
        Me.NorvinixTextBox1.FormatString = "{0:N}"
        Me.NorvinixTextBox1.GrdView = Nothing
        Me.NorvinixTextBox1.HoldingFilePath = False
        Me.NorvinixTextBox1.HoverControl = Nothing
        Me.NorvinixTextBox1.HoverMessage = ""
        Me.NorvinixTextBox1.HoverMessageLeave = ""
        Me.NorvinixTextBox1.Location = New System.Drawing.Point(110, 59)
        Me.NorvinixTextBox1.Name = "NorvinixTextBox1"
        Me.NorvinixTextBox1.NoClearStatus = False
        Me.NorvinixTextBox1.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox1.SaveOnPressEnter = False
        Me.NorvinixTextBox1.SearchAutoComplete = ""
        Me.NorvinixTextBox1.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox1.Size = New System.Drawing.Size(428, 22)
        Me.NorvinixTextBox1.SQLStore = ""
        Me.NorvinixTextBox1.SQLTag = ""
        Me.NorvinixTextBox1.TabIndex = 2
        Me.NorvinixTextBox1.Tag = "Mobile"
        Me.NorvinixTextBox1.ToolTipBallon = True
        Me.NorvinixTextBox1.ToolTipValue = ""
        Me.NorvinixTextBox1.UndoCurrencyFormat = False
        Me.NorvinixTextBox1.UseEnterKey4Tab = False
        Me.NorvinixTextBox1.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox1.ValueErrorMsg = ""
        Me.NorvinixTextBox1.ValueIsUnique = False
        '
        'txtMobileNos
        '
        Me.txtMobileNos.AllowCaption = False
        Me.txtMobileNos.AllowFormating = False
        Me.txtMobileNos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMobileNos.Authenticate = False
        Me.txtMobileNos.AuthenticateMsg = "You have not entered mobile number"
        Me.txtMobileNos.AutoSeachSeperator = "///???\\\"
        Me.txtMobileNos.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtMobileNos.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMobileNos.BaseField = ""
        Me.txtMobileNos.BaseSQL4Unique = ""
        Me.txtMobileNos.BaseSQL4UniqueRestricted = ""
        Me.txtMobileNos.BaseSQL4UniqueTabbed = False
        Me.txtMobileNos.CaptionMsg = ""
        Me.txtMobileNos.Control2Change = Nothing
        Me.txtMobileNos.ControlObjectDisplayCaption = Nothing
        Me.txtMobileNos.ConvertToDisplayWord = Nothing
        Me.txtMobileNos.Currency = ""
        Me.txtMobileNos.DecryptPassword = False
        Me.txtMobileNos.dotSide = ""
        Me.txtMobileNos.EnableEnterSearch = False
        Me.txtMobileNos.EncryptPassword = False
        Me.txtMobileNos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileNos.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileNos.FontOnPassword = Nothing
        Me.txtMobileNos.FontOnUsername = Nothing
        Me.txtMobileNos.FormatString = "{0:N}"
        Me.txtMobileNos.GrdView = Nothing
        Me.txtMobileNos.HoldingFilePath = False
        Me.txtMobileNos.HoverControl = Nothing
        Me.txtMobileNos.HoverMessage = ""
        Me.txtMobileNos.HoverMessageLeave = ""
        Me.txtMobileNos.Location = New System.Drawing.Point(110, 34)
        Me.txtMobileNos.Name = "txtMobileNos"
        Me.txtMobileNos.NoClearStatus = False
        Me.txtMobileNos.PasswordCaption = "Enter Password"
        Me.txtMobileNos.SaveOnPressEnter = False
        Me.txtMobileNos.SearchAutoComplete = ""
        Me.txtMobileNos.SearchAutoCompleteAllow = False
        Me.txtMobileNos.Size = New System.Drawing.Size(428, 22)
        Me.txtMobileNos.SQLStore = ""
        Me.txtMobileNos.SQLTag = ""
        Me.txtMobileNos.TabIndex = 1
        Me.txtMobileNos.Tag = "Othernames"
        Me.txtMobileNos.ToolTipBallon = True
        Me.txtMobileNos.ToolTipValue = ""
        Me.txtMobileNos.UndoCurrencyFormat = False
        Me.txtMobileNos.UseEnterKey4Tab = False
        Me.txtMobileNos.UsernameCaption = "Enter Username"
        Me.txtMobileNos.ValueErrorMsg = ""
        Me.txtMobileNos.ValueIsUnique = False
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NorvinixButton1.AutoNumberGrid = True
        Me.NorvinixButton1.BackColor = System.Drawing.Color.White
        Me.NorvinixButton1.BackgroundImage = CType(resources.GetObject("NorvinixButton1.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton1.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.ClearType
        Me.NorvinixButton1.CanGenerate = False
        Me.NorvinixButton1.CcControl = Me.btnSave
        Me.NorvinixButton1.ClearAfterSaving = True
        Me.NorvinixButton1.CommandText = ""
        Me.NorvinixButton1.ControlCaption = "&Save Record"
        Me.NorvinixButton1.DeleteSQL = ""
        Me.NorvinixButton1.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton1.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton1.frm = Me.SplitContainer1.Panel2
        Me.NorvinixButton1.frmContainingFunction = Nothing
        Me.NorvinixButton1.GenSQLUsingTable = ""
        Me.NorvinixButton1.GrdView = Me.grd
        Me.NorvinixButton1.HistoryBook = ""
        Me.NorvinixButton1.HoverControl = Nothing
        Me.NorvinixButton1.HoverImage = Nothing
        Me.NorvinixButton1.HoverMessage = "Hit To Reset The Form"
        Me.NorvinixButton1.HoverMessageLeave = ""
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(4, 239)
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
        Me.NorvinixButton1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(59, 43)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 11
        Me.NorvinixButton1.TableName = ""
        Me.NorvinixButton1.TestB4InsertSQL = False
        Me.NorvinixButton1.Text = "&Clear"
        Me.NorvinixButton1.ToolTipBallon = True
        Me.NorvinixButton1.ToolTipValue = ""
        Me.NorvinixButton1.UpdateCaption = "&Update Record"
        Me.NorvinixButton1.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton1.UseVisualStyleBackColor = False
        Me.NorvinixButton1.WhereClause4Update = ""
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(156, 366)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(288, 14)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Double click the grid to make changes to the record"
        '
        'NorvinixButton4
        '
        Me.NorvinixButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NorvinixButton4.AutoNumberGrid = True
        Me.NorvinixButton4.BackColor = System.Drawing.Color.White
        Me.NorvinixButton4.BackgroundImage = CType(resources.GetObject("NorvinixButton4.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton4.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton4.CanGenerate = False
        Me.NorvinixButton4.ClearAfterSaving = True
        Me.NorvinixButton4.CommandText = ""
        Me.NorvinixButton4.ControlCaption = "&Save Record"
        Me.NorvinixButton4.DeleteSQL = ""
        Me.NorvinixButton4.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton4.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton4.frm = Me
        Me.NorvinixButton4.frmContainingFunction = Nothing
        Me.NorvinixButton4.GenSQLUsingTable = ""
        Me.NorvinixButton4.GrdView = Me.grd
        Me.NorvinixButton4.HistoryBook = ""
        Me.NorvinixButton4.HoverControl = Nothing
        Me.NorvinixButton4.HoverImage = Nothing
        Me.NorvinixButton4.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton4.HoverMessageLeave = ""
        Me.NorvinixButton4.InsertOrUpdate = False
        Me.NorvinixButton4.LeaveImage = Nothing
        Me.NorvinixButton4.Location = New System.Drawing.Point(493, 239)
        Me.NorvinixButton4.Method2InvokeAfterDelete = ""
        Me.NorvinixButton4.Method2InvokeAfterInsert = "Print_Report"
        Me.NorvinixButton4.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton4.Method2InvokeOnDelete = ""
        Me.NorvinixButton4.Method2InvokeOnInsert = "Perform_Generate"
        Me.NorvinixButton4.Method2InvokeOnUpdate = ""
        Me.NorvinixButton4.Name = "NorvinixButton4"
        Me.NorvinixButton4.ProcessStatus = ""
        Me.NorvinixButton4.ReLoadData = True
        Me.NorvinixButton4.SetButton2Standard = True
        Me.NorvinixButton4.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton4.ShowGridFillStatus = False
        Me.NorvinixButton4.Size = New System.Drawing.Size(55, 43)
        Me.NorvinixButton4.SQL4DataManipulation = Nothing
        Me.NorvinixButton4.TabIndex = 12
        Me.NorvinixButton4.TableName = ""
        Me.NorvinixButton4.TestB4InsertSQL = False
        Me.NorvinixButton4.Text = "C&lose"
        Me.NorvinixButton4.ToolTipBallon = True
        Me.NorvinixButton4.ToolTipValue = ""
        Me.NorvinixButton4.UpdateCaption = "&Update Record"
        Me.NorvinixButton4.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton4.UseVisualStyleBackColor = False
        Me.NorvinixButton4.WhereClause4Update = ""
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.AutoNumberGrid = True
        Me.btnDelete.BackColor = System.Drawing.Color.White
        Me.btnDelete.BackgroundImage = CType(resources.GetObject("btnDelete.BackgroundImage"), System.Drawing.Image)
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelete.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.DeleteRecord
        Me.btnDelete.CanGenerate = False
        Me.btnDelete.CcControl = Me.btnSave
        Me.btnDelete.ClearAfterSaving = True
        Me.btnDelete.CommandText = ""
        Me.btnDelete.ControlCaption = "&Save Record"
        Me.btnDelete.DeleteSQL = "Delete  from addressbook"
        Me.btnDelete.DeleteSQLClauseControl = Me.txtSurname
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.frm = Me.SplitContainer1.Panel2
        Me.btnDelete.frmContainingFunction = Me
        Me.btnDelete.GenSQLUsingTable = ""
        Me.btnDelete.GrdView = Me.grd
        Me.btnDelete.HistoryBook = "address book"
        Me.btnDelete.HoverControl = Nothing
        Me.btnDelete.HoverImage = Nothing
        Me.btnDelete.HoverMessage = "Hit To Delete Record"
        Me.btnDelete.HoverMessageLeave = ""
        Me.btnDelete.InsertOrUpdate = False
        Me.btnDelete.LeaveImage = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(159, 239)
        Me.btnDelete.Method2InvokeAfterDelete = "perform_afterdelete"
        Me.btnDelete.Method2InvokeAfterInsert = ""
        Me.btnDelete.Method2InvokeAfterUpdate = ""
        Me.btnDelete.Method2InvokeOnDelete = ""
        Me.btnDelete.Method2InvokeOnInsert = ""
        Me.btnDelete.Method2InvokeOnUpdate = ""
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.ProcessStatus = ""
        Me.btnDelete.ReLoadData = True
        Me.btnDelete.SetButton2Standard = True
        Me.btnDelete.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.DeleteImageButton
        Me.btnDelete.ShowGridFillStatus = False
        Me.btnDelete.Size = New System.Drawing.Size(109, 43)
        Me.btnDelete.SQL4DataManipulation = Nothing
        Me.btnDelete.TabIndex = 8
        Me.btnDelete.TableName = "addressbook"
        Me.btnDelete.TestB4InsertSQL = False
        Me.btnDelete.Text = "&Delete Record"
        Me.btnDelete.ToolTipBallon = True
        Me.btnDelete.ToolTipValue = ""
        Me.btnDelete.UpdateCaption = "&Update Record"
        Me.btnDelete.UserWhereClauseFromGrid4Delete = True
        Me.btnDelete.UseVisualStyleBackColor = False
        Me.btnDelete.WhereClause4Update = ""
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BackgroundImage = My.Resources.Resources.Background_Normal
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.chkStatus)
        Me.Panel1.Controls.Add(Me.lstGroup)
        Me.Panel1.Controls.Add(Me.btnClear)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnUpdateGruop)
        Me.Panel1.Controls.Add(Me.btnSaveGroup)
        Me.Panel1.Controls.Add(Me.btnDeleteGroup)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtGroup)
        Me.Panel1.Location = New System.Drawing.Point(2, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(261, 587)
        Me.Panel1.TabIndex = 0
        '
        'chkStatus
        '
        Me.chkStatus.ActionControl = Nothing
        Me.chkStatus.ActionControl1 = Nothing
        Me.chkStatus.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkStatus.BackColor = System.Drawing.Color.Transparent
        Me.chkStatus.CheckedLabel = "Private Group"
        Me.chkStatus.Control2Enable1 = Nothing
        Me.chkStatus.Control2Enable2 = Nothing
        Me.chkStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStatus.ForRadionNCheckBox = False
        Me.chkStatus.HoverControl = Nothing
        Me.chkStatus.HoverMessage = ""
        Me.chkStatus.HoverMessageLeave = ""
        Me.chkStatus.Location = New System.Drawing.Point(111, 34)
        Me.chkStatus.Name = "chkStatus"
        Me.chkStatus.NoClearStatus = False
        Me.chkStatus.SetOnCheckedControl1 = Nothing
        Me.chkStatus.SetOnCheckedControl2 = Nothing
        Me.chkStatus.SetOnCheckedTextValue = ""
        Me.chkStatus.SetOnUnCheckedControl1 = Nothing
        Me.chkStatus.SetOnUnCheckedControl2 = Nothing
        Me.chkStatus.SetOnUnCheckedTextValue = ""
        Me.chkStatus.Size = New System.Drawing.Size(123, 18)
        Me.chkStatus.TabIndex = 98
        Me.chkStatus.Text = "Public Group"
        Me.chkStatus.ToolTipBallon = True
        Me.chkStatus.ToolTipValue = ""
        Me.chkStatus.UnCheckedLabel = "Public Group"
        Me.chkStatus.UseEnterKey4Tab = False
        Me.chkStatus.UseVisualStyleBackColor = True
        '
        'lstGroup
        '
        Me.lstGroup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstGroup.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstGroup.FormattingEnabled = True
        Me.lstGroup.ItemHeight = 19
        Me.lstGroup.Location = New System.Drawing.Point(2, 124)
        Me.lstGroup.Name = "lstGroup"
        Me.lstGroup.Size = New System.Drawing.Size(254, 460)
        Me.lstGroup.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.lstGroup, "Double click to update and delete")
        '
        'btnClear
        '
        Me.btnClear.AutoNumberGrid = True
        Me.btnClear.BackColor = System.Drawing.Color.White
        Me.btnClear.BackgroundImage = CType(resources.GetObject("btnClear.BackgroundImage"), System.Drawing.Image)
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClear.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnClear.CanGenerate = False
        Me.btnClear.ClearAfterSaving = True
        Me.btnClear.CommandText = ""
        Me.btnClear.ControlCaption = "&Save Record"
        Me.btnClear.DeleteSQL = ""
        Me.btnClear.DeleteSQLClauseControl = Nothing
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.White
        Me.btnClear.frm = Me
        Me.btnClear.frmContainingFunction = Nothing
        Me.btnClear.GenSQLUsingTable = ""
        Me.btnClear.GrdView = Me.grd
        Me.btnClear.HistoryBook = ""
        Me.btnClear.HoverControl = Nothing
        Me.btnClear.HoverImage = Nothing
        Me.btnClear.HoverMessage = "Hit To Reset The Form"
        Me.btnClear.HoverMessageLeave = ""
        Me.btnClear.InsertOrUpdate = False
        Me.btnClear.LeaveImage = Nothing
        Me.btnClear.Location = New System.Drawing.Point(2, 54)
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
        Me.btnClear.Size = New System.Drawing.Size(57, 40)
        Me.btnClear.SQL4DataManipulation = Nothing
        Me.btnClear.TabIndex = 5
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(10, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(231, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Double click the group  name to update  record"
        '
        'btnUpdateGruop
        '
        Me.btnUpdateGruop.AutoNumberGrid = True
        Me.btnUpdateGruop.BackColor = System.Drawing.Color.White
        Me.btnUpdateGruop.BackgroundImage = CType(resources.GetObject("btnUpdateGruop.BackgroundImage"), System.Drawing.Image)
        Me.btnUpdateGruop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUpdateGruop.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnUpdateGruop.CanGenerate = False
        Me.btnUpdateGruop.ClearAfterSaving = True
        Me.btnUpdateGruop.CommandText = ""
        Me.btnUpdateGruop.ControlCaption = "&Save Record"
        Me.btnUpdateGruop.DeleteSQL = ""
        Me.btnUpdateGruop.DeleteSQLClauseControl = Nothing
        Me.btnUpdateGruop.Enabled = False
        Me.btnUpdateGruop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateGruop.ForeColor = System.Drawing.Color.White
        Me.btnUpdateGruop.frmContainingFunction = Nothing
        Me.btnUpdateGruop.GenSQLUsingTable = ""
        Me.btnUpdateGruop.GrdView = Nothing
        Me.btnUpdateGruop.HistoryBook = ""
        Me.btnUpdateGruop.HoverControl = Nothing
        Me.btnUpdateGruop.HoverImage = Nothing
        Me.btnUpdateGruop.HoverMessage = "Hit To Save/Update Record"
        Me.btnUpdateGruop.HoverMessageLeave = ""
        Me.btnUpdateGruop.InsertOrUpdate = False
        Me.btnUpdateGruop.LeaveImage = Nothing
        Me.btnUpdateGruop.Location = New System.Drawing.Point(191, 54)
        Me.btnUpdateGruop.Method2InvokeAfterDelete = ""
        Me.btnUpdateGruop.Method2InvokeAfterInsert = "Print_Report"
        Me.btnUpdateGruop.Method2InvokeAfterUpdate = ""
        Me.btnUpdateGruop.Method2InvokeOnDelete = ""
        Me.btnUpdateGruop.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnUpdateGruop.Method2InvokeOnUpdate = ""
        Me.btnUpdateGruop.Name = "btnUpdateGruop"
        Me.btnUpdateGruop.ProcessStatus = ""
        Me.btnUpdateGruop.ReLoadData = True
        Me.btnUpdateGruop.SetButton2Standard = True
        Me.btnUpdateGruop.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnUpdateGruop.ShowGridFillStatus = False
        Me.btnUpdateGruop.Size = New System.Drawing.Size(66, 40)
        Me.btnUpdateGruop.SQL4DataManipulation = Nothing
        Me.btnUpdateGruop.TabIndex = 3
        Me.btnUpdateGruop.TableName = ""
        Me.btnUpdateGruop.TestB4InsertSQL = False
        Me.btnUpdateGruop.Text = "&Update"
        Me.btnUpdateGruop.ToolTipBallon = True
        Me.btnUpdateGruop.ToolTipValue = ""
        Me.btnUpdateGruop.UpdateCaption = "&Update Record"
        Me.btnUpdateGruop.UserWhereClauseFromGrid4Delete = False
        Me.btnUpdateGruop.UseVisualStyleBackColor = False
        Me.btnUpdateGruop.WhereClause4Update = ""
        '
        'btnSaveGroup
        '
        Me.btnSaveGroup.AutoNumberGrid = True
        Me.btnSaveGroup.BackColor = System.Drawing.Color.White
        Me.btnSaveGroup.BackgroundImage = CType(resources.GetObject("btnSaveGroup.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveGroup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveGroup.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSaveGroup.CanGenerate = False
        Me.btnSaveGroup.ClearAfterSaving = True
        Me.btnSaveGroup.CommandText = ""
        Me.btnSaveGroup.ControlCaption = "&Save Record"
        Me.btnSaveGroup.DeleteSQL = ""
        Me.btnSaveGroup.DeleteSQLClauseControl = Nothing
        Me.btnSaveGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveGroup.ForeColor = System.Drawing.Color.White
        Me.btnSaveGroup.frmContainingFunction = Nothing
        Me.btnSaveGroup.GenSQLUsingTable = ""
        Me.btnSaveGroup.GrdView = Nothing
        Me.btnSaveGroup.HistoryBook = ""
        Me.btnSaveGroup.HoverControl = Nothing
        Me.btnSaveGroup.HoverImage = Nothing
        Me.btnSaveGroup.HoverMessage = "Hit To Save/Update Record"
        Me.btnSaveGroup.HoverMessageLeave = ""
        Me.btnSaveGroup.InsertOrUpdate = False
        Me.btnSaveGroup.LeaveImage = Nothing
        Me.btnSaveGroup.Location = New System.Drawing.Point(131, 54)
        Me.btnSaveGroup.Method2InvokeAfterDelete = ""
        Me.btnSaveGroup.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSaveGroup.Method2InvokeAfterUpdate = ""
        Me.btnSaveGroup.Method2InvokeOnDelete = ""
        Me.btnSaveGroup.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSaveGroup.Method2InvokeOnUpdate = ""
        Me.btnSaveGroup.Name = "btnSaveGroup"
        Me.btnSaveGroup.ProcessStatus = ""
        Me.btnSaveGroup.ReLoadData = True
        Me.btnSaveGroup.SetButton2Standard = True
        Me.btnSaveGroup.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnSaveGroup.ShowGridFillStatus = False
        Me.btnSaveGroup.Size = New System.Drawing.Size(58, 40)
        Me.btnSaveGroup.SQL4DataManipulation = Nothing
        Me.btnSaveGroup.TabIndex = 2
        Me.btnSaveGroup.TableName = ""
        Me.btnSaveGroup.TestB4InsertSQL = False
        Me.btnSaveGroup.Text = "&Save"
        Me.btnSaveGroup.ToolTipBallon = True
        Me.btnSaveGroup.ToolTipValue = ""
        Me.btnSaveGroup.UpdateCaption = "&Update Record"
        Me.btnSaveGroup.UserWhereClauseFromGrid4Delete = False
        Me.btnSaveGroup.UseVisualStyleBackColor = False
        Me.btnSaveGroup.WhereClause4Update = ""
        '
        'btnDeleteGroup
        '
        Me.btnDeleteGroup.AutoNumberGrid = True
        Me.btnDeleteGroup.BackColor = System.Drawing.Color.White
        Me.btnDeleteGroup.BackgroundImage = CType(resources.GetObject("btnDeleteGroup.BackgroundImage"), System.Drawing.Image)
        Me.btnDeleteGroup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDeleteGroup.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDeleteGroup.CanGenerate = False
        Me.btnDeleteGroup.ClearAfterSaving = True
        Me.btnDeleteGroup.CommandText = ""
        Me.btnDeleteGroup.ControlCaption = "&Save Record"
        Me.btnDeleteGroup.DeleteSQL = ""
        Me.btnDeleteGroup.DeleteSQLClauseControl = Nothing
        Me.btnDeleteGroup.Enabled = False
        Me.btnDeleteGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteGroup.ForeColor = System.Drawing.Color.White
        Me.btnDeleteGroup.frmContainingFunction = Nothing
        Me.btnDeleteGroup.GenSQLUsingTable = ""
        Me.btnDeleteGroup.GrdView = Nothing
        Me.btnDeleteGroup.HistoryBook = ""
        Me.btnDeleteGroup.HoverControl = Nothing
        Me.btnDeleteGroup.HoverImage = Nothing
        Me.btnDeleteGroup.HoverMessage = "Hit To Delete Record"
        Me.btnDeleteGroup.HoverMessageLeave = ""
        Me.btnDeleteGroup.InsertOrUpdate = False
        Me.btnDeleteGroup.LeaveImage = Nothing
        Me.btnDeleteGroup.Location = New System.Drawing.Point(63, 54)
        Me.btnDeleteGroup.Method2InvokeAfterDelete = ""
        Me.btnDeleteGroup.Method2InvokeAfterInsert = "Print_Report"
        Me.btnDeleteGroup.Method2InvokeAfterUpdate = ""
        Me.btnDeleteGroup.Method2InvokeOnDelete = ""
        Me.btnDeleteGroup.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnDeleteGroup.Method2InvokeOnUpdate = ""
        Me.btnDeleteGroup.Name = "btnDeleteGroup"
        Me.btnDeleteGroup.ProcessStatus = ""
        Me.btnDeleteGroup.ReLoadData = True
        Me.btnDeleteGroup.SetButton2Standard = True
        Me.btnDeleteGroup.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.DeleteImageButton
        Me.btnDeleteGroup.ShowGridFillStatus = False
        Me.btnDeleteGroup.Size = New System.Drawing.Size(64, 40)
        Me.btnDeleteGroup.SQL4DataManipulation = Nothing
        Me.btnDeleteGroup.TabIndex = 4
        Me.btnDeleteGroup.TableName = ""
        Me.btnDeleteGroup.TestB4InsertSQL = False
        Me.btnDeleteGroup.Text = "&Delete"
        Me.btnDeleteGroup.ToolTipBallon = True
        Me.btnDeleteGroup.ToolTipValue = ""
        Me.btnDeleteGroup.UpdateCaption = "&Update Record"
        Me.btnDeleteGroup.UserWhereClauseFromGrid4Delete = False
        Me.btnDeleteGroup.UseVisualStyleBackColor = False
        Me.btnDeleteGroup.WhereClause4Update = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 14)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Enter Group Name"
        '
        'txtGroup
        '
        Me.txtGroup.AllowCaption = False
        Me.txtGroup.AllowFormating = False
        Me.txtGroup.Authenticate = False
        Me.txtGroup.AuthenticateMsg = "Required data have not being entered"
        Me.txtGroup.AutoSeachSeperator = "///???\\\"
        Me.txtGroup.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtGroup.BackColorLostFocus = System.Drawing.Color.White
        Me.txtGroup.BaseField = ""
        Me.txtGroup.BaseSQL4Unique = ""
        Me.txtGroup.BaseSQL4UniqueRestricted = ""
        Me.txtGroup.BaseSQL4UniqueTabbed = False
        Me.txtGroup.CaptionMsg = ""
        Me.txtGroup.Control2Change = Nothing
        Me.txtGroup.ControlObjectDisplayCaption = Nothing
        Me.txtGroup.ConvertToDisplayWord = Nothing
        Me.txtGroup.Currency = ""
        Me.txtGroup.DecryptPassword = False
        Me.txtGroup.dotSide = ""
        Me.txtGroup.EnableEnterSearch = False
        Me.txtGroup.EncryptPassword = False
        Me.txtGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup.FontOnPassword = Nothing
        Me.txtGroup.FontOnUsername = Nothing
        Me.txtGroup.FormatString = "{0:N}"
        Me.txtGroup.GrdView = Nothing
        Me.txtGroup.HoldingFilePath = False
        Me.txtGroup.HoverControl = Nothing
        Me.txtGroup.HoverMessage = ""
        Me.txtGroup.HoverMessageLeave = ""
        Me.txtGroup.Location = New System.Drawing.Point(111, 4)
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.NoClearStatus = False
        Me.txtGroup.PasswordCaption = "Enter Password"
        Me.txtGroup.SaveOnPressEnter = False
        Me.txtGroup.SearchAutoComplete = ""
        Me.txtGroup.SearchAutoCompleteAllow = False
        Me.txtGroup.Size = New System.Drawing.Size(143, 22)
        Me.txtGroup.SQLStore = ""
        Me.txtGroup.SQLTag = ""
        Me.txtGroup.TabIndex = 0
        Me.txtGroup.ToolTipBallon = True
        Me.txtGroup.ToolTipValue = ""
        Me.txtGroup.UndoCurrencyFormat = False
        Me.txtGroup.UseEnterKey4Tab = False
        Me.txtGroup.UsernameCaption = "Enter Username"
        Me.txtGroup.ValueErrorMsg = ""
        Me.txtGroup.ValueIsUnique = False
        '
        'AddressBook
        '
        Me.AccessibleName = "1"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Address_Book"
        Me.ClientSize = New System.Drawing.Size(828, 590)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "AddressBook"
        Me.SQL = resources.GetString("$this.SQL")
        Me.Text = "Address Book"
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lstGroup As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtGroup As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnUpdateGruop As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSaveGroup As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDeleteGroup As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NorvinixButton4 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSave As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnClear As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NorvinixTextBox4 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtSurname As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents cboUser As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents txtMobileNos As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtGruopID As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents NorvinixDatePicker1 As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents btnEmptyGroup As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSearchMobile As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtSurnameSearch As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboSearchGruop As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtUserID As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnDuplicate As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NorvinixTextBox2 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixTextBox1 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents chkStatus As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixCheckBox1 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents lstGroudID As System.Windows.Forms.ListBox
    Friend WithEvents txtTransCode As SMS_Blast_Tool_8._0.NorvinixTextBox
End Class
