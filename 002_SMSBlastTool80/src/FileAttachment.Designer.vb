<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileAttachment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FileAttachment))
        Me.lstFile = New System.Windows.Forms.ListBox
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnAddFile = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnOk = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnReset = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstFile
        '
        Me.lstFile.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstFile.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFile.FormattingEnabled = True
        Me.lstFile.ItemHeight = 16
        Me.lstFile.Location = New System.Drawing.Point(5, 1)
        Me.lstFile.Name = "lstFile"
        Me.lstFile.Size = New System.Drawing.Size(544, 500)
        Me.lstFile.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.lstFile, "Double Click To Delete Item")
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
        Me.NorvinixButton1.Location = New System.Drawing.Point(6, 20)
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
        Me.NorvinixButton1.Size = New System.Drawing.Size(72, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 1
        Me.NorvinixButton1.TableName = ""
        Me.NorvinixButton1.TestB4InsertSQL = False
        Me.NorvinixButton1.Text = "&Cancel"
        Me.NorvinixButton1.ToolTipBallon = True
        Me.NorvinixButton1.ToolTipValue = ""
        Me.NorvinixButton1.UpdateCaption = "&Update Record"
        Me.NorvinixButton1.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton1.UseVisualStyleBackColor = True
        Me.NorvinixButton1.WhereClause4Update = ""
        '
        'btnAddFile
        '
        Me.btnAddFile.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnAddFile.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnAddFile.AutoNumberGrid = True
        Me.btnAddFile.BackgroundImage = CType(resources.GetObject("btnAddFile.BackgroundImage"), System.Drawing.Image)
        Me.btnAddFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAddFile.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnAddFile.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnAddFile.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnAddFile.CanGenerate = False
        Me.btnAddFile.ClearAfterSaving = True
        Me.btnAddFile.CommandText = ""
        Me.btnAddFile.ControlCaption = "&Save Record"
        Me.btnAddFile.DeleteSQL = ""
        Me.btnAddFile.DeleteSQLClauseControl = Nothing
        Me.btnAddFile.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnAddFile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddFile.ForeColor = System.Drawing.Color.White
        Me.btnAddFile.frmContainingFunction = Nothing
        Me.btnAddFile.GenSQLUsingTable = ""
        Me.btnAddFile.GrdView = Nothing
        Me.btnAddFile.HistoryBook = ""
        Me.btnAddFile.HoverControl = Nothing
        Me.btnAddFile.HoverImage = Nothing
        Me.btnAddFile.HoverMessage = ""
        Me.btnAddFile.HoverMessageLeave = ""
        Me.btnAddFile.InsertOrUpdate = False
        Me.btnAddFile.LeaveImage = Nothing
        Me.btnAddFile.Location = New System.Drawing.Point(184, 20)
        Me.btnAddFile.Method2InvokeAfterDelete = ""
        Me.btnAddFile.Method2InvokeAfterInsert = "Print_Report"
        Me.btnAddFile.Method2InvokeAfterUpdate = ""
        Me.btnAddFile.Method2InvokeOnDelete = ""
        Me.btnAddFile.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnAddFile.Method2InvokeOnUpdate = ""
        Me.btnAddFile.Name = "btnAddFile"
        Me.btnAddFile.ProcessStatus = ""
        Me.btnAddFile.ReLoadData = True
        Me.btnAddFile.SetButton2Standard = True
        Me.btnAddFile.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnAddFile.ShowGridFillStatus = False
        Me.btnAddFile.Size = New System.Drawing.Size(72, 36)
        Me.btnAddFile.SQL4DataManipulation = Nothing
        Me.btnAddFile.TabIndex = 2
        Me.btnAddFile.TableName = ""
        Me.btnAddFile.TestB4InsertSQL = False
        Me.btnAddFile.Text = "&Add File"
        Me.btnAddFile.ToolTipBallon = True
        Me.btnAddFile.ToolTipValue = ""
        Me.btnAddFile.UpdateCaption = "&Update Record"
        Me.btnAddFile.UserWhereClauseFromGrid4Delete = False
        Me.btnAddFile.UseVisualStyleBackColor = True
        Me.btnAddFile.WhereClause4Update = ""
        '
        'btnOk
        '
        Me.btnOk.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnOk.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnOk.AutoNumberGrid = True
        Me.btnOk.BackgroundImage = CType(resources.GetObject("btnOk.BackgroundImage"), System.Drawing.Image)
        Me.btnOk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOk.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnOk.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnOk.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnOk.CanGenerate = False
        Me.btnOk.ClearAfterSaving = True
        Me.btnOk.CommandText = ""
        Me.btnOk.ControlCaption = "&Save Record"
        Me.btnOk.DeleteSQL = ""
        Me.btnOk.DeleteSQLClauseControl = Nothing
        Me.btnOk.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnOk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.ForeColor = System.Drawing.Color.White
        Me.btnOk.frmContainingFunction = Nothing
        Me.btnOk.GenSQLUsingTable = ""
        Me.btnOk.GrdView = Nothing
        Me.btnOk.HistoryBook = ""
        Me.btnOk.HoverControl = Nothing
        Me.btnOk.HoverImage = Nothing
        Me.btnOk.HoverMessage = ""
        Me.btnOk.HoverMessageLeave = ""
        Me.btnOk.InsertOrUpdate = False
        Me.btnOk.LeaveImage = Nothing
        Me.btnOk.Location = New System.Drawing.Point(272, 19)
        Me.btnOk.Method2InvokeAfterDelete = ""
        Me.btnOk.Method2InvokeAfterInsert = "Print_Report"
        Me.btnOk.Method2InvokeAfterUpdate = ""
        Me.btnOk.Method2InvokeOnDelete = ""
        Me.btnOk.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnOk.Method2InvokeOnUpdate = ""
        Me.btnOk.Name = "btnOk"
        Me.btnOk.ProcessStatus = ""
        Me.btnOk.ReLoadData = True
        Me.btnOk.SetButton2Standard = True
        Me.btnOk.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnOk.ShowGridFillStatus = False
        Me.btnOk.Size = New System.Drawing.Size(72, 36)
        Me.btnOk.SQL4DataManipulation = Nothing
        Me.btnOk.TabIndex = 3
        Me.btnOk.TableName = ""
        Me.btnOk.TestB4InsertSQL = False
        Me.btnOk.Text = "C&ontinue"
        Me.btnOk.ToolTipBallon = True
        Me.btnOk.ToolTipValue = ""
        Me.btnOk.UpdateCaption = "&Update Record"
        Me.btnOk.UserWhereClauseFromGrid4Delete = False
        Me.btnOk.UseVisualStyleBackColor = True
        Me.btnOk.WhereClause4Update = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btnReset)
        Me.GroupBox1.Controls.Add(Me.btnOk)
        Me.GroupBox1.Controls.Add(Me.btnAddFile)
        Me.GroupBox1.Controls.Add(Me.NorvinixButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(101, 504)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 62)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'btnReset
        '
        Me.btnReset.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnReset.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnReset.AutoNumberGrid = True
        Me.btnReset.BackgroundImage = CType(resources.GetObject("btnReset.BackgroundImage"), System.Drawing.Image)
        Me.btnReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReset.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnReset.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnReset.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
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
        Me.btnReset.Location = New System.Drawing.Point(96, 19)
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
        Me.btnReset.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnReset.ShowGridFillStatus = False
        Me.btnReset.Size = New System.Drawing.Size(72, 36)
        Me.btnReset.SQL4DataManipulation = Nothing
        Me.btnReset.TabIndex = 4
        Me.btnReset.TableName = ""
        Me.btnReset.TestB4InsertSQL = False
        Me.btnReset.Text = "&Reset"
        Me.btnReset.ToolTipBallon = True
        Me.btnReset.ToolTipValue = ""
        Me.btnReset.UpdateCaption = "&Update Record"
        Me.btnReset.UserWhereClauseFromGrid4Delete = False
        Me.btnReset.UseVisualStyleBackColor = True
        Me.btnReset.WhereClause4Update = ""
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'FileAttachment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 563)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lstFile)
        Me.MaximizeBox = True
        Me.Name = "FileAttachment"
        Me.ShowIcon = True
        Me.Text = "File Attachment"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstFile As System.Windows.Forms.ListBox
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnAddFile As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnOk As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnReset As SMS_Blast_Tool_8._0.NorvinixButton
End Class
