<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmfetchSchedule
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmfetchSchedule))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.FromDate = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.ToDate = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.btnExecute = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.Messaging = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ResendMsg = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteMessage = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuexport2Excel = New System.Windows.Forms.ToolStripMenuItem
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
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.NorvinixButton1)
        Me.GroupBox1.Controls.Add(Me.FromDate)
        Me.GroupBox1.Controls.Add(Me.ToDate)
        Me.GroupBox1.Controls.Add(Me.btnExecute)
        Me.GroupBox1.Location = New System.Drawing.Point(161, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 86)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(237, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 15)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "To"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 15)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Select Date Saved From"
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
        Me.NorvinixButton1.Location = New System.Drawing.Point(288, 44)
        Me.NorvinixButton1.frm = Me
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
        'FromDate
        '
        Me.FromDate.AllowCaption = False
        Me.FromDate.AllowFormating = False
        Me.FromDate.Authenticate = False
        Me.FromDate.AuthenticateMsg = "Required data have not being entered"
        Me.FromDate.AutoSeachSeperator = "///???\\\"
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
        Me.FromDate.Location = New System.Drawing.Point(142, 13)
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
        Me.FromDate.Size = New System.Drawing.Size(98, 25)
        Me.FromDate.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.FromDate.SQLStore = ""
        Me.FromDate.SQLTag = ""
        Me.FromDate.TabIndex = 2
        Me.FromDate.Text = "2011-11-02"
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
        'ToDate
        '
        Me.ToDate.AllowCaption = False
        Me.ToDate.AllowFormating = False
        Me.ToDate.Authenticate = False
        Me.ToDate.AuthenticateMsg = "Required data have not being entered"
        Me.ToDate.AutoSeachSeperator = "///???\\\"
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
        Me.ToDate.Location = New System.Drawing.Point(263, 14)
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
        Me.ToDate.Size = New System.Drawing.Size(105, 24)
        Me.ToDate.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.ToDate.SQLStore = ""
        Me.ToDate.SQLTag = ""
        Me.ToDate.TabIndex = 3
        Me.ToDate.Text = "2011-11-02"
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
        Me.btnExecute.Location = New System.Drawing.Point(108, 44)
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
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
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
        Me.grd.Location = New System.Drawing.Point(1, 97)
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
        Me.grd.Size = New System.Drawing.Size(756, 426)
        Me.grd.Start = False
        Me.grd.TabIndex = 34
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'Messaging
        '
        Me.Messaging.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResendMsg, Me.mnuDeleteMessage, Me.mnuexport2Excel})
        Me.Messaging.Name = "Messaging"
        Me.Messaging.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.Messaging.Size = New System.Drawing.Size(200, 92)
        Me.Messaging.Text = "Delete Current Message"
        '
        'ResendMsg
        '
        Me.ResendMsg.Name = "ResendMsg"
        Me.ResendMsg.Size = New System.Drawing.Size(199, 22)
        Me.ResendMsg.Text = "Edit Current Message"
        '
        'mnuDeleteMessage
        '
        Me.mnuDeleteMessage.Name = "mnuDeleteMessage"
        Me.mnuDeleteMessage.Size = New System.Drawing.Size(199, 22)
        Me.mnuDeleteMessage.Text = "Delete Current Message"
        '
        'mnuexport2Excel
        '
        Me.mnuexport2Excel.Name = "mnuexport2Excel"
        Me.mnuexport2Excel.Size = New System.Drawing.Size(199, 22)
        Me.mnuexport2Excel.Text = "Export To Excel"
        '
        'frmfetchSchedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(761, 524)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grd)
        Me.Name = "frmfetchSchedule"
        Me.Text = "View Existing Web Schedules"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Messaging.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NorvinixButton1 As NorvinixButton
    Friend WithEvents FromDate As NorvinixDatePicker
    Friend WithEvents ToDate As NorvinixDatePicker
    Friend WithEvents btnExecute As NorvinixButton
    Friend WithEvents grd As NorvinixGridView
    Friend WithEvents Messaging As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ResendMsg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteMessage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuexport2Excel As System.Windows.Forms.ToolStripMenuItem
End Class
