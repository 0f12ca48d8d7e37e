<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Reseller_Clients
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Reseller_Clients))
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnNewClient = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnSendSMS = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnRefreshed = New SMS_Blast_Tool_8._0.NorvinixButton()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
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
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.grd.CommandText = "Select ID as SN,Carrier,UniqueNetworkID from GSMProviders order by carrier,Uniqu" & _
    "eNetworkID"
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd.DefaultCellStyle = DataGridViewCellStyle2
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grd.DoubleClick2Act = True
        Me.grd.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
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
        Me.grd.Location = New System.Drawing.Point(0, 58)
        Me.grd.LocationOfPageNo = 36
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersVisible = False
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(860, 526)
        Me.grd.Start = False
        Me.grd.TabIndex = 13
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'Column1
        '
        Me.Column1.FillWeight = 121.8274!
        Me.Column1.HeaderText = "Quantity Range"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 472
        '
        'Column2
        '
        Me.Column2.FillWeight = 78.17259!
        Me.Column2.HeaderText = "Price Per SMS"
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = False
        Me.Column2.Width = 303
        '
        'NorvinixButton1
        '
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
        Me.NorvinixButton1.Location = New System.Drawing.Point(761, 7)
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
        Me.NorvinixButton1.Size = New System.Drawing.Size(98, 45)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 14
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
        'btnNewClient
        '
        Me.btnNewClient.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnNewClient.AutoNumberGrid = True
        Me.btnNewClient.BackgroundImage = CType(resources.GetObject("btnNewClient.BackgroundImage"), System.Drawing.Image)
        Me.btnNewClient.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNewClient.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnNewClient.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnNewClient.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnNewClient.CanGenerate = False
        Me.btnNewClient.ClearAfterSaving = True
        Me.btnNewClient.CommandText = ""
        Me.btnNewClient.ControlCaption = "&Save Record"
        Me.btnNewClient.DeleteSQL = ""
        Me.btnNewClient.DeleteSQLClauseControl = Nothing
        Me.btnNewClient.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnNewClient.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewClient.ForeColor = System.Drawing.Color.White
        Me.btnNewClient.frmContainingFunction = Nothing
        Me.btnNewClient.GenSQLUsingTable = ""
        Me.btnNewClient.GrdView = Nothing
        Me.btnNewClient.HistoryBook = ""
        Me.btnNewClient.HoverControl = Nothing
        Me.btnNewClient.HoverImage = Nothing
        Me.btnNewClient.HoverMessage = "Hit To Delete Record"
        Me.btnNewClient.HoverMessageLeave = ""
        Me.btnNewClient.InsertOrUpdate = False
        Me.btnNewClient.LeaveImage = Nothing
        Me.btnNewClient.Location = New System.Drawing.Point(2, 7)
        Me.btnNewClient.Method2InvokeAfterDelete = ""
        Me.btnNewClient.Method2InvokeAfterInsert = "Print_Report"
        Me.btnNewClient.Method2InvokeAfterUpdate = ""
        Me.btnNewClient.Method2InvokeOnDelete = ""
        Me.btnNewClient.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnNewClient.Method2InvokeOnUpdate = ""
        Me.btnNewClient.Name = "btnNewClient"
        Me.btnNewClient.ProcessStatus = ""
        Me.btnNewClient.ReLoadData = True
        Me.btnNewClient.SetButton2Standard = True
        Me.btnNewClient.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnNewClient.ShowGridFillStatus = False
        Me.btnNewClient.Size = New System.Drawing.Size(187, 46)
        Me.btnNewClient.SQL4DataManipulation = Nothing
        Me.btnNewClient.TabIndex = 15
        Me.btnNewClient.TableName = ""
        Me.btnNewClient.TestB4InsertSQL = False
        Me.btnNewClient.Text = "&Download New Client"
        Me.btnNewClient.ToolTipBallon = True
        Me.btnNewClient.ToolTipValue = ""
        Me.btnNewClient.UpdateCaption = "&Update Record"
        Me.btnNewClient.UserWhereClauseFromGrid4Delete = False
        Me.btnNewClient.UseVisualStyleBackColor = True
        Me.btnNewClient.WhereClause4Update = ""
        '
        'btnSendSMS
        '
        Me.btnSendSMS.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSendSMS.AutoNumberGrid = True
        Me.btnSendSMS.BackgroundImage = CType(resources.GetObject("btnSendSMS.BackgroundImage"), System.Drawing.Image)
        Me.btnSendSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSendSMS.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSendSMS.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSendSMS.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSendSMS.CanGenerate = False
        Me.btnSendSMS.ClearAfterSaving = True
        Me.btnSendSMS.CommandText = ""
        Me.btnSendSMS.ControlCaption = "&Save Record"
        Me.btnSendSMS.DeleteSQL = ""
        Me.btnSendSMS.DeleteSQLClauseControl = Nothing
        Me.btnSendSMS.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSendSMS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendSMS.ForeColor = System.Drawing.Color.White
        Me.btnSendSMS.frmContainingFunction = Nothing
        Me.btnSendSMS.GenSQLUsingTable = ""
        Me.btnSendSMS.GrdView = Nothing
        Me.btnSendSMS.HistoryBook = ""
        Me.btnSendSMS.HoverControl = Nothing
        Me.btnSendSMS.HoverImage = Nothing
        Me.btnSendSMS.HoverMessage = "Hit To Delete Record"
        Me.btnSendSMS.HoverMessageLeave = ""
        Me.btnSendSMS.InsertOrUpdate = False
        Me.btnSendSMS.LeaveImage = Nothing
        Me.btnSendSMS.Location = New System.Drawing.Point(532, 6)
        Me.btnSendSMS.Method2InvokeAfterDelete = ""
        Me.btnSendSMS.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSendSMS.Method2InvokeAfterUpdate = ""
        Me.btnSendSMS.Method2InvokeOnDelete = ""
        Me.btnSendSMS.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSendSMS.Method2InvokeOnUpdate = ""
        Me.btnSendSMS.Name = "btnSendSMS"
        Me.btnSendSMS.ProcessStatus = ""
        Me.btnSendSMS.ReLoadData = True
        Me.btnSendSMS.SetButton2Standard = True
        Me.btnSendSMS.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSendSMS.ShowGridFillStatus = False
        Me.btnSendSMS.Size = New System.Drawing.Size(145, 45)
        Me.btnSendSMS.SQL4DataManipulation = Nothing
        Me.btnSendSMS.TabIndex = 19
        Me.btnSendSMS.TableName = ""
        Me.btnSendSMS.TestB4InsertSQL = False
        Me.btnSendSMS.Text = "&Send SMS"
        Me.btnSendSMS.ToolTipBallon = True
        Me.btnSendSMS.ToolTipValue = ""
        Me.btnSendSMS.UpdateCaption = "&Update Record"
        Me.btnSendSMS.UserWhereClauseFromGrid4Delete = False
        Me.btnSendSMS.UseVisualStyleBackColor = True
        Me.btnSendSMS.WhereClause4Update = ""
        '
        'btnRefreshed
        '
        Me.btnRefreshed.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnRefreshed.AutoNumberGrid = True
        Me.btnRefreshed.BackgroundImage = CType(resources.GetObject("btnRefreshed.BackgroundImage"), System.Drawing.Image)
        Me.btnRefreshed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRefreshed.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnRefreshed.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnRefreshed.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnRefreshed.CanGenerate = False
        Me.btnRefreshed.ClearAfterSaving = True
        Me.btnRefreshed.CommandText = ""
        Me.btnRefreshed.ControlCaption = "&Save Record"
        Me.btnRefreshed.DeleteSQL = ""
        Me.btnRefreshed.DeleteSQLClauseControl = Nothing
        Me.btnRefreshed.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnRefreshed.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefreshed.ForeColor = System.Drawing.Color.White
        Me.btnRefreshed.frm = Me
        Me.btnRefreshed.frmContainingFunction = Nothing
        Me.btnRefreshed.GenSQLUsingTable = ""
        Me.btnRefreshed.GrdView = Me.grd
        Me.btnRefreshed.HistoryBook = ""
        Me.btnRefreshed.HoverControl = Nothing
        Me.btnRefreshed.HoverImage = Nothing
        Me.btnRefreshed.HoverMessage = "Hit To Delete Record"
        Me.btnRefreshed.HoverMessageLeave = ""
        Me.btnRefreshed.InsertOrUpdate = False
        Me.btnRefreshed.LeaveImage = Nothing
        Me.btnRefreshed.Location = New System.Drawing.Point(297, 7)
        Me.btnRefreshed.Method2InvokeAfterDelete = ""
        Me.btnRefreshed.Method2InvokeAfterInsert = "Print_Report"
        Me.btnRefreshed.Method2InvokeAfterUpdate = ""
        Me.btnRefreshed.Method2InvokeOnDelete = ""
        Me.btnRefreshed.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnRefreshed.Method2InvokeOnUpdate = ""
        Me.btnRefreshed.Name = "btnRefreshed"
        Me.btnRefreshed.ProcessStatus = ""
        Me.btnRefreshed.ReLoadData = True
        Me.btnRefreshed.SetButton2Standard = True
        Me.btnRefreshed.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnRefreshed.ShowGridFillStatus = False
        Me.btnRefreshed.Size = New System.Drawing.Size(162, 45)
        Me.btnRefreshed.SQL4DataManipulation = Nothing
        Me.btnRefreshed.TabIndex = 21
        Me.btnRefreshed.TableName = ""
        Me.btnRefreshed.TestB4InsertSQL = False
        Me.btnRefreshed.Text = "&Refresh Record"
        Me.btnRefreshed.ToolTipBallon = True
        Me.btnRefreshed.ToolTipValue = ""
        Me.btnRefreshed.UpdateCaption = "&Update Record"
        Me.btnRefreshed.UserWhereClauseFromGrid4Delete = False
        Me.btnRefreshed.UseVisualStyleBackColor = True
        Me.btnRefreshed.WhereClause4Update = ""
        '
        'Reseller_Clients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 584)
        Me.Controls.Add(Me.btnRefreshed)
        Me.Controls.Add(Me.btnSendSMS)
        Me.Controls.Add(Me.btnNewClient)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.grd)
        Me.Name = "Reseller_Clients"
        Me.Text = "Reseller Clients Management"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnNewClient As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSendSMS As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnRefreshed As SMS_Blast_Tool_8._0.NorvinixButton
    Private WithEvents CheckBoxGridData As New System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
