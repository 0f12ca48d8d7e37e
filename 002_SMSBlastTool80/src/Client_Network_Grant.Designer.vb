<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Client_Network_Grant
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Client_Network_Grant))
        Me.chkSystem = New System.Windows.Forms.CheckedListBox
        Me.txtSystemName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnRevokeAll = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnGrantAll = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnGrant = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Button1 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.lblSelectAll = New System.Windows.Forms.Label
        Me.lblDeselectAll = New System.Windows.Forms.Label
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkSystem
        '
        Me.chkSystem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSystem.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSystem.FormattingEnabled = True
        Me.chkSystem.Location = New System.Drawing.Point(6, 2)
        Me.chkSystem.Name = "chkSystem"
        Me.chkSystem.Size = New System.Drawing.Size(450, 429)
        Me.chkSystem.TabIndex = 0
        '
        'txtSystemName
        '
        Me.txtSystemName.AllowCaption = False
        Me.txtSystemName.AllowFormating = False
        Me.txtSystemName.Authenticate = False
        Me.txtSystemName.AuthenticateMsg = "Required data have not being entered"
        Me.txtSystemName.AutoSeachSeperator = "///???\\\"
        Me.txtSystemName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSystemName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSystemName.BaseField = ""
        Me.txtSystemName.BaseSQL4Unique = ""
        Me.txtSystemName.BaseSQL4UniqueRestricted = ""
        Me.txtSystemName.BaseSQL4UniqueTabbed = False
        Me.txtSystemName.CaptionMsg = ""
        Me.txtSystemName.Control2Change = Nothing
        Me.txtSystemName.ControlObjectDisplayCaption = Nothing
        Me.txtSystemName.ConvertToDisplayWord = Nothing
        Me.txtSystemName.Currency = ""
        Me.txtSystemName.DecryptPassword = False
        Me.txtSystemName.dotSide = ""
        Me.txtSystemName.EnableEnterSearch = False
        Me.txtSystemName.EncryptPassword = False
        Me.txtSystemName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSystemName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSystemName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSystemName.FontOnPassword = Nothing
        Me.txtSystemName.FontOnUsername = Nothing
        Me.txtSystemName.FormatString = "{0:N}"
        Me.txtSystemName.GrdView = Nothing
        Me.txtSystemName.HoldingFilePath = False
        Me.txtSystemName.HoverControl = Nothing
        Me.txtSystemName.HoverMessage = ""
        Me.txtSystemName.HoverMessageLeave = ""
        Me.txtSystemName.Location = New System.Drawing.Point(123, 20)
        Me.txtSystemName.Name = "txtSystemName"
        Me.txtSystemName.NoClearStatus = False
        Me.txtSystemName.PasswordCaption = "Enter Password"
        Me.txtSystemName.SaveOnPressEnter = False
        Me.txtSystemName.SearchAutoComplete = ""
        Me.txtSystemName.SearchAutoCompleteAllow = False
        Me.txtSystemName.Size = New System.Drawing.Size(164, 22)
        Me.txtSystemName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSystemName.SQLStore = ""
        Me.txtSystemName.SQLTag = ""
        Me.txtSystemName.TabIndex = 1
        Me.txtSystemName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSystemName.ToolTipBallon = True
        Me.txtSystemName.ToolTipValue = ""
        Me.txtSystemName.UndoCurrencyFormat = False
        Me.txtSystemName.UseEnterKey4Tab = False
        Me.txtSystemName.UsernameCaption = "Enter Username"
        Me.txtSystemName.ValueErrorMsg = ""
        Me.txtSystemName.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Enter System Name"
        '
        'btnRevokeAll
        '
        Me.btnRevokeAll.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnRevokeAll.AutoNumberGrid = True
        Me.btnRevokeAll.BackgroundImage = CType(resources.GetObject("btnRevokeAll.BackgroundImage"), System.Drawing.Image)
        Me.btnRevokeAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRevokeAll.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnRevokeAll.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnRevokeAll.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnRevokeAll.CanGenerate = False
        Me.btnRevokeAll.ClearAfterSaving = True
        Me.btnRevokeAll.CommandText = ""
        Me.btnRevokeAll.ControlCaption = "&Save Record"
        Me.btnRevokeAll.DeleteSQL = ""
        Me.btnRevokeAll.DeleteSQLClauseControl = Nothing
        Me.btnRevokeAll.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnRevokeAll.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRevokeAll.ForeColor = System.Drawing.Color.White
        Me.btnRevokeAll.frmContainingFunction = Nothing
        Me.btnRevokeAll.GenSQLUsingTable = ""
        Me.btnRevokeAll.GrdView = Nothing
        Me.btnRevokeAll.HistoryBook = ""
        Me.btnRevokeAll.HoverControl = Nothing
        Me.btnRevokeAll.HoverImage = Nothing
        Me.btnRevokeAll.HoverMessage = "Hit To Delete Record"
        Me.btnRevokeAll.HoverMessageLeave = ""
        Me.btnRevokeAll.InsertOrUpdate = False
        Me.btnRevokeAll.LeaveImage = Nothing
        Me.btnRevokeAll.Location = New System.Drawing.Point(325, 436)
        Me.btnRevokeAll.Method2InvokeAfterDelete = ""
        Me.btnRevokeAll.Method2InvokeAfterInsert = "Print_Report"
        Me.btnRevokeAll.Method2InvokeAfterUpdate = ""
        Me.btnRevokeAll.Method2InvokeOnDelete = ""
        Me.btnRevokeAll.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnRevokeAll.Method2InvokeOnUpdate = ""
        Me.btnRevokeAll.Name = "btnRevokeAll"
        Me.btnRevokeAll.ProcessStatus = ""
        Me.btnRevokeAll.ReLoadData = True
        Me.btnRevokeAll.SetButton2Standard = True
        Me.btnRevokeAll.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.DeleteImageButton
        Me.btnRevokeAll.ShowGridFillStatus = False
        Me.btnRevokeAll.Size = New System.Drawing.Size(131, 26)
        Me.btnRevokeAll.SQL4DataManipulation = Nothing
        Me.btnRevokeAll.TabIndex = 4
        Me.btnRevokeAll.TableName = ""
        Me.btnRevokeAll.TestB4InsertSQL = False
        Me.btnRevokeAll.Text = "Revoke Access"
        Me.btnRevokeAll.ToolTipBallon = True
        Me.btnRevokeAll.ToolTipValue = ""
        Me.btnRevokeAll.UpdateCaption = "&Update Record"
        Me.btnRevokeAll.UserWhereClauseFromGrid4Delete = False
        Me.btnRevokeAll.UseVisualStyleBackColor = True
        Me.btnRevokeAll.WhereClause4Update = ""
        '
        'btnGrantAll
        '
        Me.btnGrantAll.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnGrantAll.AutoNumberGrid = True
        Me.btnGrantAll.BackgroundImage = CType(resources.GetObject("btnGrantAll.BackgroundImage"), System.Drawing.Image)
        Me.btnGrantAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnGrantAll.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnGrantAll.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnGrantAll.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnGrantAll.CanGenerate = False
        Me.btnGrantAll.ClearAfterSaving = True
        Me.btnGrantAll.CommandText = ""
        Me.btnGrantAll.ControlCaption = "&Save Record"
        Me.btnGrantAll.DeleteSQL = ""
        Me.btnGrantAll.DeleteSQLClauseControl = Nothing
        Me.btnGrantAll.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnGrantAll.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrantAll.ForeColor = System.Drawing.Color.White
        Me.btnGrantAll.frmContainingFunction = Nothing
        Me.btnGrantAll.GenSQLUsingTable = ""
        Me.btnGrantAll.GrdView = Nothing
        Me.btnGrantAll.HistoryBook = ""
        Me.btnGrantAll.HoverControl = Nothing
        Me.btnGrantAll.HoverImage = Nothing
        Me.btnGrantAll.HoverMessage = "Hit To Reset The Form"
        Me.btnGrantAll.HoverMessageLeave = ""
        Me.btnGrantAll.InsertOrUpdate = False
        Me.btnGrantAll.LeaveImage = Nothing
        Me.btnGrantAll.Location = New System.Drawing.Point(8, 435)
        Me.btnGrantAll.Method2InvokeAfterDelete = ""
        Me.btnGrantAll.Method2InvokeAfterInsert = "Print_Report"
        Me.btnGrantAll.Method2InvokeAfterUpdate = ""
        Me.btnGrantAll.Method2InvokeOnDelete = ""
        Me.btnGrantAll.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnGrantAll.Method2InvokeOnUpdate = ""
        Me.btnGrantAll.Name = "btnGrantAll"
        Me.btnGrantAll.ProcessStatus = ""
        Me.btnGrantAll.ReLoadData = True
        Me.btnGrantAll.SetButton2Standard = True
        Me.btnGrantAll.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.btnGrantAll.ShowGridFillStatus = False
        Me.btnGrantAll.Size = New System.Drawing.Size(108, 26)
        Me.btnGrantAll.SQL4DataManipulation = Nothing
        Me.btnGrantAll.TabIndex = 5
        Me.btnGrantAll.TableName = ""
        Me.btnGrantAll.TestB4InsertSQL = False
        Me.btnGrantAll.Text = "Grant Access"
        Me.btnGrantAll.ToolTipBallon = True
        Me.btnGrantAll.ToolTipValue = ""
        Me.btnGrantAll.UpdateCaption = "&Update Record"
        Me.btnGrantAll.UserWhereClauseFromGrid4Delete = False
        Me.btnGrantAll.UseVisualStyleBackColor = True
        Me.btnGrantAll.WhereClause4Update = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btnGrant)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtSystemName)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(6, 476)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(452, 48)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Use when system name is not displayed"
        '
        'btnGrant
        '
        Me.btnGrant.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnGrant.AutoNumberGrid = True
        Me.btnGrant.BackgroundImage = CType(resources.GetObject("btnGrant.BackgroundImage"), System.Drawing.Image)
        Me.btnGrant.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnGrant.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnGrant.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnGrant.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnGrant.CanGenerate = False
        Me.btnGrant.ClearAfterSaving = True
        Me.btnGrant.CommandText = ""
        Me.btnGrant.ControlCaption = "&Save Record"
        Me.btnGrant.DeleteSQL = ""
        Me.btnGrant.DeleteSQLClauseControl = Nothing
        Me.btnGrant.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnGrant.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGrant.ForeColor = System.Drawing.Color.White
        Me.btnGrant.frmContainingFunction = Nothing
        Me.btnGrant.GenSQLUsingTable = ""
        Me.btnGrant.GrdView = Nothing
        Me.btnGrant.HistoryBook = ""
        Me.btnGrant.HoverControl = Nothing
        Me.btnGrant.HoverImage = Nothing
        Me.btnGrant.HoverMessage = "Hit To Reset The Form"
        Me.btnGrant.HoverMessageLeave = ""
        Me.btnGrant.InsertOrUpdate = True
        Me.btnGrant.LeaveImage = Nothing
        Me.btnGrant.Location = New System.Drawing.Point(291, 17)
        Me.btnGrant.Method2InvokeAfterDelete = ""
        Me.btnGrant.Method2InvokeAfterInsert = "Print_Report"
        Me.btnGrant.Method2InvokeAfterUpdate = ""
        Me.btnGrant.Method2InvokeOnDelete = ""
        Me.btnGrant.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnGrant.Method2InvokeOnUpdate = ""
        Me.btnGrant.Name = "btnGrant"
        Me.btnGrant.ProcessStatus = ""
        Me.btnGrant.ReLoadData = True
        Me.btnGrant.SetButton2Standard = True
        Me.btnGrant.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.btnGrant.ShowGridFillStatus = False
        Me.btnGrant.Size = New System.Drawing.Size(74, 26)
        Me.btnGrant.SQL4DataManipulation = Nothing
        Me.btnGrant.TabIndex = 4
        Me.btnGrant.TableName = ""
        Me.btnGrant.TestB4InsertSQL = False
        Me.btnGrant.Text = "Grant"
        Me.btnGrant.ToolTipBallon = True
        Me.btnGrant.ToolTipValue = ""
        Me.btnGrant.UpdateCaption = "&Update Record"
        Me.btnGrant.UserWhereClauseFromGrid4Delete = False
        Me.btnGrant.UseVisualStyleBackColor = True
        Me.btnGrant.WhereClause4Update = ""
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
        Me.Button1.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.frmContainingFunction = Nothing
        Me.Button1.GenSQLUsingTable = ""
        Me.Button1.GrdView = Nothing
        Me.Button1.HistoryBook = ""
        Me.Button1.HoverControl = Nothing
        Me.Button1.HoverImage = Nothing
        Me.Button1.HoverMessage = "Hit To Delete Record"
        Me.Button1.HoverMessageLeave = ""
        Me.Button1.InsertOrUpdate = True
        Me.Button1.LeaveImage = Nothing
        Me.Button1.Location = New System.Drawing.Point(371, 17)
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
        Me.Button1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.DeleteImageButton
        Me.Button1.ShowGridFillStatus = False
        Me.Button1.Size = New System.Drawing.Size(74, 26)
        Me.Button1.SQL4DataManipulation = Nothing
        Me.Button1.TabIndex = 3
        Me.Button1.TableName = ""
        Me.Button1.TestB4InsertSQL = False
        Me.Button1.Text = "Revoke"
        Me.Button1.ToolTipBallon = True
        Me.Button1.ToolTipValue = ""
        Me.Button1.UpdateCaption = "&Update Record"
        Me.Button1.UserWhereClauseFromGrid4Delete = False
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.WhereClause4Update = ""
        '
        'lblSelectAll
        '
        Me.lblSelectAll.AutoSize = True
        Me.lblSelectAll.BackColor = System.Drawing.Color.Transparent
        Me.lblSelectAll.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSelectAll.Location = New System.Drawing.Point(129, 443)
        Me.lblSelectAll.Name = "lblSelectAll"
        Me.lblSelectAll.Size = New System.Drawing.Size(68, 16)
        Me.lblSelectAll.TabIndex = 7
        Me.lblSelectAll.Text = "Select All"
        '
        'lblDeselectAll
        '
        Me.lblDeselectAll.AutoSize = True
        Me.lblDeselectAll.BackColor = System.Drawing.Color.Transparent
        Me.lblDeselectAll.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeselectAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblDeselectAll.Location = New System.Drawing.Point(223, 442)
        Me.lblDeselectAll.Name = "lblDeselectAll"
        Me.lblDeselectAll.Size = New System.Drawing.Size(91, 16)
        Me.lblDeselectAll.TabIndex = 8
        Me.lblDeselectAll.Text = "De-Select All"
        '
        'NorvinixButton2
        '
        Me.NorvinixButton2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton2.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton2.AutoNumberGrid = True
        Me.NorvinixButton2.BackColor = System.Drawing.Color.White
        Me.NorvinixButton2.BackgroundImage = CType(resources.GetObject("NorvinixButton2.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton2.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton2.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton2.CanGenerate = False
        Me.NorvinixButton2.ClearAfterSaving = True
        Me.NorvinixButton2.CommandText = ""
        Me.NorvinixButton2.ControlCaption = "&Save Record"
        Me.NorvinixButton2.DeleteSQL = ""
        Me.NorvinixButton2.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton2.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton2.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton2.frm = Me
        Me.NorvinixButton2.frmContainingFunction = Nothing
        Me.NorvinixButton2.GenSQLUsingTable = ""
        Me.NorvinixButton2.GrdView = Nothing
        Me.NorvinixButton2.HistoryBook = ""
        Me.NorvinixButton2.HoverControl = Nothing
        Me.NorvinixButton2.HoverImage = Nothing
        Me.NorvinixButton2.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton2.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(297, 529)
        Me.NorvinixButton2.Method2InvokeAfterDelete = ""
        Me.NorvinixButton2.Method2InvokeAfterInsert = ""
        Me.NorvinixButton2.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton2.Method2InvokeOnDelete = ""
        Me.NorvinixButton2.Method2InvokeOnInsert = ""
        Me.NorvinixButton2.Method2InvokeOnUpdate = ""
        Me.NorvinixButton2.Name = "NorvinixButton2"
        Me.NorvinixButton2.ProcessStatus = ""
        Me.NorvinixButton2.ReLoadData = True
        Me.NorvinixButton2.SetButton2Standard = True
        Me.NorvinixButton2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(159, 26)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 191
        Me.NorvinixButton2.TableName = ""
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "C&lose"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = False
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'Client_Network_Grant
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Network_Client_Access"
        Me.ClientSize = New System.Drawing.Size(462, 560)
        Me.Controls.Add(Me.NorvinixButton2)
        Me.Controls.Add(Me.lblDeselectAll)
        Me.Controls.Add(Me.lblSelectAll)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnGrantAll)
        Me.Controls.Add(Me.btnRevokeAll)
        Me.Controls.Add(Me.chkSystem)
        Me.Name = "Client_Network_Grant"
        Me.Text = "Client Machine Access Right"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkSystem As System.Windows.Forms.CheckedListBox
    Friend WithEvents txtSystemName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnGrantAll As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnRevokeAll As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnGrant As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Button1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents lblSelectAll As System.Windows.Forms.Label
    Friend WithEvents lblDeselectAll As System.Windows.Forms.Label
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
End Class
