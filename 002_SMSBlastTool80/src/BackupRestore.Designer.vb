<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BackupRestore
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BackupRestore))
        Me.CurrentBar = New System.Windows.Forms.ProgressBar()
        Me.OverallBar = New System.Windows.Forms.ProgressBar()
        Me.lblboard = New System.Windows.Forms.Label()
        Me.btnBackup = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnRestore = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnStop = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.cboTables = New System.Windows.Forms.ComboBox()
        Me.NorvinixButton4 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.BackupLoc = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.RestoreLoc = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.cboTables1 = New System.Windows.Forms.ComboBox()
        Me.BackupToServer = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.bkpFiles = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.SuspendLayout()
        '
        'CurrentBar
        '
        Me.CurrentBar.Location = New System.Drawing.Point(134, 39)
        Me.CurrentBar.Name = "CurrentBar"
        Me.CurrentBar.Size = New System.Drawing.Size(276, 33)
        Me.CurrentBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.CurrentBar.TabIndex = 0
        '
        'OverallBar
        '
        Me.OverallBar.Location = New System.Drawing.Point(60, 78)
        Me.OverallBar.Name = "OverallBar"
        Me.OverallBar.Size = New System.Drawing.Size(409, 33)
        Me.OverallBar.TabIndex = 1
        '
        'lblboard
        '
        Me.lblboard.AutoSize = True
        Me.lblboard.BackColor = System.Drawing.Color.Transparent
        Me.lblboard.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblboard.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblboard.Location = New System.Drawing.Point(245, 10)
        Me.lblboard.Name = "lblboard"
        Me.lblboard.Size = New System.Drawing.Size(60, 19)
        Me.lblboard.TabIndex = 2
        Me.lblboard.Text = "Ready"
        '
        'btnBackup
        '
        Me.btnBackup.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBackup.AutoNumberGrid = True
        Me.btnBackup.BackColor = System.Drawing.Color.White
        Me.btnBackup.BackgroundImage = CType(resources.GetObject("btnBackup.BackgroundImage"), System.Drawing.Image)
        Me.btnBackup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackup.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnBackup.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBackup.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnBackup.CanGenerate = False
        Me.btnBackup.ClearAfterSaving = True
        Me.btnBackup.CommandText = ""
        Me.btnBackup.ControlCaption = "&Save Record"
        Me.btnBackup.DeleteSQL = ""
        Me.btnBackup.DeleteSQLClauseControl = Nothing
        Me.btnBackup.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnBackup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackup.ForeColor = System.Drawing.Color.White
        Me.btnBackup.frmContainingFunction = Nothing
        Me.btnBackup.GenSQLUsingTable = ""
        Me.btnBackup.GrdView = Nothing
        Me.btnBackup.HistoryBook = ""
        Me.btnBackup.HoverControl = Nothing
        Me.btnBackup.HoverImage = Nothing
        Me.btnBackup.HoverMessage = "Hit To Save/Update Record"
        Me.btnBackup.HoverMessageLeave = ""
        Me.btnBackup.InsertOrUpdate = False
        Me.btnBackup.LeaveImage = Nothing
        Me.btnBackup.Location = New System.Drawing.Point(268, 175)
        Me.btnBackup.Method2InvokeAfterDelete = ""
        Me.btnBackup.Method2InvokeAfterInsert = "Print_Report"
        Me.btnBackup.Method2InvokeAfterUpdate = ""
        Me.btnBackup.Method2InvokeOnDelete = ""
        Me.btnBackup.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnBackup.Method2InvokeOnUpdate = ""
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.ProcessStatus = ""
        Me.btnBackup.ReLoadData = True
        Me.btnBackup.SetButton2Standard = True
        Me.btnBackup.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnBackup.ShowGridFillStatus = False
        Me.btnBackup.Size = New System.Drawing.Size(124, 36)
        Me.btnBackup.SQL4DataManipulation = Nothing
        Me.btnBackup.TabIndex = 3
        Me.btnBackup.TableName = ""
        Me.btnBackup.TestB4InsertSQL = False
        Me.btnBackup.Text = "&Backup Now!"
        Me.btnBackup.ToolTipBallon = True
        Me.btnBackup.ToolTipValue = ""
        Me.btnBackup.UpdateCaption = "&Update Record"
        Me.btnBackup.UserWhereClauseFromGrid4Delete = False
        Me.btnBackup.UseVisualStyleBackColor = False
        Me.btnBackup.WhereClause4Update = ""
        '
        'btnRestore
        '
        Me.btnRestore.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnRestore.AutoNumberGrid = True
        Me.btnRestore.BackColor = System.Drawing.Color.White
        Me.btnRestore.BackgroundImage = CType(resources.GetObject("btnRestore.BackgroundImage"), System.Drawing.Image)
        Me.btnRestore.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRestore.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnRestore.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnRestore.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnRestore.CanGenerate = False
        Me.btnRestore.ClearAfterSaving = True
        Me.btnRestore.CommandText = ""
        Me.btnRestore.ControlCaption = "&Save Record"
        Me.btnRestore.DeleteSQL = ""
        Me.btnRestore.DeleteSQLClauseControl = Nothing
        Me.btnRestore.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnRestore.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestore.ForeColor = System.Drawing.Color.White
        Me.btnRestore.frmContainingFunction = Nothing
        Me.btnRestore.GenSQLUsingTable = ""
        Me.btnRestore.GrdView = Nothing
        Me.btnRestore.HistoryBook = ""
        Me.btnRestore.HoverControl = Nothing
        Me.btnRestore.HoverImage = Nothing
        Me.btnRestore.HoverMessage = "Hit To Save/Update Record"
        Me.btnRestore.HoverMessageLeave = ""
        Me.btnRestore.InsertOrUpdate = False
        Me.btnRestore.LeaveImage = Nothing
        Me.btnRestore.Location = New System.Drawing.Point(116, 175)
        Me.btnRestore.Method2InvokeAfterDelete = ""
        Me.btnRestore.Method2InvokeAfterInsert = "Print_Report"
        Me.btnRestore.Method2InvokeAfterUpdate = ""
        Me.btnRestore.Method2InvokeOnDelete = ""
        Me.btnRestore.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnRestore.Method2InvokeOnUpdate = ""
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.ProcessStatus = ""
        Me.btnRestore.ReLoadData = True
        Me.btnRestore.SetButton2Standard = True
        Me.btnRestore.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnRestore.ShowGridFillStatus = False
        Me.btnRestore.Size = New System.Drawing.Size(124, 36)
        Me.btnRestore.SQL4DataManipulation = Nothing
        Me.btnRestore.TabIndex = 4
        Me.btnRestore.TableName = ""
        Me.btnRestore.TestB4InsertSQL = False
        Me.btnRestore.Text = "&Restore Now!"
        Me.btnRestore.ToolTipBallon = True
        Me.btnRestore.ToolTipValue = ""
        Me.btnRestore.UpdateCaption = "&Update Record"
        Me.btnRestore.UserWhereClauseFromGrid4Delete = False
        Me.btnRestore.UseVisualStyleBackColor = False
        Me.btnRestore.WhereClause4Update = ""
        '
        'btnStop
        '
        Me.btnStop.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnStop.AutoNumberGrid = True
        Me.btnStop.BackColor = System.Drawing.Color.White
        Me.btnStop.BackgroundImage = CType(resources.GetObject("btnStop.BackgroundImage"), System.Drawing.Image)
        Me.btnStop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnStop.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnStop.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnStop.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnStop.CanGenerate = False
        Me.btnStop.ClearAfterSaving = True
        Me.btnStop.CommandText = ""
        Me.btnStop.ControlCaption = "&Save Record"
        Me.btnStop.DeleteSQL = ""
        Me.btnStop.DeleteSQLClauseControl = Nothing
        Me.btnStop.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnStop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop.ForeColor = System.Drawing.Color.White
        Me.btnStop.frmContainingFunction = Nothing
        Me.btnStop.GenSQLUsingTable = ""
        Me.btnStop.GrdView = Nothing
        Me.btnStop.HistoryBook = ""
        Me.btnStop.HoverControl = Nothing
        Me.btnStop.HoverImage = Nothing
        Me.btnStop.HoverMessage = "Hit To Delete Record"
        Me.btnStop.HoverMessageLeave = ""
        Me.btnStop.InsertOrUpdate = False
        Me.btnStop.LeaveImage = Nothing
        Me.btnStop.Location = New System.Drawing.Point(9, 175)
        Me.btnStop.Method2InvokeAfterDelete = ""
        Me.btnStop.Method2InvokeAfterInsert = "Print_Report"
        Me.btnStop.Method2InvokeAfterUpdate = ""
        Me.btnStop.Method2InvokeOnDelete = ""
        Me.btnStop.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnStop.Method2InvokeOnUpdate = ""
        Me.btnStop.Name = "btnStop"
        Me.btnStop.ProcessStatus = ""
        Me.btnStop.ReLoadData = True
        Me.btnStop.SetButton2Standard = True
        Me.btnStop.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.DeleteImageButton
        Me.btnStop.ShowGridFillStatus = False
        Me.btnStop.Size = New System.Drawing.Size(84, 36)
        Me.btnStop.SQL4DataManipulation = Nothing
        Me.btnStop.TabIndex = 5
        Me.btnStop.TableName = ""
        Me.btnStop.TestB4InsertSQL = False
        Me.btnStop.Text = "&Stop"
        Me.btnStop.ToolTipBallon = True
        Me.btnStop.ToolTipValue = ""
        Me.btnStop.UpdateCaption = "&Update Record"
        Me.btnStop.UserWhereClauseFromGrid4Delete = False
        Me.btnStop.UseVisualStyleBackColor = False
        Me.btnStop.Visible = False
        Me.btnStop.WhereClause4Update = ""
        '
        'cboTables
        '
        Me.cboTables.FormattingEnabled = True
        Me.cboTables.Location = New System.Drawing.Point(690, 52)
        Me.cboTables.Name = "cboTables"
        Me.cboTables.Size = New System.Drawing.Size(74, 23)
        Me.cboTables.TabIndex = 6
        Me.cboTables.Visible = False
        '
        'NorvinixButton4
        '
        Me.NorvinixButton4.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton4.AutoNumberGrid = True
        Me.NorvinixButton4.BackColor = System.Drawing.Color.White
        Me.NorvinixButton4.BackgroundImage = CType(resources.GetObject("NorvinixButton4.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton4.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton4.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton4.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton4.CanGenerate = False
        Me.NorvinixButton4.ClearAfterSaving = True
        Me.NorvinixButton4.CommandText = ""
        Me.NorvinixButton4.ControlCaption = "&Save Record"
        Me.NorvinixButton4.DeleteSQL = ""
        Me.NorvinixButton4.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton4.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton4.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton4.frm = Me
        Me.NorvinixButton4.frmContainingFunction = Nothing
        Me.NorvinixButton4.GenSQLUsingTable = ""
        Me.NorvinixButton4.GrdView = Nothing
        Me.NorvinixButton4.HistoryBook = ""
        Me.NorvinixButton4.HoverControl = Nothing
        Me.NorvinixButton4.HoverImage = Nothing
        Me.NorvinixButton4.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton4.HoverMessageLeave = ""
        Me.NorvinixButton4.InsertOrUpdate = False
        Me.NorvinixButton4.LeaveImage = Nothing
        Me.NorvinixButton4.Location = New System.Drawing.Point(420, 175)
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
        Me.NorvinixButton4.Size = New System.Drawing.Size(97, 36)
        Me.NorvinixButton4.SQL4DataManipulation = Nothing
        Me.NorvinixButton4.TabIndex = 7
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
        'BackupLoc
        '
        Me.BackupLoc.ActionControl = Nothing
        Me.BackupLoc.ActionControl1 = Nothing
        Me.BackupLoc.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.BackupLoc.AutoSize = True
        Me.BackupLoc.BackColor = System.Drawing.Color.Transparent
        Me.BackupLoc.CheckedLabel = ""
        Me.BackupLoc.Control2Enable1 = Nothing
        Me.BackupLoc.Control2Enable2 = Nothing
        Me.BackupLoc.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupLoc.ForRadionNCheckBox = False
        Me.BackupLoc.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.BackupLoc.HoverControl = Nothing
        Me.BackupLoc.HoverMessage = ""
        Me.BackupLoc.HoverMessageLeave = ""
        Me.BackupLoc.Location = New System.Drawing.Point(344, 142)
        Me.BackupLoc.Name = "BackupLoc"
        Me.BackupLoc.NoClearStatus = False
        Me.BackupLoc.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.BackupLoc.SetOnCheckedControl1 = Nothing
        Me.BackupLoc.SetOnCheckedControl2 = Nothing
        Me.BackupLoc.SetOnCheckedTextValue = ""
        Me.BackupLoc.SetOnUnCheckedControl1 = Nothing
        Me.BackupLoc.SetOnUnCheckedControl2 = Nothing
        Me.BackupLoc.SetOnUnCheckedTextValue = ""
        Me.BackupLoc.Size = New System.Drawing.Size(169, 22)
        Me.BackupLoc.TabIndex = 8
        Me.BackupLoc.Text = "Backup To A Location"
        Me.BackupLoc.ToolTipBallon = True
        Me.BackupLoc.ToolTipValue = ""
        Me.BackupLoc.UnCheckedLabel = ""
        Me.BackupLoc.UseEnterKey4Tab = False
        Me.BackupLoc.UseVisualStyleBackColor = True
        '
        'RestoreLoc
        '
        Me.RestoreLoc.ActionControl = Nothing
        Me.RestoreLoc.ActionControl1 = Nothing
        Me.RestoreLoc.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.RestoreLoc.AutoSize = True
        Me.RestoreLoc.BackColor = System.Drawing.Color.Transparent
        Me.RestoreLoc.CheckedLabel = ""
        Me.RestoreLoc.Control2Enable1 = Nothing
        Me.RestoreLoc.Control2Enable2 = Nothing
        Me.RestoreLoc.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestoreLoc.ForRadionNCheckBox = False
        Me.RestoreLoc.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.RestoreLoc.HoverControl = Nothing
        Me.RestoreLoc.HoverMessage = ""
        Me.RestoreLoc.HoverMessageLeave = ""
        Me.RestoreLoc.Location = New System.Drawing.Point(23, 142)
        Me.RestoreLoc.Name = "RestoreLoc"
        Me.RestoreLoc.NoClearStatus = False
        Me.RestoreLoc.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.RestoreLoc.SetOnCheckedControl1 = Nothing
        Me.RestoreLoc.SetOnCheckedControl2 = Nothing
        Me.RestoreLoc.SetOnCheckedTextValue = ""
        Me.RestoreLoc.SetOnUnCheckedControl1 = Nothing
        Me.RestoreLoc.SetOnUnCheckedControl2 = Nothing
        Me.RestoreLoc.SetOnUnCheckedTextValue = ""
        Me.RestoreLoc.Size = New System.Drawing.Size(188, 22)
        Me.RestoreLoc.TabIndex = 9
        Me.RestoreLoc.Text = "Restore From A Location"
        Me.RestoreLoc.ToolTipBallon = True
        Me.RestoreLoc.ToolTipValue = ""
        Me.RestoreLoc.UnCheckedLabel = ""
        Me.RestoreLoc.UseEnterKey4Tab = False
        Me.RestoreLoc.UseVisualStyleBackColor = True
        '
        'cboTables1
        '
        Me.cboTables1.FormattingEnabled = True
        Me.cboTables1.Location = New System.Drawing.Point(690, 24)
        Me.cboTables1.Name = "cboTables1"
        Me.cboTables1.Size = New System.Drawing.Size(74, 23)
        Me.cboTables1.TabIndex = 10
        Me.cboTables1.Visible = False
        '
        'BackupToServer
        '
        Me.BackupToServer.ActionControl = Nothing
        Me.BackupToServer.ActionControl1 = Nothing
        Me.BackupToServer.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.BackupToServer.AutoSize = True
        Me.BackupToServer.BackColor = System.Drawing.Color.Transparent
        Me.BackupToServer.CheckedLabel = ""
        Me.BackupToServer.Control2Enable1 = Nothing
        Me.BackupToServer.Control2Enable2 = Nothing
        Me.BackupToServer.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupToServer.ForRadionNCheckBox = False
        Me.BackupToServer.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.BackupToServer.HoverControl = Nothing
        Me.BackupToServer.HoverMessage = ""
        Me.BackupToServer.HoverMessageLeave = ""
        Me.BackupToServer.Location = New System.Drawing.Point(23, 118)
        Me.BackupToServer.Name = "BackupToServer"
        Me.BackupToServer.NoClearStatus = False
        Me.BackupToServer.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.BackupToServer.SetOnCheckedControl1 = Nothing
        Me.BackupToServer.SetOnCheckedControl2 = Nothing
        Me.BackupToServer.SetOnCheckedTextValue = ""
        Me.BackupToServer.SetOnUnCheckedControl1 = Nothing
        Me.BackupToServer.SetOnUnCheckedControl2 = Nothing
        Me.BackupToServer.SetOnUnCheckedTextValue = ""
        Me.BackupToServer.Size = New System.Drawing.Size(258, 22)
        Me.BackupToServer.TabIndex = 11
        Me.BackupToServer.Text = "Backup To Another Server Machine"
        Me.BackupToServer.ToolTipBallon = True
        Me.BackupToServer.ToolTipValue = ""
        Me.BackupToServer.UnCheckedLabel = ""
        Me.BackupToServer.UseEnterKey4Tab = False
        Me.BackupToServer.UseVisualStyleBackColor = True
        Me.BackupToServer.Visible = False
        '
        'bkpFiles
        '
        Me.bkpFiles.ActionControl = Nothing
        Me.bkpFiles.ActionControl1 = Nothing
        Me.bkpFiles.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.bkpFiles.AutoSize = True
        Me.bkpFiles.BackColor = System.Drawing.Color.Transparent
        Me.bkpFiles.CheckedLabel = ""
        Me.bkpFiles.Control2Enable1 = Nothing
        Me.bkpFiles.Control2Enable2 = Nothing
        Me.bkpFiles.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bkpFiles.ForRadionNCheckBox = False
        Me.bkpFiles.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.bkpFiles.HoverControl = Nothing
        Me.bkpFiles.HoverMessage = ""
        Me.bkpFiles.HoverMessageLeave = ""
        Me.bkpFiles.Location = New System.Drawing.Point(344, 114)
        Me.bkpFiles.Name = "bkpFiles"
        Me.bkpFiles.NoClearStatus = False
        Me.bkpFiles.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.bkpFiles.SetOnCheckedControl1 = Nothing
        Me.bkpFiles.SetOnCheckedControl2 = Nothing
        Me.bkpFiles.SetOnCheckedTextValue = ""
        Me.bkpFiles.SetOnUnCheckedControl1 = Nothing
        Me.bkpFiles.SetOnUnCheckedControl2 = Nothing
        Me.bkpFiles.SetOnUnCheckedTextValue = ""
        Me.bkpFiles.Size = New System.Drawing.Size(106, 22)
        Me.bkpFiles.TabIndex = 11
        Me.bkpFiles.Text = "Include Files"
        Me.bkpFiles.ToolTipBallon = True
        Me.bkpFiles.ToolTipValue = ""
        Me.bkpFiles.UnCheckedLabel = ""
        Me.bkpFiles.UseEnterKey4Tab = False
        Me.bkpFiles.UseVisualStyleBackColor = True
        Me.bkpFiles.Visible = False
        '
        'BackupRestore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BookmarkLink = "Backup_Restore_Data"
        Me.ClientSize = New System.Drawing.Size(526, 215)
        Me.Controls.Add(Me.bkpFiles)
        Me.Controls.Add(Me.BackupToServer)
        Me.Controls.Add(Me.cboTables1)
        Me.Controls.Add(Me.RestoreLoc)
        Me.Controls.Add(Me.BackupLoc)
        Me.Controls.Add(Me.NorvinixButton4)
        Me.Controls.Add(Me.cboTables)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnBackup)
        Me.Controls.Add(Me.lblboard)
        Me.Controls.Add(Me.OverallBar)
        Me.Controls.Add(Me.CurrentBar)
        Me.Name = "BackupRestore"
        Me.ShowNormalDisplay = True
        Me.Text = "BR Service"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CurrentBar As System.Windows.Forms.ProgressBar
    Friend WithEvents OverallBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblboard As System.Windows.Forms.Label
    Friend WithEvents btnBackup As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnRestore As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnStop As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents cboTables As System.Windows.Forms.ComboBox
    Friend WithEvents NorvinixButton4 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents RestoreLoc As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents BackupLoc As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents cboTables1 As System.Windows.Forms.ComboBox
    Friend WithEvents BackupToServer As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents bkpFiles As SMS_Blast_Tool_8._0.NorvinixCheckBox
End Class
