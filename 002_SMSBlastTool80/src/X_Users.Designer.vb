<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class X_Users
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(X_Users))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkNoAutoFill = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.RadioMaxSms = New SMS_Blast_Tool_8._0.NorvinixRadioButton()
        Me.NorvinixRadioButton2 = New SMS_Blast_Tool_8._0.NorvinixRadioButton()
        Me.txtSmsQty = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtFreq = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView()
        Me.btnSave = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.txtUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.txtPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtSysID = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixCheckBox2 = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.txtUserID = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.btnShowGroup = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.txtGroupID = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cboClass = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboWaitInMin = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NorvinixCheckBox1 = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.chkUserEnabled = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.chkSMS = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NorvinixTextBox6 = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixTextBox7 = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixTextBox1 = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.NorvinixTextBox8 = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NorvinixTextBox4 = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.btnDelete = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.NorvinixButton3 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.GroupBox4.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox4.Controls.Add(Me.chkNoAutoFill)
        Me.GroupBox4.Controls.Add(Me.RadioMaxSms)
        Me.GroupBox4.Controls.Add(Me.NorvinixRadioButton2)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.txtSmsQty)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.txtFreq)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(461, 88)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(236, 92)
        Me.GroupBox4.TabIndex = 33
        Me.GroupBox4.TabStop = False
        '
        'chkNoAutoFill
        '
        Me.chkNoAutoFill.ActionControl = Nothing
        Me.chkNoAutoFill.ActionControl1 = Nothing
        Me.chkNoAutoFill.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkNoAutoFill.AutoSize = True
        Me.chkNoAutoFill.BackColor = System.Drawing.Color.Transparent
        Me.chkNoAutoFill.CheckedLabel = "Auto Refill"
        Me.chkNoAutoFill.Control2Enable1 = Nothing
        Me.chkNoAutoFill.Control2Enable2 = Nothing
        Me.chkNoAutoFill.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.chkNoAutoFill.ForRadionNCheckBox = False
        Me.chkNoAutoFill.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkNoAutoFill.HoverControl = Nothing
        Me.chkNoAutoFill.HoverMessage = "Choose To Determine The Nature Of Giving Credit"
        Me.chkNoAutoFill.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.chkNoAutoFill.Location = New System.Drawing.Point(135, 65)
        Me.chkNoAutoFill.Name = "chkNoAutoFill"
        Me.chkNoAutoFill.NoClearStatus = False
        Me.chkNoAutoFill.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkNoAutoFill.SetOnCheckedControl1 = Nothing
        Me.chkNoAutoFill.SetOnCheckedControl2 = Nothing
        Me.chkNoAutoFill.SetOnCheckedTextValue = ""
        Me.chkNoAutoFill.SetOnUnCheckedControl1 = Nothing
        Me.chkNoAutoFill.SetOnUnCheckedControl2 = Nothing
        Me.chkNoAutoFill.SetOnUnCheckedTextValue = ""
        Me.chkNoAutoFill.Size = New System.Drawing.Size(100, 19)
        Me.chkNoAutoFill.TabIndex = 4
        Me.chkNoAutoFill.Tag = "NoAutoRefill"
        Me.chkNoAutoFill.Text = "No Auto Refill"
        Me.chkNoAutoFill.ToolTipBallon = True
        Me.chkNoAutoFill.ToolTipValue = ""
        Me.chkNoAutoFill.UnCheckedLabel = "No Auto Refill"
        Me.chkNoAutoFill.UseEnterKey4Tab = False
        Me.chkNoAutoFill.UseVisualStyleBackColor = True
        '
        'RadioMaxSms
        '
        Me.RadioMaxSms.AccessibleName = "1"
        Me.RadioMaxSms.AutoSize = True
        Me.RadioMaxSms.BackColor = System.Drawing.Color.Transparent
        Me.RadioMaxSms.Checked = True
        Me.RadioMaxSms.CheckedLabel = ""
        Me.RadioMaxSms.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.RadioMaxSms.Control2Disable1 = Nothing
        Me.RadioMaxSms.Control2Disable2 = Nothing
        Me.RadioMaxSms.Control2Enable = Nothing
        Me.RadioMaxSms.Control2EnableSecond = Nothing
        Me.RadioMaxSms.Control2HideOnChecked = Nothing
        Me.RadioMaxSms.Control2UnHideOnChecked = Nothing
        Me.RadioMaxSms.ControlNormalColor = System.Drawing.Color.White
        Me.RadioMaxSms.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioMaxSms.HoverControl = Nothing
        Me.RadioMaxSms.HoverMessage = "Choose To Ensure User Has Access To All SMS  Credit"
        Me.RadioMaxSms.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.RadioMaxSms.Location = New System.Drawing.Point(9, 12)
        Me.RadioMaxSms.Name = "RadioMaxSms"
        Me.RadioMaxSms.NoClearStatus = False
        Me.RadioMaxSms.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.RadioMaxSms.SetTextOnEnable = Nothing
        Me.RadioMaxSms.Size = New System.Drawing.Size(98, 19)
        Me.RadioMaxSms.TabIndex = 0
        Me.RadioMaxSms.TabStop = True
        Me.RadioMaxSms.Tag = "MaxQty"
        Me.RadioMaxSms.Text = "Max SMS Unit"
        Me.RadioMaxSms.ToolTipBallon = True
        Me.RadioMaxSms.ToolTipValue = ""
        Me.RadioMaxSms.UnCheckedLabel = ""
        Me.RadioMaxSms.UseEnterKey4Tab = False
        Me.RadioMaxSms.UseVisualStyleBackColor = True
        '
        'NorvinixRadioButton2
        '
        Me.NorvinixRadioButton2.AccessibleName = "1"
        Me.NorvinixRadioButton2.AutoSize = True
        Me.NorvinixRadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixRadioButton2.CheckedLabel = ""
        Me.NorvinixRadioButton2.ColorOnDisable = System.Drawing.Color.Gainsboro
        Me.NorvinixRadioButton2.Control2Disable1 = Nothing
        Me.NorvinixRadioButton2.Control2Disable2 = Nothing
        Me.NorvinixRadioButton2.Control2Enable = Me.txtSmsQty
        Me.NorvinixRadioButton2.Control2EnableSecond = Me.txtFreq
        Me.NorvinixRadioButton2.Control2HideOnChecked = Nothing
        Me.NorvinixRadioButton2.Control2UnHideOnChecked = Nothing
        Me.NorvinixRadioButton2.ControlNormalColor = System.Drawing.Color.White
        Me.NorvinixRadioButton2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixRadioButton2.HoverControl = Nothing
        Me.NorvinixRadioButton2.HoverMessage = "Limit User From Sms Credit"
        Me.NorvinixRadioButton2.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.NorvinixRadioButton2.Location = New System.Drawing.Point(145, 12)
        Me.NorvinixRadioButton2.Name = "NorvinixRadioButton2"
        Me.NorvinixRadioButton2.NoClearStatus = False
        Me.NorvinixRadioButton2.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.NorvinixRadioButton2.SetTextOnEnable = Nothing
        Me.NorvinixRadioButton2.Size = New System.Drawing.Size(90, 19)
        Me.NorvinixRadioButton2.TabIndex = 1
        Me.NorvinixRadioButton2.Tag = "LimitedQty"
        Me.NorvinixRadioButton2.Text = "Limited Unit"
        Me.NorvinixRadioButton2.ToolTipBallon = True
        Me.NorvinixRadioButton2.ToolTipValue = ""
        Me.NorvinixRadioButton2.UnCheckedLabel = ""
        Me.NorvinixRadioButton2.UseEnterKey4Tab = False
        Me.NorvinixRadioButton2.UseVisualStyleBackColor = True
        '
        'txtSmsQty
        '
        Me.txtSmsQty.AccessibleName = "1"
        Me.txtSmsQty.AllowCaption = False
        Me.txtSmsQty.AllowFormating = False
        Me.txtSmsQty.Authenticate = False
        Me.txtSmsQty.AuthenticateMsg = "You have not entered sms quantity for the current user"
        Me.txtSmsQty.AutoSeachSeperator = "///???\\\\\\"
        Me.txtSmsQty.BackColor = System.Drawing.Color.White
        Me.txtSmsQty.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSmsQty.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSmsQty.BaseField = ""
        Me.txtSmsQty.BaseSQL4Unique = ""
        Me.txtSmsQty.BaseSQL4UniqueRestricted = ""
        Me.txtSmsQty.BaseSQL4UniqueTabbed = False
        Me.txtSmsQty.CaptionMsg = ""
        Me.txtSmsQty.Control2Change = Nothing
        Me.txtSmsQty.ControlObjectDisplayCaption = Nothing
        Me.txtSmsQty.ConvertToDisplayWord = Nothing
        Me.txtSmsQty.Currency = ""
        Me.txtSmsQty.DecryptPassword = False
        Me.txtSmsQty.dotSide = ""
        Me.txtSmsQty.Enabled = False
        Me.txtSmsQty.EnableEnterSearch = False
        Me.txtSmsQty.EncryptPassword = False
        Me.txtSmsQty.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.NumbersOnly
        Me.txtSmsQty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmsQty.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmsQty.FontOnPassword = Nothing
        Me.txtSmsQty.FontOnUsername = Nothing
        Me.txtSmsQty.FormatString = "{0:N}"
        Me.txtSmsQty.GrdView = Nothing
        Me.txtSmsQty.HoldingFilePath = False
        Me.txtSmsQty.HoverControl = Nothing
        Me.txtSmsQty.HoverMessage = "Enter Qty Of Credit Allowed"
        Me.txtSmsQty.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.txtSmsQty.Location = New System.Drawing.Point(75, 64)
        Me.txtSmsQty.Name = "txtSmsQty"
        Me.txtSmsQty.NoClearStatus = False
        Me.txtSmsQty.PasswordCaption = "Enter Password"
        Me.txtSmsQty.SaveOnPressEnter = False
        Me.txtSmsQty.SearchAutoComplete = ""
        Me.txtSmsQty.SearchAutoCompleteAllow = False
        Me.txtSmsQty.Size = New System.Drawing.Size(54, 22)
        Me.txtSmsQty.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSmsQty.SQLStore = ""
        Me.txtSmsQty.SQLTag = ""
        Me.txtSmsQty.TabIndex = 3
        Me.txtSmsQty.Tag = "QtySms"
        Me.txtSmsQty.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSmsQty.ToolTipBallon = True
        Me.txtSmsQty.ToolTipValue = ""
        Me.txtSmsQty.UndoCurrencyFormat = False
        Me.txtSmsQty.UseEnterKey4Tab = False
        Me.txtSmsQty.UsernameCaption = "Enter Username"
        Me.txtSmsQty.ValueErrorMsg = ""
        Me.txtSmsQty.ValueIsUnique = False
        '
        'txtFreq
        '
        Me.txtFreq.AllowCaption = False
        Me.txtFreq.Authenticate = False
        Me.txtFreq.AuthenticateMsg = "Select sms frequency"
        Me.txtFreq.BackColor = System.Drawing.Color.White
        Me.txtFreq.BackColorFocused = System.Drawing.Color.Yellow
        Me.txtFreq.BackColorLostFocused = System.Drawing.Color.White
        Me.txtFreq.BaseField = ""
        Me.txtFreq.BaseSQL4Unique = ""
        Me.txtFreq.BaseSQL4UniqueRestricted = ""
        Me.txtFreq.BaseSQL4UniqueTabbed = False
        Me.txtFreq.CaptionMsg = ""
        Me.txtFreq.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.txtFreq.ClearItemList = False
        Me.txtFreq.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.txtFreq.CommandText = Nothing
        Me.txtFreq.ControlObjectDisplayCaption = Nothing
        Me.txtFreq.Enabled = False
        Me.txtFreq.EnableEnterSearch = False
        Me.txtFreq.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.txtFreq.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreq.FormattingEnabled = True
        Me.txtFreq.GrdView = Nothing
        Me.txtFreq.HideAsscoiatedControl = True
        Me.txtFreq.HoverControl = Nothing
        Me.txtFreq.HoverMessage = "Choose The Frequency At Which User's Credit Is Given"
        Me.txtFreq.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.txtFreq.Items.AddRange(New Object() {"Daily", "Weekly", "Monthly"})
        Me.txtFreq.Location = New System.Drawing.Point(75, 34)
        Me.txtFreq.Max_Number = 2147483647
        Me.txtFreq.Min_Number = 1
        Me.txtFreq.Name = "txtFreq"
        Me.txtFreq.NoClearStatus = False
        Me.txtFreq.Number_Step = 1
        Me.txtFreq.PopulateControl = Nothing
        Me.txtFreq.PopulateControlx = Nothing
        Me.txtFreq.PopulateGridOnClick = False
        Me.txtFreq.RefreshAfterSave = False
        Me.txtFreq.RefreshAfterUpdate = False
        Me.txtFreq.SaveOnPressEnter = False
        Me.txtFreq.SelectOnly = True
        Me.txtFreq.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.txtFreq.Size = New System.Drawing.Size(156, 22)
        Me.txtFreq.SQLTag = ""
        Me.txtFreq.TabIndex = 0
        Me.txtFreq.Tag = "Frequency"
        Me.txtFreq.ToolTipBallon = True
        Me.txtFreq.ToolTipValue = ""
        Me.txtFreq.UseEnterKey4Tab = False
        Me.txtFreq.UseFirstAssociatedControl = False
        Me.txtFreq.ValueErrorMsg = ""
        Me.txtFreq.ValueIsUnique = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 71)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 15)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Quantity"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 15)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Frequency"
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.AutoNumberFirstRows = True
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.grd.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = "1"
        Me.grd.Column2HideOption = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = resources.GetString("grd.CommandText")
        Me.grd.Control2Change = Me.btnSave
        Me.grd.Control2Disbable1 = Me.txtUsername
        Me.grd.Control2Disbable2 = Me.txtPassword
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd.DefaultCellStyle = DataGridViewCellStyle3
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.FillControl = True
        Me.grd.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grd.frm = Me
        Me.grd.GridCellFont = Nothing
        Me.grd.GridHeaderPen = System.Drawing.Color.Black
        Me.grd.HeaderFont = Nothing
        Me.grd.HoverControl = Nothing
        Me.grd.HoverMessage = ""
        Me.grd.HoverMessageLeave = ""
        Me.grd.IsUniqueCol4WhereCluaseANumber = True
        Me.grd.IsUniqueCol4WhereCluaseANumberB = False
        Me.grd.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grd.Labelfont = Nothing
        Me.grd.LabelForeColor = System.Drawing.Color.Red
        Me.grd.LabelName = ""
        Me.grd.Location = New System.Drawing.Point(2, 235)
        Me.grd.LocationOfPageNo = 36
        Me.grd.MultiSelect = False
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.ReadOnly = True
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grd.RowHeadersVisible = False
        Me.grd.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me.grd.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(714, 327)
        Me.grd.Start = False
        Me.grd.TabIndex = 5
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSave.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSave.AutoNumberGrid = True
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSave.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSave.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.SaveType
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
        Me.btnSave.GrdView = Me.grd
        Me.btnSave.HistoryBook = "Application User"
        Me.btnSave.HoverControl = Nothing
        Me.btnSave.HoverImage = Nothing
        Me.btnSave.HoverMessage = "Hit To Save/Update Record"
        Me.btnSave.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.btnSave.InsertOrUpdate = False
        Me.btnSave.LeaveImage = Nothing
        Me.btnSave.Location = New System.Drawing.Point(389, 199)
        Me.btnSave.Method2InvokeAfterDelete = ""
        Me.btnSave.Method2InvokeAfterInsert = ""
        Me.btnSave.Method2InvokeAfterUpdate = ""
        Me.btnSave.Method2InvokeOnDelete = ""
        Me.btnSave.Method2InvokeOnInsert = "GenSysID"
        Me.btnSave.Method2InvokeOnUpdate = ""
        Me.btnSave.Name = "btnSave"
        Me.btnSave.ProcessStatus = ""
        Me.btnSave.ReLoadData = True
        Me.btnSave.SetButton2Standard = True
        Me.btnSave.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnSave.ShowGridFillStatus = False
        Me.btnSave.Size = New System.Drawing.Size(133, 36)
        Me.btnSave.SQL4DataManipulation = Nothing
        Me.btnSave.TabIndex = 0
        Me.btnSave.TableName = "applicationusers"
        Me.btnSave.TestB4InsertSQL = False
        Me.btnSave.Text = "&Save Record"
        Me.btnSave.ToolTipBallon = True
        Me.btnSave.ToolTipValue = ""
        Me.btnSave.UpdateCaption = "&Update Record"
        Me.btnSave.UserWhereClauseFromGrid4Delete = True
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnSave.WhereClause4Update = ""
        '
        'txtUsername
        '
        Me.txtUsername.AllowCaption = False
        Me.txtUsername.AllowFormating = False
        Me.txtUsername.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtUsername.Authenticate = True
        Me.txtUsername.AuthenticateMsg = "Username is mandatory"
        Me.txtUsername.AutoSeachSeperator = "///???\\\\\\"
        Me.txtUsername.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtUsername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUsername.BaseField = ""
        Me.txtUsername.BaseSQL4Unique = "Select sysID from applicationusers"
        Me.txtUsername.BaseSQL4UniqueRestricted = ""
        Me.txtUsername.BaseSQL4UniqueTabbed = False
        Me.txtUsername.CaptionMsg = ""
        Me.txtUsername.Control2Change = Nothing
        Me.txtUsername.ControlObjectDisplayCaption = Nothing
        Me.txtUsername.ConvertToDisplayWord = Nothing
        Me.txtUsername.Currency = ""
        Me.txtUsername.DecryptPassword = False
        Me.txtUsername.dotSide = ""
        Me.txtUsername.EnableEnterSearch = False
        Me.txtUsername.EncryptPassword = False
        Me.txtUsername.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtUsername.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnPassword = Nothing
        Me.txtUsername.FontOnUsername = Nothing
        Me.txtUsername.FormatString = "{0:N}"
        Me.txtUsername.GrdView = Nothing
        Me.txtUsername.HoldingFilePath = False
        Me.txtUsername.HoverControl = Nothing
        Me.txtUsername.HoverMessage = "Enter Your Unique Username For System Login"
        Me.txtUsername.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.txtUsername.Location = New System.Drawing.Point(106, 11)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.NoClearStatus = False
        Me.txtUsername.PasswordCaption = "Enter Password"
        Me.txtUsername.SaveOnPressEnter = False
        Me.txtUsername.SearchAutoComplete = ""
        Me.txtUsername.SearchAutoCompleteAllow = False
        Me.txtUsername.Size = New System.Drawing.Size(242, 22)
        Me.txtUsername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUsername.SQLStore = ""
        Me.txtUsername.SQLTag = ""
        Me.txtUsername.TabIndex = 0
        Me.txtUsername.Tag = "UserName"
        Me.txtUsername.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtUsername.ToolTipBallon = True
        Me.txtUsername.ToolTipValue = ""
        Me.txtUsername.UndoCurrencyFormat = False
        Me.txtUsername.UseEnterKey4Tab = True
        Me.txtUsername.UsernameCaption = "Enter Username"
        Me.txtUsername.ValueErrorMsg = "Username entered is already existing"
        Me.txtUsername.ValueIsUnique = True
        '
        'txtPassword
        '
        Me.txtPassword.AllowCaption = False
        Me.txtPassword.AllowFormating = False
        Me.txtPassword.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtPassword.Authenticate = True
        Me.txtPassword.AuthenticateMsg = "You have not entered password"
        Me.txtPassword.AutoSeachSeperator = "///???\\\\\\"
        Me.txtPassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtPassword.BaseField = ""
        Me.txtPassword.BaseSQL4Unique = ""
        Me.txtPassword.BaseSQL4UniqueRestricted = ""
        Me.txtPassword.BaseSQL4UniqueTabbed = False
        Me.txtPassword.CaptionMsg = ""
        Me.txtPassword.Control2Change = Nothing
        Me.txtPassword.ControlObjectDisplayCaption = Nothing
        Me.txtPassword.ConvertToDisplayWord = Nothing
        Me.txtPassword.Currency = ""
        Me.txtPassword.DecryptPassword = False
        Me.txtPassword.dotSide = ""
        Me.txtPassword.EnableEnterSearch = False
        Me.txtPassword.EncryptPassword = True
        Me.txtPassword.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtPassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.FontOnPassword = Nothing
        Me.txtPassword.FontOnUsername = Nothing
        Me.txtPassword.FormatString = "{0:N}"
        Me.txtPassword.GrdView = Nothing
        Me.txtPassword.HoldingFilePath = False
        Me.txtPassword.HoverControl = Nothing
        Me.txtPassword.HoverMessage = "Enter A Secured Password For System Login"
        Me.txtPassword.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.txtPassword.Location = New System.Drawing.Point(106, 37)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.NoClearStatus = False
        Me.txtPassword.PasswordCaption = "Enter Password"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtPassword.SaveOnPressEnter = False
        Me.txtPassword.SearchAutoComplete = ""
        Me.txtPassword.SearchAutoCompleteAllow = False
        Me.txtPassword.Size = New System.Drawing.Size(242, 22)
        Me.txtPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtPassword.SQLStore = ""
        Me.txtPassword.SQLTag = ""
        Me.txtPassword.TabIndex = 1
        Me.txtPassword.Tag = "UserPassword"
        Me.txtPassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtPassword.ToolTipBallon = True
        Me.txtPassword.ToolTipValue = ""
        Me.txtPassword.UndoCurrencyFormat = False
        Me.txtPassword.UseEnterKey4Tab = True
        Me.txtPassword.UsernameCaption = "Enter Username"
        Me.txtPassword.ValueErrorMsg = ""
        Me.txtPassword.ValueIsUnique = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.txtSysID)
        Me.GroupBox2.Controls.Add(Me.NorvinixCheckBox2)
        Me.GroupBox2.Controls.Add(Me.txtUserID)
        Me.GroupBox2.Controls.Add(Me.btnShowGroup)
        Me.GroupBox2.Controls.Add(Me.txtGroupID)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.cboClass)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.cboWaitInMin)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.NorvinixCheckBox1)
        Me.GroupBox2.Controls.Add(Me.chkUserEnabled)
        Me.GroupBox2.Controls.Add(Me.chkSMS)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.NorvinixTextBox6)
        Me.GroupBox2.Controls.Add(Me.NorvinixTextBox7)
        Me.GroupBox2.Controls.Add(Me.NorvinixTextBox1)
        Me.GroupBox2.Controls.Add(Me.NorvinixTextBox8)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.NorvinixTextBox4)
        Me.GroupBox2.Controls.Add(Me.txtPassword)
        Me.GroupBox2.Controls.Add(Me.txtUsername)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(2, -4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(714, 199)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'txtSysID
        '
        Me.txtSysID.AccessibleName = "1"
        Me.txtSysID.AllowCaption = False
        Me.txtSysID.AllowFormating = False
        Me.txtSysID.Authenticate = False
        Me.txtSysID.AuthenticateMsg = "Required data have not being entered"
        Me.txtSysID.AutoSeachSeperator = "///???\\\\\\"
        Me.txtSysID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSysID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSysID.BaseField = ""
        Me.txtSysID.BaseSQL4Unique = ""
        Me.txtSysID.BaseSQL4UniqueRestricted = ""
        Me.txtSysID.BaseSQL4UniqueTabbed = False
        Me.txtSysID.CaptionMsg = ""
        Me.txtSysID.Control2Change = Nothing
        Me.txtSysID.ControlObjectDisplayCaption = Nothing
        Me.txtSysID.ConvertToDisplayWord = Nothing
        Me.txtSysID.Currency = ""
        Me.txtSysID.DecryptPassword = False
        Me.txtSysID.dotSide = ""
        Me.txtSysID.EnableEnterSearch = False
        Me.txtSysID.EncryptPassword = False
        Me.txtSysID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSysID.FontOnNone = Nothing
        Me.txtSysID.FontOnPassword = Nothing
        Me.txtSysID.FontOnUsername = Nothing
        Me.txtSysID.FormatString = "{0:N}"
        Me.txtSysID.GrdView = Nothing
        Me.txtSysID.HoldingFilePath = False
        Me.txtSysID.HoverControl = Nothing
        Me.txtSysID.HoverMessage = ""
        Me.txtSysID.HoverMessageLeave = ""
        Me.txtSysID.Location = New System.Drawing.Point(344, 173)
        Me.txtSysID.Name = "txtSysID"
        Me.txtSysID.NoClearStatus = False
        Me.txtSysID.PasswordCaption = "Enter Password"
        Me.txtSysID.SaveOnPressEnter = False
        Me.txtSysID.SearchAutoComplete = ""
        Me.txtSysID.SearchAutoCompleteAllow = False
        Me.txtSysID.Size = New System.Drawing.Size(39, 21)
        Me.txtSysID.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSysID.SQLStore = ""
        Me.txtSysID.SQLTag = ""
        Me.txtSysID.TabIndex = 219
        Me.txtSysID.Tag = "sysID"
        Me.txtSysID.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSysID.ToolTipBallon = True
        Me.txtSysID.ToolTipValue = ""
        Me.txtSysID.UndoCurrencyFormat = False
        Me.txtSysID.UseEnterKey4Tab = False
        Me.txtSysID.UsernameCaption = "Enter Username"
        Me.txtSysID.ValueErrorMsg = ""
        Me.txtSysID.ValueIsUnique = False
        Me.txtSysID.Visible = False
        '
        'NorvinixCheckBox2
        '
        Me.NorvinixCheckBox2.AccessibleName = "1"
        Me.NorvinixCheckBox2.ActionControl = Nothing
        Me.NorvinixCheckBox2.ActionControl1 = Nothing
        Me.NorvinixCheckBox2.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox2.AutoSize = True
        Me.NorvinixCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox2.CheckedLabel = ""
        Me.NorvinixCheckBox2.Control2Enable1 = Nothing
        Me.NorvinixCheckBox2.Control2Enable2 = Nothing
        Me.NorvinixCheckBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox2.ForRadionNCheckBox = False
        Me.NorvinixCheckBox2.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.NorvinixCheckBox2.HoverControl = Nothing
        Me.NorvinixCheckBox2.HoverMessage = "Determine Whether The User Can Export Data To Excel."
        Me.NorvinixCheckBox2.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.NorvinixCheckBox2.Location = New System.Drawing.Point(355, 150)
        Me.NorvinixCheckBox2.Name = "NorvinixCheckBox2"
        Me.NorvinixCheckBox2.NoClearStatus = False
        Me.NorvinixCheckBox2.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox2.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox2.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox2.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox2.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox2.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox2.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox2.Size = New System.Drawing.Size(86, 19)
        Me.NorvinixCheckBox2.TabIndex = 218
        Me.NorvinixCheckBox2.Tag = "EmailRight"
        Me.NorvinixCheckBox2.Text = "Email Right"
        Me.NorvinixCheckBox2.ToolTipBallon = True
        Me.NorvinixCheckBox2.ToolTipValue = ""
        Me.NorvinixCheckBox2.UnCheckedLabel = ""
        Me.NorvinixCheckBox2.UseEnterKey4Tab = False
        Me.NorvinixCheckBox2.UseVisualStyleBackColor = True
        '
        'txtUserID
        '
        Me.txtUserID.AccessibleName = "1"
        Me.txtUserID.AllowCaption = False
        Me.txtUserID.AllowFormating = False
        Me.txtUserID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtUserID.Authenticate = False
        Me.txtUserID.AuthenticateMsg = "Required data have not being entered"
        Me.txtUserID.AutoSeachSeperator = "///???\\\\\\"
        Me.txtUserID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtUserID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUserID.BaseField = ""
        Me.txtUserID.BaseSQL4Unique = "select sysID from stores"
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
        Me.txtUserID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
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
        Me.txtUserID.Location = New System.Drawing.Point(85, 13)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.NoClearStatus = True
        Me.txtUserID.PasswordCaption = "Enter Password"
        Me.txtUserID.SaveOnPressEnter = False
        Me.txtUserID.SearchAutoComplete = ""
        Me.txtUserID.SearchAutoCompleteAllow = False
        Me.txtUserID.Size = New System.Drawing.Size(17, 20)
        Me.txtUserID.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUserID.SQLStore = ""
        Me.txtUserID.SQLTag = ""
        Me.txtUserID.TabIndex = 217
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
        'btnShowGroup
        '
        Me.btnShowGroup.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnShowGroup.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnShowGroup.AutoNumberGrid = True
        Me.btnShowGroup.BackColor = System.Drawing.Color.DarkGray
        Me.btnShowGroup.BackgroundImage = CType(resources.GetObject("btnShowGroup.BackgroundImage"), System.Drawing.Image)
        Me.btnShowGroup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnShowGroup.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnShowGroup.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnShowGroup.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.ShowForm
        Me.btnShowGroup.CanGenerate = False
        Me.btnShowGroup.ClearAfterSaving = True
        Me.btnShowGroup.CommandText = ""
        Me.btnShowGroup.ControlCaption = "&Save Record"
        Me.btnShowGroup.DeleteSQL = ""
        Me.btnShowGroup.DeleteSQLClauseControl = Nothing
        Me.btnShowGroup.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnShowGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowGroup.frmContainingFunction = Nothing
        Me.btnShowGroup.GenSQLUsingTable = ""
        Me.btnShowGroup.GrdView = Nothing
        Me.btnShowGroup.HistoryBook = ""
        Me.btnShowGroup.HoverControl = Nothing
        Me.btnShowGroup.HoverImage = Nothing
        Me.btnShowGroup.HoverMessage = ""
        Me.btnShowGroup.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.btnShowGroup.InsertOrUpdate = False
        Me.btnShowGroup.LeaveImage = Nothing
        Me.btnShowGroup.Location = New System.Drawing.Point(329, 92)
        Me.btnShowGroup.Method2InvokeAfterDelete = ""
        Me.btnShowGroup.Method2InvokeAfterInsert = "Print_Report"
        Me.btnShowGroup.Method2InvokeAfterUpdate = ""
        Me.btnShowGroup.Method2InvokeOnDelete = ""
        Me.btnShowGroup.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnShowGroup.Method2InvokeOnUpdate = ""
        Me.btnShowGroup.Name = "btnShowGroup"
        Me.btnShowGroup.ProcessStatus = ""
        Me.btnShowGroup.ReLoadData = True
        Me.btnShowGroup.SetButton2Standard = True
        Me.btnShowGroup.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NoImageButton
        Me.btnShowGroup.ShowGridFillStatus = False
        Me.btnShowGroup.Size = New System.Drawing.Size(20, 21)
        Me.btnShowGroup.SQL4DataManipulation = Nothing
        Me.btnShowGroup.TabIndex = 215
        Me.btnShowGroup.TableName = ""
        Me.btnShowGroup.TestB4InsertSQL = False
        Me.btnShowGroup.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnShowGroup.ToolTipBallon = True
        Me.btnShowGroup.ToolTipValue = ""
        Me.btnShowGroup.UpdateCaption = "&Update Record"
        Me.btnShowGroup.UserWhereClauseFromGrid4Delete = False
        Me.btnShowGroup.UseVisualStyleBackColor = False
        Me.btnShowGroup.WhereClause4Update = ""
        '
        'txtGroupID
        '
        Me.txtGroupID.AccessibleName = "1"
        Me.txtGroupID.AllowCaption = False
        Me.txtGroupID.AllowFormating = False
        Me.txtGroupID.Authenticate = False
        Me.txtGroupID.AuthenticateMsg = "Required data have not being entered"
        Me.txtGroupID.AutoSeachSeperator = "///???\\\\\\"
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
        Me.txtGroupID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtGroupID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroupID.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroupID.FontOnPassword = Nothing
        Me.txtGroupID.FontOnUsername = Nothing
        Me.txtGroupID.FormatString = "{0:N}"
        Me.txtGroupID.GrdView = Nothing
        Me.txtGroupID.HoldingFilePath = False
        Me.txtGroupID.HoverControl = Nothing
        Me.txtGroupID.HoverMessage = ""
        Me.txtGroupID.HoverMessageLeave = ""
        Me.txtGroupID.Location = New System.Drawing.Point(424, 70)
        Me.txtGroupID.Name = "txtGroupID"
        Me.txtGroupID.NoClearStatus = False
        Me.txtGroupID.PasswordCaption = "Enter Password"
        Me.txtGroupID.SaveOnPressEnter = False
        Me.txtGroupID.SearchAutoComplete = ""
        Me.txtGroupID.SearchAutoCompleteAllow = False
        Me.txtGroupID.Size = New System.Drawing.Size(12, 22)
        Me.txtGroupID.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtGroupID.SQLStore = ""
        Me.txtGroupID.SQLTag = ""
        Me.txtGroupID.TabIndex = 41
        Me.txtGroupID.Tag = "GroupID"
        Me.txtGroupID.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtGroupID.ToolTipBallon = True
        Me.txtGroupID.ToolTipValue = ""
        Me.txtGroupID.UndoCurrencyFormat = False
        Me.txtGroupID.UseEnterKey4Tab = False
        Me.txtGroupID.UsernameCaption = "Enter Username"
        Me.txtGroupID.ValueErrorMsg = ""
        Me.txtGroupID.ValueIsUnique = False
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Maroon
        Me.Label13.Location = New System.Drawing.Point(4, 95)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 15)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "User Group:"
        '
        'cboClass
        '
        Me.cboClass.AllowCaption = False
        Me.cboClass.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboClass.AssociateControl = Me.txtGroupID
        Me.cboClass.Authenticate = True
        Me.cboClass.AuthenticateMsg = "You have not selected staff user group"
        Me.cboClass.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboClass.BackColorLostFocused = System.Drawing.Color.White
        Me.cboClass.BaseField = ""
        Me.cboClass.BaseSQL4Unique = ""
        Me.cboClass.BaseSQL4UniqueRestricted = ""
        Me.cboClass.BaseSQL4UniqueTabbed = False
        Me.cboClass.CaptionMsg = ""
        Me.cboClass.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboClass.ClearItemList = False
        Me.cboClass.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboClass.CommandText = "Select GroupName,sysID from applicationgroup where RecordStatus=0"
        Me.cboClass.ControlObjectDisplayCaption = Nothing
        Me.cboClass.EnableEnterSearch = False
        Me.cboClass.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboClass.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClass.FormattingEnabled = True
        Me.cboClass.GrdView = Nothing
        Me.cboClass.HideAsscoiatedControl = True
        Me.cboClass.HoverControl = Nothing
        Me.cboClass.HoverMessage = "Select The Class/Priviledge The Staff Belong"
        Me.cboClass.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.cboClass.Location = New System.Drawing.Point(106, 91)
        Me.cboClass.Max_Number = 2147483647
        Me.cboClass.Min_Number = 1
        Me.cboClass.Name = "cboClass"
        Me.cboClass.NoClearStatus = False
        Me.cboClass.Number_Step = 1
        Me.cboClass.PopulateControl = Nothing
        Me.cboClass.PopulateControlx = Nothing
        Me.cboClass.PopulateGridOnClick = False
        Me.cboClass.RefreshAfterSave = False
        Me.cboClass.RefreshAfterUpdate = False
        Me.cboClass.SaveOnPressEnter = False
        Me.cboClass.SelectOnly = True
        Me.cboClass.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboClass.Size = New System.Drawing.Size(220, 22)
        Me.cboClass.SQLTag = ""
        Me.cboClass.TabIndex = 5
        Me.cboClass.Tag = "1"
        Me.cboClass.ToolTipBallon = True
        Me.cboClass.ToolTipValue = ""
        Me.cboClass.UseEnterKey4Tab = True
        Me.cboClass.UseFirstAssociatedControl = False
        Me.cboClass.ValueErrorMsg = ""
        Me.cboClass.ValueIsUnique = False
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(201, 126)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 15)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "In Mins"
        '
        'cboWaitInMin
        '
        Me.cboWaitInMin.AccessibleName = "1"
        Me.cboWaitInMin.AllowCaption = False
        Me.cboWaitInMin.Authenticate = False
        Me.cboWaitInMin.AuthenticateMsg = "Select sms frequency"
        Me.cboWaitInMin.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboWaitInMin.BackColorLostFocused = System.Drawing.Color.White
        Me.cboWaitInMin.BaseField = ""
        Me.cboWaitInMin.BaseSQL4Unique = ""
        Me.cboWaitInMin.BaseSQL4UniqueRestricted = ""
        Me.cboWaitInMin.BaseSQL4UniqueTabbed = False
        Me.cboWaitInMin.CaptionMsg = ""
        Me.cboWaitInMin.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboWaitInMin.ClearItemList = False
        Me.cboWaitInMin.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Number_ComboBox
        Me.cboWaitInMin.CommandText = Nothing
        Me.cboWaitInMin.ControlObjectDisplayCaption = Nothing
        Me.cboWaitInMin.EnableEnterSearch = False
        Me.cboWaitInMin.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.NumbersOnly
        Me.cboWaitInMin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboWaitInMin.FormattingEnabled = True
        Me.cboWaitInMin.GrdView = Nothing
        Me.cboWaitInMin.HideAsscoiatedControl = True
        Me.cboWaitInMin.HoverControl = Nothing
        Me.cboWaitInMin.HoverMessage = "Enter System Saver Time"
        Me.cboWaitInMin.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.cboWaitInMin.Location = New System.Drawing.Point(107, 119)
        Me.cboWaitInMin.Max_Number = 360
        Me.cboWaitInMin.Min_Number = 1
        Me.cboWaitInMin.Name = "cboWaitInMin"
        Me.cboWaitInMin.NoClearStatus = False
        Me.cboWaitInMin.Number_Step = 1
        Me.cboWaitInMin.PopulateControl = Nothing
        Me.cboWaitInMin.PopulateControlx = Nothing
        Me.cboWaitInMin.PopulateGridOnClick = False
        Me.cboWaitInMin.RefreshAfterSave = False
        Me.cboWaitInMin.RefreshAfterUpdate = False
        Me.cboWaitInMin.SaveOnPressEnter = False
        Me.cboWaitInMin.SelectOnly = True
        Me.cboWaitInMin.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboWaitInMin.Size = New System.Drawing.Size(88, 22)
        Me.cboWaitInMin.SQLTag = ""
        Me.cboWaitInMin.TabIndex = 7
        Me.cboWaitInMin.Tag = "AutoSwitchTime"
        Me.cboWaitInMin.ToolTipBallon = True
        Me.cboWaitInMin.ToolTipValue = ""
        Me.cboWaitInMin.UseEnterKey4Tab = True
        Me.cboWaitInMin.UseFirstAssociatedControl = False
        Me.cboWaitInMin.ValueErrorMsg = ""
        Me.cboWaitInMin.ValueIsUnique = False
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 15)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Set Security Time"
        '
        'NorvinixCheckBox1
        '
        Me.NorvinixCheckBox1.AccessibleName = "1"
        Me.NorvinixCheckBox1.ActionControl = Nothing
        Me.NorvinixCheckBox1.ActionControl1 = Nothing
        Me.NorvinixCheckBox1.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox1.AutoSize = True
        Me.NorvinixCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox1.CheckedLabel = ""
        Me.NorvinixCheckBox1.Control2Enable1 = Nothing
        Me.NorvinixCheckBox1.Control2Enable2 = Nothing
        Me.NorvinixCheckBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox1.ForRadionNCheckBox = False
        Me.NorvinixCheckBox1.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.NorvinixCheckBox1.HoverControl = Nothing
        Me.NorvinixCheckBox1.HoverMessage = "Determine Whether The User Can Export Data To Excel."
        Me.NorvinixCheckBox1.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.NorvinixCheckBox1.Location = New System.Drawing.Point(221, 174)
        Me.NorvinixCheckBox1.Name = "NorvinixCheckBox1"
        Me.NorvinixCheckBox1.NoClearStatus = False
        Me.NorvinixCheckBox1.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox1.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox1.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox1.Size = New System.Drawing.Size(97, 19)
        Me.NorvinixCheckBox1.TabIndex = 11
        Me.NorvinixCheckBox1.Tag = "Export2ExcelRight"
        Me.NorvinixCheckBox1.Text = "Export 2 Excel"
        Me.NorvinixCheckBox1.ToolTipBallon = True
        Me.NorvinixCheckBox1.ToolTipValue = ""
        Me.NorvinixCheckBox1.UnCheckedLabel = ""
        Me.NorvinixCheckBox1.UseEnterKey4Tab = False
        Me.NorvinixCheckBox1.UseVisualStyleBackColor = True
        '
        'chkUserEnabled
        '
        Me.chkUserEnabled.AccessibleName = "1"
        Me.chkUserEnabled.ActionControl = Nothing
        Me.chkUserEnabled.ActionControl1 = Nothing
        Me.chkUserEnabled.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkUserEnabled.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkUserEnabled.AutoSize = True
        Me.chkUserEnabled.BackColor = System.Drawing.Color.Transparent
        Me.chkUserEnabled.CheckedLabel = "User Disabled"
        Me.chkUserEnabled.Control2Enable1 = Nothing
        Me.chkUserEnabled.Control2Enable2 = Nothing
        Me.chkUserEnabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUserEnabled.ForRadionNCheckBox = False
        Me.chkUserEnabled.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkUserEnabled.HoverControl = Nothing
        Me.chkUserEnabled.HoverMessage = ""
        Me.chkUserEnabled.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.chkUserEnabled.Location = New System.Drawing.Point(106, 175)
        Me.chkUserEnabled.Name = "chkUserEnabled"
        Me.chkUserEnabled.NoClearStatus = False
        Me.chkUserEnabled.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkUserEnabled.SetOnCheckedControl1 = Nothing
        Me.chkUserEnabled.SetOnCheckedControl2 = Nothing
        Me.chkUserEnabled.SetOnCheckedTextValue = ""
        Me.chkUserEnabled.SetOnUnCheckedControl1 = Nothing
        Me.chkUserEnabled.SetOnUnCheckedControl2 = Nothing
        Me.chkUserEnabled.SetOnUnCheckedTextValue = ""
        Me.chkUserEnabled.Size = New System.Drawing.Size(94, 19)
        Me.chkUserEnabled.TabIndex = 11
        Me.chkUserEnabled.Tag = "RecordStatus"
        Me.chkUserEnabled.Text = "User Enabled"
        Me.chkUserEnabled.ToolTipBallon = True
        Me.chkUserEnabled.ToolTipValue = ""
        Me.chkUserEnabled.UnCheckedLabel = "User Enabled"
        Me.chkUserEnabled.UseEnterKey4Tab = False
        Me.chkUserEnabled.UseVisualStyleBackColor = True
        '
        'chkSMS
        '
        Me.chkSMS.AccessibleName = "1"
        Me.chkSMS.ActionControl = Nothing
        Me.chkSMS.ActionControl1 = Nothing
        Me.chkSMS.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkSMS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkSMS.AutoSize = True
        Me.chkSMS.BackColor = System.Drawing.Color.Transparent
        Me.chkSMS.Checked = True
        Me.chkSMS.CheckedLabel = "Has SMS Right Now"
        Me.chkSMS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSMS.Control2Enable1 = Me.GroupBox4
        Me.chkSMS.Control2Enable2 = Nothing
        Me.chkSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSMS.ForRadionNCheckBox = False
        Me.chkSMS.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.EnableDisableControl
        Me.chkSMS.HoverControl = Nothing
        Me.chkSMS.HoverMessage = "Determine Whether The Current User Can Send SMS"
        Me.chkSMS.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.chkSMS.Location = New System.Drawing.Point(329, 121)
        Me.chkSMS.Name = "chkSMS"
        Me.chkSMS.NoClearStatus = False
        Me.chkSMS.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkSMS.SetOnCheckedControl1 = Nothing
        Me.chkSMS.SetOnCheckedControl2 = Nothing
        Me.chkSMS.SetOnCheckedTextValue = ""
        Me.chkSMS.SetOnUnCheckedControl1 = Nothing
        Me.chkSMS.SetOnUnCheckedControl2 = Nothing
        Me.chkSMS.SetOnUnCheckedTextValue = ""
        Me.chkSMS.Size = New System.Drawing.Size(131, 19)
        Me.chkSMS.TabIndex = 10
        Me.chkSMS.Tag = "SMSRight"
        Me.chkSMS.Text = "Has SMS Right Now"
        Me.chkSMS.ToolTipBallon = True
        Me.chkSMS.ToolTipValue = ""
        Me.chkSMS.UnCheckedLabel = "Has SMS Right Now"
        Me.chkSMS.UseEnterKey4Tab = False
        Me.chkSMS.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(354, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 15)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "User Email:"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(352, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 15)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "User Mobile:"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 149)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 15)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "User Address:"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(353, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 15)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "User Designation:"
        '
        'NorvinixTextBox6
        '
        Me.NorvinixTextBox6.AllowCaption = False
        Me.NorvinixTextBox6.AllowFormating = False
        Me.NorvinixTextBox6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixTextBox6.Authenticate = False
        Me.NorvinixTextBox6.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox6.AutoSeachSeperator = "///???\\\\\\"
        Me.NorvinixTextBox6.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox6.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox6.BaseField = ""
        Me.NorvinixTextBox6.BaseSQL4Unique = ""
        Me.NorvinixTextBox6.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox6.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox6.CaptionMsg = ""
        Me.NorvinixTextBox6.Control2Change = Nothing
        Me.NorvinixTextBox6.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox6.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox6.Currency = ""
        Me.NorvinixTextBox6.DecryptPassword = False
        Me.NorvinixTextBox6.dotSide = ""
        Me.NorvinixTextBox6.EnableEnterSearch = False
        Me.NorvinixTextBox6.EncryptPassword = False
        Me.NorvinixTextBox6.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox6.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox6.FontOnPassword = Nothing
        Me.NorvinixTextBox6.FontOnUsername = Nothing
        Me.NorvinixTextBox6.FormatString = "{0:N}"
        Me.NorvinixTextBox6.GrdView = Nothing
        Me.NorvinixTextBox6.HoldingFilePath = False
        Me.NorvinixTextBox6.HoverControl = Nothing
        Me.NorvinixTextBox6.HoverMessage = "Enter Staff Email Address"
        Me.NorvinixTextBox6.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.NorvinixTextBox6.Location = New System.Drawing.Point(462, 69)
        Me.NorvinixTextBox6.Name = "NorvinixTextBox6"
        Me.NorvinixTextBox6.NoClearStatus = False
        Me.NorvinixTextBox6.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox6.SaveOnPressEnter = False
        Me.NorvinixTextBox6.SearchAutoComplete = ""
        Me.NorvinixTextBox6.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox6.Size = New System.Drawing.Size(236, 22)
        Me.NorvinixTextBox6.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox6.SQLStore = ""
        Me.NorvinixTextBox6.SQLTag = ""
        Me.NorvinixTextBox6.TabIndex = 13
        Me.NorvinixTextBox6.Tag = "Email"
        Me.NorvinixTextBox6.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox6.ToolTipBallon = True
        Me.NorvinixTextBox6.ToolTipValue = ""
        Me.NorvinixTextBox6.UndoCurrencyFormat = False
        Me.NorvinixTextBox6.UseEnterKey4Tab = True
        Me.NorvinixTextBox6.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox6.ValueErrorMsg = ""
        Me.NorvinixTextBox6.ValueIsUnique = False
        '
        'NorvinixTextBox7
        '
        Me.NorvinixTextBox7.AllowCaption = False
        Me.NorvinixTextBox7.AllowFormating = False
        Me.NorvinixTextBox7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixTextBox7.Authenticate = False
        Me.NorvinixTextBox7.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox7.AutoSeachSeperator = "///???\\\\\\"
        Me.NorvinixTextBox7.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox7.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox7.BaseField = ""
        Me.NorvinixTextBox7.BaseSQL4Unique = ""
        Me.NorvinixTextBox7.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox7.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox7.CaptionMsg = ""
        Me.NorvinixTextBox7.Control2Change = Nothing
        Me.NorvinixTextBox7.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox7.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox7.Currency = ""
        Me.NorvinixTextBox7.DecryptPassword = False
        Me.NorvinixTextBox7.dotSide = ""
        Me.NorvinixTextBox7.EnableEnterSearch = False
        Me.NorvinixTextBox7.EncryptPassword = False
        Me.NorvinixTextBox7.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox7.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox7.FontOnPassword = Nothing
        Me.NorvinixTextBox7.FontOnUsername = Nothing
        Me.NorvinixTextBox7.FormatString = "{0:N}"
        Me.NorvinixTextBox7.GrdView = Nothing
        Me.NorvinixTextBox7.HoldingFilePath = False
        Me.NorvinixTextBox7.HoverControl = Nothing
        Me.NorvinixTextBox7.HoverMessage = "Enter Staff Mobile Number"
        Me.NorvinixTextBox7.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.NorvinixTextBox7.Location = New System.Drawing.Point(462, 42)
        Me.NorvinixTextBox7.Name = "NorvinixTextBox7"
        Me.NorvinixTextBox7.NoClearStatus = False
        Me.NorvinixTextBox7.PasswordCaption = ""
        Me.NorvinixTextBox7.SaveOnPressEnter = False
        Me.NorvinixTextBox7.SearchAutoComplete = ""
        Me.NorvinixTextBox7.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox7.Size = New System.Drawing.Size(236, 22)
        Me.NorvinixTextBox7.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox7.SQLStore = ""
        Me.NorvinixTextBox7.SQLTag = ""
        Me.NorvinixTextBox7.TabIndex = 12
        Me.NorvinixTextBox7.Tag = "Mobile"
        Me.NorvinixTextBox7.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox7.ToolTipBallon = True
        Me.NorvinixTextBox7.ToolTipValue = ""
        Me.NorvinixTextBox7.UndoCurrencyFormat = False
        Me.NorvinixTextBox7.UseEnterKey4Tab = True
        Me.NorvinixTextBox7.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox7.ValueErrorMsg = ""
        Me.NorvinixTextBox7.ValueIsUnique = False
        '
        'NorvinixTextBox1
        '
        Me.NorvinixTextBox1.AllowCaption = False
        Me.NorvinixTextBox1.AllowFormating = False
        Me.NorvinixTextBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixTextBox1.Authenticate = False
        Me.NorvinixTextBox1.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox1.AutoSeachSeperator = "///???\\\\\\"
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
        Me.NorvinixTextBox1.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox1.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox1.FontOnPassword = Nothing
        Me.NorvinixTextBox1.FontOnUsername = Nothing
        Me.NorvinixTextBox1.FormatString = "{0:N}"
        Me.NorvinixTextBox1.GrdView = Nothing
        Me.NorvinixTextBox1.HoldingFilePath = False
        Me.NorvinixTextBox1.HoverControl = Nothing
        Me.NorvinixTextBox1.HoverMessage = "Enter Staff Address"
        Me.NorvinixTextBox1.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.NorvinixTextBox1.Location = New System.Drawing.Point(106, 147)
        Me.NorvinixTextBox1.Name = "NorvinixTextBox1"
        Me.NorvinixTextBox1.NoClearStatus = False
        Me.NorvinixTextBox1.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox1.SaveOnPressEnter = False
        Me.NorvinixTextBox1.SearchAutoComplete = ""
        Me.NorvinixTextBox1.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox1.Size = New System.Drawing.Size(236, 22)
        Me.NorvinixTextBox1.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox1.SQLStore = ""
        Me.NorvinixTextBox1.SQLTag = ""
        Me.NorvinixTextBox1.TabIndex = 10
        Me.NorvinixTextBox1.Tag = "Address"
        Me.NorvinixTextBox1.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox1.ToolTipBallon = True
        Me.NorvinixTextBox1.ToolTipValue = ""
        Me.NorvinixTextBox1.UndoCurrencyFormat = False
        Me.NorvinixTextBox1.UseEnterKey4Tab = True
        Me.NorvinixTextBox1.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox1.ValueErrorMsg = ""
        Me.NorvinixTextBox1.ValueIsUnique = False
        '
        'NorvinixTextBox8
        '
        Me.NorvinixTextBox8.AllowCaption = False
        Me.NorvinixTextBox8.AllowFormating = False
        Me.NorvinixTextBox8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixTextBox8.Authenticate = False
        Me.NorvinixTextBox8.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixTextBox8.AutoSeachSeperator = "///???\\\\\\"
        Me.NorvinixTextBox8.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixTextBox8.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixTextBox8.BaseField = ""
        Me.NorvinixTextBox8.BaseSQL4Unique = ""
        Me.NorvinixTextBox8.BaseSQL4UniqueRestricted = ""
        Me.NorvinixTextBox8.BaseSQL4UniqueTabbed = False
        Me.NorvinixTextBox8.CaptionMsg = ""
        Me.NorvinixTextBox8.Control2Change = Nothing
        Me.NorvinixTextBox8.ControlObjectDisplayCaption = Nothing
        Me.NorvinixTextBox8.ConvertToDisplayWord = Nothing
        Me.NorvinixTextBox8.Currency = ""
        Me.NorvinixTextBox8.DecryptPassword = False
        Me.NorvinixTextBox8.dotSide = ""
        Me.NorvinixTextBox8.EnableEnterSearch = False
        Me.NorvinixTextBox8.EncryptPassword = False
        Me.NorvinixTextBox8.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox8.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox8.FontOnPassword = Nothing
        Me.NorvinixTextBox8.FontOnUsername = Nothing
        Me.NorvinixTextBox8.FormatString = "{0:N}"
        Me.NorvinixTextBox8.GrdView = Nothing
        Me.NorvinixTextBox8.HoldingFilePath = False
        Me.NorvinixTextBox8.HoverControl = Nothing
        Me.NorvinixTextBox8.HoverMessage = "Enter Staff Office"
        Me.NorvinixTextBox8.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.NorvinixTextBox8.Location = New System.Drawing.Point(462, 16)
        Me.NorvinixTextBox8.Name = "NorvinixTextBox8"
        Me.NorvinixTextBox8.NoClearStatus = False
        Me.NorvinixTextBox8.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox8.SaveOnPressEnter = False
        Me.NorvinixTextBox8.SearchAutoComplete = ""
        Me.NorvinixTextBox8.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox8.Size = New System.Drawing.Size(236, 22)
        Me.NorvinixTextBox8.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox8.SQLStore = ""
        Me.NorvinixTextBox8.SQLTag = ""
        Me.NorvinixTextBox8.TabIndex = 11
        Me.NorvinixTextBox8.Tag = "Designation"
        Me.NorvinixTextBox8.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox8.ToolTipBallon = True
        Me.NorvinixTextBox8.ToolTipValue = ""
        Me.NorvinixTextBox8.UndoCurrencyFormat = False
        Me.NorvinixTextBox8.UseEnterKey4Tab = True
        Me.NorvinixTextBox8.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox8.ValueErrorMsg = ""
        Me.NorvinixTextBox8.ValueIsUnique = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(4, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 15)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "User Full Name:"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(4, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 15)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Password:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(4, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Username:"
        '
        'NorvinixTextBox4
        '
        Me.NorvinixTextBox4.AllowCaption = False
        Me.NorvinixTextBox4.AllowFormating = False
        Me.NorvinixTextBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixTextBox4.Authenticate = True
        Me.NorvinixTextBox4.AuthenticateMsg = "You have not entered user's full name"
        Me.NorvinixTextBox4.AutoSeachSeperator = "///???\\\\\\"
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
        Me.NorvinixTextBox4.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixTextBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox4.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixTextBox4.FontOnPassword = Nothing
        Me.NorvinixTextBox4.FontOnUsername = Nothing
        Me.NorvinixTextBox4.FormatString = "{0:N}"
        Me.NorvinixTextBox4.GrdView = Nothing
        Me.NorvinixTextBox4.HoldingFilePath = False
        Me.NorvinixTextBox4.HoverControl = Nothing
        Me.NorvinixTextBox4.HoverMessage = "Enter User's Fullname, surname first"
        Me.NorvinixTextBox4.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.NorvinixTextBox4.Location = New System.Drawing.Point(106, 64)
        Me.NorvinixTextBox4.Name = "NorvinixTextBox4"
        Me.NorvinixTextBox4.NoClearStatus = False
        Me.NorvinixTextBox4.PasswordCaption = "Enter Password"
        Me.NorvinixTextBox4.SaveOnPressEnter = False
        Me.NorvinixTextBox4.SearchAutoComplete = ""
        Me.NorvinixTextBox4.SearchAutoCompleteAllow = False
        Me.NorvinixTextBox4.Size = New System.Drawing.Size(242, 22)
        Me.NorvinixTextBox4.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixTextBox4.SQLStore = ""
        Me.NorvinixTextBox4.SQLTag = ""
        Me.NorvinixTextBox4.TabIndex = 2
        Me.NorvinixTextBox4.Tag = "StaffNames"
        Me.NorvinixTextBox4.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixTextBox4.ToolTipBallon = True
        Me.NorvinixTextBox4.ToolTipValue = ""
        Me.NorvinixTextBox4.UndoCurrencyFormat = False
        Me.NorvinixTextBox4.UseEnterKey4Tab = True
        Me.NorvinixTextBox4.UsernameCaption = "Enter Username"
        Me.NorvinixTextBox4.ValueErrorMsg = ""
        Me.NorvinixTextBox4.ValueIsUnique = False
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
        Me.btnDelete.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.DeleteRecord
        Me.btnDelete.CanGenerate = False
        Me.btnDelete.CcControl = Me.btnSave
        Me.btnDelete.ClearAfterSaving = True
        Me.btnDelete.CommandText = ""
        Me.btnDelete.ControlCaption = "&Save Record"
        Me.btnDelete.DeleteSQL = "Delete from applicationusers"
        Me.btnDelete.DeleteSQLClauseControl = Me.txtUsername
        Me.btnDelete.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.frm = Me
        Me.btnDelete.frmContainingFunction = Nothing
        Me.btnDelete.GenSQLUsingTable = ""
        Me.btnDelete.GrdView = Me.grd
        Me.btnDelete.HistoryBook = "Application User"
        Me.btnDelete.HoverControl = Nothing
        Me.btnDelete.HoverImage = Nothing
        Me.btnDelete.HoverMessage = "Hit To Delete Record"
        Me.btnDelete.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.btnDelete.InsertOrUpdate = False
        Me.btnDelete.LeaveImage = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(199, 200)
        Me.btnDelete.Method2InvokeAfterDelete = ""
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
        Me.btnDelete.Size = New System.Drawing.Size(133, 36)
        Me.btnDelete.SQL4DataManipulation = Nothing
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.TableName = "applicationusers"
        Me.btnDelete.TestB4InsertSQL = False
        Me.btnDelete.Text = "&Delete Record"
        Me.btnDelete.ToolTipBallon = True
        Me.btnDelete.ToolTipValue = ""
        Me.btnDelete.UpdateCaption = "&Update Record"
        Me.btnDelete.UserWhereClauseFromGrid4Delete = True
        Me.btnDelete.UseVisualStyleBackColor = False
        Me.btnDelete.WhereClause4Update = ""
        '
        'NorvinixButton2
        '
        Me.NorvinixButton2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton2.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton2.AutoNumberGrid = True
        Me.NorvinixButton2.BackColor = System.Drawing.Color.White
        Me.NorvinixButton2.BackgroundImage = CType(resources.GetObject("NorvinixButton2.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton2.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton2.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.ClearType
        Me.NorvinixButton2.CanGenerate = False
        Me.NorvinixButton2.CcControl = Me.btnSave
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
        Me.NorvinixButton2.GrdView = Me.grd
        Me.NorvinixButton2.HistoryBook = ""
        Me.NorvinixButton2.HoverControl = Nothing
        Me.NorvinixButton2.HoverImage = Nothing
        Me.NorvinixButton2.HoverMessage = "Hit To Reset The Form"
        Me.NorvinixButton2.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(2, 200)
        Me.NorvinixButton2.Method2InvokeAfterDelete = ""
        Me.NorvinixButton2.Method2InvokeAfterInsert = ""
        Me.NorvinixButton2.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton2.Method2InvokeOnDelete = ""
        Me.NorvinixButton2.Method2InvokeOnInsert = ""
        Me.NorvinixButton2.Method2InvokeOnUpdate = ""
        Me.NorvinixButton2.Name = "NorvinixButton2"
        Me.NorvinixButton2.ProcessStatus = ""
        Me.NorvinixButton2.ReLoadData = True
        Me.NorvinixButton2.SetButton2Standard = True
        Me.NorvinixButton2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(133, 36)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 2
        Me.NorvinixButton2.TableName = "applicationusers"
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "&New Record"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = False
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'NorvinixButton3
        '
        Me.NorvinixButton3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton3.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton3.AutoNumberGrid = True
        Me.NorvinixButton3.BackColor = System.Drawing.Color.Maroon
        Me.NorvinixButton3.BackgroundImage = CType(resources.GetObject("NorvinixButton3.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton3.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton3.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton3.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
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
        Me.NorvinixButton3.GrdView = Me.grd
        Me.NorvinixButton3.HistoryBook = ""
        Me.NorvinixButton3.HoverControl = Nothing
        Me.NorvinixButton3.HoverImage = Nothing
        Me.NorvinixButton3.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton3.HoverMessageLeave = "Authentic Users,Press F3 To Save Record"
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(583, 198)
        Me.NorvinixButton3.Method2InvokeAfterDelete = ""
        Me.NorvinixButton3.Method2InvokeAfterInsert = ""
        Me.NorvinixButton3.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton3.Method2InvokeOnDelete = ""
        Me.NorvinixButton3.Method2InvokeOnInsert = ""
        Me.NorvinixButton3.Method2InvokeOnUpdate = ""
        Me.NorvinixButton3.Name = "NorvinixButton3"
        Me.NorvinixButton3.ProcessStatus = ""
        Me.NorvinixButton3.ReLoadData = True
        Me.NorvinixButton3.SetButton2Standard = True
        Me.NorvinixButton3.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton3.ShowGridFillStatus = False
        Me.NorvinixButton3.Size = New System.Drawing.Size(133, 36)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 3
        Me.NorvinixButton3.TableName = "applicationusers"
        Me.NorvinixButton3.TestB4InsertSQL = False
        Me.NorvinixButton3.Text = "C&lose"
        Me.NorvinixButton3.ToolTipBallon = True
        Me.NorvinixButton3.ToolTipValue = ""
        Me.NorvinixButton3.UpdateCaption = "&Update Record"
        Me.NorvinixButton3.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton3.UseVisualStyleBackColor = False
        Me.NorvinixButton3.WhereClause4Update = ""
        '
        'X_Users
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(719, 564)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.NorvinixButton2)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.NorvinixButton3)
        Me.Controls.Add(Me.btnSave)
        Me.Name = "X_Users"
        Me.Text = "Authentic Users"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtUsername As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixTextBox4 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NorvinixTextBox6 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixTextBox7 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixTextBox8 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents chkUserEnabled As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents chkSMS As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents NorvinixRadioButton2 As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents RadioMaxSms As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents txtFreq As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtSmsQty As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSave As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboWaitInMin As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboClass As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents txtGroupID As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnShowGroup As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtUserID As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents chkNoAutoFill As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents NorvinixTextBox1 As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixCheckBox1 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixCheckBox2 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents txtSysID As SMS_Blast_Tool_8._0.NorvinixTextBox
End Class
