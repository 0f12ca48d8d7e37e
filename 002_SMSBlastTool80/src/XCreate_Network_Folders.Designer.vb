<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XCreate_Network_Folders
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XCreate_Network_Folders))
        Me.lstName = New System.Windows.Forms.ListBox
        Me.btnCreate = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.LstID = New System.Windows.Forms.ListBox
        Me.PBar = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'lstName
        '
        Me.lstName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstName.FormattingEnabled = True
        Me.lstName.ItemHeight = 16
        Me.lstName.Location = New System.Drawing.Point(8, 9)
        Me.lstName.Name = "lstName"
        Me.lstName.Size = New System.Drawing.Size(426, 436)
        Me.lstName.TabIndex = 0
        '
        'btnCreate
        '
        Me.btnCreate.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnCreate.AutoNumberGrid = True
        Me.btnCreate.BackgroundImage = CType(resources.GetObject("btnCreate.BackgroundImage"), System.Drawing.Image)
        Me.btnCreate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCreate.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnCreate.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnCreate.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnCreate.CanGenerate = False
        Me.btnCreate.ClearAfterSaving = True
        Me.btnCreate.CommandText = ""
        Me.btnCreate.ControlCaption = "&Save Record"
        Me.btnCreate.DeleteSQL = ""
        Me.btnCreate.DeleteSQLClauseControl = Nothing
        Me.btnCreate.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnCreate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.ForeColor = System.Drawing.Color.White
        Me.btnCreate.frmContainingFunction = Nothing
        Me.btnCreate.GenSQLUsingTable = ""
        Me.btnCreate.GrdView = Nothing
        Me.btnCreate.HistoryBook = ""
        Me.btnCreate.HoverControl = Nothing
        Me.btnCreate.HoverImage = CType(Nothing, System.Drawing.Image)
        Me.btnCreate.HoverMessage = "Hit To Save/Update Record"
        Me.btnCreate.HoverMessageLeave = ""
        Me.btnCreate.InsertOrUpdate = True
        Me.btnCreate.LeaveImage = CType(Nothing, System.Drawing.Image)
        Me.btnCreate.Location = New System.Drawing.Point(181, 453)
        Me.btnCreate.Method2InvokeAfterDelete = ""
        Me.btnCreate.Method2InvokeAfterInsert = "Print_Report"
        Me.btnCreate.Method2InvokeAfterUpdate = ""
        Me.btnCreate.Method2InvokeOnDelete = ""
        Me.btnCreate.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnCreate.Method2InvokeOnUpdate = ""
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.ProcessStatus = ""
        Me.btnCreate.ReLoadData = True
        Me.btnCreate.SetButton2Standard = True
        Me.btnCreate.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnCreate.ShowGridFillStatus = False
        Me.btnCreate.Size = New System.Drawing.Size(126, 36)
        Me.btnCreate.SQL4DataManipulation = Nothing
        Me.btnCreate.TabIndex = 1
        Me.btnCreate.TableName = ""
        Me.btnCreate.TestB4InsertSQL = False
        Me.btnCreate.Text = "Create Now!"
        Me.btnCreate.ToolTipBallon = True
        Me.btnCreate.ToolTipValue = ""
        Me.btnCreate.UpdateCaption = "&Update Record"
        Me.btnCreate.UserWhereClauseFromGrid4Delete = False
        Me.btnCreate.UseVisualStyleBackColor = True
        Me.btnCreate.WhereClause4Update = ""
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
        Me.NorvinixButton1.HoverImage = CType(Nothing, System.Drawing.Image)
        Me.NorvinixButton1.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton1.HoverMessageLeave = ""
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = CType(Nothing, System.Drawing.Image)
        Me.NorvinixButton1.Location = New System.Drawing.Point(333, 453)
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
        Me.NorvinixButton1.Size = New System.Drawing.Size(97, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 2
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
        'LstID
        '
        Me.LstID.FormattingEnabled = True
        Me.LstID.ItemHeight = 15
        Me.LstID.Location = New System.Drawing.Point(524, 4)
        Me.LstID.Name = "LstID"
        Me.LstID.Size = New System.Drawing.Size(92, 409)
        Me.LstID.TabIndex = 3
        '
        'PBar
        '
        Me.PBar.Location = New System.Drawing.Point(8, 455)
        Me.PBar.Name = "PBar"
        Me.PBar.Size = New System.Drawing.Size(163, 29)
        Me.PBar.Step = 2
        Me.PBar.TabIndex = 4
        Me.PBar.Visible = False
        '
        'XCreate_Network_Folders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Network_FTP_tester"
        Me.ClientSize = New System.Drawing.Size(442, 496)
        Me.Controls.Add(Me.PBar)
        Me.Controls.Add(Me.LstID)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.lstName)
        Me.Name = "XCreate_Network_Folders"
        Me.ShowNormalDisplay = True
        Me.Text = "Network Folders"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstName As System.Windows.Forms.ListBox
    Friend WithEvents btnCreate As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents LstID As System.Windows.Forms.ListBox
    Friend WithEvents PBar As System.Windows.Forms.ProgressBar
End Class
