<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UPload_Signal_Window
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UPload_Signal_Window))
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.PName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PQuantity = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PPercentage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblCaption = New System.Windows.Forms.Label
        Me.btnCancel = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Bar1 = New System.Windows.Forms.ProgressBar
        Me.Bar2 = New System.Windows.Forms.ProgressBar
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeColumns = False
        Me.grd.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.AutoNumberFirstRows = False
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.grd.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = ""
        Me.grd.Column2HideOption = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PName, Me.PQuantity, Me.PPercentage})
        Me.grd.CommandText = resources.GetString("grd.CommandText")
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd.DefaultCellStyle = DataGridViewCellStyle3
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.FillControl = False
        Me.grd.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grd.GridCellFont = Nothing
        Me.grd.GridHeaderPen = System.Drawing.Color.Black
        Me.grd.HeaderFont = Nothing
        Me.grd.HoverControl = Nothing
        Me.grd.HoverMessage = "Press Enter On 'Goods Name Column 4 Item Dialogue,Escape To Delete Item"
        Me.grd.HoverMessageLeave = "Initial Stock..,Press F3 To Save Record"
        Me.grd.IsUniqueCol4WhereCluaseANumber = True
        Me.grd.IsUniqueCol4WhereCluaseANumberB = False
        Me.grd.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grd.Labelfont = Nothing
        Me.grd.LabelForeColor = System.Drawing.Color.Red
        Me.grd.LabelName = ""
        Me.grd.Location = New System.Drawing.Point(12, 47)
        Me.grd.LocationOfPageNo = 36
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.ReadOnly = True
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.CadetBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grd.RowHeadersVisible = False
        Me.grd.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me.grd.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.grd.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.DarkGray
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowCellErrors = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.ShowRowErrors = False
        Me.grd.Size = New System.Drawing.Size(763, 577)
        Me.grd.Start = False
        Me.grd.TabIndex = 2
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'PName
        '
        Me.PName.HeaderText = "Process Name"
        Me.PName.Name = "PName"
        Me.PName.ReadOnly = True
        Me.PName.Width = 400
        '
        'PQuantity
        '
        Me.PQuantity.HeaderText = "Process Quantity"
        Me.PQuantity.Name = "PQuantity"
        Me.PQuantity.ReadOnly = True
        Me.PQuantity.Width = 230
        '
        'PPercentage
        '
        Me.PPercentage.HeaderText = "Percentage Done"
        Me.PPercentage.Name = "PPercentage"
        Me.PPercentage.ReadOnly = True
        Me.PPercentage.Width = 120
        '
        'lblCaption
        '
        Me.lblCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaption.ForeColor = System.Drawing.Color.DarkCyan
        Me.lblCaption.Location = New System.Drawing.Point(12, 13)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(365, 26)
        Me.lblCaption.TabIndex = 4
        '
        'btnCancel
        '
        Me.btnCancel.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnCancel.AutoNumberGrid = True
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCancel.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnCancel.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnCancel.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnCancel.CanGenerate = False
        Me.btnCancel.ClearAfterSaving = True
        Me.btnCancel.CommandText = ""
        Me.btnCancel.ControlCaption = "&Save Record"
        Me.btnCancel.DeleteSQL = ""
        Me.btnCancel.DeleteSQLClauseControl = Nothing
        Me.btnCancel.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.frmContainingFunction = Nothing
        Me.btnCancel.GenSQLUsingTable = ""
        Me.btnCancel.GrdView = Nothing
        Me.btnCancel.HistoryBook = ""
        Me.btnCancel.HoverControl = Nothing
        Me.btnCancel.HoverImage = Nothing
        Me.btnCancel.HoverMessage = "Hit To Close The Window"
        Me.btnCancel.HoverMessageLeave = ""
        Me.btnCancel.InsertOrUpdate = True
        Me.btnCancel.LeaveImage = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(660, 8)
        Me.btnCancel.Method2InvokeAfterDelete = ""
        Me.btnCancel.Method2InvokeAfterInsert = "Print_Report"
        Me.btnCancel.Method2InvokeAfterUpdate = ""
        Me.btnCancel.Method2InvokeOnDelete = ""
        Me.btnCancel.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnCancel.Method2InvokeOnUpdate = ""
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.ProcessStatus = ""
        Me.btnCancel.ReLoadData = True
        Me.btnCancel.SetButton2Standard = True
        Me.btnCancel.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnCancel.ShowGridFillStatus = False
        Me.btnCancel.Size = New System.Drawing.Size(116, 36)
        Me.btnCancel.SQL4DataManipulation = Nothing
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.TableName = ""
        Me.btnCancel.TestB4InsertSQL = False
        Me.btnCancel.Text = "Cancel!"
        Me.btnCancel.ToolTipBallon = True
        Me.btnCancel.ToolTipValue = ""
        Me.btnCancel.UpdateCaption = "&Update Record"
        Me.btnCancel.UserWhereClauseFromGrid4Delete = False
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.WhereClause4Update = ""
        '
        'Bar1
        '
        Me.Bar1.Location = New System.Drawing.Point(468, 13)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(185, 26)
        Me.Bar1.TabIndex = 3
        '
        'Bar2
        '
        Me.Bar2.Location = New System.Drawing.Point(383, 13)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(79, 26)
        Me.Bar2.TabIndex = 6
        '
        'UPload_Signal_Window
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(787, 636)
        Me.Controls.Add(Me.Bar2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblCaption)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.grd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "UPload_Signal_Window"
        Me.Text = "Signal Window"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents lblCaption As System.Windows.Forms.Label
    Friend WithEvents btnCancel As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Bar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PQuantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PPercentage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bar2 As System.Windows.Forms.ProgressBar
End Class
