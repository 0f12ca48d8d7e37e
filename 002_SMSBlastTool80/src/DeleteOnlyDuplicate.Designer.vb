<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteOnlyDuplicate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeleteOnlyDuplicate))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.btnDelete = New NorvinixButton
        Me.grd = New NorvinixGridView
        Me.NorvinixButton1 = New NorvinixButton
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnDelete.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnDelete.AutoNumberGrid = True
        Me.btnDelete.BackgroundImage = CType(resources.GetObject("btnDelete.BackgroundImage"), System.Drawing.Image)
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelete.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnDelete.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnDelete.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnDelete.CanGenerate = False
        Me.btnDelete.ClearAfterSaving = True
        Me.btnDelete.CommandText = ""
        Me.btnDelete.ControlCaption = ""
        Me.btnDelete.DeleteSQL = ""
        Me.btnDelete.DeleteSQLClauseControl = Nothing
        Me.btnDelete.FillGridType = CLVar.FillGridTypeOption.Normal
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
        Me.btnDelete.Location = New System.Drawing.Point(177, 411)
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
        Me.btnDelete.SetCustomImage = NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnDelete.ShowGridFillStatus = False
        Me.btnDelete.Size = New System.Drawing.Size(144, 37)
        Me.btnDelete.SQL4DataManipulation = Nothing
        Me.btnDelete.TabIndex = 0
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
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.grd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grd.AutoNumberFirstRows = False
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = ""
        Me.grd.Column2HideOption = False
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = "Select sysID,Carrier,UniqueNetworkID from GSMProviders"
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grd.DefaultOrientation = NorvinixGridView.OrientationDefault.DefaultPortrait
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
        Me.grd.Location = New System.Drawing.Point(5, 6)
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
        Me.grd.Size = New System.Drawing.Size(548, 400)
        Me.grd.Start = False
        Me.grd.TabIndex = 27
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.NorvinixButton1.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton1.AutoNumberGrid = True
        Me.NorvinixButton1.BackgroundImage = CType(resources.GetObject("NorvinixButton1.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton1.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton1.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton1.ButtonType = NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton1.CanGenerate = False
        Me.NorvinixButton1.ClearAfterSaving = True
        Me.NorvinixButton1.CommandText = ""
        Me.NorvinixButton1.ControlCaption = ""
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
        Me.NorvinixButton1.Location = New System.Drawing.Point(457, 412)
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
        Me.NorvinixButton1.Size = New System.Drawing.Size(96, 37)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 28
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
        'DeleteOnlyDuplicate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Duplicate_Contacts"
        Me.ClientSize = New System.Drawing.Size(557, 455)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.btnDelete)
        Me.Name = "DeleteOnlyDuplicate"
        Me.Text = "Delete Only Duplicate"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
End Class
