<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompareDatabase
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CompareDatabase))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.ColObjectName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColLocalDatabase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColNetDatabase = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDifference = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NorvinixButton3 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSave = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnNetUtility = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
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
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColObjectName, Me.ColLocalDatabase, Me.ColNetDatabase, Me.colDifference})
        Me.grd.CommandText = ""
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
        Me.grd.Location = New System.Drawing.Point(12, 7)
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
        Me.grd.Size = New System.Drawing.Size(721, 526)
        Me.grd.Start = False
        Me.grd.TabIndex = 27
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'ColObjectName
        '
        Me.ColObjectName.HeaderText = "Object Name"
        Me.ColObjectName.Name = "ColObjectName"
        Me.ColObjectName.ReadOnly = True
        Me.ColObjectName.Width = 305
        '
        'ColLocalDatabase
        '
        Me.ColLocalDatabase.HeaderText = "Local DB Statistics"
        Me.ColLocalDatabase.Name = "ColLocalDatabase"
        Me.ColLocalDatabase.ReadOnly = True
        Me.ColLocalDatabase.Width = 150
        '
        'ColNetDatabase
        '
        Me.ColNetDatabase.HeaderText = "Net DB Statistics"
        Me.ColNetDatabase.Name = "ColNetDatabase"
        Me.ColNetDatabase.ReadOnly = True
        Me.ColNetDatabase.Width = 150
        '
        'colDifference
        '
        Me.colDifference.HeaderText = "Difference"
        Me.colDifference.Name = "colDifference"
        Me.colDifference.ReadOnly = True
        Me.colDifference.Width = 110
        '
        'NorvinixButton3
        '
        Me.NorvinixButton3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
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
        Me.NorvinixButton3.HoverMessageLeave = ""
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(630, 542)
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
        Me.NorvinixButton3.Size = New System.Drawing.Size(103, 43)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 29
        Me.NorvinixButton3.TableName = "documentdata"
        Me.NorvinixButton3.TestB4InsertSQL = False
        Me.NorvinixButton3.Text = "C&lose"
        Me.NorvinixButton3.ToolTipBallon = True
        Me.NorvinixButton3.ToolTipValue = ""
        Me.NorvinixButton3.UpdateCaption = "&Update Record"
        Me.NorvinixButton3.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton3.UseVisualStyleBackColor = False
        Me.NorvinixButton3.WhereClause4Update = ""
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSave.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSave.AutoNumberGrid = True
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSave.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSave.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSave.CanGenerate = False
        Me.btnSave.ClearAfterSaving = True
        Me.btnSave.CommandText = ""
        Me.btnSave.ControlCaption = "&Save Record"
        Me.btnSave.DeleteSQL = ""
        Me.btnSave.DeleteSQLClauseControl = Nothing
        Me.btnSave.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.frmContainingFunction = Nothing
        Me.btnSave.GenSQLUsingTable = ""
        Me.btnSave.GrdView = Me.grd
        Me.btnSave.HistoryBook = ""
        Me.btnSave.HoverControl = Nothing
        Me.btnSave.HoverImage = Nothing
        Me.btnSave.HoverMessage = "Hit To Save/Update Record"
        Me.btnSave.HoverMessageLeave = ""
        Me.btnSave.InsertOrUpdate = False
        Me.btnSave.LeaveImage = Nothing
        Me.btnSave.Location = New System.Drawing.Point(318, 540)
        Me.btnSave.Method2InvokeAfterDelete = ""
        Me.btnSave.Method2InvokeAfterInsert = ""
        Me.btnSave.Method2InvokeAfterUpdate = ""
        Me.btnSave.Method2InvokeOnDelete = ""
        Me.btnSave.Method2InvokeOnInsert = ""
        Me.btnSave.Method2InvokeOnUpdate = ""
        Me.btnSave.Name = "btnSave"
        Me.btnSave.ProcessStatus = ""
        Me.btnSave.ReLoadData = True
        Me.btnSave.SetButton2Standard = True
        Me.btnSave.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnSave.ShowGridFillStatus = False
        Me.btnSave.Size = New System.Drawing.Size(208, 43)
        Me.btnSave.SQL4DataManipulation = Nothing
        Me.btnSave.TabIndex = 28
        Me.btnSave.TableName = "buildingcatalogue"
        Me.btnSave.Tag = ""
        Me.btnSave.TestB4InsertSQL = False
        Me.btnSave.Text = "&Query Database Logs"
        Me.btnSave.ToolTipBallon = True
        Me.btnSave.ToolTipValue = ""
        Me.btnSave.UpdateCaption = "&Update Record"
        Me.btnSave.UserWhereClauseFromGrid4Delete = True
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnSave.WhereClause4Update = ""
        '
        'btnNetUtility
        '
        Me.btnNetUtility.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnNetUtility.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnNetUtility.AutoNumberGrid = True
        Me.btnNetUtility.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNetUtility.BackgroundImage = CType(resources.GetObject("btnNetUtility.BackgroundImage"), System.Drawing.Image)
        Me.btnNetUtility.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNetUtility.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnNetUtility.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnNetUtility.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnNetUtility.CanGenerate = False
        Me.btnNetUtility.ClearAfterSaving = True
        Me.btnNetUtility.CommandText = ""
        Me.btnNetUtility.ControlCaption = "&Save Record"
        Me.btnNetUtility.DeleteSQL = ""
        Me.btnNetUtility.DeleteSQLClauseControl = Nothing
        Me.btnNetUtility.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnNetUtility.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNetUtility.ForeColor = System.Drawing.Color.White
        Me.btnNetUtility.frmContainingFunction = Nothing
        Me.btnNetUtility.GenSQLUsingTable = ""
        Me.btnNetUtility.GrdView = Nothing
        Me.btnNetUtility.HistoryBook = ""
        Me.btnNetUtility.HoverControl = Nothing
        Me.btnNetUtility.HoverImage = Nothing
        Me.btnNetUtility.HoverMessage = "Hit To Save/Update Record"
        Me.btnNetUtility.HoverMessageLeave = ""
        Me.btnNetUtility.InsertOrUpdate = False
        Me.btnNetUtility.LeaveImage = Nothing
        Me.btnNetUtility.Location = New System.Drawing.Point(12, 540)
        Me.btnNetUtility.Method2InvokeAfterDelete = ""
        Me.btnNetUtility.Method2InvokeAfterInsert = ""
        Me.btnNetUtility.Method2InvokeAfterUpdate = ""
        Me.btnNetUtility.Method2InvokeOnDelete = ""
        Me.btnNetUtility.Method2InvokeOnInsert = ""
        Me.btnNetUtility.Method2InvokeOnUpdate = ""
        Me.btnNetUtility.Name = "btnNetUtility"
        Me.btnNetUtility.ProcessStatus = ""
        Me.btnNetUtility.ReLoadData = True
        Me.btnNetUtility.SetButton2Standard = True
        Me.btnNetUtility.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnNetUtility.ShowGridFillStatus = False
        Me.btnNetUtility.Size = New System.Drawing.Size(208, 43)
        Me.btnNetUtility.SQL4DataManipulation = Nothing
        Me.btnNetUtility.TabIndex = 28
        Me.btnNetUtility.TableName = "buildingcatalogue"
        Me.btnNetUtility.Tag = ""
        Me.btnNetUtility.TestB4InsertSQL = False
        Me.btnNetUtility.Text = "&Network Utility"
        Me.btnNetUtility.ToolTipBallon = True
        Me.btnNetUtility.ToolTipValue = ""
        Me.btnNetUtility.UpdateCaption = "&Update Record"
        Me.btnNetUtility.UserWhereClauseFromGrid4Delete = True
        Me.btnNetUtility.UseVisualStyleBackColor = False
        Me.btnNetUtility.WhereClause4Update = ""
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.Location = New System.Drawing.Point(284, 552)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(16, 25)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'CompareDatabase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(745, 590)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.NorvinixButton3)
        Me.Controls.Add(Me.btnNetUtility)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.grd)
        Me.Name = "CompareDatabase"
        Me.Text = "Compare Local & Net Database"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd As NorvinixGridView
    Friend WithEvents NorvinixButton3 As NorvinixButton
    Friend WithEvents btnSave As NorvinixButton
    Friend WithEvents btnNetUtility As NorvinixButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ColObjectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColLocalDatabase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColNetDatabase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDifference As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
