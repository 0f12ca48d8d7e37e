<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class X_Utilities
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(X_Utilities))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnCompare = New NorvinixButton
        Me.btnUploadNow = New NorvinixButton
        Me.btnConnectUpload = New NorvinixButton
        Me.lblMsgUpload = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnEmpty = New NorvinixButton
        Me.btnConnectEmpty = New NorvinixButton
        Me.lblMsgEmpty = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.NorvinixButton2 = New NorvinixButton
        Me.btnToolExpiry = New NorvinixButton
        Me.btnEmptyProcess = New NorvinixButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(599, 295)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnCompare)
        Me.GroupBox3.Controls.Add(Me.btnUploadNow)
        Me.GroupBox3.Controls.Add(Me.btnConnectUpload)
        Me.GroupBox3.Controls.Add(Me.lblMsgUpload)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(304, 17)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(288, 270)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Upload Entire Database"
        '
        'btnCompare
        '
        Me.btnCompare.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnCompare.AutoNumberGrid = True
        Me.btnCompare.BackgroundImage = CType(resources.GetObject("btnCompare.BackgroundImage"), System.Drawing.Image)
        Me.btnCompare.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCompare.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnCompare.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnCompare.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnCompare.CanGenerate = False
        Me.btnCompare.ClearAfterSaving = True
        Me.btnCompare.CommandText = ""
        Me.btnCompare.ControlCaption = "&Save Record"
        Me.btnCompare.DeleteSQL = ""
        Me.btnCompare.DeleteSQLClauseControl = Nothing
        Me.btnCompare.Enabled = False
        Me.btnCompare.FillGridType = CLVar.FillGridTypeOption.[Normal]
        Me.btnCompare.FlatAppearance.BorderSize = 0
        Me.btnCompare.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompare.ForeColor = System.Drawing.Color.White
        Me.btnCompare.frmContainingFunction = Nothing
        Me.btnCompare.GenSQLUsingTable = ""
        Me.btnCompare.GrdView = Nothing
        Me.btnCompare.HistoryBook = ""
        Me.btnCompare.HoverControl = Nothing
        Me.btnCompare.HoverImage = Nothing
        Me.btnCompare.HoverMessage = "Hit To Save/Update Record"
        Me.btnCompare.HoverMessageLeave = ""
        Me.btnCompare.InsertOrUpdate = False
        Me.btnCompare.LeaveImage = Nothing
        Me.btnCompare.Location = New System.Drawing.Point(164, 229)
        Me.btnCompare.Method2InvokeAfterDelete = ""
        Me.btnCompare.Method2InvokeAfterInsert = "Print_Report"
        Me.btnCompare.Method2InvokeAfterUpdate = ""
        Me.btnCompare.Method2InvokeOnDelete = ""
        Me.btnCompare.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnCompare.Method2InvokeOnUpdate = ""
        Me.btnCompare.Name = "btnCompare"
        Me.btnCompare.ProcessStatus = ""
        Me.btnCompare.ReLoadData = True
        Me.btnCompare.SetButton2Standard = True
        Me.btnCompare.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnCompare.ShowGridFillStatus = False
        Me.btnCompare.Size = New System.Drawing.Size(114, 36)
        Me.btnCompare.SQL4DataManipulation = Nothing
        Me.btnCompare.TabIndex = 9
        Me.btnCompare.TableName = ""
        Me.btnCompare.TestB4InsertSQL = False
        Me.btnCompare.Text = "Compare DB"
        Me.btnCompare.ToolTipBallon = True
        Me.btnCompare.ToolTipValue = ""
        Me.btnCompare.UpdateCaption = "&Update Record"
        Me.btnCompare.UserWhereClauseFromGrid4Delete = False
        Me.btnCompare.UseVisualStyleBackColor = True
        Me.btnCompare.WhereClause4Update = ""
        '
        'btnUploadNow
        '
        Me.btnUploadNow.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnUploadNow.AutoNumberGrid = True
        Me.btnUploadNow.BackgroundImage = CType(resources.GetObject("btnUploadNow.BackgroundImage"), System.Drawing.Image)
        Me.btnUploadNow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUploadNow.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnUploadNow.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnUploadNow.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnUploadNow.CanGenerate = False
        Me.btnUploadNow.ClearAfterSaving = True
        Me.btnUploadNow.CommandText = ""
        Me.btnUploadNow.ControlCaption = "&Save Record"
        Me.btnUploadNow.DeleteSQL = ""
        Me.btnUploadNow.DeleteSQLClauseControl = Nothing
        Me.btnUploadNow.Enabled = False
        Me.btnUploadNow.FillGridType = CLVar.FillGridTypeOption.[Normal]
        Me.btnUploadNow.FlatAppearance.BorderSize = 0
        Me.btnUploadNow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUploadNow.ForeColor = System.Drawing.Color.White
        Me.btnUploadNow.frmContainingFunction = Nothing
        Me.btnUploadNow.GenSQLUsingTable = ""
        Me.btnUploadNow.GrdView = Nothing
        Me.btnUploadNow.HistoryBook = ""
        Me.btnUploadNow.HoverControl = Nothing
        Me.btnUploadNow.HoverImage = Nothing
        Me.btnUploadNow.HoverMessage = "Hit To Save/Update Record"
        Me.btnUploadNow.HoverMessageLeave = ""
        Me.btnUploadNow.InsertOrUpdate = False
        Me.btnUploadNow.LeaveImage = Nothing
        Me.btnUploadNow.Location = New System.Drawing.Point(9, 228)
        Me.btnUploadNow.Method2InvokeAfterDelete = ""
        Me.btnUploadNow.Method2InvokeAfterInsert = "Print_Report"
        Me.btnUploadNow.Method2InvokeAfterUpdate = ""
        Me.btnUploadNow.Method2InvokeOnDelete = ""
        Me.btnUploadNow.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnUploadNow.Method2InvokeOnUpdate = ""
        Me.btnUploadNow.Name = "btnUploadNow"
        Me.btnUploadNow.ProcessStatus = ""
        Me.btnUploadNow.ReLoadData = True
        Me.btnUploadNow.SetButton2Standard = True
        Me.btnUploadNow.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnUploadNow.ShowGridFillStatus = False
        Me.btnUploadNow.Size = New System.Drawing.Size(149, 36)
        Me.btnUploadNow.SQL4DataManipulation = Nothing
        Me.btnUploadNow.TabIndex = 9
        Me.btnUploadNow.TableName = ""
        Me.btnUploadNow.TestB4InsertSQL = False
        Me.btnUploadNow.Text = "&Complete DB Upload"
        Me.btnUploadNow.ToolTipBallon = True
        Me.btnUploadNow.ToolTipValue = ""
        Me.btnUploadNow.UpdateCaption = "&Update Record"
        Me.btnUploadNow.UserWhereClauseFromGrid4Delete = False
        Me.btnUploadNow.UseVisualStyleBackColor = True
        Me.btnUploadNow.WhereClause4Update = ""
        '
        'btnConnectUpload
        '
        Me.btnConnectUpload.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnConnectUpload.AutoNumberGrid = True
        Me.btnConnectUpload.BackgroundImage = CType(resources.GetObject("btnConnectUpload.BackgroundImage"), System.Drawing.Image)
        Me.btnConnectUpload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnConnectUpload.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnConnectUpload.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnConnectUpload.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnConnectUpload.CanGenerate = False
        Me.btnConnectUpload.ClearAfterSaving = True
        Me.btnConnectUpload.CommandText = ""
        Me.btnConnectUpload.ControlCaption = "&Save Record"
        Me.btnConnectUpload.DeleteSQL = ""
        Me.btnConnectUpload.DeleteSQLClauseControl = Nothing
        Me.btnConnectUpload.FillGridType = CLVar.FillGridTypeOption.[Normal]
        Me.btnConnectUpload.FlatAppearance.BorderSize = 0
        Me.btnConnectUpload.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnectUpload.ForeColor = System.Drawing.Color.White
        Me.btnConnectUpload.frmContainingFunction = Nothing
        Me.btnConnectUpload.GenSQLUsingTable = ""
        Me.btnConnectUpload.GrdView = Nothing
        Me.btnConnectUpload.HistoryBook = ""
        Me.btnConnectUpload.HoverControl = Nothing
        Me.btnConnectUpload.HoverImage = Nothing
        Me.btnConnectUpload.HoverMessage = "Hit To Save/Update Record"
        Me.btnConnectUpload.HoverMessageLeave = ""
        Me.btnConnectUpload.InsertOrUpdate = False
        Me.btnConnectUpload.LeaveImage = Nothing
        Me.btnConnectUpload.Location = New System.Drawing.Point(9, 19)
        Me.btnConnectUpload.Method2InvokeAfterDelete = ""
        Me.btnConnectUpload.Method2InvokeAfterInsert = "Print_Report"
        Me.btnConnectUpload.Method2InvokeAfterUpdate = ""
        Me.btnConnectUpload.Method2InvokeOnDelete = ""
        Me.btnConnectUpload.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnConnectUpload.Method2InvokeOnUpdate = ""
        Me.btnConnectUpload.Name = "btnConnectUpload"
        Me.btnConnectUpload.ProcessStatus = ""
        Me.btnConnectUpload.ReLoadData = True
        Me.btnConnectUpload.SetButton2Standard = True
        Me.btnConnectUpload.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnConnectUpload.ShowGridFillStatus = False
        Me.btnConnectUpload.Size = New System.Drawing.Size(269, 36)
        Me.btnConnectUpload.SQL4DataManipulation = Nothing
        Me.btnConnectUpload.TabIndex = 8
        Me.btnConnectUpload.TableName = ""
        Me.btnConnectUpload.TestB4InsertSQL = False
        Me.btnConnectUpload.Text = "Con&nect"
        Me.btnConnectUpload.ToolTipBallon = True
        Me.btnConnectUpload.ToolTipValue = ""
        Me.btnConnectUpload.UpdateCaption = "&Update Record"
        Me.btnConnectUpload.UserWhereClauseFromGrid4Delete = False
        Me.btnConnectUpload.UseVisualStyleBackColor = True
        Me.btnConnectUpload.WhereClause4Update = ""
        '
        'lblMsgUpload
        '
        Me.lblMsgUpload.AutoEllipsis = True
        Me.lblMsgUpload.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsgUpload.Location = New System.Drawing.Point(9, 54)
        Me.lblMsgUpload.Name = "lblMsgUpload"
        Me.lblMsgUpload.Size = New System.Drawing.Size(269, 170)
        Me.lblMsgUpload.TabIndex = 7
        Me.lblMsgUpload.Text = "Message"
        Me.lblMsgUpload.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnEmpty)
        Me.GroupBox2.Controls.Add(Me.btnConnectEmpty)
        Me.GroupBox2.Controls.Add(Me.lblMsgEmpty)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(10, 17)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(286, 270)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Empty Net Database"
        '
        'btnEmpty
        '
        Me.btnEmpty.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnEmpty.AutoNumberGrid = True
        Me.btnEmpty.BackgroundImage = CType(resources.GetObject("btnEmpty.BackgroundImage"), System.Drawing.Image)
        Me.btnEmpty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEmpty.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnEmpty.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnEmpty.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnEmpty.CanGenerate = False
        Me.btnEmpty.ClearAfterSaving = True
        Me.btnEmpty.CommandText = ""
        Me.btnEmpty.ControlCaption = "&Save Record"
        Me.btnEmpty.DeleteSQL = ""
        Me.btnEmpty.DeleteSQLClauseControl = Nothing
        Me.btnEmpty.Enabled = False
        Me.btnEmpty.FillGridType = CLVar.FillGridTypeOption.[Normal]
        Me.btnEmpty.FlatAppearance.BorderSize = 0
        Me.btnEmpty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmpty.ForeColor = System.Drawing.Color.White
        Me.btnEmpty.frmContainingFunction = Nothing
        Me.btnEmpty.GenSQLUsingTable = ""
        Me.btnEmpty.GrdView = Nothing
        Me.btnEmpty.HistoryBook = ""
        Me.btnEmpty.HoverControl = Nothing
        Me.btnEmpty.HoverImage = Nothing
        Me.btnEmpty.HoverMessage = "Hit To Save/Update Record"
        Me.btnEmpty.HoverMessageLeave = ""
        Me.btnEmpty.InsertOrUpdate = False
        Me.btnEmpty.LeaveImage = Nothing
        Me.btnEmpty.Location = New System.Drawing.Point(8, 229)
        Me.btnEmpty.Method2InvokeAfterDelete = ""
        Me.btnEmpty.Method2InvokeAfterInsert = "Print_Report"
        Me.btnEmpty.Method2InvokeAfterUpdate = ""
        Me.btnEmpty.Method2InvokeOnDelete = ""
        Me.btnEmpty.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnEmpty.Method2InvokeOnUpdate = ""
        Me.btnEmpty.Name = "btnEmpty"
        Me.btnEmpty.ProcessStatus = ""
        Me.btnEmpty.ReLoadData = True
        Me.btnEmpty.SetButton2Standard = True
        Me.btnEmpty.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnEmpty.ShowGridFillStatus = False
        Me.btnEmpty.Size = New System.Drawing.Size(269, 36)
        Me.btnEmpty.SQL4DataManipulation = Nothing
        Me.btnEmpty.TabIndex = 4
        Me.btnEmpty.TableName = ""
        Me.btnEmpty.TestB4InsertSQL = False
        Me.btnEmpty.Text = "&Empty All DB Net"
        Me.btnEmpty.ToolTipBallon = True
        Me.btnEmpty.ToolTipValue = ""
        Me.btnEmpty.UpdateCaption = "&Update Record"
        Me.btnEmpty.UserWhereClauseFromGrid4Delete = False
        Me.btnEmpty.UseVisualStyleBackColor = True
        Me.btnEmpty.WhereClause4Update = ""
        '
        'btnConnectEmpty
        '
        Me.btnConnectEmpty.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnConnectEmpty.AutoNumberGrid = True
        Me.btnConnectEmpty.BackgroundImage = CType(resources.GetObject("btnConnectEmpty.BackgroundImage"), System.Drawing.Image)
        Me.btnConnectEmpty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnConnectEmpty.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnConnectEmpty.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnConnectEmpty.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnConnectEmpty.CanGenerate = False
        Me.btnConnectEmpty.ClearAfterSaving = True
        Me.btnConnectEmpty.CommandText = ""
        Me.btnConnectEmpty.ControlCaption = "&Save Record"
        Me.btnConnectEmpty.DeleteSQL = ""
        Me.btnConnectEmpty.DeleteSQLClauseControl = Nothing
        Me.btnConnectEmpty.FillGridType = CLVar.FillGridTypeOption.[Normal]
        Me.btnConnectEmpty.FlatAppearance.BorderSize = 0
        Me.btnConnectEmpty.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnectEmpty.ForeColor = System.Drawing.Color.White
        Me.btnConnectEmpty.frmContainingFunction = Nothing
        Me.btnConnectEmpty.GenSQLUsingTable = ""
        Me.btnConnectEmpty.GrdView = Nothing
        Me.btnConnectEmpty.HistoryBook = ""
        Me.btnConnectEmpty.HoverControl = Nothing
        Me.btnConnectEmpty.HoverImage = Nothing
        Me.btnConnectEmpty.HoverMessage = "Hit To Save/Update Record"
        Me.btnConnectEmpty.HoverMessageLeave = ""
        Me.btnConnectEmpty.InsertOrUpdate = False
        Me.btnConnectEmpty.LeaveImage = Nothing
        Me.btnConnectEmpty.Location = New System.Drawing.Point(8, 20)
        Me.btnConnectEmpty.Method2InvokeAfterDelete = ""
        Me.btnConnectEmpty.Method2InvokeAfterInsert = "Print_Report"
        Me.btnConnectEmpty.Method2InvokeAfterUpdate = ""
        Me.btnConnectEmpty.Method2InvokeOnDelete = ""
        Me.btnConnectEmpty.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnConnectEmpty.Method2InvokeOnUpdate = ""
        Me.btnConnectEmpty.Name = "btnConnectEmpty"
        Me.btnConnectEmpty.ProcessStatus = ""
        Me.btnConnectEmpty.ReLoadData = True
        Me.btnConnectEmpty.SetButton2Standard = True
        Me.btnConnectEmpty.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnConnectEmpty.ShowGridFillStatus = False
        Me.btnConnectEmpty.Size = New System.Drawing.Size(272, 36)
        Me.btnConnectEmpty.SQL4DataManipulation = Nothing
        Me.btnConnectEmpty.TabIndex = 3
        Me.btnConnectEmpty.TableName = ""
        Me.btnConnectEmpty.TestB4InsertSQL = False
        Me.btnConnectEmpty.Text = "C&onnect"
        Me.btnConnectEmpty.ToolTipBallon = True
        Me.btnConnectEmpty.ToolTipValue = ""
        Me.btnConnectEmpty.UpdateCaption = "&Update Record"
        Me.btnConnectEmpty.UserWhereClauseFromGrid4Delete = False
        Me.btnConnectEmpty.UseVisualStyleBackColor = True
        Me.btnConnectEmpty.WhereClause4Update = ""
        '
        'lblMsgEmpty
        '
        Me.lblMsgEmpty.AutoEllipsis = True
        Me.lblMsgEmpty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMsgEmpty.Location = New System.Drawing.Point(8, 55)
        Me.lblMsgEmpty.Name = "lblMsgEmpty"
        Me.lblMsgEmpty.Size = New System.Drawing.Size(269, 170)
        Me.lblMsgEmpty.TabIndex = 2
        Me.lblMsgEmpty.Text = "Message"
        Me.lblMsgEmpty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.NorvinixButton2)
        Me.GroupBox4.Controls.Add(Me.btnToolExpiry)
        Me.GroupBox4.Controls.Add(Me.btnEmptyProcess)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 301)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(593, 61)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        '
        'NorvinixButton2
        '
        Me.NorvinixButton2.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton2.AutoNumberGrid = True
        Me.NorvinixButton2.BackgroundImage = CType(resources.GetObject("NorvinixButton2.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton2.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton2.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton2.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.NorvinixButton2.CanGenerate = False
        Me.NorvinixButton2.ClearAfterSaving = True
        Me.NorvinixButton2.CommandText = ""
        Me.NorvinixButton2.ControlCaption = "&Save Record"
        Me.NorvinixButton2.DeleteSQL = ""
        Me.NorvinixButton2.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton2.FillGridType = CLVar.FillGridTypeOption.[Normal]
        Me.NorvinixButton2.FlatAppearance.BorderSize = 0
        Me.NorvinixButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton2.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton2.frmContainingFunction = Nothing
        Me.NorvinixButton2.GenSQLUsingTable = ""
        Me.NorvinixButton2.GrdView = Nothing
        Me.NorvinixButton2.HistoryBook = ""
        Me.NorvinixButton2.HoverControl = Nothing
        Me.NorvinixButton2.HoverImage = Nothing
        Me.NorvinixButton2.HoverMessage = "Hit To Save/Update Record"
        Me.NorvinixButton2.HoverMessageLeave = ""
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(9, 20)
        Me.NorvinixButton2.Method2InvokeAfterDelete = ""
        Me.NorvinixButton2.Method2InvokeAfterInsert = "Print_Report"
        Me.NorvinixButton2.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton2.Method2InvokeOnDelete = ""
        Me.NorvinixButton2.Method2InvokeOnInsert = "Perform_Generate"
        Me.NorvinixButton2.Method2InvokeOnUpdate = ""
        Me.NorvinixButton2.Name = "NorvinixButton2"
        Me.NorvinixButton2.ProcessStatus = ""
        Me.NorvinixButton2.ReLoadData = True
        Me.NorvinixButton2.SetButton2Standard = True
        Me.NorvinixButton2.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(193, 36)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 11
        Me.NorvinixButton2.TableName = ""
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "&Download Net Backup"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = True
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'btnToolExpiry
        '
        Me.btnToolExpiry.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnToolExpiry.AutoNumberGrid = True
        Me.btnToolExpiry.BackgroundImage = CType(resources.GetObject("btnToolExpiry.BackgroundImage"), System.Drawing.Image)
        Me.btnToolExpiry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnToolExpiry.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnToolExpiry.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnToolExpiry.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnToolExpiry.CanGenerate = False
        Me.btnToolExpiry.ClearAfterSaving = True
        Me.btnToolExpiry.CommandText = ""
        Me.btnToolExpiry.ControlCaption = "&Save Record"
        Me.btnToolExpiry.DeleteSQL = ""
        Me.btnToolExpiry.DeleteSQLClauseControl = Nothing
        Me.btnToolExpiry.FillGridType = CLVar.FillGridTypeOption.[Normal]
        Me.btnToolExpiry.FlatAppearance.BorderSize = 0
        Me.btnToolExpiry.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnToolExpiry.ForeColor = System.Drawing.Color.White
        Me.btnToolExpiry.frmContainingFunction = Nothing
        Me.btnToolExpiry.GenSQLUsingTable = ""
        Me.btnToolExpiry.GrdView = Nothing
        Me.btnToolExpiry.HistoryBook = ""
        Me.btnToolExpiry.HoverControl = Nothing
        Me.btnToolExpiry.HoverImage = Nothing
        Me.btnToolExpiry.HoverMessage = "Hit To Save/Update Record"
        Me.btnToolExpiry.HoverMessageLeave = ""
        Me.btnToolExpiry.InsertOrUpdate = False
        Me.btnToolExpiry.LeaveImage = Nothing
        Me.btnToolExpiry.Location = New System.Drawing.Point(213, 20)
        Me.btnToolExpiry.Method2InvokeAfterDelete = ""
        Me.btnToolExpiry.Method2InvokeAfterInsert = "Print_Report"
        Me.btnToolExpiry.Method2InvokeAfterUpdate = ""
        Me.btnToolExpiry.Method2InvokeOnDelete = ""
        Me.btnToolExpiry.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnToolExpiry.Method2InvokeOnUpdate = ""
        Me.btnToolExpiry.Name = "btnToolExpiry"
        Me.btnToolExpiry.ProcessStatus = ""
        Me.btnToolExpiry.ReLoadData = True
        Me.btnToolExpiry.SetButton2Standard = True
        Me.btnToolExpiry.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnToolExpiry.ShowGridFillStatus = False
        Me.btnToolExpiry.Size = New System.Drawing.Size(200, 36)
        Me.btnToolExpiry.SQL4DataManipulation = Nothing
        Me.btnToolExpiry.TabIndex = 8
        Me.btnToolExpiry.TableName = ""
        Me.btnToolExpiry.TestB4InsertSQL = False
        Me.btnToolExpiry.Text = "&SMS Tools Expires?"
        Me.btnToolExpiry.ToolTipBallon = True
        Me.btnToolExpiry.ToolTipValue = ""
        Me.btnToolExpiry.UpdateCaption = "&Update Record"
        Me.btnToolExpiry.UserWhereClauseFromGrid4Delete = False
        Me.btnToolExpiry.UseVisualStyleBackColor = True
        Me.btnToolExpiry.Visible = False
        Me.btnToolExpiry.WhereClause4Update = ""
        '
        'btnEmptyProcess
        '
        Me.btnEmptyProcess.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnEmptyProcess.AutoNumberGrid = True
        Me.btnEmptyProcess.BackgroundImage = CType(resources.GetObject("btnEmptyProcess.BackgroundImage"), System.Drawing.Image)
        Me.btnEmptyProcess.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEmptyProcess.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnEmptyProcess.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnEmptyProcess.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnEmptyProcess.CanGenerate = False
        Me.btnEmptyProcess.ClearAfterSaving = True
        Me.btnEmptyProcess.CommandText = ""
        Me.btnEmptyProcess.ControlCaption = "&Save Record"
        Me.btnEmptyProcess.DeleteSQL = ""
        Me.btnEmptyProcess.DeleteSQLClauseControl = Nothing
        Me.btnEmptyProcess.FillGridType = CLVar.FillGridTypeOption.[Normal]
        Me.btnEmptyProcess.FlatAppearance.BorderSize = 0
        Me.btnEmptyProcess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmptyProcess.ForeColor = System.Drawing.Color.White
        Me.btnEmptyProcess.frmContainingFunction = Nothing
        Me.btnEmptyProcess.GenSQLUsingTable = ""
        Me.btnEmptyProcess.GrdView = Nothing
        Me.btnEmptyProcess.HistoryBook = ""
        Me.btnEmptyProcess.HoverControl = Nothing
        Me.btnEmptyProcess.HoverImage = Nothing
        Me.btnEmptyProcess.HoverMessage = "Hit To Save/Update Record"
        Me.btnEmptyProcess.HoverMessageLeave = ""
        Me.btnEmptyProcess.InsertOrUpdate = False
        Me.btnEmptyProcess.LeaveImage = Nothing
        Me.btnEmptyProcess.Location = New System.Drawing.Point(427, 20)
        Me.btnEmptyProcess.Method2InvokeAfterDelete = ""
        Me.btnEmptyProcess.Method2InvokeAfterInsert = "Print_Report"
        Me.btnEmptyProcess.Method2InvokeAfterUpdate = ""
        Me.btnEmptyProcess.Method2InvokeOnDelete = ""
        Me.btnEmptyProcess.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnEmptyProcess.Method2InvokeOnUpdate = ""
        Me.btnEmptyProcess.Name = "btnEmptyProcess"
        Me.btnEmptyProcess.ProcessStatus = ""
        Me.btnEmptyProcess.ReLoadData = True
        Me.btnEmptyProcess.SetButton2Standard = True
        Me.btnEmptyProcess.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnEmptyProcess.ShowGridFillStatus = False
        Me.btnEmptyProcess.Size = New System.Drawing.Size(160, 36)
        Me.btnEmptyProcess.SQL4DataManipulation = Nothing
        Me.btnEmptyProcess.TabIndex = 8
        Me.btnEmptyProcess.TableName = ""
        Me.btnEmptyProcess.TestB4InsertSQL = False
        Me.btnEmptyProcess.Text = "Empty Upload Lo&g"
        Me.btnEmptyProcess.ToolTipBallon = True
        Me.btnEmptyProcess.ToolTipValue = ""
        Me.btnEmptyProcess.UpdateCaption = "&Update Record"
        Me.btnEmptyProcess.UserWhereClauseFromGrid4Delete = False
        Me.btnEmptyProcess.UseVisualStyleBackColor = True
        Me.btnEmptyProcess.WhereClause4Update = ""
        '
        'X_Utilities
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "System_Utilities"
        Me.ClientSize = New System.Drawing.Size(610, 366)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "X_Utilities"
        Me.ShowNormalDisplay = True
        Me.Text = "X Utilities"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMsgEmpty As System.Windows.Forms.Label
    Friend WithEvents btnConnectEmpty As NorvinixButton
    Friend WithEvents btnEmpty As NorvinixButton
    Friend WithEvents btnUploadNow As NorvinixButton
    Friend WithEvents btnConnectUpload As NorvinixButton
    Friend WithEvents lblMsgUpload As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents NorvinixButton2 As NorvinixButton
    Friend WithEvents btnEmptyProcess As NorvinixButton
    Friend WithEvents btnToolExpiry As NorvinixButton
    Friend WithEvents btnCompare As NorvinixButton
End Class
