<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivateSysCode
    Inherits SMS_Blast_Tool_8._0.BaseForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActivateSysCode))
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView()
        Me.NorvinixButton3 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnSave = New SMS_Blast_Tool_8._0.NorvinixButton()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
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
        Me.grd.Column2Hide = "1,3"
        Me.grd.Column2HideOption = True
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnHeadersVisible = False
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = "Select max(sysID) as SN,max(sysID),max(codeGroup) as [Code Group],max(codeStatus" & _
            ") as [Set Code Flag]   from codeconfig group by codeGroup"
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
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
        Me.grd.Location = New System.Drawing.Point(4, 4)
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
        Me.grd.Size = New System.Drawing.Size(501, 489)
        Me.grd.Start = False
        Me.grd.TabIndex = 22
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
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
        Me.NorvinixButton3.GrdView = Nothing
        Me.NorvinixButton3.HistoryBook = ""
        Me.NorvinixButton3.HoverControl = Nothing
        Me.NorvinixButton3.HoverImage = Nothing
        Me.NorvinixButton3.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton3.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(369, 499)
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
        Me.NorvinixButton3.Size = New System.Drawing.Size(136, 34)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 24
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
        Me.btnSave.HistoryBook = "Application Group"
        Me.btnSave.HoverControl = Nothing
        Me.btnSave.HoverImage = Nothing
        Me.btnSave.HoverMessage = "Hit To Save/Update Record"
        Me.btnSave.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.btnSave.InsertOrUpdate = False
        Me.btnSave.LeaveImage = Nothing
        Me.btnSave.Location = New System.Drawing.Point(166, 498)
        Me.btnSave.Method2InvokeAfterDelete = ""
        Me.btnSave.Method2InvokeAfterInsert = ""
        Me.btnSave.Method2InvokeAfterUpdate = ""
        Me.btnSave.Method2InvokeOnDelete = ""
        Me.btnSave.Method2InvokeOnInsert = ""
        Me.btnSave.Method2InvokeOnUpdate = ""
        Me.btnSave.Name = "btnSave"
        Me.btnSave.ProcessStatus = ""
        Me.btnSave.ReLoadData = False
        Me.btnSave.SetButton2Standard = True
        Me.btnSave.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnSave.ShowGridFillStatus = False
        Me.btnSave.Size = New System.Drawing.Size(136, 34)
        Me.btnSave.SQL4DataManipulation = Nothing
        Me.btnSave.TabIndex = 23
        Me.btnSave.TableName = "applicationgroup"
        Me.btnSave.TestB4InsertSQL = False
        Me.btnSave.Text = "&Save Record"
        Me.btnSave.ToolTipBallon = True
        Me.btnSave.ToolTipValue = ""
        Me.btnSave.UpdateCaption = "&Update Record"
        Me.btnSave.UserWhereClauseFromGrid4Delete = True
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnSave.WhereClause4Update = ""
        '
        'ActivateSysCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 535)
        Me.Controls.Add(Me.NorvinixButton3)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.grd)
        Me.Name = "ActivateSysCode"
        Me.Text = "Set Code Flag"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSave As SMS_Blast_Tool_8._0.NorvinixButton
    Private WithEvents GroupNameData As New System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
