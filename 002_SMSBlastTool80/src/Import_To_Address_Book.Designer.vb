<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Import_To_Address_Book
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Import_To_Address_Book))
        Me.grdAddress = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.txtGroupID = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixButton4 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.lblHoverControl = New System.Windows.Forms.Label
        Me.cboOthernames = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.CboGNote = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.cboEmail = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.cboDOB = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.cboDGN = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnDelete = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSave = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.cboName = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.cboMobile = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.txtODBCMaxDigit = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.lblReformat1 = New System.Windows.Forms.Label
        Me.txtODBCZip = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.lblReformat = New System.Windows.Forms.Label
        Me.chkNoFormat = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.cboGN = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.chkSplit = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkStatus = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.txtRemove = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.grdAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdAddress
        '
        Me.grdAddress.AdminPower = False
        Me.grdAddress.AllowUserToAddRows = False
        Me.grdAddress.AllowUserToDeleteRows = False
        Me.grdAddress.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdAddress.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdAddress.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAddress.AutoNumberFirstRows = False
        Me.grdAddress.BackgroundColor = System.Drawing.Color.White
        Me.grdAddress.BodyGridPens = System.Drawing.Color.Black
        Me.grdAddress.CancelProcess = False
        Me.grdAddress.Caption = ""
        Me.grdAddress.CaptionColor = System.Drawing.Color.Black
        Me.grdAddress.CaptionFont = Nothing
        Me.grdAddress.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grdAddress.Column2Hide = ""
        Me.grdAddress.Column2HideOption = False
        Me.grdAddress.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAddress.ColumnNOsToOmitWhilePrinting = ""
        Me.grdAddress.CommandText = "Select sysID as SN,Carrier,UniqueNetworkID from GSMProviders order by carrier,Uni" & _
            "queNetworkID"
        Me.grdAddress.Control2Change = Nothing
        Me.grdAddress.Control2Disbable1 = Nothing
        Me.grdAddress.Control2Disbable2 = Nothing
        Me.grdAddress.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grdAddress.DisplayGridError = False
        Me.grdAddress.DoubleClick2Act = True
        Me.grdAddress.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.grdAddress.EnableHeadersVisualStyles = False
        Me.grdAddress.FillControl = False
        Me.grdAddress.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grdAddress.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdAddress.frm = Me
        Me.grdAddress.GridCellFont = Nothing
        Me.grdAddress.GridHeaderPen = System.Drawing.Color.Black
        Me.grdAddress.HeaderFont = Nothing
        Me.grdAddress.HoverControl = Nothing
        Me.grdAddress.HoverMessage = ""
        Me.grdAddress.HoverMessageLeave = ""
        Me.grdAddress.IsUniqueCol4WhereCluaseANumber = True
        Me.grdAddress.IsUniqueCol4WhereCluaseANumberB = True
        Me.grdAddress.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grdAddress.Labelfont = Nothing
        Me.grdAddress.LabelForeColor = System.Drawing.Color.Red
        Me.grdAddress.LabelName = ""
        Me.grdAddress.Location = New System.Drawing.Point(4, 248)
        Me.grdAddress.LocationOfPageNo = 36
        Me.grdAddress.MultiSelect = False
        Me.grdAddress.Name = "grdAddress"
        Me.grdAddress.PrintDate = False
        Me.grdAddress.ReadOnly = True
        Me.grdAddress.RecieptFormat = False
        Me.grdAddress.RowHeadersVisible = False
        Me.grdAddress.SelectedColumn = 0
        Me.grdAddress.SelectedRow = 0
        Me.grdAddress.SetSummaryReportAllowed = False
        Me.grdAddress.ShowEngine = False
        Me.grdAddress.ShowGridFillStatus = False
        Me.grdAddress.Size = New System.Drawing.Size(750, 332)
        Me.grdAddress.Start = False
        Me.grdAddress.TabIndex = 10
        Me.grdAddress.UniqueCol4WhereCluaseA = -12
        Me.grdAddress.UniqueCol4WhereCluaseB = -12
        Me.grdAddress.UseDataGridColorInreport = False
        Me.grdAddress.UseMyCaption = False
        Me.grdAddress.UserIDPgSp = Nothing
        '
        'txtGroupID
        '
        Me.txtGroupID.AccessibleName = "1"
        Me.txtGroupID.AllowCaption = False
        Me.txtGroupID.AllowFormating = False
        Me.txtGroupID.Authenticate = False
        Me.txtGroupID.AuthenticateMsg = "Required data have not being entered"
        Me.txtGroupID.AutoSeachSeperator = "///???\\\"
        Me.txtGroupID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtGroupID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtGroupID.BaseField = ""
        Me.txtGroupID.BaseSQL4Unique = ""
        Me.txtGroupID.BaseSQL4UniqueRestricted = ""
        Me.txtGroupID.BaseSQL4UniqueTabbed = False
        Me.txtGroupID.CaptionMsg = ""
        Me.txtGroupID.Control2Change = Nothing
        Me.txtGroupID.ControlObjectDisplayCaption = Nothing
        Me.txtGroupID.ConvertToDisplayWord = Nothing
        Me.txtGroupID.Currency = ""
        Me.txtGroupID.DecryptPassword = False
        Me.txtGroupID.dotSide = ""
        Me.txtGroupID.EnableEnterSearch = False
        Me.txtGroupID.EncryptPassword = False
        Me.txtGroupID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroupID.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroupID.FontOnPassword = Nothing
        Me.txtGroupID.FontOnUsername = Nothing
        Me.txtGroupID.FormatString = "{0:N}"
        Me.txtGroupID.GrdView = Nothing
        Me.txtGroupID.HoldingFilePath = False
        Me.txtGroupID.HoverControl = Nothing
        Me.txtGroupID.HoverMessage = ""
        Me.txtGroupID.HoverMessageLeave = ""
        Me.txtGroupID.Location = New System.Drawing.Point(762, 246)
        Me.txtGroupID.Name = "txtGroupID"
        Me.txtGroupID.NoClearStatus = False
        Me.txtGroupID.PasswordCaption = "Enter Password"
        Me.txtGroupID.SaveOnPressEnter = False
        Me.txtGroupID.SearchAutoComplete = ""
        Me.txtGroupID.SearchAutoCompleteAllow = False
        Me.txtGroupID.Size = New System.Drawing.Size(71, 20)
        Me.txtGroupID.SQLStore = ""
        Me.txtGroupID.SQLTag = ""
        Me.txtGroupID.TabIndex = 74
        Me.txtGroupID.Tag = "GroupID"
        Me.txtGroupID.ToolTipBallon = True
        Me.txtGroupID.ToolTipValue = ""
        Me.txtGroupID.UndoCurrencyFormat = False
        Me.txtGroupID.UseEnterKey4Tab = False
        Me.txtGroupID.UsernameCaption = "Enter Username"
        Me.txtGroupID.ValueErrorMsg = ""
        Me.txtGroupID.ValueIsUnique = False
        Me.txtGroupID.Visible = False
        '
        'NorvinixButton4
        '
        Me.NorvinixButton4.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.NorvinixButton4.GrdView = Nothing
        Me.NorvinixButton4.HistoryBook = ""
        Me.NorvinixButton4.HoverControl = Me.lblHoverControl
        Me.NorvinixButton4.HoverImage = Nothing
        Me.NorvinixButton4.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton4.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.NorvinixButton4.InsertOrUpdate = False
        Me.NorvinixButton4.LeaveImage = Nothing
        Me.NorvinixButton4.Location = New System.Drawing.Point(590, 172)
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
        Me.NorvinixButton4.Size = New System.Drawing.Size(97, 39)
        Me.NorvinixButton4.SQL4DataManipulation = Nothing
        Me.NorvinixButton4.TabIndex = 9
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
        'lblHoverControl
        '
        Me.lblHoverControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHoverControl.BackColor = System.Drawing.Color.Transparent
        Me.lblHoverControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoverControl.ForeColor = System.Drawing.Color.Black
        Me.lblHoverControl.Location = New System.Drawing.Point(12, 1)
        Me.lblHoverControl.Name = "lblHoverControl"
        Me.lblHoverControl.Size = New System.Drawing.Size(734, 25)
        Me.lblHoverControl.TabIndex = 392
        Me.lblHoverControl.Text = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.lblHoverControl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboOthernames
        '
        Me.cboOthernames.AllowCaption = False
        Me.cboOthernames.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboOthernames.Authenticate = False
        Me.cboOthernames.AuthenticateMsg = "Required data have not being entered"
        Me.cboOthernames.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboOthernames.BackColorLostFocused = System.Drawing.Color.White
        Me.cboOthernames.BaseField = ""
        Me.cboOthernames.BaseSQL4Unique = ""
        Me.cboOthernames.BaseSQL4UniqueRestricted = ""
        Me.cboOthernames.BaseSQL4UniqueTabbed = False
        Me.cboOthernames.CaptionMsg = ""
        Me.cboOthernames.ClearItemList = False
        Me.cboOthernames.CommandText = "Select GroupName, Transcode from AddressGroup"
        Me.cboOthernames.ControlObjectDisplayCaption = Nothing
        Me.cboOthernames.EnableEnterSearch = False
        Me.cboOthernames.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboOthernames.FormattingEnabled = True
        Me.cboOthernames.GrdView = Nothing
        Me.cboOthernames.HideAsscoiatedControl = True
        Me.cboOthernames.HoverControl = Me.lblHoverControl
        Me.cboOthernames.HoverMessage = "Select The Column Holding The Othernames Data Or Locate The Othernames Column An" & _
            "d Double At It"
        Me.cboOthernames.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.cboOthernames.Location = New System.Drawing.Point(592, 14)
        Me.cboOthernames.Max_Number = 2147483647
        Me.cboOthernames.Min_Number = 1
        Me.cboOthernames.Name = "cboOthernames"
        Me.cboOthernames.NoClearStatus = False
        Me.cboOthernames.Number_Step = 1
        Me.cboOthernames.PopulateControl = Nothing
        Me.cboOthernames.PopulateControlx = Nothing
        Me.cboOthernames.PopulateGridOnClick = False
        Me.cboOthernames.RefreshAfterSave = False
        Me.cboOthernames.RefreshAfterUpdate = False
        Me.cboOthernames.SaveOnPressEnter = False
        Me.cboOthernames.SelectOnly = True
        Me.cboOthernames.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboOthernames.Size = New System.Drawing.Size(103, 22)
        Me.cboOthernames.SQLTag = ""
        Me.cboOthernames.TabIndex = 1
        Me.cboOthernames.Tag = "1"
        Me.cboOthernames.ToolTipBallon = True
        Me.cboOthernames.ToolTipValue = ""
        Me.cboOthernames.UseEnterKey4Tab = False
        Me.cboOthernames.UseFirstAssociatedControl = False
        Me.cboOthernames.ValueErrorMsg = ""
        Me.cboOthernames.ValueIsUnique = False
        '
        'CboGNote
        '
        Me.CboGNote.AllowCaption = False
        Me.CboGNote.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CboGNote.Authenticate = False
        Me.CboGNote.AuthenticateMsg = "Required data have not being entered"
        Me.CboGNote.BackColorFocused = System.Drawing.Color.Yellow
        Me.CboGNote.BackColorLostFocused = System.Drawing.Color.White
        Me.CboGNote.BaseField = ""
        Me.CboGNote.BaseSQL4Unique = ""
        Me.CboGNote.BaseSQL4UniqueRestricted = ""
        Me.CboGNote.BaseSQL4UniqueTabbed = False
        Me.CboGNote.CaptionMsg = ""
        Me.CboGNote.ClearItemList = False
        Me.CboGNote.CommandText = "Select GroupName, Transcode from AddressGroup"
        Me.CboGNote.ControlObjectDisplayCaption = Nothing
        Me.CboGNote.EnableEnterSearch = False
        Me.CboGNote.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CboGNote.FormattingEnabled = True
        Me.CboGNote.GrdView = Nothing
        Me.CboGNote.HideAsscoiatedControl = True
        Me.CboGNote.HoverControl = Me.lblHoverControl
        Me.CboGNote.HoverMessage = "Select The Column Holding The General Note Data Or Locate The General Note Column" & _
            " And Double At It"
        Me.CboGNote.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.CboGNote.Location = New System.Drawing.Point(592, 75)
        Me.CboGNote.Max_Number = 2147483647
        Me.CboGNote.Min_Number = 1
        Me.CboGNote.Name = "CboGNote"
        Me.CboGNote.NoClearStatus = False
        Me.CboGNote.Number_Step = 1
        Me.CboGNote.PopulateControl = Nothing
        Me.CboGNote.PopulateControlx = Nothing
        Me.CboGNote.PopulateGridOnClick = False
        Me.CboGNote.RefreshAfterSave = False
        Me.CboGNote.RefreshAfterUpdate = False
        Me.CboGNote.SaveOnPressEnter = False
        Me.CboGNote.SelectOnly = True
        Me.CboGNote.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.CboGNote.Size = New System.Drawing.Size(103, 22)
        Me.CboGNote.SQLTag = ""
        Me.CboGNote.TabIndex = 5
        Me.CboGNote.Tag = "1"
        Me.CboGNote.ToolTipBallon = True
        Me.CboGNote.ToolTipValue = ""
        Me.CboGNote.UseEnterKey4Tab = False
        Me.CboGNote.UseFirstAssociatedControl = False
        Me.CboGNote.ValueErrorMsg = ""
        Me.CboGNote.ValueIsUnique = False
        '
        'cboEmail
        '
        Me.cboEmail.AllowCaption = False
        Me.cboEmail.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboEmail.Authenticate = False
        Me.cboEmail.AuthenticateMsg = "Required data have not being entered"
        Me.cboEmail.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboEmail.BackColorLostFocused = System.Drawing.Color.White
        Me.cboEmail.BaseField = ""
        Me.cboEmail.BaseSQL4Unique = ""
        Me.cboEmail.BaseSQL4UniqueRestricted = ""
        Me.cboEmail.BaseSQL4UniqueTabbed = False
        Me.cboEmail.CaptionMsg = ""
        Me.cboEmail.ClearItemList = False
        Me.cboEmail.CommandText = "Select GroupName, Transcode from AddressGroup"
        Me.cboEmail.ControlObjectDisplayCaption = Nothing
        Me.cboEmail.EnableEnterSearch = False
        Me.cboEmail.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboEmail.FormattingEnabled = True
        Me.cboEmail.GrdView = Nothing
        Me.cboEmail.HideAsscoiatedControl = True
        Me.cboEmail.HoverControl = Me.lblHoverControl
        Me.cboEmail.HoverMessage = "Select The Column Holding The Email Address Data Or Locate The Email Address Colu" & _
            "mn And Double At It"
        Me.cboEmail.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.cboEmail.Location = New System.Drawing.Point(592, 43)
        Me.cboEmail.Max_Number = 2147483647
        Me.cboEmail.Min_Number = 1
        Me.cboEmail.Name = "cboEmail"
        Me.cboEmail.NoClearStatus = False
        Me.cboEmail.Number_Step = 1
        Me.cboEmail.PopulateControl = Nothing
        Me.cboEmail.PopulateControlx = Nothing
        Me.cboEmail.PopulateGridOnClick = False
        Me.cboEmail.RefreshAfterSave = False
        Me.cboEmail.RefreshAfterUpdate = False
        Me.cboEmail.SaveOnPressEnter = False
        Me.cboEmail.SelectOnly = True
        Me.cboEmail.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboEmail.Size = New System.Drawing.Size(103, 22)
        Me.cboEmail.SQLTag = ""
        Me.cboEmail.TabIndex = 3
        Me.cboEmail.Tag = "1"
        Me.cboEmail.ToolTipBallon = True
        Me.cboEmail.ToolTipValue = ""
        Me.cboEmail.UseEnterKey4Tab = False
        Me.cboEmail.UseFirstAssociatedControl = False
        Me.cboEmail.ValueErrorMsg = ""
        Me.cboEmail.ValueIsUnique = False
        '
        'cboDOB
        '
        Me.cboDOB.AllowCaption = False
        Me.cboDOB.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboDOB.Authenticate = False
        Me.cboDOB.AuthenticateMsg = "Required data have not being entered"
        Me.cboDOB.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboDOB.BackColorLostFocused = System.Drawing.Color.White
        Me.cboDOB.BaseField = ""
        Me.cboDOB.BaseSQL4Unique = ""
        Me.cboDOB.BaseSQL4UniqueRestricted = ""
        Me.cboDOB.BaseSQL4UniqueTabbed = False
        Me.cboDOB.CaptionMsg = ""
        Me.cboDOB.ClearItemList = False
        Me.cboDOB.CommandText = "Select GroupName, Transcode from AddressGroup"
        Me.cboDOB.ControlObjectDisplayCaption = Nothing
        Me.cboDOB.EnableEnterSearch = False
        Me.cboDOB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboDOB.FormattingEnabled = True
        Me.cboDOB.GrdView = Nothing
        Me.cboDOB.HideAsscoiatedControl = True
        Me.cboDOB.HoverControl = Me.lblHoverControl
        Me.cboDOB.HoverMessage = "Select The Column Holding The Date Of Birth Data Or Locate The Date Of Birth Colum" & _
            "n And Double At It"
        Me.cboDOB.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.cboDOB.Location = New System.Drawing.Point(592, 104)
        Me.cboDOB.Max_Number = 2147483647
        Me.cboDOB.Min_Number = 1
        Me.cboDOB.Name = "cboDOB"
        Me.cboDOB.NoClearStatus = False
        Me.cboDOB.Number_Step = 1
        Me.cboDOB.PopulateControl = Nothing
        Me.cboDOB.PopulateControlx = Nothing
        Me.cboDOB.PopulateGridOnClick = False
        Me.cboDOB.RefreshAfterSave = False
        Me.cboDOB.RefreshAfterUpdate = False
        Me.cboDOB.SaveOnPressEnter = False
        Me.cboDOB.SelectOnly = True
        Me.cboDOB.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboDOB.Size = New System.Drawing.Size(103, 22)
        Me.cboDOB.SQLTag = ""
        Me.cboDOB.TabIndex = 99
        Me.cboDOB.Tag = "1"
        Me.cboDOB.ToolTipBallon = True
        Me.cboDOB.ToolTipValue = ""
        Me.cboDOB.UseEnterKey4Tab = False
        Me.cboDOB.UseFirstAssociatedControl = False
        Me.cboDOB.ValueErrorMsg = ""
        Me.cboDOB.ValueIsUnique = False
        '
        'cboDGN
        '
        Me.cboDGN.AllowCaption = False
        Me.cboDGN.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboDGN.AssociateControl = Me.txtGroupID
        Me.cboDGN.Authenticate = False
        Me.cboDGN.AuthenticateMsg = "Required data have not being entered"
        Me.cboDGN.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboDGN.BackColorLostFocused = System.Drawing.Color.White
        Me.cboDGN.BaseField = ""
        Me.cboDGN.BaseSQL4Unique = ""
        Me.cboDGN.BaseSQL4UniqueRestricted = ""
        Me.cboDGN.BaseSQL4UniqueTabbed = False
        Me.cboDGN.CaptionMsg = ""
        Me.cboDGN.ClearItemList = False
        Me.cboDGN.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboDGN.CommandText = "Select GroupName, Transcode from AddressGroup"
        Me.cboDGN.ControlObjectDisplayCaption = Nothing
        Me.cboDGN.EnableEnterSearch = False
        Me.cboDGN.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboDGN.FormattingEnabled = True
        Me.cboDGN.GrdView = Nothing
        Me.cboDGN.HideAsscoiatedControl = True
        Me.cboDGN.HoverControl = Me.lblHoverControl
        Me.cboDGN.HoverMessage = "Select The Default Groupname Incase You Didnot Select Its Row From The Grid"
        Me.cboDGN.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.cboDGN.Location = New System.Drawing.Point(152, 75)
        Me.cboDGN.Max_Number = 2147483647
        Me.cboDGN.Min_Number = 1
        Me.cboDGN.Name = "cboDGN"
        Me.cboDGN.NoClearStatus = False
        Me.cboDGN.Number_Step = 1
        Me.cboDGN.PopulateControl = Nothing
        Me.cboDGN.PopulateControlx = Nothing
        Me.cboDGN.PopulateGridOnClick = False
        Me.cboDGN.RefreshAfterSave = False
        Me.cboDGN.RefreshAfterUpdate = False
        Me.cboDGN.SaveOnPressEnter = False
        Me.cboDGN.SelectOnly = True
        Me.cboDGN.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboDGN.Size = New System.Drawing.Size(192, 22)
        Me.cboDGN.SQLTag = ""
        Me.cboDGN.TabIndex = 4
        Me.cboDGN.Tag = "1"
        Me.cboDGN.ToolTipBallon = True
        Me.cboDGN.ToolTipValue = ""
        Me.cboDGN.UseEnterKey4Tab = False
        Me.cboDGN.UseFirstAssociatedControl = False
        Me.cboDGN.ValueErrorMsg = ""
        Me.cboDGN.ValueIsUnique = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(198, 14)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "Select Column Containing Surname"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(358, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(217, 14)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "Select Column Containing Othernames"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(9, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(207, 14)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Select Column Containing Mobile No:"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(10, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 14)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "Select Default Group"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(358, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(177, 14)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "Select Column Containing Email"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(358, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(226, 14)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "Select Column Containing  General Note"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDelete.AutoNumberGrid = True
        Me.btnDelete.BackColor = System.Drawing.Color.White
        Me.btnDelete.BackgroundImage = CType(resources.GetObject("btnDelete.BackgroundImage"), System.Drawing.Image)
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelete.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.ClearType
        Me.btnDelete.CanGenerate = False
        Me.btnDelete.CcControl = Me.btnSave
        Me.btnDelete.ClearAfterSaving = True
        Me.btnDelete.CommandText = ""
        Me.btnDelete.ControlCaption = "&Save Record"
        Me.btnDelete.DeleteSQL = "Delete  from addressbook"
        Me.btnDelete.DeleteSQLClauseControl = Nothing
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.frm = Me
        Me.btnDelete.frmContainingFunction = Nothing
        Me.btnDelete.GenSQLUsingTable = ""
        Me.btnDelete.GrdView = Nothing
        Me.btnDelete.HistoryBook = ""
        Me.btnDelete.HoverControl = Me.lblHoverControl
        Me.btnDelete.HoverImage = Nothing
        Me.btnDelete.HoverMessage = "Hit To Reset The Form"
        Me.btnDelete.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.btnDelete.InsertOrUpdate = False
        Me.btnDelete.LeaveImage = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(10, 172)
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
        Me.btnDelete.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.btnDelete.ShowGridFillStatus = False
        Me.btnDelete.Size = New System.Drawing.Size(97, 39)
        Me.btnDelete.SQL4DataManipulation = Nothing
        Me.btnDelete.TabIndex = 8
        Me.btnDelete.TableName = "addressbook"
        Me.btnDelete.TestB4InsertSQL = False
        Me.btnDelete.Text = "&Clear"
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
        Me.btnSave.AutoNumberGrid = True
        Me.btnSave.BackColor = System.Drawing.Color.White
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
        Me.btnSave.frm = Me
        Me.btnSave.frmContainingFunction = Nothing
        Me.btnSave.GenSQLUsingTable = ""
        Me.btnSave.GrdView = Nothing
        Me.btnSave.HistoryBook = ""
        Me.btnSave.HoverControl = Me.lblHoverControl
        Me.btnSave.HoverImage = Nothing
        Me.btnSave.HoverMessage = "Hit To Save/Update Record"
        Me.btnSave.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.btnSave.InsertOrUpdate = False
        Me.btnSave.LeaveImage = Nothing
        Me.btnSave.Location = New System.Drawing.Point(288, 172)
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
        Me.btnSave.Size = New System.Drawing.Size(130, 39)
        Me.btnSave.SQL4DataManipulation = Nothing
        Me.btnSave.TabIndex = 7
        Me.btnSave.TableName = "addressbook"
        Me.btnSave.TestB4InsertSQL = False
        Me.btnSave.Text = "&Save Preview"
        Me.btnSave.ToolTipBallon = True
        Me.btnSave.ToolTipValue = ""
        Me.btnSave.UpdateCaption = "&Update Record"
        Me.btnSave.UserWhereClauseFromGrid4Delete = False
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnSave.WhereClause4Update = ""
        '
        'cboName
        '
        Me.cboName.AllowCaption = False
        Me.cboName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboName.Authenticate = False
        Me.cboName.AuthenticateMsg = "Required data have not being entered"
        Me.cboName.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboName.BackColorLostFocused = System.Drawing.Color.White
        Me.cboName.BaseField = ""
        Me.cboName.BaseSQL4Unique = ""
        Me.cboName.BaseSQL4UniqueRestricted = ""
        Me.cboName.BaseSQL4UniqueTabbed = False
        Me.cboName.CaptionMsg = ""
        Me.cboName.ClearItemList = False
        Me.cboName.CommandText = "Select GroupName, Transcode from AddressGroup"
        Me.cboName.ControlObjectDisplayCaption = Nothing
        Me.cboName.EnableEnterSearch = False
        Me.cboName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboName.FormattingEnabled = True
        Me.cboName.GrdView = Nothing
        Me.cboName.HideAsscoiatedControl = True
        Me.cboName.HoverControl = Me.lblHoverControl
        Me.cboName.HoverMessage = "Select The Column Holding The Surname Data Or Locate The Surname Column And Doubl" & _
            "e At It"
        Me.cboName.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.cboName.Location = New System.Drawing.Point(241, 14)
        Me.cboName.Max_Number = 2147483647
        Me.cboName.Min_Number = 1
        Me.cboName.Name = "cboName"
        Me.cboName.NoClearStatus = False
        Me.cboName.Number_Step = 1
        Me.cboName.PopulateControl = Nothing
        Me.cboName.PopulateControlx = Nothing
        Me.cboName.PopulateGridOnClick = False
        Me.cboName.RefreshAfterSave = False
        Me.cboName.RefreshAfterUpdate = False
        Me.cboName.SaveOnPressEnter = False
        Me.cboName.SelectOnly = True
        Me.cboName.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboName.Size = New System.Drawing.Size(103, 22)
        Me.cboName.SQLTag = ""
        Me.cboName.TabIndex = 0
        Me.cboName.Tag = "1"
        Me.cboName.ToolTipBallon = True
        Me.cboName.ToolTipValue = ""
        Me.cboName.UseEnterKey4Tab = False
        Me.cboName.UseFirstAssociatedControl = False
        Me.cboName.ValueErrorMsg = ""
        Me.cboName.ValueIsUnique = False
        '
        'cboMobile
        '
        Me.cboMobile.AllowCaption = False
        Me.cboMobile.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboMobile.Authenticate = False
        Me.cboMobile.AuthenticateMsg = "Required data have not being entered"
        Me.cboMobile.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboMobile.BackColorLostFocused = System.Drawing.Color.White
        Me.cboMobile.BaseField = ""
        Me.cboMobile.BaseSQL4Unique = ""
        Me.cboMobile.BaseSQL4UniqueRestricted = ""
        Me.cboMobile.BaseSQL4UniqueTabbed = False
        Me.cboMobile.CaptionMsg = ""
        Me.cboMobile.ClearItemList = False
        Me.cboMobile.CommandText = "Select GroupName, Transcode from AddressGroup"
        Me.cboMobile.ControlObjectDisplayCaption = Nothing
        Me.cboMobile.EnableEnterSearch = False
        Me.cboMobile.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboMobile.FormattingEnabled = True
        Me.cboMobile.GrdView = Nothing
        Me.cboMobile.HideAsscoiatedControl = True
        Me.cboMobile.HoverControl = Me.lblHoverControl
        Me.cboMobile.HoverMessage = "Select The Column Holding The Mobile Data Or Locate The Mobile Column And Double " & _
            "At It"
        Me.cboMobile.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.cboMobile.Location = New System.Drawing.Point(241, 45)
        Me.cboMobile.Max_Number = 2147483647
        Me.cboMobile.Min_Number = 1
        Me.cboMobile.Name = "cboMobile"
        Me.cboMobile.NoClearStatus = False
        Me.cboMobile.Number_Step = 1
        Me.cboMobile.PopulateControl = Nothing
        Me.cboMobile.PopulateControlx = Nothing
        Me.cboMobile.PopulateGridOnClick = False
        Me.cboMobile.RefreshAfterSave = False
        Me.cboMobile.RefreshAfterUpdate = False
        Me.cboMobile.SaveOnPressEnter = False
        Me.cboMobile.SelectOnly = True
        Me.cboMobile.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboMobile.Size = New System.Drawing.Size(103, 22)
        Me.cboMobile.SQLTag = ""
        Me.cboMobile.TabIndex = 2
        Me.cboMobile.Tag = "1"
        Me.cboMobile.ToolTipBallon = True
        Me.cboMobile.ToolTipValue = ""
        Me.cboMobile.UseEnterKey4Tab = False
        Me.cboMobile.UseFirstAssociatedControl = False
        Me.cboMobile.ValueErrorMsg = ""
        Me.cboMobile.ValueIsUnique = False
        '
        'txtODBCMaxDigit
        '
        Me.txtODBCMaxDigit.AllowCaption = False
        Me.txtODBCMaxDigit.AllowFormating = False
        Me.txtODBCMaxDigit.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtODBCMaxDigit.Authenticate = False
        Me.txtODBCMaxDigit.AuthenticateMsg = "Required data have not being entered"
        Me.txtODBCMaxDigit.AutoSeachSeperator = "///???\\\"
        Me.txtODBCMaxDigit.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtODBCMaxDigit.BackColorLostFocus = System.Drawing.Color.White
        Me.txtODBCMaxDigit.BaseField = ""
        Me.txtODBCMaxDigit.BaseSQL4Unique = ""
        Me.txtODBCMaxDigit.BaseSQL4UniqueRestricted = ""
        Me.txtODBCMaxDigit.BaseSQL4UniqueTabbed = False
        Me.txtODBCMaxDigit.CaptionMsg = ""
        Me.txtODBCMaxDigit.Control2Change = Nothing
        Me.txtODBCMaxDigit.ControlObjectDisplayCaption = Nothing
        Me.txtODBCMaxDigit.ConvertToDisplayWord = Nothing
        Me.txtODBCMaxDigit.Currency = ""
        Me.txtODBCMaxDigit.DecryptPassword = False
        Me.txtODBCMaxDigit.dotSide = ""
        Me.txtODBCMaxDigit.EnableEnterSearch = False
        Me.txtODBCMaxDigit.EncryptPassword = False
        Me.txtODBCMaxDigit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtODBCMaxDigit.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtODBCMaxDigit.FontOnPassword = Nothing
        Me.txtODBCMaxDigit.FontOnUsername = Nothing
        Me.txtODBCMaxDigit.FormatString = "{0:N}"
        Me.txtODBCMaxDigit.GrdView = Nothing
        Me.txtODBCMaxDigit.HoldingFilePath = False
        Me.txtODBCMaxDigit.HoverControl = Me.lblHoverControl
        Me.txtODBCMaxDigit.HoverMessage = "Enter You Maximium Mobile Digit. Zip Code Is Not To Be Included"
        Me.txtODBCMaxDigit.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.txtODBCMaxDigit.Location = New System.Drawing.Point(177, 140)
        Me.txtODBCMaxDigit.Name = "txtODBCMaxDigit"
        Me.txtODBCMaxDigit.NoClearStatus = False
        Me.txtODBCMaxDigit.PasswordCaption = "Enter Password"
        Me.txtODBCMaxDigit.SaveOnPressEnter = False
        Me.txtODBCMaxDigit.SearchAutoComplete = ""
        Me.txtODBCMaxDigit.SearchAutoCompleteAllow = False
        Me.txtODBCMaxDigit.Size = New System.Drawing.Size(40, 22)
        Me.txtODBCMaxDigit.SQLStore = ""
        Me.txtODBCMaxDigit.SQLTag = ""
        Me.txtODBCMaxDigit.TabIndex = 75
        Me.txtODBCMaxDigit.Text = "11"
        Me.txtODBCMaxDigit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtODBCMaxDigit.ToolTipBallon = True
        Me.txtODBCMaxDigit.ToolTipValue = ""
        Me.txtODBCMaxDigit.UndoCurrencyFormat = False
        Me.txtODBCMaxDigit.UseEnterKey4Tab = False
        Me.txtODBCMaxDigit.UsernameCaption = "Enter Username"
        Me.txtODBCMaxDigit.ValueErrorMsg = ""
        Me.txtODBCMaxDigit.ValueIsUnique = False
        '
        'lblReformat1
        '
        Me.lblReformat1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblReformat1.AutoSize = True
        Me.lblReformat1.BackColor = System.Drawing.Color.Transparent
        Me.lblReformat1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReformat1.Location = New System.Drawing.Point(10, 144)
        Me.lblReformat1.Name = "lblReformat1"
        Me.lblReformat1.Size = New System.Drawing.Size(161, 14)
        Me.lblReformat1.TabIndex = 76
        Me.lblReformat1.Text = "Enter Maximum  Mobile Digit"
        '
        'txtODBCZip
        '
        Me.txtODBCZip.AllowCaption = False
        Me.txtODBCZip.AllowFormating = False
        Me.txtODBCZip.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtODBCZip.Authenticate = False
        Me.txtODBCZip.AuthenticateMsg = "Required data have not being entered"
        Me.txtODBCZip.AutoSeachSeperator = "///???\\\"
        Me.txtODBCZip.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtODBCZip.BackColorLostFocus = System.Drawing.Color.White
        Me.txtODBCZip.BaseField = ""
        Me.txtODBCZip.BaseSQL4Unique = ""
        Me.txtODBCZip.BaseSQL4UniqueRestricted = ""
        Me.txtODBCZip.BaseSQL4UniqueTabbed = False
        Me.txtODBCZip.CaptionMsg = ""
        Me.txtODBCZip.Control2Change = Nothing
        Me.txtODBCZip.ControlObjectDisplayCaption = Nothing
        Me.txtODBCZip.ConvertToDisplayWord = Nothing
        Me.txtODBCZip.Currency = ""
        Me.txtODBCZip.DecryptPassword = False
        Me.txtODBCZip.dotSide = ""
        Me.txtODBCZip.EnableEnterSearch = False
        Me.txtODBCZip.EncryptPassword = False
        Me.txtODBCZip.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtODBCZip.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtODBCZip.FontOnPassword = Nothing
        Me.txtODBCZip.FontOnUsername = Nothing
        Me.txtODBCZip.FormatString = "{0:N}"
        Me.txtODBCZip.GrdView = Nothing
        Me.txtODBCZip.HoldingFilePath = False
        Me.txtODBCZip.HoverControl = Me.lblHoverControl
        Me.txtODBCZip.HoverMessage = "Enter Your Country's Zip Code"
        Me.txtODBCZip.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.txtODBCZip.Location = New System.Drawing.Point(318, 140)
        Me.txtODBCZip.Name = "txtODBCZip"
        Me.txtODBCZip.NoClearStatus = False
        Me.txtODBCZip.PasswordCaption = "Enter Password"
        Me.txtODBCZip.SaveOnPressEnter = False
        Me.txtODBCZip.SearchAutoComplete = ""
        Me.txtODBCZip.SearchAutoCompleteAllow = False
        Me.txtODBCZip.Size = New System.Drawing.Size(40, 22)
        Me.txtODBCZip.SQLStore = ""
        Me.txtODBCZip.SQLTag = ""
        Me.txtODBCZip.TabIndex = 77
        Me.txtODBCZip.Text = "234"
        Me.txtODBCZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtODBCZip.ToolTipBallon = True
        Me.txtODBCZip.ToolTipValue = ""
        Me.txtODBCZip.UndoCurrencyFormat = False
        Me.txtODBCZip.UseEnterKey4Tab = False
        Me.txtODBCZip.UsernameCaption = "Enter Username"
        Me.txtODBCZip.ValueErrorMsg = ""
        Me.txtODBCZip.ValueIsUnique = False
        '
        'lblReformat
        '
        Me.lblReformat.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblReformat.AutoSize = True
        Me.lblReformat.BackColor = System.Drawing.Color.Transparent
        Me.lblReformat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReformat.Location = New System.Drawing.Point(223, 144)
        Me.lblReformat.Name = "lblReformat"
        Me.lblReformat.Size = New System.Drawing.Size(89, 14)
        Me.lblReformat.TabIndex = 78
        Me.lblReformat.Text = "Enter Zip Code"
        '
        'chkNoFormat
        '
        Me.chkNoFormat.ActionControl = Nothing
        Me.chkNoFormat.ActionControl1 = Nothing
        Me.chkNoFormat.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkNoFormat.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkNoFormat.AutoSize = True
        Me.chkNoFormat.BackColor = System.Drawing.Color.Transparent
        Me.chkNoFormat.Checked = True
        Me.chkNoFormat.CheckedLabel = ""
        Me.chkNoFormat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNoFormat.Control2Enable1 = Nothing
        Me.chkNoFormat.Control2Enable2 = Nothing
        Me.chkNoFormat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoFormat.ForRadionNCheckBox = False
        Me.chkNoFormat.HoverControl = Me.lblHoverControl
        Me.chkNoFormat.HoverMessage = "Reformats The Selected Mobile Numbers By Adding The Entered Zip Code To All the N" & _
            "umbers"
        Me.chkNoFormat.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.chkNoFormat.Location = New System.Drawing.Point(364, 144)
        Me.chkNoFormat.Name = "chkNoFormat"
        Me.chkNoFormat.NoClearStatus = False
        Me.chkNoFormat.SetOnCheckedControl1 = Nothing
        Me.chkNoFormat.SetOnCheckedControl2 = Nothing
        Me.chkNoFormat.SetOnCheckedTextValue = ""
        Me.chkNoFormat.SetOnUnCheckedControl1 = Nothing
        Me.chkNoFormat.SetOnUnCheckedControl2 = Nothing
        Me.chkNoFormat.SetOnUnCheckedTextValue = ""
        Me.chkNoFormat.Size = New System.Drawing.Size(120, 18)
        Me.chkNoFormat.TabIndex = 97
        Me.chkNoFormat.Text = "Re-Format Mobile"
        Me.chkNoFormat.ToolTipBallon = True
        Me.chkNoFormat.ToolTipValue = ""
        Me.chkNoFormat.UnCheckedLabel = ""
        Me.chkNoFormat.UseEnterKey4Tab = False
        Me.chkNoFormat.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(9, 110)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(218, 14)
        Me.Label12.TabIndex = 104
        Me.Label12.Text = "Select Column Containing Group Name"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(358, 107)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(222, 14)
        Me.Label11.TabIndex = 105
        Me.Label11.Text = "Select Column Containing Date Of Birth"
        '
        'cboGN
        '
        Me.cboGN.AllowCaption = False
        Me.cboGN.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboGN.Authenticate = False
        Me.cboGN.AuthenticateMsg = "Required data have not being entered"
        Me.cboGN.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboGN.BackColorLostFocused = System.Drawing.Color.White
        Me.cboGN.BaseField = ""
        Me.cboGN.BaseSQL4Unique = ""
        Me.cboGN.BaseSQL4UniqueRestricted = ""
        Me.cboGN.BaseSQL4UniqueTabbed = False
        Me.cboGN.CaptionMsg = ""
        Me.cboGN.ClearItemList = False
        Me.cboGN.CommandText = "Select GroupName, Transcode from AddressGroup"
        Me.cboGN.ControlObjectDisplayCaption = Nothing
        Me.cboGN.EnableEnterSearch = False
        Me.cboGN.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboGN.FormattingEnabled = True
        Me.cboGN.GrdView = Nothing
        Me.cboGN.HideAsscoiatedControl = True
        Me.cboGN.HoverControl = Me.lblHoverControl
        Me.cboGN.HoverMessage = "Select The Column Holding The Groupname Data Or Locate The Groupname Column And Do" & _
            "uble At It"
        Me.cboGN.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.cboGN.Location = New System.Drawing.Point(241, 104)
        Me.cboGN.Max_Number = 2147483647
        Me.cboGN.Min_Number = 1
        Me.cboGN.Name = "cboGN"
        Me.cboGN.NoClearStatus = False
        Me.cboGN.Number_Step = 1
        Me.cboGN.PopulateControl = Nothing
        Me.cboGN.PopulateControlx = Nothing
        Me.cboGN.PopulateGridOnClick = False
        Me.cboGN.RefreshAfterSave = False
        Me.cboGN.RefreshAfterUpdate = False
        Me.cboGN.SaveOnPressEnter = False
        Me.cboGN.SelectOnly = True
        Me.cboGN.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboGN.Size = New System.Drawing.Size(103, 22)
        Me.cboGN.SQLTag = ""
        Me.cboGN.TabIndex = 98
        Me.cboGN.Tag = "1"
        Me.cboGN.ToolTipBallon = True
        Me.cboGN.ToolTipValue = ""
        Me.cboGN.UseEnterKey4Tab = False
        Me.cboGN.UseFirstAssociatedControl = False
        Me.cboGN.ValueErrorMsg = ""
        Me.cboGN.ValueIsUnique = False
        '
        'chkSplit
        '
        Me.chkSplit.ActionControl = Nothing
        Me.chkSplit.ActionControl1 = Nothing
        Me.chkSplit.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkSplit.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkSplit.AutoSize = True
        Me.chkSplit.BackColor = System.Drawing.Color.Transparent
        Me.chkSplit.Checked = True
        Me.chkSplit.CheckedLabel = ""
        Me.chkSplit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSplit.Control2Enable1 = Nothing
        Me.chkSplit.Control2Enable2 = Nothing
        Me.chkSplit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSplit.ForRadionNCheckBox = False
        Me.chkSplit.HoverControl = Me.lblHoverControl
        Me.chkSplit.HoverMessage = "If Checked The System Splits Mobile Numbers Seperated With Commas"
        Me.chkSplit.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.chkSplit.Location = New System.Drawing.Point(587, 144)
        Me.chkSplit.Name = "chkSplit"
        Me.chkSplit.NoClearStatus = False
        Me.chkSplit.SetOnCheckedControl1 = Nothing
        Me.chkSplit.SetOnCheckedControl2 = Nothing
        Me.chkSplit.SetOnCheckedTextValue = ""
        Me.chkSplit.SetOnUnCheckedControl1 = Nothing
        Me.chkSplit.SetOnUnCheckedControl2 = Nothing
        Me.chkSplit.SetOnUnCheckedTextValue = ""
        Me.chkSplit.Size = New System.Drawing.Size(115, 18)
        Me.chkSplit.TabIndex = 122
        Me.chkSplit.Text = "Split Mobile Nos."
        Me.chkSplit.ToolTipBallon = True
        Me.chkSplit.ToolTipValue = ""
        Me.chkSplit.UnCheckedLabel = ""
        Me.chkSplit.UseEnterKey4Tab = False
        Me.chkSplit.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkStatus)
        Me.GroupBox1.Controls.Add(Me.chkSplit)
        Me.GroupBox1.Controls.Add(Me.cboDOB)
        Me.GroupBox1.Controls.Add(Me.cboGN)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.chkNoFormat)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtRemove)
        Me.GroupBox1.Controls.Add(Me.lblReformat)
        Me.GroupBox1.Controls.Add(Me.txtODBCZip)
        Me.GroupBox1.Controls.Add(Me.lblReformat1)
        Me.GroupBox1.Controls.Add(Me.txtODBCMaxDigit)
        Me.GroupBox1.Controls.Add(Me.cboEmail)
        Me.GroupBox1.Controls.Add(Me.cboMobile)
        Me.GroupBox1.Controls.Add(Me.CboGNote)
        Me.GroupBox1.Controls.Add(Me.cboOthernames)
        Me.GroupBox1.Controls.Add(Me.cboName)
        Me.GroupBox1.Controls.Add(Me.NorvinixButton4)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cboDGN)
        Me.GroupBox1.Location = New System.Drawing.Point(27, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(706, 217)
        Me.GroupBox1.TabIndex = 123
        Me.GroupBox1.TabStop = False
        '
        'chkStatus
        '
        Me.chkStatus.ActionControl = Nothing
        Me.chkStatus.ActionControl1 = Nothing
        Me.chkStatus.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkStatus.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkStatus.AutoSize = True
        Me.chkStatus.BackColor = System.Drawing.Color.Transparent
        Me.chkStatus.CheckedLabel = "Private Group"
        Me.chkStatus.Control2Enable1 = Nothing
        Me.chkStatus.Control2Enable2 = Nothing
        Me.chkStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStatus.ForRadionNCheckBox = False
        Me.chkStatus.HoverControl = Me.lblHoverControl
        Me.chkStatus.HoverMessage = "This Makes Groups Created From This Zone Either Public Or Private."
        Me.chkStatus.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.chkStatus.Location = New System.Drawing.Point(486, 144)
        Me.chkStatus.Name = "chkStatus"
        Me.chkStatus.NoClearStatus = False
        Me.chkStatus.SetOnCheckedControl1 = Nothing
        Me.chkStatus.SetOnCheckedControl2 = Nothing
        Me.chkStatus.SetOnCheckedTextValue = ""
        Me.chkStatus.SetOnUnCheckedControl1 = Nothing
        Me.chkStatus.SetOnUnCheckedControl2 = Nothing
        Me.chkStatus.SetOnUnCheckedTextValue = ""
        Me.chkStatus.Size = New System.Drawing.Size(94, 18)
        Me.chkStatus.TabIndex = 123
        Me.chkStatus.Text = "Public Group"
        Me.chkStatus.ToolTipBallon = True
        Me.chkStatus.ToolTipValue = ""
        Me.chkStatus.UnCheckedLabel = "Public Group"
        Me.chkStatus.UseEnterKey4Tab = False
        Me.chkStatus.UseVisualStyleBackColor = True
        '
        'txtRemove
        '
        Me.txtRemove.AllowCaption = False
        Me.txtRemove.AllowFormating = False
        Me.txtRemove.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtRemove.Authenticate = False
        Me.txtRemove.AuthenticateMsg = "Required data have not being entered"
        Me.txtRemove.AutoSeachSeperator = "///???\\\"
        Me.txtRemove.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtRemove.BackColorLostFocus = System.Drawing.Color.White
        Me.txtRemove.BaseField = ""
        Me.txtRemove.BaseSQL4Unique = ""
        Me.txtRemove.BaseSQL4UniqueRestricted = ""
        Me.txtRemove.BaseSQL4UniqueTabbed = False
        Me.txtRemove.CaptionMsg = ""
        Me.txtRemove.Control2Change = Nothing
        Me.txtRemove.ControlObjectDisplayCaption = Nothing
        Me.txtRemove.ConvertToDisplayWord = Nothing
        Me.txtRemove.Currency = ""
        Me.txtRemove.DecryptPassword = False
        Me.txtRemove.dotSide = ""
        Me.txtRemove.EnableEnterSearch = False
        Me.txtRemove.EncryptPassword = False
        Me.txtRemove.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemove.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemove.FontOnPassword = Nothing
        Me.txtRemove.FontOnUsername = Nothing
        Me.txtRemove.FormatString = "{0:N}"
        Me.txtRemove.GrdView = Nothing
        Me.txtRemove.HoldingFilePath = False
        Me.txtRemove.HoverControl = Nothing
        Me.txtRemove.HoverMessage = "Enter Your Country's Zip Code"
        Me.txtRemove.HoverMessageLeave = "Double Click The Grid To Select Coresponding Column Holding The Respective/Expec" & _
            "ted Fields"
        Me.txtRemove.Location = New System.Drawing.Point(113, 189)
        Me.txtRemove.Name = "txtRemove"
        Me.txtRemove.NoClearStatus = False
        Me.txtRemove.PasswordCaption = "Enter Password"
        Me.txtRemove.SaveOnPressEnter = False
        Me.txtRemove.SearchAutoComplete = ""
        Me.txtRemove.SearchAutoCompleteAllow = False
        Me.txtRemove.Size = New System.Drawing.Size(169, 22)
        Me.txtRemove.SQLStore = ""
        Me.txtRemove.SQLTag = ""
        Me.txtRemove.TabIndex = 77
        Me.txtRemove.ToolTipBallon = True
        Me.txtRemove.ToolTipValue = ""
        Me.txtRemove.UndoCurrencyFormat = False
        Me.txtRemove.UseEnterKey4Tab = False
        Me.txtRemove.UsernameCaption = "Enter Username"
        Me.txtRemove.ValueErrorMsg = ""
        Me.txtRemove.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(113, 172)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 14)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Enter Rejected Zip Codes"
        '
        'Import_To_Address_Book
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Export_2_Add._Book"
        Me.ClientSize = New System.Drawing.Size(758, 583)
        Me.Controls.Add(Me.lblHoverControl)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtGroupID)
        Me.Controls.Add(Me.grdAddress)
        Me.Name = "Import_To_Address_Book"
        Me.Text = "Export To Address Book"
        CType(Me.grdAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdAddress As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents NorvinixButton4 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents CboGNote As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents cboOthernames As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents cboEmail As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents txtGroupID As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents cboDOB As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSplit As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents cboGN As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkNoFormat As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents lblReformat As System.Windows.Forms.Label
    Friend WithEvents txtODBCZip As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents lblReformat1 As System.Windows.Forms.Label
    Friend WithEvents txtODBCMaxDigit As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents cboMobile As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents cboName As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents btnSave As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboDGN As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents lblHoverControl As System.Windows.Forms.Label
    Friend WithEvents chkStatus As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtRemove As SMS_Blast_Tool_8._0.NorvinixTextBox
End Class
