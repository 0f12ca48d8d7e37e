<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResellerTunner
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResellerTunner))
        Me.btnNewReseller = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnUpdate = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnUpdateReseller = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnCreditMgt = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnClientMgt = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Button1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Button2 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnAnnounceMent = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.SuspendLayout()
        '
        'btnNewReseller
        '
        Me.btnNewReseller.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnNewReseller.AutoNumberGrid = True
        Me.btnNewReseller.BackgroundImage = CType(resources.GetObject("btnNewReseller.BackgroundImage"), System.Drawing.Image)
        Me.btnNewReseller.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNewReseller.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnNewReseller.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnNewReseller.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnNewReseller.CanGenerate = False
        Me.btnNewReseller.ClearAfterSaving = True
        Me.btnNewReseller.CommandText = ""
        Me.btnNewReseller.ControlCaption = "&Save Record"
        Me.btnNewReseller.DeleteSQL = ""
        Me.btnNewReseller.DeleteSQLClauseControl = Nothing
        Me.btnNewReseller.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnNewReseller.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnNewReseller.ForeColor = System.Drawing.Color.White
        Me.btnNewReseller.frmContainingFunction = Nothing
        Me.btnNewReseller.GenSQLUsingTable = ""
        Me.btnNewReseller.GrdView = Nothing
        Me.btnNewReseller.HistoryBook = ""
        Me.btnNewReseller.HoverControl = Nothing
        Me.btnNewReseller.HoverImage = Nothing
        Me.btnNewReseller.HoverMessage = ""
        Me.btnNewReseller.HoverMessageLeave = ""
        Me.btnNewReseller.InsertOrUpdate = True
        Me.btnNewReseller.LeaveImage = Nothing
        Me.btnNewReseller.Location = New System.Drawing.Point(5, 5)
        Me.btnNewReseller.Method2InvokeAfterDelete = ""
        Me.btnNewReseller.Method2InvokeAfterInsert = "Print_Report"
        Me.btnNewReseller.Method2InvokeAfterUpdate = ""
        Me.btnNewReseller.Method2InvokeOnDelete = ""
        Me.btnNewReseller.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnNewReseller.Method2InvokeOnUpdate = ""
        Me.btnNewReseller.Name = "btnNewReseller"
        Me.btnNewReseller.ProcessStatus = ""
        Me.btnNewReseller.ReLoadData = True
        Me.btnNewReseller.SetButton2Standard = True
        Me.btnNewReseller.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnNewReseller.ShowGridFillStatus = False
        Me.btnNewReseller.Size = New System.Drawing.Size(324, 61)
        Me.btnNewReseller.SQL4DataManipulation = Nothing
        Me.btnNewReseller.TabIndex = 0
        Me.btnNewReseller.TableName = ""
        Me.btnNewReseller.TestB4InsertSQL = False
        Me.btnNewReseller.Text = "Registration & Subscription"
        Me.btnNewReseller.ToolTipBallon = True
        Me.btnNewReseller.ToolTipValue = ""
        Me.btnNewReseller.UpdateCaption = "&Update Record"
        Me.btnNewReseller.UseMnemonic = False
        Me.btnNewReseller.UserWhereClauseFromGrid4Delete = False
        Me.btnNewReseller.UseVisualStyleBackColor = True
        Me.btnNewReseller.WhereClause4Update = ""
        '
        'btnUpdate
        '
        Me.btnUpdate.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnUpdate.AutoNumberGrid = True
        Me.btnUpdate.BackgroundImage = CType(resources.GetObject("btnUpdate.BackgroundImage"), System.Drawing.Image)
        Me.btnUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUpdate.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnUpdate.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnUpdate.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnUpdate.CanGenerate = False
        Me.btnUpdate.ClearAfterSaving = True
        Me.btnUpdate.CommandText = ""
        Me.btnUpdate.ControlCaption = "&Save Record"
        Me.btnUpdate.DeleteSQL = ""
        Me.btnUpdate.DeleteSQLClauseControl = Nothing
        Me.btnUpdate.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnUpdate.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnUpdate.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.frmContainingFunction = Nothing
        Me.btnUpdate.GenSQLUsingTable = ""
        Me.btnUpdate.GrdView = Nothing
        Me.btnUpdate.HistoryBook = ""
        Me.btnUpdate.HoverControl = Nothing
        Me.btnUpdate.HoverImage = Nothing
        Me.btnUpdate.HoverMessage = ""
        Me.btnUpdate.HoverMessageLeave = ""
        Me.btnUpdate.InsertOrUpdate = True
        Me.btnUpdate.LeaveImage = Nothing
        Me.btnUpdate.Location = New System.Drawing.Point(5, 139)
        Me.btnUpdate.Method2InvokeAfterDelete = ""
        Me.btnUpdate.Method2InvokeAfterInsert = "Print_Report"
        Me.btnUpdate.Method2InvokeAfterUpdate = ""
        Me.btnUpdate.Method2InvokeOnDelete = ""
        Me.btnUpdate.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnUpdate.Method2InvokeOnUpdate = ""
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.ProcessStatus = ""
        Me.btnUpdate.ReLoadData = True
        Me.btnUpdate.SetButton2Standard = True
        Me.btnUpdate.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnUpdate.ShowGridFillStatus = False
        Me.btnUpdate.Size = New System.Drawing.Size(324, 61)
        Me.btnUpdate.SQL4DataManipulation = Nothing
        Me.btnUpdate.TabIndex = 1
        Me.btnUpdate.TableName = ""
        Me.btnUpdate.TestB4InsertSQL = False
        Me.btnUpdate.Text = "Move The Current User To Your Account"
        Me.btnUpdate.ToolTipBallon = True
        Me.btnUpdate.ToolTipValue = ""
        Me.btnUpdate.UpdateCaption = "&Update Record"
        Me.btnUpdate.UserWhereClauseFromGrid4Delete = False
        Me.btnUpdate.UseVisualStyleBackColor = True
        Me.btnUpdate.WhereClause4Update = ""
        '
        'btnUpdateReseller
        '
        Me.btnUpdateReseller.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnUpdateReseller.AutoNumberGrid = True
        Me.btnUpdateReseller.BackgroundImage = CType(resources.GetObject("btnUpdateReseller.BackgroundImage"), System.Drawing.Image)
        Me.btnUpdateReseller.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUpdateReseller.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnUpdateReseller.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnUpdateReseller.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnUpdateReseller.CanGenerate = False
        Me.btnUpdateReseller.ClearAfterSaving = True
        Me.btnUpdateReseller.CommandText = ""
        Me.btnUpdateReseller.ControlCaption = "&Save Record"
        Me.btnUpdateReseller.DeleteSQL = ""
        Me.btnUpdateReseller.DeleteSQLClauseControl = Nothing
        Me.btnUpdateReseller.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnUpdateReseller.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnUpdateReseller.ForeColor = System.Drawing.Color.White
        Me.btnUpdateReseller.frmContainingFunction = Nothing
        Me.btnUpdateReseller.GenSQLUsingTable = ""
        Me.btnUpdateReseller.GrdView = Nothing
        Me.btnUpdateReseller.HistoryBook = ""
        Me.btnUpdateReseller.HoverControl = Nothing
        Me.btnUpdateReseller.HoverImage = Nothing
        Me.btnUpdateReseller.HoverMessage = ""
        Me.btnUpdateReseller.HoverMessageLeave = ""
        Me.btnUpdateReseller.InsertOrUpdate = True
        Me.btnUpdateReseller.LeaveImage = Nothing
        Me.btnUpdateReseller.Location = New System.Drawing.Point(5, 72)
        Me.btnUpdateReseller.Method2InvokeAfterDelete = ""
        Me.btnUpdateReseller.Method2InvokeAfterInsert = "Print_Report"
        Me.btnUpdateReseller.Method2InvokeAfterUpdate = ""
        Me.btnUpdateReseller.Method2InvokeOnDelete = ""
        Me.btnUpdateReseller.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnUpdateReseller.Method2InvokeOnUpdate = ""
        Me.btnUpdateReseller.Name = "btnUpdateReseller"
        Me.btnUpdateReseller.ProcessStatus = ""
        Me.btnUpdateReseller.ReLoadData = True
        Me.btnUpdateReseller.SetButton2Standard = True
        Me.btnUpdateReseller.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnUpdateReseller.ShowGridFillStatus = False
        Me.btnUpdateReseller.Size = New System.Drawing.Size(324, 61)
        Me.btnUpdateReseller.SQL4DataManipulation = Nothing
        Me.btnUpdateReseller.TabIndex = 2
        Me.btnUpdateReseller.TableName = ""
        Me.btnUpdateReseller.TestB4InsertSQL = False
        Me.btnUpdateReseller.Text = "Edit Reseler's Details"
        Me.btnUpdateReseller.ToolTipBallon = True
        Me.btnUpdateReseller.ToolTipValue = ""
        Me.btnUpdateReseller.UpdateCaption = "&Update Record"
        Me.btnUpdateReseller.UserWhereClauseFromGrid4Delete = False
        Me.btnUpdateReseller.UseVisualStyleBackColor = True
        Me.btnUpdateReseller.WhereClause4Update = ""
        '
        'btnCreditMgt
        '
        Me.btnCreditMgt.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnCreditMgt.AutoNumberGrid = True
        Me.btnCreditMgt.BackgroundImage = CType(resources.GetObject("btnCreditMgt.BackgroundImage"), System.Drawing.Image)
        Me.btnCreditMgt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCreditMgt.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnCreditMgt.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnCreditMgt.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnCreditMgt.CanGenerate = False
        Me.btnCreditMgt.ClearAfterSaving = True
        Me.btnCreditMgt.CommandText = ""
        Me.btnCreditMgt.ControlCaption = "&Save Record"
        Me.btnCreditMgt.DeleteSQL = ""
        Me.btnCreditMgt.DeleteSQLClauseControl = Nothing
        Me.btnCreditMgt.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnCreditMgt.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreditMgt.ForeColor = System.Drawing.Color.White
        Me.btnCreditMgt.frmContainingFunction = Nothing
        Me.btnCreditMgt.GenSQLUsingTable = ""
        Me.btnCreditMgt.GrdView = Nothing
        Me.btnCreditMgt.HistoryBook = ""
        Me.btnCreditMgt.HoverControl = Nothing
        Me.btnCreditMgt.HoverImage = Nothing
        Me.btnCreditMgt.HoverMessage = ""
        Me.btnCreditMgt.HoverMessageLeave = ""
        Me.btnCreditMgt.InsertOrUpdate = True
        Me.btnCreditMgt.LeaveImage = Nothing
        Me.btnCreditMgt.Location = New System.Drawing.Point(5, 206)
        Me.btnCreditMgt.Method2InvokeAfterDelete = ""
        Me.btnCreditMgt.Method2InvokeAfterInsert = "Print_Report"
        Me.btnCreditMgt.Method2InvokeAfterUpdate = ""
        Me.btnCreditMgt.Method2InvokeOnDelete = ""
        Me.btnCreditMgt.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnCreditMgt.Method2InvokeOnUpdate = ""
        Me.btnCreditMgt.Name = "btnCreditMgt"
        Me.btnCreditMgt.ProcessStatus = ""
        Me.btnCreditMgt.ReLoadData = True
        Me.btnCreditMgt.SetButton2Standard = True
        Me.btnCreditMgt.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnCreditMgt.ShowGridFillStatus = False
        Me.btnCreditMgt.Size = New System.Drawing.Size(324, 61)
        Me.btnCreditMgt.SQL4DataManipulation = Nothing
        Me.btnCreditMgt.TabIndex = 3
        Me.btnCreditMgt.TableName = ""
        Me.btnCreditMgt.TestB4InsertSQL = False
        Me.btnCreditMgt.Text = "Credit Management"
        Me.btnCreditMgt.ToolTipBallon = True
        Me.btnCreditMgt.ToolTipValue = ""
        Me.btnCreditMgt.UpdateCaption = "&Update Record"
        Me.btnCreditMgt.UserWhereClauseFromGrid4Delete = False
        Me.btnCreditMgt.UseVisualStyleBackColor = True
        Me.btnCreditMgt.WhereClause4Update = ""
        '
        'btnClientMgt
        '
        Me.btnClientMgt.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnClientMgt.AutoNumberGrid = True
        Me.btnClientMgt.BackgroundImage = CType(resources.GetObject("btnClientMgt.BackgroundImage"), System.Drawing.Image)
        Me.btnClientMgt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClientMgt.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnClientMgt.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnClientMgt.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnClientMgt.CanGenerate = False
        Me.btnClientMgt.ClearAfterSaving = True
        Me.btnClientMgt.CommandText = ""
        Me.btnClientMgt.ControlCaption = "&Save Record"
        Me.btnClientMgt.DeleteSQL = ""
        Me.btnClientMgt.DeleteSQLClauseControl = Nothing
        Me.btnClientMgt.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnClientMgt.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnClientMgt.ForeColor = System.Drawing.Color.White
        Me.btnClientMgt.frmContainingFunction = Nothing
        Me.btnClientMgt.GenSQLUsingTable = ""
        Me.btnClientMgt.GrdView = Nothing
        Me.btnClientMgt.HistoryBook = ""
        Me.btnClientMgt.HoverControl = Nothing
        Me.btnClientMgt.HoverImage = Nothing
        Me.btnClientMgt.HoverMessage = ""
        Me.btnClientMgt.HoverMessageLeave = ""
        Me.btnClientMgt.InsertOrUpdate = True
        Me.btnClientMgt.LeaveImage = Nothing
        Me.btnClientMgt.Location = New System.Drawing.Point(5, 273)
        Me.btnClientMgt.Method2InvokeAfterDelete = ""
        Me.btnClientMgt.Method2InvokeAfterInsert = "Print_Report"
        Me.btnClientMgt.Method2InvokeAfterUpdate = ""
        Me.btnClientMgt.Method2InvokeOnDelete = ""
        Me.btnClientMgt.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnClientMgt.Method2InvokeOnUpdate = ""
        Me.btnClientMgt.Name = "btnClientMgt"
        Me.btnClientMgt.ProcessStatus = ""
        Me.btnClientMgt.ReLoadData = True
        Me.btnClientMgt.SetButton2Standard = True
        Me.btnClientMgt.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnClientMgt.ShowGridFillStatus = False
        Me.btnClientMgt.Size = New System.Drawing.Size(324, 61)
        Me.btnClientMgt.SQL4DataManipulation = Nothing
        Me.btnClientMgt.TabIndex = 4
        Me.btnClientMgt.TableName = ""
        Me.btnClientMgt.TestB4InsertSQL = False
        Me.btnClientMgt.Text = "Client Management"
        Me.btnClientMgt.ToolTipBallon = True
        Me.btnClientMgt.ToolTipValue = ""
        Me.btnClientMgt.UpdateCaption = "&Update Record"
        Me.btnClientMgt.UserWhereClauseFromGrid4Delete = False
        Me.btnClientMgt.UseVisualStyleBackColor = True
        Me.btnClientMgt.WhereClause4Update = ""
        '
        'Button1
        '
        Me.Button1.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.Button1.AutoNumberGrid = True
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.Button1.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.Button1.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.Button1.CanGenerate = False
        Me.Button1.ClearAfterSaving = True
        Me.Button1.CommandText = ""
        Me.Button1.ControlCaption = "&Save Record"
        Me.Button1.DeleteSQL = ""
        Me.Button1.DeleteSQLClauseControl = Nothing
        Me.Button1.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.frmContainingFunction = Nothing
        Me.Button1.GenSQLUsingTable = ""
        Me.Button1.GrdView = Nothing
        Me.Button1.HistoryBook = ""
        Me.Button1.HoverControl = Nothing
        Me.Button1.HoverImage = Nothing
        Me.Button1.HoverMessage = ""
        Me.Button1.HoverMessageLeave = ""
        Me.Button1.InsertOrUpdate = True
        Me.Button1.LeaveImage = Nothing
        Me.Button1.Location = New System.Drawing.Point(5, 537)
        Me.Button1.Method2InvokeAfterDelete = ""
        Me.Button1.Method2InvokeAfterInsert = "Print_Report"
        Me.Button1.Method2InvokeAfterUpdate = ""
        Me.Button1.Method2InvokeOnDelete = ""
        Me.Button1.Method2InvokeOnInsert = "Perform_Generate"
        Me.Button1.Method2InvokeOnUpdate = ""
        Me.Button1.Name = "Button1"
        Me.Button1.ProcessStatus = ""
        Me.Button1.ReLoadData = True
        Me.Button1.SetButton2Standard = True
        Me.Button1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.Button1.ShowGridFillStatus = False
        Me.Button1.Size = New System.Drawing.Size(324, 45)
        Me.Button1.SQL4DataManipulation = Nothing
        Me.Button1.TabIndex = 6
        Me.Button1.TableName = ""
        Me.Button1.TestB4InsertSQL = False
        Me.Button1.Text = "Administrative Subscription"
        Me.Button1.ToolTipBallon = True
        Me.Button1.ToolTipValue = ""
        Me.Button1.UpdateCaption = "&Update Record"
        Me.Button1.UserWhereClauseFromGrid4Delete = False
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.WhereClause4Update = ""
        '
        'Button2
        '
        Me.Button2.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.Button2.AutoNumberGrid = True
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.Button2.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.Button2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.Button2.CanGenerate = False
        Me.Button2.ClearAfterSaving = True
        Me.Button2.CommandText = ""
        Me.Button2.ControlCaption = "&Save Record"
        Me.Button2.DeleteSQL = ""
        Me.Button2.DeleteSQLClauseControl = Nothing
        Me.Button2.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.frmContainingFunction = Nothing
        Me.Button2.GenSQLUsingTable = ""
        Me.Button2.GrdView = Nothing
        Me.Button2.HistoryBook = ""
        Me.Button2.HoverControl = Nothing
        Me.Button2.HoverImage = Nothing
        Me.Button2.HoverMessage = ""
        Me.Button2.HoverMessageLeave = ""
        Me.Button2.InsertOrUpdate = True
        Me.Button2.LeaveImage = Nothing
        Me.Button2.Location = New System.Drawing.Point(5, 486)
        Me.Button2.Method2InvokeAfterDelete = ""
        Me.Button2.Method2InvokeAfterInsert = "Print_Report"
        Me.Button2.Method2InvokeAfterUpdate = ""
        Me.Button2.Method2InvokeOnDelete = ""
        Me.Button2.Method2InvokeOnInsert = "Perform_Generate"
        Me.Button2.Method2InvokeOnUpdate = ""
        Me.Button2.Name = "Button2"
        Me.Button2.ProcessStatus = ""
        Me.Button2.ReLoadData = True
        Me.Button2.SetButton2Standard = True
        Me.Button2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.Button2.ShowGridFillStatus = False
        Me.Button2.Size = New System.Drawing.Size(324, 45)
        Me.Button2.SQL4DataManipulation = Nothing
        Me.Button2.TabIndex = 5
        Me.Button2.TableName = ""
        Me.Button2.TestB4InsertSQL = False
        Me.Button2.Text = "Administrative Data"
        Me.Button2.ToolTipBallon = True
        Me.Button2.ToolTipValue = ""
        Me.Button2.UpdateCaption = "&Update Record"
        Me.Button2.UserWhereClauseFromGrid4Delete = False
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.WhereClause4Update = ""
        '
        'btnAnnounceMent
        '
        Me.btnAnnounceMent.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnAnnounceMent.AutoNumberGrid = True
        Me.btnAnnounceMent.BackgroundImage = CType(resources.GetObject("btnAnnounceMent.BackgroundImage"), System.Drawing.Image)
        Me.btnAnnounceMent.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAnnounceMent.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnAnnounceMent.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnAnnounceMent.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnAnnounceMent.CanGenerate = False
        Me.btnAnnounceMent.ClearAfterSaving = True
        Me.btnAnnounceMent.CommandText = ""
        Me.btnAnnounceMent.ControlCaption = "&Save Record"
        Me.btnAnnounceMent.DeleteSQL = ""
        Me.btnAnnounceMent.DeleteSQLClauseControl = Nothing
        Me.btnAnnounceMent.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnAnnounceMent.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnAnnounceMent.ForeColor = System.Drawing.Color.White
        Me.btnAnnounceMent.frmContainingFunction = Nothing
        Me.btnAnnounceMent.GenSQLUsingTable = ""
        Me.btnAnnounceMent.GrdView = Nothing
        Me.btnAnnounceMent.HistoryBook = ""
        Me.btnAnnounceMent.HoverControl = Nothing
        Me.btnAnnounceMent.HoverImage = Nothing
        Me.btnAnnounceMent.HoverMessage = ""
        Me.btnAnnounceMent.HoverMessageLeave = ""
        Me.btnAnnounceMent.InsertOrUpdate = True
        Me.btnAnnounceMent.LeaveImage = Nothing
        Me.btnAnnounceMent.Location = New System.Drawing.Point(5, 340)
        Me.btnAnnounceMent.Method2InvokeAfterDelete = ""
        Me.btnAnnounceMent.Method2InvokeAfterInsert = "Print_Report"
        Me.btnAnnounceMent.Method2InvokeAfterUpdate = ""
        Me.btnAnnounceMent.Method2InvokeOnDelete = ""
        Me.btnAnnounceMent.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnAnnounceMent.Method2InvokeOnUpdate = ""
        Me.btnAnnounceMent.Name = "btnAnnounceMent"
        Me.btnAnnounceMent.ProcessStatus = ""
        Me.btnAnnounceMent.ReLoadData = True
        Me.btnAnnounceMent.SetButton2Standard = True
        Me.btnAnnounceMent.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnAnnounceMent.ShowGridFillStatus = False
        Me.btnAnnounceMent.Size = New System.Drawing.Size(324, 61)
        Me.btnAnnounceMent.SQL4DataManipulation = Nothing
        Me.btnAnnounceMent.TabIndex = 4
        Me.btnAnnounceMent.TableName = ""
        Me.btnAnnounceMent.TestB4InsertSQL = False
        Me.btnAnnounceMent.Text = "Make Announcement"
        Me.btnAnnounceMent.ToolTipBallon = True
        Me.btnAnnounceMent.ToolTipValue = ""
        Me.btnAnnounceMent.UpdateCaption = "&Update Record"
        Me.btnAnnounceMent.UserWhereClauseFromGrid4Delete = False
        Me.btnAnnounceMent.UseVisualStyleBackColor = True
        Me.btnAnnounceMent.WhereClause4Update = ""
        '
        'ResellerTunner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 409)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btnAnnounceMent)
        Me.Controls.Add(Me.btnClientMgt)
        Me.Controls.Add(Me.btnCreditMgt)
        Me.Controls.Add(Me.btnUpdateReseller)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnNewReseller)
        Me.Name = "ResellerTunner"
        Me.Text = "Reseller Management Only"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnNewReseller As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnUpdate As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnUpdateReseller As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnCreditMgt As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnClientMgt As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Button1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Button2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnAnnounceMent As SMS_Blast_Tool_8._0.NorvinixButton
End Class
