<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MailInbox
    Inherits BaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MailInbox))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OptStretch = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NorvinixButton1 = New NorvinixButton()
        Me.btnReset = New NorvinixButton()
        Me.OptFill = New System.Windows.Forms.RadioButton()
        Me.FromDate = New NorvinixDatePicker()
        Me.ToDate = New NorvinixDatePicker()
        Me.chkUseD = New NorvinixCheckBox()
        Me.btnExecute = New NorvinixButton()
        Me.grd = New NorvinixGridView()
        Me.Messaging = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ResendMsg = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResendAndDeleteCurrentMsg = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMsg = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Messaging.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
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
        Me.GroupBox1.Controls.Add(Me.btnExecute)
        Me.GroupBox1.Location = New System.Drawing.Point(5, -3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(714, 91)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(359, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 14)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "To:"
        '
        'OptStretch
        '
        Me.OptStretch.AutoSize = True
        Me.OptStretch.BackColor = System.Drawing.Color.Transparent
        Me.OptStretch.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptStretch.Location = New System.Drawing.Point(387, 51)
        Me.OptStretch.Name = "OptStretch"
        Me.OptStretch.Size = New System.Drawing.Size(87, 19)
        Me.OptStretch.TabIndex = 7
        Me.OptStretch.Text = "Stretch Grid"
        Me.OptStretch.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 15)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Double Click The Grid To Read Message:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(116, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 15)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Select Date From:"
        '
        'NorvinixButton1
        '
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
        Me.NorvinixButton1.Location = New System.Drawing.Point(633, 13)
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
        Me.NorvinixButton1.SetCustomImage = NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(75, 36)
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
        'btnReset
        '
        Me.btnReset.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnReset.AutoNumberGrid = True
        Me.btnReset.BackColor = System.Drawing.Color.White
        Me.btnReset.BackgroundImage = CType(resources.GetObject("btnReset.BackgroundImage"), System.Drawing.Image)
        Me.btnReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReset.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnReset.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnReset.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnReset.CanGenerate = False
        Me.btnReset.ClearAfterSaving = True
        Me.btnReset.CommandText = ""
        Me.btnReset.ControlCaption = "&Save Record"
        Me.btnReset.DeleteSQL = ""
        Me.btnReset.DeleteSQLClauseControl = Nothing
        Me.btnReset.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnReset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.White
        Me.btnReset.frmContainingFunction = Nothing
        Me.btnReset.GenSQLUsingTable = ""
        Me.btnReset.GrdView = Nothing
        Me.btnReset.HistoryBook = ""
        Me.btnReset.HoverControl = Nothing
        Me.btnReset.HoverImage = Nothing
        Me.btnReset.HoverMessage = ""
        Me.btnReset.HoverMessageLeave = ""
        Me.btnReset.InsertOrUpdate = False
        Me.btnReset.LeaveImage = Nothing
        Me.btnReset.Location = New System.Drawing.Point(523, 12)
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
        Me.btnReset.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnReset.ShowGridFillStatus = False
        Me.btnReset.Size = New System.Drawing.Size(104, 36)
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
        Me.OptFill.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptFill.Location = New System.Drawing.Point(316, 51)
        Me.OptFill.Name = "OptFill"
        Me.OptFill.Size = New System.Drawing.Size(65, 19)
        Me.OptFill.TabIndex = 6
        Me.OptFill.TabStop = True
        Me.OptFill.Text = "Fill Grid"
        Me.OptFill.UseVisualStyleBackColor = False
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
        Me.FromDate.DateTimeAlign = NorvinixDatePicker.AlignDateTime.DTPAlignLeft
        Me.FromDate.DecryptPassword = False
        Me.FromDate.dotSide = ""
        Me.FromDate.EnableEnterSearch = False
        Me.FromDate.EncryptPassword = False
        Me.FromDate.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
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
        Me.FromDate.Location = New System.Drawing.Point(224, 13)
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
        Me.FromDate.Size = New System.Drawing.Size(129, 25)
        Me.FromDate.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.FromDate.SQLStore = ""
        Me.FromDate.SQLTag = ""
        Me.FromDate.TabIndex = 2
        Me.FromDate.Text = "2011-09-01"
        Me.FromDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FromDate.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.FromDate.ToolTipBallon = True
        Me.FromDate.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.FromDate.ToolTipValue = ""
        Me.FromDate.UndoCurrencyFormat = False
        Me.FromDate.UseEnterKey4Tab = False
        Me.FromDate.UsernameCaption = "Enter Username"
        Me.FromDate.ValueErrorMsg = ""
        Me.FromDate.ValueIsUnique = False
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
        Me.ToDate.DateTimeAlign = NorvinixDatePicker.AlignDateTime.DTPAlignLeft
        Me.ToDate.DecryptPassword = False
        Me.ToDate.dotSide = ""
        Me.ToDate.EnableEnterSearch = False
        Me.ToDate.EncryptPassword = False
        Me.ToDate.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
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
        Me.ToDate.Location = New System.Drawing.Point(387, 13)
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
        Me.ToDate.Size = New System.Drawing.Size(130, 24)
        Me.ToDate.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.ToDate.SQLStore = ""
        Me.ToDate.SQLTag = ""
        Me.ToDate.TabIndex = 3
        Me.ToDate.Text = "2011-09-01"
        Me.ToDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToDate.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.ToDate.ToolTipBallon = True
        Me.ToDate.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.ToDate.ToolTipValue = ""
        Me.ToDate.UndoCurrencyFormat = False
        Me.ToDate.UseEnterKey4Tab = False
        Me.ToDate.UsernameCaption = "Enter Username"
        Me.ToDate.ValueErrorMsg = ""
        Me.ToDate.ValueIsUnique = False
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
        Me.chkUseD.Hide_Show_Control = NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkUseD.HoverControl = Nothing
        Me.chkUseD.HoverMessage = ""
        Me.chkUseD.HoverMessageLeave = ""
        Me.chkUseD.Location = New System.Drawing.Point(12, 17)
        Me.chkUseD.Name = "chkUseD"
        Me.chkUseD.NoClearStatus = False
        Me.chkUseD.SetOnChecked = NorvinixCheckBox.EnumSetValue.SetObjectEmpty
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
        'btnExecute
        '
        Me.btnExecute.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnExecute.AutoNumberGrid = True
        Me.btnExecute.BackColor = System.Drawing.Color.White
        Me.btnExecute.BackgroundImage = CType(resources.GetObject("btnExecute.BackgroundImage"), System.Drawing.Image)
        Me.btnExecute.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExecute.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnExecute.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnExecute.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnExecute.CanGenerate = False
        Me.btnExecute.ClearAfterSaving = True
        Me.btnExecute.CommandText = ""
        Me.btnExecute.ControlCaption = "&Save Record"
        Me.btnExecute.DeleteSQL = ""
        Me.btnExecute.DeleteSQLClauseControl = Nothing
        Me.btnExecute.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnExecute.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExecute.ForeColor = System.Drawing.Color.White
        Me.btnExecute.frmContainingFunction = Nothing
        Me.btnExecute.GenSQLUsingTable = ""
        Me.btnExecute.GrdView = Nothing
        Me.btnExecute.HistoryBook = ""
        Me.btnExecute.HoverControl = Nothing
        Me.btnExecute.HoverImage = Nothing
        Me.btnExecute.HoverMessage = "Hit To Find Record"
        Me.btnExecute.HoverMessageLeave = ""
        Me.btnExecute.InsertOrUpdate = False
        Me.btnExecute.LeaveImage = Nothing
        Me.btnExecute.Location = New System.Drawing.Point(523, 50)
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
        Me.btnExecute.SetCustomImage = NorvinixButton.SetCustomImageOption.SearchImageButton
        Me.btnExecute.ShowGridFillStatus = False
        Me.btnExecute.Size = New System.Drawing.Size(186, 36)
        Me.btnExecute.SQL4DataManipulation = Nothing
        Me.btnExecute.TabIndex = 1
        Me.btnExecute.TableName = ""
        Me.btnExecute.TestB4InsertSQL = False
        Me.btnExecute.Text = "&Search Email"
        Me.btnExecute.ToolTipBallon = True
        Me.btnExecute.ToolTipValue = ""
        Me.btnExecute.UpdateCaption = "&Update Record"
        Me.btnExecute.UserWhereClauseFromGrid4Delete = False
        Me.btnExecute.UseVisualStyleBackColor = False
        Me.btnExecute.WhereClause4Update = ""
        '
        'grd
        '
        Me.grd.AdminPower = False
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
        Me.grd.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = "1"
        Me.grd.Column2HideOption = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = resources.GetString("grd.CommandText")
        Me.grd.ContextMenuStrip = Me.Messaging
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd.DefaultCellStyle = DataGridViewCellStyle3
        Me.grd.DefaultOrientation = NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.FillControl = True
        Me.grd.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grd.Font = New System.Drawing.Font("Arial", 9.0!)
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
        Me.grd.Location = New System.Drawing.Point(5, 94)
        Me.grd.LocationOfPageNo = 36
        Me.grd.MultiSelect = False
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.ReadOnly = True
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.0!)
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
        Me.grd.Size = New System.Drawing.Size(715, 479)
        Me.grd.Start = False
        Me.grd.TabIndex = 35
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'Messaging
        '
        Me.Messaging.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResendMsg, Me.ResendAndDeleteCurrentMsg, Me.DeleteMsg})
        Me.Messaging.Name = "Messaging"
        Me.Messaging.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.Messaging.Size = New System.Drawing.Size(257, 70)
        Me.Messaging.Text = "Delete Current Message"
        '
        'ResendMsg
        '
        Me.ResendMsg.Name = "ResendMsg"
        Me.ResendMsg.Size = New System.Drawing.Size(256, 22)
        Me.ResendMsg.Text = "Reply Current Message"
        '
        'ResendAndDeleteCurrentMsg
        '
        Me.ResendAndDeleteCurrentMsg.Name = "ResendAndDeleteCurrentMsg"
        Me.ResendAndDeleteCurrentMsg.Size = New System.Drawing.Size(256, 22)
        Me.ResendAndDeleteCurrentMsg.Text = "Reply And Delete Current Message"
        '
        'DeleteMsg
        '
        Me.DeleteMsg.Name = "DeleteMsg"
        Me.DeleteMsg.Size = New System.Drawing.Size(256, 22)
        Me.DeleteMsg.Text = "Delete Current Message"
        '
        'MailInbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 577)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grd)
        Me.MaximizeBox = True
        Me.Name = "MailInbox"
        Me.ShowIcon = True
        Me.Text = "Inbox"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Messaging.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OptStretch As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NorvinixButton1 As NorvinixButton
    Friend WithEvents btnReset As NorvinixButton
    Friend WithEvents OptFill As System.Windows.Forms.RadioButton
    Friend WithEvents FromDate As NorvinixDatePicker
    Friend WithEvents ToDate As NorvinixDatePicker
    Friend WithEvents chkUseD As NorvinixCheckBox
    Friend WithEvents btnExecute As NorvinixButton
    Friend WithEvents grd As NorvinixGridView
    Friend WithEvents Messaging As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ResendMsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResendAndDeleteCurrentMsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
