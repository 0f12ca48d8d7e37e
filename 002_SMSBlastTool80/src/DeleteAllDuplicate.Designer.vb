<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteAllDuplicate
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeleteAllDuplicate))
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.grdA = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.grdB = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnDelete = New SMS_Blast_Tool_8._0.NorvinixButton
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.grd.AutoNumberFirstRows = False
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
        Me.grd.CommandText = "Select sysID,Carrier,UniqueNetworkID from GSMProviders"
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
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
        Me.grd.Location = New System.Drawing.Point(2, 4)
        Me.grd.LocationOfPageNo = 36
        Me.grd.MultiSelect = False
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersVisible = False
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(638, 503)
        Me.grd.Start = False
        Me.grd.TabIndex = 28
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'grdA
        '
        Me.grdA.AdminPower = False
        Me.grdA.AllowUserToAddRows = False
        Me.grdA.AllowUserToDeleteRows = False
        Me.grdA.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdA.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.grdA.AutoNumberFirstRows = False
        Me.grdA.BackgroundColor = System.Drawing.Color.White
        Me.grdA.BodyGridPens = System.Drawing.Color.Black
        Me.grdA.CancelProcess = False
        Me.grdA.Caption = ""
        Me.grdA.CaptionColor = System.Drawing.Color.Black
        Me.grdA.CaptionFont = Nothing
        Me.grdA.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grdA.Column2Hide = ""
        Me.grdA.Column2HideOption = False
        Me.grdA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdA.ColumnNOsToOmitWhilePrinting = ""
        Me.grdA.CommandText = "Select sysID,Carrier,UniqueNetworkID from GSMProviders"
        Me.grdA.Control2Change = Nothing
        Me.grdA.Control2Disbable1 = Nothing
        Me.grdA.Control2Disbable2 = Nothing
        Me.grdA.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grdA.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grdA.DisplayGridError = False
        Me.grdA.DoubleClick2Act = True
        Me.grdA.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.grdA.FillControl = False
        Me.grdA.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grdA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdA.GridCellFont = Nothing
        Me.grdA.GridHeaderPen = System.Drawing.Color.Black
        Me.grdA.HeaderFont = Nothing
        Me.grdA.HoverControl = Nothing
        Me.grdA.HoverMessage = ""
        Me.grdA.HoverMessageLeave = ""
        Me.grdA.IsUniqueCol4WhereCluaseANumber = True
        Me.grdA.IsUniqueCol4WhereCluaseANumberB = True
        Me.grdA.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grdA.Labelfont = Nothing
        Me.grdA.LabelForeColor = System.Drawing.Color.Red
        Me.grdA.LabelName = ""
        Me.grdA.Location = New System.Drawing.Point(681, 28)
        Me.grdA.LocationOfPageNo = 36
        Me.grdA.MultiSelect = False
        Me.grdA.Name = "grdA"
        Me.grdA.PrintDate = False
        Me.grdA.RecieptFormat = False
        Me.grdA.RowHeadersVisible = False
        Me.grdA.SelectedColumn = 0
        Me.grdA.SelectedRow = 0
        Me.grdA.SetSummaryReportAllowed = False
        Me.grdA.ShowEngine = False
        Me.grdA.ShowGridFillStatus = False
        Me.grdA.Size = New System.Drawing.Size(78, 244)
        Me.grdA.Start = False
        Me.grdA.TabIndex = 29
        Me.grdA.UniqueCol4WhereCluaseA = -12
        Me.grdA.UniqueCol4WhereCluaseB = -12
        Me.grdA.UseDataGridColorInreport = False
        Me.grdA.UseMyCaption = False
        Me.grdA.UserIDPgSp = Nothing
        '
        'grdB
        '
        Me.grdB.AdminPower = False
        Me.grdB.AllowUserToAddRows = False
        Me.grdB.AllowUserToDeleteRows = False
        Me.grdB.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdB.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.grdB.AutoNumberFirstRows = False
        Me.grdB.BackgroundColor = System.Drawing.Color.White
        Me.grdB.BodyGridPens = System.Drawing.Color.Black
        Me.grdB.CancelProcess = False
        Me.grdB.Caption = ""
        Me.grdB.CaptionColor = System.Drawing.Color.Black
        Me.grdB.CaptionFont = Nothing
        Me.grdB.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grdB.Column2Hide = ""
        Me.grdB.Column2HideOption = False
        Me.grdB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdB.ColumnNOsToOmitWhilePrinting = ""
        Me.grdB.CommandText = "Select sysID,Carrier,UniqueNetworkID from GSMProviders"
        Me.grdB.Control2Change = Nothing
        Me.grdB.Control2Disbable1 = Nothing
        Me.grdB.Control2Disbable2 = Nothing
        Me.grdB.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grdB.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grdB.DisplayGridError = False
        Me.grdB.DoubleClick2Act = True
        Me.grdB.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.grdB.FillControl = False
        Me.grdB.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grdB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdB.GridCellFont = Nothing
        Me.grdB.GridHeaderPen = System.Drawing.Color.Black
        Me.grdB.HeaderFont = Nothing
        Me.grdB.HoverControl = Nothing
        Me.grdB.HoverMessage = ""
        Me.grdB.HoverMessageLeave = ""
        Me.grdB.IsUniqueCol4WhereCluaseANumber = True
        Me.grdB.IsUniqueCol4WhereCluaseANumberB = True
        Me.grdB.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grdB.Labelfont = Nothing
        Me.grdB.LabelForeColor = System.Drawing.Color.Red
        Me.grdB.LabelName = ""
        Me.grdB.Location = New System.Drawing.Point(681, 277)
        Me.grdB.LocationOfPageNo = 36
        Me.grdB.MultiSelect = False
        Me.grdB.Name = "grdB"
        Me.grdB.PrintDate = False
        Me.grdB.RecieptFormat = False
        Me.grdB.RowHeadersVisible = False
        Me.grdB.SelectedColumn = 0
        Me.grdB.SelectedRow = 0
        Me.grdB.SetSummaryReportAllowed = False
        Me.grdB.ShowEngine = False
        Me.grdB.ShowGridFillStatus = False
        Me.grdB.Size = New System.Drawing.Size(78, 244)
        Me.grdB.Start = False
        Me.grdB.TabIndex = 30
        Me.grdB.UniqueCol4WhereCluaseA = -12
        Me.grdB.UniqueCol4WhereCluaseB = -12
        Me.grdB.UseDataGridColorInreport = False
        Me.grdB.UseMyCaption = False
        Me.grdB.UserIDPgSp = Nothing
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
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
        Me.NorvinixButton1.Location = New System.Drawing.Point(551, 514)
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
        Me.NorvinixButton1.Size = New System.Drawing.Size(88, 41)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 32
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
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnDelete.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnDelete.AutoNumberGrid = True
        Me.btnDelete.BackgroundImage = CType(resources.GetObject("btnDelete.BackgroundImage"), System.Drawing.Image)
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelete.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnDelete.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnDelete.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDelete.CanGenerate = False
        Me.btnDelete.ClearAfterSaving = True
        Me.btnDelete.CommandText = ""
        Me.btnDelete.ControlCaption = "&Save Record"
        Me.btnDelete.DeleteSQL = ""
        Me.btnDelete.DeleteSQLClauseControl = Nothing
        Me.btnDelete.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.frmContainingFunction = Nothing
        Me.btnDelete.GenSQLUsingTable = ""
        Me.btnDelete.GrdView = Nothing
        Me.btnDelete.HistoryBook = ""
        Me.btnDelete.HoverControl = Nothing
        Me.btnDelete.HoverImage = Nothing
        Me.btnDelete.HoverMessage = "Hit To Save/Update Record"
        Me.btnDelete.HoverMessageLeave = ""
        Me.btnDelete.InsertOrUpdate = True
        Me.btnDelete.LeaveImage = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(223, 513)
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
        Me.btnDelete.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnDelete.ShowGridFillStatus = False
        Me.btnDelete.Size = New System.Drawing.Size(144, 41)
        Me.btnDelete.SQL4DataManipulation = Nothing
        Me.btnDelete.TabIndex = 31
        Me.btnDelete.TableName = ""
        Me.btnDelete.TestB4InsertSQL = False
        Me.btnDelete.Text = "&Execute"
        Me.btnDelete.ToolTipBallon = True
        Me.btnDelete.ToolTipValue = ""
        Me.btnDelete.UpdateCaption = "&Update Record"
        Me.btnDelete.UserWhereClauseFromGrid4Delete = False
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.WhereClause4Update = ""
        '
        'DeleteAllDuplicate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "deleteallduplicatecontacts"
        Me.ClientSize = New System.Drawing.Size(643, 560)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.grdB)
        Me.Controls.Add(Me.grdA)
        Me.Controls.Add(Me.grd)
        Me.Name = "DeleteAllDuplicate"
        Me.Text = "Delete All Duplicate Contacts"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents grdA As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents grdB As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
End Class
