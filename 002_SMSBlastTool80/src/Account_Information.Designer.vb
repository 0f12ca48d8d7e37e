<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Account_Information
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Account_Information))
        Me.lblACCDetail = New System.Windows.Forms.Label()
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView()
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCalculate = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.cboPriceTab = New System.Windows.Forms.ComboBox()
        Me.CboQty = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCalculate = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtSMSAmt = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnSMSAmt = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblWait = New SMS_Blast_Tool_8._0.PleaseWait()
        Me.btnCurrency = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblBankD = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.timerSendA = New System.Windows.Forms.Timer(Me.components)
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWait, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblACCDetail
        '
        Me.lblACCDetail.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblACCDetail.BackColor = System.Drawing.Color.Transparent
        Me.lblACCDetail.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblACCDetail.ForeColor = System.Drawing.Color.Black
        Me.lblACCDetail.Location = New System.Drawing.Point(120, 4)
        Me.lblACCDetail.Name = "lblACCDetail"
        Me.lblACCDetail.Size = New System.Drawing.Size(571, 22)
        Me.lblACCDetail.TabIndex = 0
        Me.lblACCDetail.Text = "Account Balance::"
        Me.lblACCDetail.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeColumns = False
        Me.grd.AllowUserToResizeRows = False
        Me.grd.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grd.AutoNumberFirstRows = False
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.White
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = ""
        Me.grd.Column2HideOption = False
        Me.grd.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.DarkSeaGreen
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Tomato
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Qty, Me.Price})
        Me.grd.CommandText = ""
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd.DefaultCellStyle = DataGridViewCellStyle2
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.FillControl = False
        Me.grd.FillGridColorHeader = System.Drawing.Color.DarkGray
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
        Me.grd.Location = New System.Drawing.Point(12, 34)
        Me.grd.LocationOfPageNo = 36
        Me.grd.MultiSelect = False
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.ReadOnly = True
        Me.grd.RecieptFormat = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grd.RowHeadersVisible = False
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(460, 305)
        Me.grd.Start = False
        Me.grd.TabIndex = 1
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'Qty
        '
        Me.Qty.HeaderText = "SMS Range"
        Me.Qty.Name = "Qty"
        Me.Qty.ReadOnly = True
        Me.Qty.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Qty.Width = 295
        '
        'Price
        '
        Me.Price.HeaderText = "Price Per SMS"
        Me.Price.Name = "Price"
        Me.Price.ReadOnly = True
        Me.Price.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Price.Width = 160
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Price Tab"
        '
        'btnCalculate
        '
        Me.btnCalculate.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnCalculate.AutoNumberGrid = True
        Me.btnCalculate.BackgroundImage = CType(resources.GetObject("btnCalculate.BackgroundImage"), System.Drawing.Image)
        Me.btnCalculate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCalculate.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnCalculate.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnCalculate.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnCalculate.CanGenerate = False
        Me.btnCalculate.ClearAfterSaving = True
        Me.btnCalculate.CommandText = ""
        Me.btnCalculate.ControlCaption = "&Save Record"
        Me.btnCalculate.DeleteSQL = ""
        Me.btnCalculate.DeleteSQLClauseControl = Nothing
        Me.btnCalculate.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnCalculate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ForeColor = System.Drawing.Color.White
        Me.btnCalculate.frmContainingFunction = Nothing
        Me.btnCalculate.GenSQLUsingTable = ""
        Me.btnCalculate.GrdView = Nothing
        Me.btnCalculate.HistoryBook = ""
        Me.btnCalculate.HoverControl = Nothing
        Me.btnCalculate.HoverImage = Nothing
        Me.btnCalculate.HoverMessage = "Hit To Save/Update Record"
        Me.btnCalculate.HoverMessageLeave = ""
        Me.btnCalculate.InsertOrUpdate = True
        Me.btnCalculate.LeaveImage = Nothing
        Me.btnCalculate.Location = New System.Drawing.Point(6, 40)
        Me.btnCalculate.Method2InvokeAfterDelete = ""
        Me.btnCalculate.Method2InvokeAfterInsert = "Print_Report"
        Me.btnCalculate.Method2InvokeAfterUpdate = ""
        Me.btnCalculate.Method2InvokeOnDelete = ""
        Me.btnCalculate.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnCalculate.Method2InvokeOnUpdate = ""
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.ProcessStatus = ""
        Me.btnCalculate.ReLoadData = True
        Me.btnCalculate.SetButton2Standard = True
        Me.btnCalculate.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnCalculate.ShowGridFillStatus = False
        Me.btnCalculate.Size = New System.Drawing.Size(135, 36)
        Me.btnCalculate.SQL4DataManipulation = Nothing
        Me.btnCalculate.TabIndex = 4
        Me.btnCalculate.TableName = ""
        Me.btnCalculate.TestB4InsertSQL = False
        Me.btnCalculate.Text = "Calculate Price"
        Me.btnCalculate.ToolTipBallon = True
        Me.btnCalculate.ToolTipValue = ""
        Me.btnCalculate.UpdateCaption = "&Update Record"
        Me.btnCalculate.UserWhereClauseFromGrid4Delete = False
        Me.btnCalculate.UseVisualStyleBackColor = True
        Me.btnCalculate.WhereClause4Update = ""
        '
        'cboPriceTab
        '
        Me.cboPriceTab.FormattingEnabled = True
        Me.cboPriceTab.Location = New System.Drawing.Point(924, 341)
        Me.cboPriceTab.Name = "cboPriceTab"
        Me.cboPriceTab.Size = New System.Drawing.Size(135, 23)
        Me.cboPriceTab.TabIndex = 6
        Me.cboPriceTab.Visible = False
        '
        'CboQty
        '
        Me.CboQty.FormattingEnabled = True
        Me.CboQty.Location = New System.Drawing.Point(924, 256)
        Me.CboQty.Name = "CboQty"
        Me.CboQty.Size = New System.Drawing.Size(132, 23)
        Me.CboQty.TabIndex = 9
        Me.CboQty.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 342)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 19)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Payment Details"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(7, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 14)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Enter Qty of sms"
        '
        'txtCalculate
        '
        Me.txtCalculate.AllowCaption = False
        Me.txtCalculate.AllowFormating = False
        Me.txtCalculate.Authenticate = False
        Me.txtCalculate.AuthenticateMsg = "Required data have not being entered"
        Me.txtCalculate.AutoSeachSeperator = "///???\\\"
        Me.txtCalculate.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtCalculate.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCalculate.BaseField = ""
        Me.txtCalculate.BaseSQL4Unique = ""
        Me.txtCalculate.BaseSQL4UniqueRestricted = ""
        Me.txtCalculate.BaseSQL4UniqueTabbed = False
        Me.txtCalculate.CaptionMsg = ""
        Me.txtCalculate.Control2Change = Nothing
        Me.txtCalculate.ControlObjectDisplayCaption = Nothing
        Me.txtCalculate.ConvertToDisplayWord = Nothing
        Me.txtCalculate.Currency = ""
        Me.txtCalculate.DecryptPassword = False
        Me.txtCalculate.dotSide = ""
        Me.txtCalculate.EnableEnterSearch = False
        Me.txtCalculate.EncryptPassword = False
        Me.txtCalculate.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalculate.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCalculate.FontOnPassword = Nothing
        Me.txtCalculate.FontOnUsername = Nothing
        Me.txtCalculate.FormatString = "{0:N}"
        Me.txtCalculate.GrdView = Nothing
        Me.txtCalculate.HoldingFilePath = False
        Me.txtCalculate.HoverControl = Nothing
        Me.txtCalculate.HoverMessage = ""
        Me.txtCalculate.HoverMessageLeave = ""
        Me.txtCalculate.Location = New System.Drawing.Point(117, 12)
        Me.txtCalculate.Name = "txtCalculate"
        Me.txtCalculate.NoClearStatus = False
        Me.txtCalculate.PasswordCaption = "Enter Password"
        Me.txtCalculate.SaveOnPressEnter = False
        Me.txtCalculate.SearchAutoComplete = ""
        Me.txtCalculate.SearchAutoCompleteAllow = False
        Me.txtCalculate.Size = New System.Drawing.Size(96, 20)
        Me.txtCalculate.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCalculate.SQLStore = ""
        Me.txtCalculate.SQLTag = ""
        Me.txtCalculate.TabIndex = 12
        Me.txtCalculate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCalculate.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCalculate.ToolTipBallon = True
        Me.txtCalculate.ToolTipValue = ""
        Me.txtCalculate.UndoCurrencyFormat = False
        Me.txtCalculate.UseEnterKey4Tab = False
        Me.txtCalculate.UsernameCaption = "Enter Username"
        Me.txtCalculate.ValueErrorMsg = ""
        Me.txtCalculate.ValueIsUnique = False
        '
        'txtSMSAmt
        '
        Me.txtSMSAmt.AllowCaption = False
        Me.txtSMSAmt.AllowFormating = False
        Me.txtSMSAmt.Authenticate = False
        Me.txtSMSAmt.AuthenticateMsg = "Required data have not being entered"
        Me.txtSMSAmt.AutoSeachSeperator = "///???\\\"
        Me.txtSMSAmt.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSMSAmt.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSMSAmt.BaseField = ""
        Me.txtSMSAmt.BaseSQL4Unique = ""
        Me.txtSMSAmt.BaseSQL4UniqueRestricted = ""
        Me.txtSMSAmt.BaseSQL4UniqueTabbed = False
        Me.txtSMSAmt.CaptionMsg = ""
        Me.txtSMSAmt.Control2Change = Nothing
        Me.txtSMSAmt.ControlObjectDisplayCaption = Nothing
        Me.txtSMSAmt.ConvertToDisplayWord = Nothing
        Me.txtSMSAmt.Currency = ""
        Me.txtSMSAmt.DecryptPassword = False
        Me.txtSMSAmt.dotSide = ""
        Me.txtSMSAmt.EnableEnterSearch = False
        Me.txtSMSAmt.EncryptPassword = False
        Me.txtSMSAmt.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSMSAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMSAmt.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSMSAmt.FontOnPassword = Nothing
        Me.txtSMSAmt.FontOnUsername = Nothing
        Me.txtSMSAmt.FormatString = "{0:N}"
        Me.txtSMSAmt.GrdView = Nothing
        Me.txtSMSAmt.HoldingFilePath = False
        Me.txtSMSAmt.HoverControl = Nothing
        Me.txtSMSAmt.HoverMessage = ""
        Me.txtSMSAmt.HoverMessageLeave = ""
        Me.txtSMSAmt.Location = New System.Drawing.Point(111, 88)
        Me.txtSMSAmt.Name = "txtSMSAmt"
        Me.txtSMSAmt.NoClearStatus = False
        Me.txtSMSAmt.PasswordCaption = "Enter Password"
        Me.txtSMSAmt.SaveOnPressEnter = False
        Me.txtSMSAmt.SearchAutoComplete = ""
        Me.txtSMSAmt.SearchAutoCompleteAllow = False
        Me.txtSMSAmt.Size = New System.Drawing.Size(102, 20)
        Me.txtSMSAmt.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSMSAmt.SQLStore = ""
        Me.txtSMSAmt.SQLTag = ""
        Me.txtSMSAmt.TabIndex = 15
        Me.txtSMSAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSMSAmt.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSMSAmt.ToolTipBallon = True
        Me.txtSMSAmt.ToolTipValue = ""
        Me.txtSMSAmt.UndoCurrencyFormat = False
        Me.txtSMSAmt.UseEnterKey4Tab = False
        Me.txtSMSAmt.UsernameCaption = "Enter Username"
        Me.txtSMSAmt.ValueErrorMsg = ""
        Me.txtSMSAmt.ValueIsUnique = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(7, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 14)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Enter Amount "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSMSAmt
        '
        Me.btnSMSAmt.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSMSAmt.AutoNumberGrid = True
        Me.btnSMSAmt.BackgroundImage = CType(resources.GetObject("btnSMSAmt.BackgroundImage"), System.Drawing.Image)
        Me.btnSMSAmt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSMSAmt.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSMSAmt.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSMSAmt.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSMSAmt.CanGenerate = False
        Me.btnSMSAmt.ClearAfterSaving = True
        Me.btnSMSAmt.CommandText = ""
        Me.btnSMSAmt.ControlCaption = "&Save Record"
        Me.btnSMSAmt.DeleteSQL = ""
        Me.btnSMSAmt.DeleteSQLClauseControl = Nothing
        Me.btnSMSAmt.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSMSAmt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSMSAmt.ForeColor = System.Drawing.Color.White
        Me.btnSMSAmt.frmContainingFunction = Nothing
        Me.btnSMSAmt.GenSQLUsingTable = ""
        Me.btnSMSAmt.GrdView = Nothing
        Me.btnSMSAmt.HistoryBook = ""
        Me.btnSMSAmt.HoverControl = Nothing
        Me.btnSMSAmt.HoverImage = Nothing
        Me.btnSMSAmt.HoverMessage = "Hit To Save/Update Record"
        Me.btnSMSAmt.HoverMessageLeave = ""
        Me.btnSMSAmt.InsertOrUpdate = True
        Me.btnSMSAmt.LeaveImage = Nothing
        Me.btnSMSAmt.Location = New System.Drawing.Point(6, 116)
        Me.btnSMSAmt.Method2InvokeAfterDelete = ""
        Me.btnSMSAmt.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSMSAmt.Method2InvokeAfterUpdate = ""
        Me.btnSMSAmt.Method2InvokeOnDelete = ""
        Me.btnSMSAmt.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSMSAmt.Method2InvokeOnUpdate = ""
        Me.btnSMSAmt.Name = "btnSMSAmt"
        Me.btnSMSAmt.ProcessStatus = ""
        Me.btnSMSAmt.ReLoadData = True
        Me.btnSMSAmt.SetButton2Standard = True
        Me.btnSMSAmt.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSMSAmt.ShowGridFillStatus = False
        Me.btnSMSAmt.Size = New System.Drawing.Size(135, 36)
        Me.btnSMSAmt.SQL4DataManipulation = Nothing
        Me.btnSMSAmt.TabIndex = 13
        Me.btnSMSAmt.TableName = ""
        Me.btnSMSAmt.TestB4InsertSQL = False
        Me.btnSMSAmt.Text = "Calculate Qty"
        Me.btnSMSAmt.ToolTipBallon = True
        Me.btnSMSAmt.ToolTipValue = ""
        Me.btnSMSAmt.UpdateCaption = "&Update Record"
        Me.btnSMSAmt.UserWhereClauseFromGrid4Delete = False
        Me.btnSMSAmt.UseVisualStyleBackColor = True
        Me.btnSMSAmt.WhereClause4Update = ""
        '
        'lblResult
        '
        Me.lblResult.BackColor = System.Drawing.Color.Transparent
        Me.lblResult.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.Black
        Me.lblResult.Location = New System.Drawing.Point(8, 171)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(204, 93)
        Me.lblResult.TabIndex = 16
        Me.lblResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWait
        '
        Me.lblWait.BackColor = System.Drawing.Color.Transparent
        Me.lblWait.LabelBackColor = System.Drawing.Color.Transparent
        Me.lblWait.Labelfont = New System.Drawing.Font("Tahoma", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Pixel)
        Me.lblWait.LabelForeColor = System.Drawing.Color.Red
        Me.lblWait.LabelName = "Please wait...."
        Me.lblWait.Location = New System.Drawing.Point(157, 116)
        Me.lblWait.Name = "lblWait"
        Me.lblWait.ShowEngine = False
        Me.lblWait.Size = New System.Drawing.Size(146, 29)
        Me.lblWait.Start = False
        Me.lblWait.TabIndex = 17
        Me.lblWait.TabStop = False
        '
        'btnCurrency
        '
        Me.btnCurrency.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnCurrency.AutoNumberGrid = True
        Me.btnCurrency.BackgroundImage = CType(resources.GetObject("btnCurrency.BackgroundImage"), System.Drawing.Image)
        Me.btnCurrency.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCurrency.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnCurrency.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnCurrency.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnCurrency.CanGenerate = False
        Me.btnCurrency.ClearAfterSaving = True
        Me.btnCurrency.CommandText = ""
        Me.btnCurrency.ControlCaption = "&Save Record"
        Me.btnCurrency.DeleteSQL = ""
        Me.btnCurrency.DeleteSQLClauseControl = Nothing
        Me.btnCurrency.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnCurrency.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCurrency.ForeColor = System.Drawing.Color.White
        Me.btnCurrency.frmContainingFunction = Nothing
        Me.btnCurrency.GenSQLUsingTable = ""
        Me.btnCurrency.GrdView = Nothing
        Me.btnCurrency.HistoryBook = ""
        Me.btnCurrency.HoverControl = Nothing
        Me.btnCurrency.HoverImage = Nothing
        Me.btnCurrency.HoverMessage = "Hit To Save/Update Record"
        Me.btnCurrency.HoverMessageLeave = ""
        Me.btnCurrency.InsertOrUpdate = True
        Me.btnCurrency.LeaveImage = Nothing
        Me.btnCurrency.Location = New System.Drawing.Point(10, 273)
        Me.btnCurrency.Method2InvokeAfterDelete = ""
        Me.btnCurrency.Method2InvokeAfterInsert = "Print_Report"
        Me.btnCurrency.Method2InvokeAfterUpdate = ""
        Me.btnCurrency.Method2InvokeOnDelete = ""
        Me.btnCurrency.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnCurrency.Method2InvokeOnUpdate = ""
        Me.btnCurrency.Name = "btnCurrency"
        Me.btnCurrency.ProcessStatus = ""
        Me.btnCurrency.ReLoadData = True
        Me.btnCurrency.SetButton2Standard = True
        Me.btnCurrency.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnCurrency.ShowGridFillStatus = False
        Me.btnCurrency.Size = New System.Drawing.Size(203, 36)
        Me.btnCurrency.SQL4DataManipulation = Nothing
        Me.btnCurrency.TabIndex = 18
        Me.btnCurrency.TableName = ""
        Me.btnCurrency.TestB4InsertSQL = False
        Me.btnCurrency.Text = "Currency Converter"
        Me.btnCurrency.ToolTipBallon = True
        Me.btnCurrency.ToolTipValue = ""
        Me.btnCurrency.UpdateCaption = "&Update Record"
        Me.btnCurrency.UserWhereClauseFromGrid4Delete = False
        Me.btnCurrency.UseVisualStyleBackColor = True
        Me.btnCurrency.WhereClause4Update = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lblWait)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.btnCurrency)
        Me.GroupBox1.Controls.Add(Me.btnCalculate)
        Me.GroupBox1.Controls.Add(Me.txtCalculate)
        Me.GroupBox1.Controls.Add(Me.lblResult)
        Me.GroupBox1.Controls.Add(Me.btnSMSAmt)
        Me.GroupBox1.Controls.Add(Me.txtSMSAmt)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(478, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(221, 334)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        '
        'lblBankD
        '
        Me.lblBankD.AllowCaption = False
        Me.lblBankD.AllowFormating = False
        Me.lblBankD.Authenticate = False
        Me.lblBankD.AuthenticateMsg = "Required data have not being entered"
        Me.lblBankD.AutoSeachSeperator = "///???\\\"
        Me.lblBankD.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBankD.BackColorGotFocus = System.Drawing.Color.White
        Me.lblBankD.BackColorLostFocus = System.Drawing.Color.WhiteSmoke
        Me.lblBankD.BaseField = ""
        Me.lblBankD.BaseSQL4Unique = ""
        Me.lblBankD.BaseSQL4UniqueRestricted = ""
        Me.lblBankD.BaseSQL4UniqueTabbed = False
        Me.lblBankD.CaptionMsg = ""
        Me.lblBankD.Control2Change = Nothing
        Me.lblBankD.ControlObjectDisplayCaption = Nothing
        Me.lblBankD.ConvertToDisplayWord = Nothing
        Me.lblBankD.Currency = ""
        Me.lblBankD.DecryptPassword = False
        Me.lblBankD.dotSide = ""
        Me.lblBankD.EnableEnterSearch = False
        Me.lblBankD.EncryptPassword = False
        Me.lblBankD.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.lblBankD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBankD.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBankD.FontOnPassword = Nothing
        Me.lblBankD.FontOnUsername = Nothing
        Me.lblBankD.FormatString = "{0:N}"
        Me.lblBankD.GrdView = Nothing
        Me.lblBankD.HoldingFilePath = False
        Me.lblBankD.HoverControl = Nothing
        Me.lblBankD.HoverMessage = ""
        Me.lblBankD.HoverMessageLeave = ""
        Me.lblBankD.Location = New System.Drawing.Point(12, 366)
        Me.lblBankD.Multiline = True
        Me.lblBankD.Name = "lblBankD"
        Me.lblBankD.NoClearStatus = False
        Me.lblBankD.PasswordCaption = "Enter Password"
        Me.lblBankD.ReadOnly = True
        Me.lblBankD.SaveOnPressEnter = False
        Me.lblBankD.SearchAutoComplete = ""
        Me.lblBankD.SearchAutoCompleteAllow = False
        Me.lblBankD.Size = New System.Drawing.Size(687, 216)
        Me.lblBankD.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.lblBankD.SQLStore = ""
        Me.lblBankD.SQLTag = ""
        Me.lblBankD.TabIndex = 20
        Me.lblBankD.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.lblBankD.ToolTipBallon = True
        Me.lblBankD.ToolTipValue = ""
        Me.lblBankD.UndoCurrencyFormat = False
        Me.lblBankD.UseEnterKey4Tab = False
        Me.lblBankD.UsernameCaption = "Enter Username"
        Me.lblBankD.ValueErrorMsg = ""
        Me.lblBankD.ValueIsUnique = False
        '
        'timerSendA
        '
        Me.timerSendA.Enabled = True
        '
        'Account_Information
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Account_Details"
        Me.ClientSize = New System.Drawing.Size(711, 596)
        Me.Controls.Add(Me.lblBankD)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboPriceTab)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.lblACCDetail)
        Me.Controls.Add(Me.CboQty)
        Me.Name = "Account_Information"
        Me.Text = "Account Info"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWait, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblACCDetail As System.Windows.Forms.Label
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents cboPriceTab As System.Windows.Forms.ComboBox
    Friend WithEvents CboQty As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCalculate As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtSMSAmt As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnSMSAmt As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents lblWait As SMS_Blast_Tool_8._0.PleaseWait
    Friend WithEvents btnCurrency As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblBankD As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents timerSendA As System.Windows.Forms.Timer
End Class
