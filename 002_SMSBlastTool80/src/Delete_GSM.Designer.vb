<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Delete_GSM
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Delete_GSM))
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CboNetworkID = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.cboProvider = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnDelete = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AdminPower = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.AutoNumberFirstRows = False
        Me.grd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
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
        Me.grd.Location = New System.Drawing.Point(2, 122)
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
        Me.grd.Size = New System.Drawing.Size(522, 467)
        Me.grd.Start = False
        Me.grd.TabIndex = 4
        Me.grd.UniqueCol4WhereCluaseA = -12
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(141, 15)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Select Unique Network ID"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 15)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Select Network Provider "
        '
        'CboNetworkID
        '
        Me.CboNetworkID.AllowCaption = False
        Me.CboNetworkID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CboNetworkID.Authenticate = False
        Me.CboNetworkID.AuthenticateMsg = "Required data have not being entered"
        Me.CboNetworkID.BackColorFocused = System.Drawing.Color.Cornsilk
        Me.CboNetworkID.BackColorLostFocused = System.Drawing.Color.White
        Me.CboNetworkID.BaseField = ""
        Me.CboNetworkID.BaseSQL4Unique = ""
        Me.CboNetworkID.BaseSQL4UniqueRestricted = ""
        Me.CboNetworkID.BaseSQL4UniqueTabbed = False
        Me.CboNetworkID.CaptionMsg = ""
        Me.CboNetworkID.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.CboNetworkID.ClearItemList = False
        Me.CboNetworkID.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.CboNetworkID.CommandText = "select distinct Carrier from GSMProviders"
        Me.CboNetworkID.ControlObjectDisplayCaption = Nothing
        Me.CboNetworkID.EnableEnterSearch = False
        Me.CboNetworkID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.CboNetworkID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboNetworkID.FormattingEnabled = True
        Me.CboNetworkID.GrdView = Nothing
        Me.CboNetworkID.HideAsscoiatedControl = True
        Me.CboNetworkID.HoverControl = Nothing
        Me.CboNetworkID.HoverMessage = ""
        Me.CboNetworkID.HoverMessageLeave = ""
        Me.CboNetworkID.Location = New System.Drawing.Point(159, 43)
        Me.CboNetworkID.Max_Number = 2147483647
        Me.CboNetworkID.Min_Number = 1
        Me.CboNetworkID.Name = "CboNetworkID"
        Me.CboNetworkID.NoClearStatus = False
        Me.CboNetworkID.Number_Step = 1
        Me.CboNetworkID.PopulateControl = Nothing
        Me.CboNetworkID.PopulateControlx = Nothing
        Me.CboNetworkID.PopulateGridOnClick = True
        Me.CboNetworkID.RefreshAfterSave = False
        Me.CboNetworkID.RefreshAfterUpdate = False
        Me.CboNetworkID.SaveOnPressEnter = False
        Me.CboNetworkID.SelectOnly = True
        Me.CboNetworkID.SelectOnlyColor = System.Drawing.Color.Cornsilk
        Me.CboNetworkID.Size = New System.Drawing.Size(298, 26)
        Me.CboNetworkID.SQLTag = ""
        Me.CboNetworkID.TabIndex = 1
        Me.CboNetworkID.ToolTipBallon = True
        Me.CboNetworkID.ToolTipValue = ""
        Me.CboNetworkID.UseEnterKey4Tab = False
        Me.CboNetworkID.UseFirstAssociatedControl = False
        Me.CboNetworkID.ValueErrorMsg = ""
        Me.CboNetworkID.ValueIsUnique = False
        '
        'cboProvider
        '
        Me.cboProvider.AllowCaption = False
        Me.cboProvider.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboProvider.AssociateControl = Nothing
        Me.cboProvider.Authenticate = False
        Me.cboProvider.AuthenticateMsg = "Required data have not being entered"
        Me.cboProvider.BackColorFocused = System.Drawing.Color.Cornsilk
        Me.cboProvider.BackColorLostFocused = System.Drawing.Color.White
        Me.cboProvider.BaseField = ""
        Me.cboProvider.BaseSQL4Unique = ""
        Me.cboProvider.BaseSQL4UniqueRestricted = ""
        Me.cboProvider.BaseSQL4UniqueTabbed = False
        Me.cboProvider.CaptionMsg = ""
        Me.cboProvider.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboProvider.ClearItemList = False
        Me.cboProvider.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboProvider.CommandText = "select distinct Carrier from GSMProviders"
        Me.cboProvider.ControlObjectDisplayCaption = Nothing
        Me.cboProvider.EnableEnterSearch = False
        Me.cboProvider.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboProvider.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProvider.FormattingEnabled = True
        Me.cboProvider.GrdView = Nothing
        Me.cboProvider.HideAsscoiatedControl = True
        Me.cboProvider.HoverControl = Nothing
        Me.cboProvider.HoverMessage = ""
        Me.cboProvider.HoverMessageLeave = ""
        Me.cboProvider.Location = New System.Drawing.Point(159, 12)
        Me.cboProvider.Max_Number = 2147483647
        Me.cboProvider.Min_Number = 1
        Me.cboProvider.Name = "cboProvider"
        Me.cboProvider.NoClearStatus = False
        Me.cboProvider.Number_Step = 1
        Me.cboProvider.PopulateControl = Nothing
        Me.cboProvider.PopulateControlx = Nothing
        Me.cboProvider.PopulateGridOnClick = True
        Me.cboProvider.RefreshAfterSave = False
        Me.cboProvider.RefreshAfterUpdate = False
        Me.cboProvider.SaveOnPressEnter = False
        Me.cboProvider.SelectOnly = True
        Me.cboProvider.SelectOnlyColor = System.Drawing.Color.Cornsilk
        Me.cboProvider.Size = New System.Drawing.Size(298, 26)
        Me.cboProvider.SQLTag = ""
        Me.cboProvider.TabIndex = 0
        Me.cboProvider.ToolTipBallon = True
        Me.cboProvider.ToolTipValue = ""
        Me.cboProvider.UseEnterKey4Tab = False
        Me.cboProvider.UseFirstAssociatedControl = False
        Me.cboProvider.ValueErrorMsg = ""
        Me.cboProvider.ValueIsUnique = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnClose.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnClose.AutoNumberGrid = True
        Me.btnClose.BackColor = System.Drawing.Color.White
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnClose.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnClose.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.btnClose.CanGenerate = False
        Me.btnClose.ClearAfterSaving = True
        Me.btnClose.CommandText = ""
        Me.btnClose.ControlCaption = "&Save Record"
        Me.btnClose.DeleteSQL = ""
        Me.btnClose.DeleteSQLClauseControl = Nothing
        Me.btnClose.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnClose.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.frm = Me
        Me.btnClose.frmContainingFunction = Nothing
        Me.btnClose.GenSQLUsingTable = ""
        Me.btnClose.GrdView = Nothing
        Me.btnClose.HistoryBook = ""
        Me.btnClose.HoverControl = Nothing
        Me.btnClose.HoverImage = Nothing
        Me.btnClose.HoverMessage = "Hit To Close The Window"
        Me.btnClose.HoverMessageLeave = ""
        Me.btnClose.InsertOrUpdate = False
        Me.btnClose.LeaveImage = Nothing
        Me.btnClose.Location = New System.Drawing.Point(379, 75)
        Me.btnClose.Method2InvokeAfterDelete = ""
        Me.btnClose.Method2InvokeAfterInsert = "Print_Report"
        Me.btnClose.Method2InvokeAfterUpdate = ""
        Me.btnClose.Method2InvokeOnDelete = ""
        Me.btnClose.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnClose.Method2InvokeOnUpdate = ""
        Me.btnClose.Name = "btnClose"
        Me.btnClose.ProcessStatus = ""
        Me.btnClose.ReLoadData = True
        Me.btnClose.SetButton2Standard = True
        Me.btnClose.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnClose.ShowGridFillStatus = False
        Me.btnClose.Size = New System.Drawing.Size(78, 36)
        Me.btnClose.SQL4DataManipulation = Nothing
        Me.btnClose.TabIndex = 3
        Me.btnClose.TableName = ""
        Me.btnClose.TestB4InsertSQL = False
        Me.btnClose.Text = "C&lose"
        Me.btnClose.ToolTipBallon = True
        Me.btnClose.ToolTipValue = ""
        Me.btnClose.UpdateCaption = "&Update Record"
        Me.btnClose.UserWhereClauseFromGrid4Delete = False
        Me.btnClose.UseVisualStyleBackColor = False
        Me.btnClose.WhereClause4Update = ""
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDelete.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnDelete.AutoNumberGrid = True
        Me.btnDelete.BackColor = System.Drawing.Color.White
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
        Me.btnDelete.HoverMessage = "Hit To Delete Record"
        Me.btnDelete.HoverMessageLeave = ""
        Me.btnDelete.InsertOrUpdate = False
        Me.btnDelete.LeaveImage = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(159, 75)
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
        Me.btnDelete.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.DeleteImageButton
        Me.btnDelete.ShowGridFillStatus = False
        Me.btnDelete.Size = New System.Drawing.Size(143, 36)
        Me.btnDelete.SQL4DataManipulation = Nothing
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.TableName = ""
        Me.btnDelete.TestB4InsertSQL = False
        Me.btnDelete.Text = "&Delete Record"
        Me.btnDelete.ToolTipBallon = True
        Me.btnDelete.ToolTipValue = ""
        Me.btnDelete.UpdateCaption = "&Update Record"
        Me.btnDelete.UserWhereClauseFromGrid4Delete = False
        Me.btnDelete.UseVisualStyleBackColor = False
        Me.btnDelete.WhereClause4Update = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btnClose)
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.CboNetworkID)
        Me.GroupBox1.Controls.Add(Me.cboProvider)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 115)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        '
        'Delete_GSM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Delete_Generated_Mobile"
        Me.ClientSize = New System.Drawing.Size(526, 590)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grd)
        Me.Name = "Delete_GSM"
        Me.Text = "Delete Generated Numbers"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CboNetworkID As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents cboProvider As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents btnClose As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
