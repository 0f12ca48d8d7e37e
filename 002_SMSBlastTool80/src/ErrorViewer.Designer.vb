<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorViewer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ErrorViewer))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtSelectedUserID = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnReportError = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnDelete = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.chkUser = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.cboToNames = New SMS_Blast_Tool_8._0.NorvinixComboBox()
        Me.chkDate = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.btnSearch = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DTo = New SMS_Blast_Tool_8._0.NorvinixDatePicker()
        Me.DFrom = New SMS_Blast_Tool_8._0.NorvinixDatePicker()
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSelectedUserID
        '
        Me.txtSelectedUserID.AccessibleName = "1"
        Me.txtSelectedUserID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSelectedUserID.Location = New System.Drawing.Point(45, -28)
        Me.txtSelectedUserID.Name = "txtSelectedUserID"
        Me.txtSelectedUserID.Size = New System.Drawing.Size(17, 21)
        Me.txtSelectedUserID.TabIndex = 215
        Me.txtSelectedUserID.Tag = ""
        Me.txtSelectedUserID.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btnReportError)
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.NorvinixButton1)
        Me.GroupBox1.Controls.Add(Me.chkUser)
        Me.GroupBox1.Controls.Add(Me.cboToNames)
        Me.GroupBox1.Controls.Add(Me.chkDate)
        Me.GroupBox1.Controls.Add(Me.btnSearch)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DTo)
        Me.GroupBox1.Controls.Add(Me.DFrom)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(2, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(682, 99)
        Me.GroupBox1.TabIndex = 214
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search"
        '
        'btnReportError
        '
        Me.btnReportError.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnReportError.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnReportError.AutoNumberGrid = True
        Me.btnReportError.BackgroundImage = CType(resources.GetObject("btnReportError.BackgroundImage"), System.Drawing.Image)
        Me.btnReportError.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReportError.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnReportError.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnReportError.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnReportError.CanGenerate = False
        Me.btnReportError.ClearAfterSaving = True
        Me.btnReportError.CommandText = ""
        Me.btnReportError.ControlCaption = "&Save Record"
        Me.btnReportError.DeleteSQL = ""
        Me.btnReportError.DeleteSQLClauseControl = Nothing
        Me.btnReportError.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnReportError.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReportError.ForeColor = System.Drawing.Color.White
        Me.btnReportError.frmContainingFunction = Nothing
        Me.btnReportError.GenSQLUsingTable = ""
        Me.btnReportError.GrdView = Nothing
        Me.btnReportError.HistoryBook = ""
        Me.btnReportError.HoverControl = Nothing
        Me.btnReportError.HoverImage = Nothing
        Me.btnReportError.HoverMessage = "Hit To Save/Update Record"
        Me.btnReportError.HoverMessageLeave = ""
        Me.btnReportError.InsertOrUpdate = True
        Me.btnReportError.LeaveImage = Nothing
        Me.btnReportError.Location = New System.Drawing.Point(543, 17)
        Me.btnReportError.Method2InvokeAfterDelete = ""
        Me.btnReportError.Method2InvokeAfterInsert = "Print_Report"
        Me.btnReportError.Method2InvokeAfterUpdate = ""
        Me.btnReportError.Method2InvokeOnDelete = ""
        Me.btnReportError.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnReportError.Method2InvokeOnUpdate = ""
        Me.btnReportError.Name = "btnReportError"
        Me.btnReportError.ProcessStatus = ""
        Me.btnReportError.ReLoadData = True
        Me.btnReportError.SetButton2Standard = True
        Me.btnReportError.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnReportError.ShowGridFillStatus = False
        Me.btnReportError.Size = New System.Drawing.Size(133, 36)
        Me.btnReportError.SQL4DataManipulation = Nothing
        Me.btnReportError.TabIndex = 186
        Me.btnReportError.TableName = ""
        Me.btnReportError.TestB4InsertSQL = False
        Me.btnReportError.Text = "Report Errors"
        Me.btnReportError.ToolTipBallon = True
        Me.btnReportError.ToolTipValue = ""
        Me.btnReportError.UpdateCaption = "&Update Record"
        Me.btnReportError.UserWhereClauseFromGrid4Delete = False
        Me.btnReportError.UseVisualStyleBackColor = True
        Me.btnReportError.WhereClause4Update = ""
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDelete.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnDelete.AutoNumberGrid = True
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
        Me.btnDelete.InsertOrUpdate = True
        Me.btnDelete.LeaveImage = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(436, 59)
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
        Me.btnDelete.Size = New System.Drawing.Size(156, 36)
        Me.btnDelete.SQL4DataManipulation = Nothing
        Me.btnDelete.TabIndex = 185
        Me.btnDelete.TableName = ""
        Me.btnDelete.TestB4InsertSQL = False
        Me.btnDelete.Text = "Delete Record"
        Me.btnDelete.ToolTipBallon = True
        Me.btnDelete.ToolTipValue = ""
        Me.btnDelete.UpdateCaption = "&Update Record"
        Me.btnDelete.UserWhereClauseFromGrid4Delete = False
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.WhereClause4Update = ""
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
        Me.NorvinixButton1.HoverImage = Nothing
        Me.NorvinixButton1.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton1.HoverMessageLeave = ""
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(598, 59)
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
        Me.NorvinixButton1.Size = New System.Drawing.Size(78, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 184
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
        'chkUser
        '
        Me.chkUser.ActionControl = Nothing
        Me.chkUser.ActionControl1 = Nothing
        Me.chkUser.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkUser.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkUser.AutoSize = True
        Me.chkUser.BackColor = System.Drawing.Color.Transparent
        Me.chkUser.CheckedLabel = ""
        Me.chkUser.Control2Enable1 = Nothing
        Me.chkUser.Control2Enable2 = Nothing
        Me.chkUser.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkUser.ForRadionNCheckBox = True
        Me.chkUser.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.EnableDisableControl
        Me.chkUser.HoverControl = Nothing
        Me.chkUser.HoverMessage = ""
        Me.chkUser.HoverMessageLeave = ""
        Me.chkUser.Location = New System.Drawing.Point(16, 69)
        Me.chkUser.Name = "chkUser"
        Me.chkUser.NoClearStatus = False
        Me.chkUser.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkUser.SetOnCheckedControl1 = Nothing
        Me.chkUser.SetOnCheckedControl2 = Nothing
        Me.chkUser.SetOnCheckedTextValue = ""
        Me.chkUser.SetOnUnCheckedControl1 = Nothing
        Me.chkUser.SetOnUnCheckedControl2 = Nothing
        Me.chkUser.SetOnUnCheckedTextValue = ""
        Me.chkUser.Size = New System.Drawing.Size(112, 18)
        Me.chkUser.TabIndex = 173
        Me.chkUser.Text = "Search By User:"
        Me.chkUser.ToolTipBallon = True
        Me.chkUser.ToolTipValue = ""
        Me.chkUser.UnCheckedLabel = ""
        Me.chkUser.UseEnterKey4Tab = False
        Me.chkUser.UseVisualStyleBackColor = True
        '
        'cboToNames
        '
        Me.cboToNames.AllowCaption = False
        Me.cboToNames.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboToNames.AssociateControl = Me.txtSelectedUserID
        Me.cboToNames.Authenticate = False
        Me.cboToNames.AuthenticateMsg = ""
        Me.cboToNames.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboToNames.BackColorLostFocused = System.Drawing.Color.White
        Me.cboToNames.BaseField = ""
        Me.cboToNames.BaseSQL4Unique = "Select sysID from  foldergroup"
        Me.cboToNames.BaseSQL4UniqueRestricted = ""
        Me.cboToNames.BaseSQL4UniqueTabbed = False
        Me.cboToNames.CaptionMsg = ""
        Me.cboToNames.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboToNames.ClearItemList = True
        Me.cboToNames.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboToNames.CommandText = "Select StaffNames,sysID from applicationusers"
        Me.cboToNames.ControlObjectDisplayCaption = Nothing
        Me.cboToNames.EnableEnterSearch = False
        Me.cboToNames.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboToNames.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboToNames.FormattingEnabled = True
        Me.cboToNames.GrdView = Nothing
        Me.cboToNames.HideAsscoiatedControl = False
        Me.cboToNames.HoverControl = Nothing
        Me.cboToNames.HoverMessage = ""
        Me.cboToNames.HoverMessageLeave = ""
        Me.cboToNames.Location = New System.Drawing.Point(153, 71)
        Me.cboToNames.Max_Number = 2147483647
        Me.cboToNames.Min_Number = 1
        Me.cboToNames.Name = "cboToNames"
        Me.cboToNames.NoClearStatus = False
        Me.cboToNames.Number_Step = 1
        Me.cboToNames.PopulateControl = Nothing
        Me.cboToNames.PopulateControlx = Nothing
        Me.cboToNames.PopulateGridOnClick = False
        Me.cboToNames.RefreshAfterSave = False
        Me.cboToNames.RefreshAfterUpdate = False
        Me.cboToNames.SaveOnPressEnter = False
        Me.cboToNames.SelectOnly = False
        Me.cboToNames.SelectOnlyColor = System.Drawing.Color.Gainsboro
        Me.cboToNames.Size = New System.Drawing.Size(277, 22)
        Me.cboToNames.SQLTag = ""
        Me.cboToNames.TabIndex = 171
        Me.cboToNames.ToolTipBallon = True
        Me.cboToNames.ToolTipValue = ""
        Me.cboToNames.UseEnterKey4Tab = False
        Me.cboToNames.UseFirstAssociatedControl = False
        Me.cboToNames.ValueErrorMsg = ""
        Me.cboToNames.ValueIsUnique = False
        '
        'chkDate
        '
        Me.chkDate.ActionControl = Nothing
        Me.chkDate.ActionControl1 = Nothing
        Me.chkDate.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkDate.AutoSize = True
        Me.chkDate.BackColor = System.Drawing.Color.Transparent
        Me.chkDate.CheckedLabel = ""
        Me.chkDate.Control2Enable1 = Nothing
        Me.chkDate.Control2Enable2 = Nothing
        Me.chkDate.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkDate.ForRadionNCheckBox = True
        Me.chkDate.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.EnableDisableControl
        Me.chkDate.HoverControl = Nothing
        Me.chkDate.HoverMessage = ""
        Me.chkDate.HoverMessageLeave = ""
        Me.chkDate.Location = New System.Drawing.Point(18, 24)
        Me.chkDate.Name = "chkDate"
        Me.chkDate.NoClearStatus = False
        Me.chkDate.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkDate.SetOnCheckedControl1 = Nothing
        Me.chkDate.SetOnCheckedControl2 = Nothing
        Me.chkDate.SetOnCheckedTextValue = ""
        Me.chkDate.SetOnUnCheckedControl1 = Nothing
        Me.chkDate.SetOnUnCheckedControl2 = Nothing
        Me.chkDate.SetOnUnCheckedTextValue = ""
        Me.chkDate.Size = New System.Drawing.Size(145, 18)
        Me.chkDate.TabIndex = 167
        Me.chkDate.Text = "Search By Date From:"
        Me.chkDate.ToolTipBallon = True
        Me.chkDate.ToolTipValue = ""
        Me.chkDate.UnCheckedLabel = ""
        Me.chkDate.UseEnterKey4Tab = False
        Me.chkDate.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSearch.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSearch.AutoNumberGrid = True
        Me.btnSearch.BackgroundImage = CType(resources.GetObject("btnSearch.BackgroundImage"), System.Drawing.Image)
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSearch.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSearch.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSearch.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSearch.CanGenerate = False
        Me.btnSearch.ClearAfterSaving = True
        Me.btnSearch.CommandText = ""
        Me.btnSearch.ControlCaption = "&Save Record"
        Me.btnSearch.DeleteSQL = ""
        Me.btnSearch.DeleteSQLClauseControl = Nothing
        Me.btnSearch.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSearch.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.White
        Me.btnSearch.frmContainingFunction = Nothing
        Me.btnSearch.GenSQLUsingTable = ""
        Me.btnSearch.GrdView = Nothing
        Me.btnSearch.HistoryBook = ""
        Me.btnSearch.HoverControl = Nothing
        Me.btnSearch.HoverImage = Nothing
        Me.btnSearch.HoverMessage = "Hit To Find Record"
        Me.btnSearch.HoverMessageLeave = ""
        Me.btnSearch.InsertOrUpdate = True
        Me.btnSearch.LeaveImage = Nothing
        Me.btnSearch.Location = New System.Drawing.Point(436, 17)
        Me.btnSearch.Method2InvokeAfterDelete = ""
        Me.btnSearch.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSearch.Method2InvokeAfterUpdate = ""
        Me.btnSearch.Method2InvokeOnDelete = ""
        Me.btnSearch.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSearch.Method2InvokeOnUpdate = ""
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.ProcessStatus = ""
        Me.btnSearch.ReLoadData = True
        Me.btnSearch.SetButton2Standard = True
        Me.btnSearch.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SearchImageButton
        Me.btnSearch.ShowGridFillStatus = False
        Me.btnSearch.Size = New System.Drawing.Size(101, 36)
        Me.btnSearch.SQL4DataManipulation = Nothing
        Me.btnSearch.TabIndex = 166
        Me.btnSearch.TableName = ""
        Me.btnSearch.TestB4InsertSQL = False
        Me.btnSearch.Text = "Search"
        Me.btnSearch.ToolTipBallon = True
        Me.btnSearch.ToolTipValue = ""
        Me.btnSearch.UpdateCaption = "&Update Record"
        Me.btnSearch.UserWhereClauseFromGrid4Delete = False
        Me.btnSearch.UseVisualStyleBackColor = True
        Me.btnSearch.WhereClause4Update = ""
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(280, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 15)
        Me.Label2.TabIndex = 165
        Me.Label2.Text = "To:"
        '
        'DTo
        '
        Me.DTo.AllowCaption = False
        Me.DTo.AllowFormating = False
        Me.DTo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DTo.Authenticate = False
        Me.DTo.AuthenticateMsg = "Required data have not being entered"
        Me.DTo.AutoSeachSeperator = "///???\\\"
        Me.DTo.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.DTo.BackColorLostFocus = System.Drawing.Color.White
        Me.DTo.BaseField = ""
        Me.DTo.BaseSQL4Unique = "Select sysID from  foldergroup"
        Me.DTo.BaseSQL4UniqueRestricted = ""
        Me.DTo.BaseSQL4UniqueTabbed = False
        Me.DTo.CaptionMsg = ""
        Me.DTo.Control2Change = Nothing
        Me.DTo.ControlObjectDisplayCaption = Nothing
        Me.DTo.ConvertToDisplayWord = Nothing
        Me.DTo.Currency = ""
        Me.DTo.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignLeft
        Me.DTo.DecryptPassword = False
        Me.DTo.dotSide = ""
        Me.DTo.EnableEnterSearch = False
        Me.DTo.EncryptPassword = False
        Me.DTo.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.DTo.fixCurrentDate = False
        Me.DTo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTo.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTo.FontOnPassword = Nothing
        Me.DTo.FontOnUsername = Nothing
        Me.DTo.FormatString = "{0:N}"
        Me.DTo.GrdView = Nothing
        Me.DTo.HideAssociatedControl = True
        Me.DTo.HoldingFilePath = False
        Me.DTo.HoverControl = Nothing
        Me.DTo.HoverMessage = ""
        Me.DTo.HoverMessageLeave = ""
        Me.DTo.Initialize2CurrentDate = True
        Me.DTo.Location = New System.Drawing.Point(311, 20)
        Me.DTo.Multiline = True
        Me.DTo.MySQL_DateType = True
        Me.DTo.Name = "DTo"
        Me.DTo.NoClearStatus = False
        Me.DTo.OnClearInitialize = True
        Me.DTo.PasswordCaption = "Enter Password"
        Me.DTo.SaveOnPressEnter = False
        Me.DTo.SearchAutoComplete = ""
        Me.DTo.SearchAutoCompleteAllow = False
        Me.DTo.Size = New System.Drawing.Size(109, 28)
        Me.DTo.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.DTo.SQLStore = ""
        Me.DTo.SQLTag = ""
        Me.DTo.TabIndex = 163
        Me.DTo.Text = "2011-09-01"
        Me.DTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DTo.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.DTo.ToolTipBallon = True
        Me.DTo.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.DTo.ToolTipValue = ""
        Me.DTo.UndoCurrencyFormat = False
        Me.DTo.UseEnterKey4Tab = False
        Me.DTo.UsernameCaption = "Enter Username"
        Me.DTo.ValueErrorMsg = ""
        Me.DTo.ValueIsUnique = False
        '
        'DFrom
        '
        Me.DFrom.AllowCaption = False
        Me.DFrom.AllowFormating = False
        Me.DFrom.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DFrom.Authenticate = False
        Me.DFrom.AuthenticateMsg = "Required data have not being entered"
        Me.DFrom.AutoSeachSeperator = "///???\\\"
        Me.DFrom.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.DFrom.BackColorLostFocus = System.Drawing.Color.White
        Me.DFrom.BaseField = ""
        Me.DFrom.BaseSQL4Unique = "Select sysID from  foldergroup"
        Me.DFrom.BaseSQL4UniqueRestricted = ""
        Me.DFrom.BaseSQL4UniqueTabbed = False
        Me.DFrom.CaptionMsg = ""
        Me.DFrom.Control2Change = Nothing
        Me.DFrom.ControlObjectDisplayCaption = Nothing
        Me.DFrom.ConvertToDisplayWord = Nothing
        Me.DFrom.Currency = ""
        Me.DFrom.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignLeft
        Me.DFrom.DecryptPassword = False
        Me.DFrom.dotSide = ""
        Me.DFrom.EnableEnterSearch = False
        Me.DFrom.EncryptPassword = False
        Me.DFrom.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.DFrom.fixCurrentDate = False
        Me.DFrom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DFrom.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DFrom.FontOnPassword = Nothing
        Me.DFrom.FontOnUsername = Nothing
        Me.DFrom.FormatString = "{0:N}"
        Me.DFrom.GrdView = Nothing
        Me.DFrom.HideAssociatedControl = True
        Me.DFrom.HoldingFilePath = False
        Me.DFrom.HoverControl = Nothing
        Me.DFrom.HoverMessage = ""
        Me.DFrom.HoverMessageLeave = ""
        Me.DFrom.Initialize2CurrentDate = True
        Me.DFrom.Location = New System.Drawing.Point(163, 20)
        Me.DFrom.Multiline = True
        Me.DFrom.MySQL_DateType = True
        Me.DFrom.Name = "DFrom"
        Me.DFrom.NoClearStatus = False
        Me.DFrom.OnClearInitialize = True
        Me.DFrom.PasswordCaption = "Enter Password"
        Me.DFrom.SaveOnPressEnter = False
        Me.DFrom.SearchAutoComplete = ""
        Me.DFrom.SearchAutoCompleteAllow = False
        Me.DFrom.Size = New System.Drawing.Size(113, 28)
        Me.DFrom.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.DFrom.SQLStore = ""
        Me.DFrom.SQLTag = ""
        Me.DFrom.TabIndex = 162
        Me.DFrom.Text = "2011-09-01"
        Me.DFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DFrom.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.DFrom.ToolTipBallon = True
        Me.DFrom.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.DFrom.ToolTipValue = ""
        Me.DFrom.UndoCurrencyFormat = False
        Me.DFrom.UseEnterKey4Tab = False
        Me.DFrom.UsernameCaption = "Enter Username"
        Me.DFrom.ValueErrorMsg = ""
        Me.DFrom.ValueIsUnique = False
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.AutoNumberFirstRows = True
        Me.grd.BackgroundColor = System.Drawing.SystemColors.Window
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.grd.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = ""
        Me.grd.Column2HideOption = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = "select if(now()=0,1,sysID) as SN,Activity,DateRecorded,Concat(TimeRecorded) as Ti" & _
            "meRecorded from audit,applicationfolderaccess where applicationfolderaccess.sysID" & _
            "=audit.UserID"
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd.DefaultCellStyle = DataGridViewCellStyle3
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
        Me.grd.IsUniqueCol4WhereCluaseANumberB = False
        Me.grd.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grd.Labelfont = Nothing
        Me.grd.LabelForeColor = System.Drawing.Color.Red
        Me.grd.LabelName = ""
        Me.grd.Location = New System.Drawing.Point(2, 102)
        Me.grd.LocationOfPageNo = 36
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.ReadOnly = True
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grd.RowHeadersVisible = False
        Me.grd.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me.grd.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(682, 482)
        Me.grd.Start = False
        Me.grd.TabIndex = 213
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'ErrorViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "System_Setup"
        Me.ClientSize = New System.Drawing.Size(686, 585)
        Me.Controls.Add(Me.txtSelectedUserID)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grd)
        Me.Name = "ErrorViewer"
        Me.Text = "Error Viewer"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSelectedUserID As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents chkUser As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents cboToNames As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents chkDate As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents btnSearch As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DTo As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents DFrom As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnReportError As SMS_Blast_Tool_8._0.NorvinixButton
End Class
