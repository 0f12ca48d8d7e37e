<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class StartDirectBlast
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartDirectBlast))
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView()
        Me.ColSN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSysID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColMobile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColMessage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSender = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColAttempt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColGTransCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnRetry = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnResend = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.OPtAutoRetry = New SMS_Blast_Tool_8._0.NorvinixRadioButton()
        Me.OptNoRetry = New SMS_Blast_Tool_8._0.NorvinixRadioButton()
        Me.OptPrompt = New SMS_Blast_Tool_8._0.NorvinixRadioButton()
        Me.btnContinue = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColSN, Me.ColSysID, Me.ColMobile, Me.ColMessage, Me.ColStatus, Me.ColSender, Me.ColAttempt, Me.Column1, Me.ColGTransCode})
        Me.grd.CommandText = "Select ID,Carrier,UniqueNetworkID from GSMProviders"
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
        Me.grd.Font = New System.Drawing.Font("Arial", 9.0!)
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
        Me.grd.Location = New System.Drawing.Point(2, 38)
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
        Me.grd.Size = New System.Drawing.Size(924, 549)
        Me.grd.Start = False
        Me.grd.TabIndex = 27
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'ColSN
        '
        Me.ColSN.HeaderText = "SN"
        Me.ColSN.Name = "ColSN"
        Me.ColSN.ReadOnly = True
        Me.ColSN.Width = 50
        '
        'ColSysID
        '
        Me.ColSysID.HeaderText = "RecordNo"
        Me.ColSysID.Name = "ColSysID"
        Me.ColSysID.ReadOnly = True
        '
        'ColMobile
        '
        Me.ColMobile.HeaderText = "Mobile"
        Me.ColMobile.Name = "ColMobile"
        Me.ColMobile.ReadOnly = True
        Me.ColMobile.Width = 240
        '
        'ColMessage
        '
        Me.ColMessage.HeaderText = "Message"
        Me.ColMessage.Name = "ColMessage"
        Me.ColMessage.ReadOnly = True
        Me.ColMessage.Width = 220
        '
        'ColStatus
        '
        Me.ColStatus.HeaderText = "Status"
        Me.ColStatus.Name = "ColStatus"
        Me.ColStatus.ReadOnly = True
        Me.ColStatus.Width = 70
        '
        'ColSender
        '
        Me.ColSender.HeaderText = "Sender"
        Me.ColSender.Name = "ColSender"
        Me.ColSender.ReadOnly = True
        Me.ColSender.Width = 80
        '
        'ColAttempt
        '
        Me.ColAttempt.HeaderText = "Attempt"
        Me.ColAttempt.Name = "ColAttempt"
        Me.ColAttempt.ReadOnly = True
        Me.ColAttempt.Width = 60
        '
        'Column1
        '
        Me.Column1.HeaderText = "TransCode"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'ColGTransCode
        '
        Me.ColGTransCode.HeaderText = "GTransCode"
        Me.ColGTransCode.Name = "ColGTransCode"
        Me.ColGTransCode.ReadOnly = True
        '
        'btnRetry
        '
        Me.btnRetry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRetry.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnRetry.AutoNumberGrid = True
        Me.btnRetry.BackgroundImage = CType(resources.GetObject("btnRetry.BackgroundImage"), System.Drawing.Image)
        Me.btnRetry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRetry.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnRetry.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnRetry.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnRetry.CanGenerate = False
        Me.btnRetry.ClearAfterSaving = True
        Me.btnRetry.CommandText = ""
        Me.btnRetry.ControlCaption = "&Save Record"
        Me.btnRetry.DeleteSQL = ""
        Me.btnRetry.DeleteSQLClauseControl = Nothing
        Me.btnRetry.Enabled = False
        Me.btnRetry.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnRetry.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetry.ForeColor = System.Drawing.Color.White
        Me.btnRetry.frmContainingFunction = Nothing
        Me.btnRetry.GenSQLUsingTable = ""
        Me.btnRetry.GrdView = Nothing
        Me.btnRetry.HistoryBook = ""
        Me.btnRetry.HoverControl = Nothing
        Me.btnRetry.HoverImage = Nothing
        Me.btnRetry.HoverMessage = "Hit To Save/Update Record"
        Me.btnRetry.HoverMessageLeave = ""
        Me.btnRetry.InsertOrUpdate = True
        Me.btnRetry.LeaveImage = Nothing
        Me.btnRetry.Location = New System.Drawing.Point(707, 1)
        Me.btnRetry.Method2InvokeAfterDelete = ""
        Me.btnRetry.Method2InvokeAfterInsert = "Print_Report"
        Me.btnRetry.Method2InvokeAfterUpdate = ""
        Me.btnRetry.Method2InvokeOnDelete = ""
        Me.btnRetry.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnRetry.Method2InvokeOnUpdate = ""
        Me.btnRetry.Name = "btnRetry"
        Me.btnRetry.ProcessStatus = ""
        Me.btnRetry.ReLoadData = True
        Me.btnRetry.SetButton2Standard = True
        Me.btnRetry.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnRetry.ShowGridFillStatus = False
        Me.btnRetry.Size = New System.Drawing.Size(219, 36)
        Me.btnRetry.SQL4DataManipulation = Nothing
        Me.btnRetry.TabIndex = 30
        Me.btnRetry.TableName = ""
        Me.btnRetry.TestB4InsertSQL = False
        Me.btnRetry.Text = "&Resend Only Failed Messages"
        Me.btnRetry.ToolTipBallon = True
        Me.btnRetry.ToolTipValue = ""
        Me.btnRetry.UpdateCaption = "&Update Record"
        Me.btnRetry.UserWhereClauseFromGrid4Delete = False
        Me.btnRetry.UseVisualStyleBackColor = True
        Me.btnRetry.WhereClause4Update = ""
        '
        'btnResend
        '
        Me.btnResend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResend.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnResend.AutoNumberGrid = True
        Me.btnResend.BackgroundImage = CType(resources.GetObject("btnResend.BackgroundImage"), System.Drawing.Image)
        Me.btnResend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnResend.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnResend.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnResend.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnResend.CanGenerate = False
        Me.btnResend.ClearAfterSaving = True
        Me.btnResend.CommandText = ""
        Me.btnResend.ControlCaption = "&Save Record"
        Me.btnResend.DeleteSQL = ""
        Me.btnResend.DeleteSQLClauseControl = Nothing
        Me.btnResend.Enabled = False
        Me.btnResend.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnResend.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResend.ForeColor = System.Drawing.Color.White
        Me.btnResend.frmContainingFunction = Nothing
        Me.btnResend.GenSQLUsingTable = ""
        Me.btnResend.GrdView = Nothing
        Me.btnResend.HistoryBook = ""
        Me.btnResend.HoverControl = Nothing
        Me.btnResend.HoverImage = Nothing
        Me.btnResend.HoverMessage = "Hit To Save/Update Record"
        Me.btnResend.HoverMessageLeave = ""
        Me.btnResend.InsertOrUpdate = True
        Me.btnResend.LeaveImage = Nothing
        Me.btnResend.Location = New System.Drawing.Point(504, 1)
        Me.btnResend.Method2InvokeAfterDelete = ""
        Me.btnResend.Method2InvokeAfterInsert = "Print_Report"
        Me.btnResend.Method2InvokeAfterUpdate = ""
        Me.btnResend.Method2InvokeOnDelete = ""
        Me.btnResend.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnResend.Method2InvokeOnUpdate = ""
        Me.btnResend.Name = "btnResend"
        Me.btnResend.ProcessStatus = ""
        Me.btnResend.ReLoadData = True
        Me.btnResend.SetButton2Standard = True
        Me.btnResend.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnResend.ShowGridFillStatus = False
        Me.btnResend.Size = New System.Drawing.Size(197, 36)
        Me.btnResend.SQL4DataManipulation = Nothing
        Me.btnResend.TabIndex = 30
        Me.btnResend.TableName = ""
        Me.btnResend.TestB4InsertSQL = False
        Me.btnResend.Text = "Re&send All Messages"
        Me.btnResend.ToolTipBallon = True
        Me.btnResend.ToolTipValue = ""
        Me.btnResend.UpdateCaption = "&Update Record"
        Me.btnResend.UserWhereClauseFromGrid4Delete = False
        Me.btnResend.UseVisualStyleBackColor = True
        Me.btnResend.WhereClause4Update = ""
        '
        'OPtAutoRetry
        '
        Me.OPtAutoRetry.AutoSize = True
        Me.OPtAutoRetry.BackColor = System.Drawing.Color.Transparent
        Me.OPtAutoRetry.Checked = True
        Me.OPtAutoRetry.CheckedLabel = ""
        Me.OPtAutoRetry.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.OPtAutoRetry.Control2Disable1 = Nothing
        Me.OPtAutoRetry.Control2Disable2 = Nothing
        Me.OPtAutoRetry.Control2Enable = Nothing
        Me.OPtAutoRetry.Control2EnableSecond = Nothing
        Me.OPtAutoRetry.Control2HideOnChecked = Nothing
        Me.OPtAutoRetry.Control2UnHideOnChecked = Nothing
        Me.OPtAutoRetry.ControlNormalColor = System.Drawing.Color.Black
        Me.OPtAutoRetry.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.OPtAutoRetry.ForeColor = System.Drawing.Color.Black
        Me.OPtAutoRetry.HoverControl = Nothing
        Me.OPtAutoRetry.HoverMessage = ""
        Me.OPtAutoRetry.HoverMessageLeave = ""
        Me.OPtAutoRetry.Location = New System.Drawing.Point(2, 7)
        Me.OPtAutoRetry.Name = "OPtAutoRetry"
        Me.OPtAutoRetry.NoClearStatus = False
        Me.OPtAutoRetry.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.OPtAutoRetry.SetTextOnEnable = Nothing
        Me.OPtAutoRetry.Size = New System.Drawing.Size(99, 20)
        Me.OPtAutoRetry.TabIndex = 31
        Me.OPtAutoRetry.TabStop = True
        Me.OPtAutoRetry.Text = "Auto Retry"
        Me.OPtAutoRetry.ToolTipBallon = True
        Me.OPtAutoRetry.ToolTipValue = ""
        Me.OPtAutoRetry.UnCheckedLabel = ""
        Me.OPtAutoRetry.UseEnterKey4Tab = False
        Me.OPtAutoRetry.UseVisualStyleBackColor = False
        '
        'OptNoRetry
        '
        Me.OptNoRetry.AutoSize = True
        Me.OptNoRetry.BackColor = System.Drawing.Color.Transparent
        Me.OptNoRetry.CheckedLabel = ""
        Me.OptNoRetry.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.OptNoRetry.Control2Disable1 = Nothing
        Me.OptNoRetry.Control2Disable2 = Nothing
        Me.OptNoRetry.Control2Enable = Nothing
        Me.OptNoRetry.Control2EnableSecond = Nothing
        Me.OptNoRetry.Control2HideOnChecked = Nothing
        Me.OptNoRetry.Control2UnHideOnChecked = Nothing
        Me.OptNoRetry.ControlNormalColor = System.Drawing.Color.Black
        Me.OptNoRetry.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.OptNoRetry.ForeColor = System.Drawing.Color.Black
        Me.OptNoRetry.HoverControl = Nothing
        Me.OptNoRetry.HoverMessage = ""
        Me.OptNoRetry.HoverMessageLeave = ""
        Me.OptNoRetry.Location = New System.Drawing.Point(107, 7)
        Me.OptNoRetry.Name = "OptNoRetry"
        Me.OptNoRetry.NoClearStatus = False
        Me.OptNoRetry.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.OptNoRetry.SetTextOnEnable = Nothing
        Me.OptNoRetry.Size = New System.Drawing.Size(83, 20)
        Me.OptNoRetry.TabIndex = 31
        Me.OptNoRetry.Text = "No Retry"
        Me.OptNoRetry.ToolTipBallon = True
        Me.OptNoRetry.ToolTipValue = ""
        Me.OptNoRetry.UnCheckedLabel = ""
        Me.OptNoRetry.UseEnterKey4Tab = False
        Me.OptNoRetry.UseVisualStyleBackColor = False
        '
        'OptPrompt
        '
        Me.OptPrompt.AutoSize = True
        Me.OptPrompt.BackColor = System.Drawing.Color.Transparent
        Me.OptPrompt.CheckedLabel = ""
        Me.OptPrompt.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.OptPrompt.Control2Disable1 = Nothing
        Me.OptPrompt.Control2Disable2 = Nothing
        Me.OptPrompt.Control2Enable = Nothing
        Me.OptPrompt.Control2EnableSecond = Nothing
        Me.OptPrompt.Control2HideOnChecked = Nothing
        Me.OptPrompt.Control2UnHideOnChecked = Nothing
        Me.OptPrompt.ControlNormalColor = System.Drawing.Color.Black
        Me.OptPrompt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.OptPrompt.ForeColor = System.Drawing.Color.Black
        Me.OptPrompt.HoverControl = Nothing
        Me.OptPrompt.HoverMessage = ""
        Me.OptPrompt.HoverMessageLeave = ""
        Me.OptPrompt.Location = New System.Drawing.Point(196, 7)
        Me.OptPrompt.Name = "OptPrompt"
        Me.OptPrompt.NoClearStatus = False
        Me.OptPrompt.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.OptPrompt.SetTextOnEnable = Nothing
        Me.OptPrompt.Size = New System.Drawing.Size(138, 20)
        Me.OptPrompt.TabIndex = 31
        Me.OptPrompt.Text = "Prompt For Retry"
        Me.OptPrompt.ToolTipBallon = True
        Me.OptPrompt.ToolTipValue = ""
        Me.OptPrompt.UnCheckedLabel = ""
        Me.OptPrompt.UseEnterKey4Tab = False
        Me.OptPrompt.UseVisualStyleBackColor = False
        '
        'btnContinue
        '
        Me.btnContinue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnContinue.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnContinue.AutoNumberGrid = True
        Me.btnContinue.BackgroundImage = CType(resources.GetObject("btnContinue.BackgroundImage"), System.Drawing.Image)
        Me.btnContinue.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnContinue.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnContinue.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnContinue.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnContinue.CanGenerate = False
        Me.btnContinue.ClearAfterSaving = True
        Me.btnContinue.CommandText = ""
        Me.btnContinue.ControlCaption = "&Save Record"
        Me.btnContinue.DeleteSQL = ""
        Me.btnContinue.DeleteSQLClauseControl = Nothing
        Me.btnContinue.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnContinue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContinue.ForeColor = System.Drawing.Color.White
        Me.btnContinue.frmContainingFunction = Nothing
        Me.btnContinue.GenSQLUsingTable = ""
        Me.btnContinue.GrdView = Nothing
        Me.btnContinue.HistoryBook = ""
        Me.btnContinue.HoverControl = Nothing
        Me.btnContinue.HoverImage = Nothing
        Me.btnContinue.HoverMessage = "Hit To Save/Update Record"
        Me.btnContinue.HoverMessageLeave = ""
        Me.btnContinue.InsertOrUpdate = True
        Me.btnContinue.LeaveImage = Nothing
        Me.btnContinue.Location = New System.Drawing.Point(350, 1)
        Me.btnContinue.Method2InvokeAfterDelete = ""
        Me.btnContinue.Method2InvokeAfterInsert = "Print_Report"
        Me.btnContinue.Method2InvokeAfterUpdate = ""
        Me.btnContinue.Method2InvokeOnDelete = ""
        Me.btnContinue.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnContinue.Method2InvokeOnUpdate = ""
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.ProcessStatus = ""
        Me.btnContinue.ReLoadData = True
        Me.btnContinue.SetButton2Standard = True
        Me.btnContinue.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnContinue.ShowGridFillStatus = False
        Me.btnContinue.Size = New System.Drawing.Size(148, 36)
        Me.btnContinue.SQL4DataManipulation = Nothing
        Me.btnContinue.TabIndex = 30
        Me.btnContinue.TableName = ""
        Me.btnContinue.TestB4InsertSQL = False
        Me.btnContinue.Text = "&Continue Sending"
        Me.btnContinue.ToolTipBallon = True
        Me.btnContinue.ToolTipValue = ""
        Me.btnContinue.UpdateCaption = "&Update Record"
        Me.btnContinue.UserWhereClauseFromGrid4Delete = False
        Me.btnContinue.UseVisualStyleBackColor = True
        Me.btnContinue.WhereClause4Update = ""
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'StartDirectBlast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 590)
        Me.Controls.Add(Me.OptPrompt)
        Me.Controls.Add(Me.OptNoRetry)
        Me.Controls.Add(Me.OPtAutoRetry)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.btnResend)
        Me.Controls.Add(Me.btnRetry)
        Me.Controls.Add(Me.grd)
        Me.Name = "StartDirectBlast"
        Me.Text = "sms blast preview,click to continue blasting..."
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents btnRetry As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnResend As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents OPtAutoRetry As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents OptNoRetry As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents OptPrompt As SMS_Blast_Tool_8._0.NorvinixRadioButton
    Friend WithEvents btnContinue As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents ColSN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSysID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColMobile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColMessage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAttempt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColGTransCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
