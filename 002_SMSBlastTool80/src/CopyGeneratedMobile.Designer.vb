<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CopyGeneratedMobile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CopyGeneratedMobile))
        Me.cboGroupName = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.txtGruopID = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtGroupname = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnSaveGroup = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnCopyNow = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboExistTranscode = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.btnView = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.SuspendLayout()
        '
        'cboGroupName
        '
        Me.cboGroupName.AllowCaption = False
        Me.cboGroupName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboGroupName.AssociateControl = Me.txtGruopID
        Me.cboGroupName.Authenticate = True
        Me.cboGroupName.AuthenticateMsg = "You have not selected Group"
        Me.cboGroupName.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboGroupName.BackColorLostFocused = System.Drawing.Color.White
        Me.cboGroupName.BaseField = ""
        Me.cboGroupName.BaseSQL4Unique = ""
        Me.cboGroupName.BaseSQL4UniqueRestricted = ""
        Me.cboGroupName.BaseSQL4UniqueTabbed = False
        Me.cboGroupName.CaptionMsg = ""
        Me.cboGroupName.CharacterCasing = NorvinixComboBox.CasingCharacter.Normal
        Me.cboGroupName.ClearItemList = False
        Me.cboGroupName.ComboBoxType = NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cboGroupName.CommandText = "Select GroupName, Transcode from AddressGroup where IsGenerated=1"
        Me.cboGroupName.ControlObjectDisplayCaption = Nothing
        Me.cboGroupName.EnableEnterSearch = False
        Me.cboGroupName.EntryCharacterType = NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboGroupName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGroupName.FormattingEnabled = True
        Me.cboGroupName.frm = Me
        Me.cboGroupName.GrdView = Nothing
        Me.cboGroupName.HideAsscoiatedControl = True
        Me.cboGroupName.HoverControl = Nothing
        Me.cboGroupName.HoverMessage = ""
        Me.cboGroupName.HoverMessageLeave = ""
        Me.cboGroupName.Location = New System.Drawing.Point(239, 43)
        Me.cboGroupName.Max_Number = 2147483647
        Me.cboGroupName.Min_Number = 1
        Me.cboGroupName.Name = "cboGroupName"
        Me.cboGroupName.NoClearStatus = True
        Me.cboGroupName.Number_Step = 1
        Me.cboGroupName.PopulateControl = Nothing
        Me.cboGroupName.PopulateControlx = Nothing
        Me.cboGroupName.PopulateGridOnClick = False
        Me.cboGroupName.RefreshAfterSave = False
        Me.cboGroupName.RefreshAfterUpdate = False
        Me.cboGroupName.SaveOnPressEnter = False
        Me.cboGroupName.SelectOnly = True
        Me.cboGroupName.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboGroupName.Size = New System.Drawing.Size(200, 22)
        Me.cboGroupName.SQLTag = ""
        Me.cboGroupName.TabIndex = 4
        Me.cboGroupName.Tag = "1"
        Me.cboGroupName.ThirdAssociatedControl = Nothing
        Me.cboGroupName.ToolTipBallon = True
        Me.cboGroupName.ToolTipValue = ""
        Me.cboGroupName.UseEnterKey4Tab = False
        Me.cboGroupName.UseFirstAssociatedControl = False
        Me.cboGroupName.ValueErrorMsg = ""
        Me.cboGroupName.ValueIsUnique = False
        '
        'txtGruopID
        '
        Me.txtGruopID.AccessibleName = "1"
        Me.txtGruopID.AllowCaption = False
        Me.txtGruopID.AllowFormating = False
        Me.txtGruopID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtGruopID.Authenticate = True
        Me.txtGruopID.AuthenticateMsg = "Please reselect group"
        Me.txtGruopID.AutoSeachSeperator = "///???\\\"
        Me.txtGruopID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtGruopID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtGruopID.BaseField = ""
        Me.txtGruopID.BaseSQL4Unique = ""
        Me.txtGruopID.BaseSQL4UniqueRestricted = ""
        Me.txtGruopID.BaseSQL4UniqueTabbed = False
        Me.txtGruopID.CaptionMsg = ""
        Me.txtGruopID.Control2Change = Nothing
        Me.txtGruopID.ControlObjectDisplayCaption = Nothing
        Me.txtGruopID.ConvertToDisplayWord = Nothing
        Me.txtGruopID.Currency = ""
        Me.txtGruopID.DecryptPassword = False
        Me.txtGruopID.dotSide = ""
        Me.txtGruopID.EnableEnterSearch = False
        Me.txtGruopID.EncryptPassword = False
        Me.txtGruopID.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtGruopID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGruopID.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGruopID.FontOnPassword = Nothing
        Me.txtGruopID.FontOnUsername = Nothing
        Me.txtGruopID.FormatString = "{0:N}"
        Me.txtGruopID.GrdView = Nothing
        Me.txtGruopID.HoldingFilePath = False
        Me.txtGruopID.HoverControl = Nothing
        Me.txtGruopID.HoverMessage = ""
        Me.txtGruopID.HoverMessageLeave = ""
        Me.txtGruopID.Location = New System.Drawing.Point(98, 108)
        Me.txtGruopID.Name = "txtGruopID"
        Me.txtGruopID.NoClearStatus = True
        Me.txtGruopID.PasswordCaption = "Enter Password"
        Me.txtGruopID.SaveOnPressEnter = False
        Me.txtGruopID.SearchAutoComplete = ""
        Me.txtGruopID.SearchAutoCompleteAllow = False
        Me.txtGruopID.Size = New System.Drawing.Size(36, 20)
        Me.txtGruopID.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtGruopID.SQLStore = ""
        Me.txtGruopID.SQLTag = ""
        Me.txtGruopID.TabIndex = 17
        Me.txtGruopID.Tag = "GroupID"
        Me.txtGruopID.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtGruopID.ToolTipBallon = True
        Me.txtGruopID.ToolTipValue = ""
        Me.txtGruopID.UndoCurrencyFormat = False
        Me.txtGruopID.UseEnterKey4Tab = False
        Me.txtGruopID.UsernameCaption = "Enter Username"
        Me.txtGruopID.ValueErrorMsg = ""
        Me.txtGruopID.ValueIsUnique = False
        '
        'txtGroupname
        '
        Me.txtGroupname.AllowCaption = False
        Me.txtGroupname.AllowFormating = False
        Me.txtGroupname.Authenticate = False
        Me.txtGroupname.AuthenticateMsg = "Required data have not being entered"
        Me.txtGroupname.AutoSeachSeperator = "///???\\\"
        Me.txtGroupname.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtGroupname.BackColorLostFocus = System.Drawing.Color.White
        Me.txtGroupname.BaseField = ""
        Me.txtGroupname.BaseSQL4Unique = ""
        Me.txtGroupname.BaseSQL4UniqueRestricted = ""
        Me.txtGroupname.BaseSQL4UniqueTabbed = False
        Me.txtGroupname.CaptionMsg = ""
        Me.txtGroupname.Control2Change = Nothing
        Me.txtGroupname.ControlObjectDisplayCaption = Nothing
        Me.txtGroupname.ConvertToDisplayWord = Nothing
        Me.txtGroupname.Currency = ""
        Me.txtGroupname.DecryptPassword = False
        Me.txtGroupname.dotSide = ""
        Me.txtGroupname.EnableEnterSearch = False
        Me.txtGroupname.EncryptPassword = False
        Me.txtGroupname.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtGroupname.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroupname.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroupname.FontOnPassword = Nothing
        Me.txtGroupname.FontOnUsername = Nothing
        Me.txtGroupname.FormatString = "{0:N}"
        Me.txtGroupname.GrdView = Nothing
        Me.txtGroupname.HoldingFilePath = False
        Me.txtGroupname.HoverControl = Nothing
        Me.txtGroupname.HoverMessage = ""
        Me.txtGroupname.HoverMessageLeave = ""
        Me.txtGroupname.Location = New System.Drawing.Point(239, 12)
        Me.txtGroupname.Name = "txtGroupname"
        Me.txtGroupname.NoClearStatus = False
        Me.txtGroupname.PasswordCaption = "Enter Password"
        Me.txtGroupname.SaveOnPressEnter = False
        Me.txtGroupname.SearchAutoComplete = ""
        Me.txtGroupname.SearchAutoCompleteAllow = False
        Me.txtGroupname.Size = New System.Drawing.Size(200, 22)
        Me.txtGroupname.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtGroupname.SQLStore = ""
        Me.txtGroupname.SQLTag = ""
        Me.txtGroupname.TabIndex = 18
        Me.txtGroupname.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtGroupname.ToolTipBallon = True
        Me.txtGroupname.ToolTipValue = ""
        Me.txtGroupname.UndoCurrencyFormat = False
        Me.txtGroupname.UseEnterKey4Tab = False
        Me.txtGroupname.UsernameCaption = "Enter Username"
        Me.txtGroupname.ValueErrorMsg = ""
        Me.txtGroupname.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(4, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 15)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Create New Group"
        '
        'btnSaveGroup
        '
        Me.btnSaveGroup.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSaveGroup.AutoNumberGrid = True
        Me.btnSaveGroup.BackgroundImage = CType(resources.GetObject("btnSaveGroup.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveGroup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveGroup.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnSaveGroup.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSaveGroup.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnSaveGroup.CanGenerate = False
        Me.btnSaveGroup.ClearAfterSaving = True
        Me.btnSaveGroup.CommandText = ""
        Me.btnSaveGroup.ControlCaption = "&Save Record"
        Me.btnSaveGroup.DeleteSQL = ""
        Me.btnSaveGroup.DeleteSQLClauseControl = Nothing
        Me.btnSaveGroup.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnSaveGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveGroup.ForeColor = System.Drawing.Color.White
        Me.btnSaveGroup.frmContainingFunction = Nothing
        Me.btnSaveGroup.GenSQLUsingTable = ""
        Me.btnSaveGroup.GrdView = Nothing
        Me.btnSaveGroup.HistoryBook = ""
        Me.btnSaveGroup.HoverControl = Nothing
        Me.btnSaveGroup.HoverImage = Nothing
        Me.btnSaveGroup.HoverMessage = "Hit To Save/Update Record"
        Me.btnSaveGroup.HoverMessageLeave = ""
        Me.btnSaveGroup.InsertOrUpdate = True
        Me.btnSaveGroup.LeaveImage = Nothing
        Me.btnSaveGroup.Location = New System.Drawing.Point(445, 6)
        Me.btnSaveGroup.Method2InvokeAfterDelete = ""
        Me.btnSaveGroup.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSaveGroup.Method2InvokeAfterUpdate = ""
        Me.btnSaveGroup.Method2InvokeOnDelete = ""
        Me.btnSaveGroup.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSaveGroup.Method2InvokeOnUpdate = ""
        Me.btnSaveGroup.Name = "btnSaveGroup"
        Me.btnSaveGroup.ProcessStatus = ""
        Me.btnSaveGroup.ReLoadData = True
        Me.btnSaveGroup.SetButton2Standard = True
        Me.btnSaveGroup.SetCustomImage = NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnSaveGroup.ShowGridFillStatus = False
        Me.btnSaveGroup.Size = New System.Drawing.Size(139, 36)
        Me.btnSaveGroup.SQL4DataManipulation = Nothing
        Me.btnSaveGroup.TabIndex = 20
        Me.btnSaveGroup.TableName = ""
        Me.btnSaveGroup.TestB4InsertSQL = False
        Me.btnSaveGroup.Text = "&Save Group"
        Me.btnSaveGroup.ToolTipBallon = True
        Me.btnSaveGroup.ToolTipValue = ""
        Me.btnSaveGroup.UpdateCaption = "&Update Record"
        Me.btnSaveGroup.UserWhereClauseFromGrid4Delete = False
        Me.btnSaveGroup.UseVisualStyleBackColor = True
        Me.btnSaveGroup.WhereClause4Update = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(3, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(226, 15)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Select Group For The Generated Mobile:"
        '
        'btnCopyNow
        '
        Me.btnCopyNow.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnCopyNow.AutoNumberGrid = True
        Me.btnCopyNow.BackgroundImage = CType(resources.GetObject("btnCopyNow.BackgroundImage"), System.Drawing.Image)
        Me.btnCopyNow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCopyNow.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnCopyNow.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnCopyNow.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnCopyNow.CanGenerate = False
        Me.btnCopyNow.ClearAfterSaving = True
        Me.btnCopyNow.CommandText = ""
        Me.btnCopyNow.ControlCaption = "&Save Record"
        Me.btnCopyNow.DeleteSQL = ""
        Me.btnCopyNow.DeleteSQLClauseControl = Nothing
        Me.btnCopyNow.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnCopyNow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopyNow.ForeColor = System.Drawing.Color.White
        Me.btnCopyNow.frmContainingFunction = Nothing
        Me.btnCopyNow.GenSQLUsingTable = ""
        Me.btnCopyNow.GrdView = Nothing
        Me.btnCopyNow.HistoryBook = ""
        Me.btnCopyNow.HoverControl = Nothing
        Me.btnCopyNow.HoverImage = Nothing
        Me.btnCopyNow.HoverMessage = "Hit To Save/Update Record"
        Me.btnCopyNow.HoverMessageLeave = ""
        Me.btnCopyNow.InsertOrUpdate = True
        Me.btnCopyNow.LeaveImage = Nothing
        Me.btnCopyNow.Location = New System.Drawing.Point(239, 105)
        Me.btnCopyNow.Method2InvokeAfterDelete = ""
        Me.btnCopyNow.Method2InvokeAfterInsert = "Print_Report"
        Me.btnCopyNow.Method2InvokeAfterUpdate = ""
        Me.btnCopyNow.Method2InvokeOnDelete = ""
        Me.btnCopyNow.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnCopyNow.Method2InvokeOnUpdate = ""
        Me.btnCopyNow.Name = "btnCopyNow"
        Me.btnCopyNow.ProcessStatus = ""
        Me.btnCopyNow.ReLoadData = True
        Me.btnCopyNow.SetButton2Standard = True
        Me.btnCopyNow.SetCustomImage = NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnCopyNow.ShowGridFillStatus = False
        Me.btnCopyNow.Size = New System.Drawing.Size(200, 36)
        Me.btnCopyNow.SQL4DataManipulation = Nothing
        Me.btnCopyNow.TabIndex = 20
        Me.btnCopyNow.TableName = ""
        Me.btnCopyNow.TestB4InsertSQL = False
        Me.btnCopyNow.Text = "&Copy Now!"
        Me.btnCopyNow.ToolTipBallon = True
        Me.btnCopyNow.ToolTipValue = ""
        Me.btnCopyNow.UpdateCaption = "&Update Record"
        Me.btnCopyNow.UserWhereClauseFromGrid4Delete = False
        Me.btnCopyNow.UseVisualStyleBackColor = True
        Me.btnCopyNow.WhereClause4Update = ""
        '
        'btnClose
        '
        Me.btnClose.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnClose.AutoNumberGrid = True
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnClose.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnClose.ButtonType = NorvinixButton.ActionButton.CloseForm
        Me.btnClose.CanGenerate = False
        Me.btnClose.ClearAfterSaving = True
        Me.btnClose.CommandText = ""
        Me.btnClose.ControlCaption = "&Save Record"
        Me.btnClose.DeleteSQL = ""
        Me.btnClose.DeleteSQLClauseControl = Nothing
        Me.btnClose.FillGridType = CLVar.FillGridTypeOption.Normal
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
        Me.btnClose.InsertOrUpdate = True
        Me.btnClose.LeaveImage = Nothing
        Me.btnClose.Location = New System.Drawing.Point(445, 105)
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
        Me.btnClose.SetCustomImage = NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnClose.ShowGridFillStatus = False
        Me.btnClose.Size = New System.Drawing.Size(139, 36)
        Me.btnClose.SQL4DataManipulation = Nothing
        Me.btnClose.TabIndex = 20
        Me.btnClose.TableName = ""
        Me.btnClose.TestB4InsertSQL = False
        Me.btnClose.Text = "C&lose"
        Me.btnClose.ToolTipBallon = True
        Me.btnClose.ToolTipValue = ""
        Me.btnClose.UpdateCaption = "&Update Record"
        Me.btnClose.UserWhereClauseFromGrid4Delete = False
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnClose.WhereClause4Update = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(3, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 15)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Manage Existing Generation"
        '
        'cboExistTranscode
        '
        Me.cboExistTranscode.AllowCaption = False
        Me.cboExistTranscode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboExistTranscode.Authenticate = True
        Me.cboExistTranscode.AuthenticateMsg = "You have not selected Group"
        Me.cboExistTranscode.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboExistTranscode.BackColorLostFocused = System.Drawing.Color.White
        Me.cboExistTranscode.BaseField = ""
        Me.cboExistTranscode.BaseSQL4Unique = ""
        Me.cboExistTranscode.BaseSQL4UniqueRestricted = ""
        Me.cboExistTranscode.BaseSQL4UniqueTabbed = False
        Me.cboExistTranscode.CaptionMsg = ""
        Me.cboExistTranscode.CharacterCasing = NorvinixComboBox.CasingCharacter.Normal
        Me.cboExistTranscode.ClearItemList = False
        Me.cboExistTranscode.ComboBoxType = NorvinixComboBox.ComboBox_Type.Single_ComboBox
        Me.cboExistTranscode.CommandText = ""
        Me.cboExistTranscode.ControlObjectDisplayCaption = Nothing
        Me.cboExistTranscode.EnableEnterSearch = False
        Me.cboExistTranscode.EntryCharacterType = NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboExistTranscode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboExistTranscode.FormattingEnabled = True
        Me.cboExistTranscode.GrdView = Nothing
        Me.cboExistTranscode.HideAsscoiatedControl = False
        Me.cboExistTranscode.HoverControl = Nothing
        Me.cboExistTranscode.HoverMessage = ""
        Me.cboExistTranscode.HoverMessageLeave = ""
        Me.cboExistTranscode.Location = New System.Drawing.Point(239, 73)
        Me.cboExistTranscode.Max_Number = 2147483647
        Me.cboExistTranscode.Min_Number = 1
        Me.cboExistTranscode.Name = "cboExistTranscode"
        Me.cboExistTranscode.NoClearStatus = False
        Me.cboExistTranscode.Number_Step = 1
        Me.cboExistTranscode.PopulateControl = Nothing
        Me.cboExistTranscode.PopulateControlx = Nothing
        Me.cboExistTranscode.PopulateGridOnClick = False
        Me.cboExistTranscode.RefreshAfterSave = False
        Me.cboExistTranscode.RefreshAfterUpdate = False
        Me.cboExistTranscode.SaveOnPressEnter = False
        Me.cboExistTranscode.SelectOnly = False
        Me.cboExistTranscode.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboExistTranscode.Size = New System.Drawing.Size(200, 22)
        Me.cboExistTranscode.SQLTag = ""
        Me.cboExistTranscode.TabIndex = 4
        Me.cboExistTranscode.Tag = "1"
        Me.cboExistTranscode.ThirdAssociatedControl = Nothing
        Me.cboExistTranscode.ToolTipBallon = True
        Me.cboExistTranscode.ToolTipValue = ""
        Me.cboExistTranscode.UseEnterKey4Tab = False
        Me.cboExistTranscode.UseFirstAssociatedControl = False
        Me.cboExistTranscode.ValueErrorMsg = ""
        Me.cboExistTranscode.ValueIsUnique = False
        '
        'btnView
        '
        Me.btnView.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnView.AutoNumberGrid = True
        Me.btnView.BackgroundImage = CType(resources.GetObject("btnView.BackgroundImage"), System.Drawing.Image)
        Me.btnView.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnView.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnView.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnView.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnView.CanGenerate = False
        Me.btnView.ClearAfterSaving = True
        Me.btnView.CommandText = ""
        Me.btnView.ControlCaption = "&Save Record"
        Me.btnView.DeleteSQL = ""
        Me.btnView.DeleteSQLClauseControl = Nothing
        Me.btnView.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnView.FlatAppearance.BorderSize = 0
        Me.btnView.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnView.ForeColor = System.Drawing.Color.White
        Me.btnView.frmContainingFunction = Nothing
        Me.btnView.GenSQLUsingTable = ""
        Me.btnView.GrdView = Nothing
        Me.btnView.HistoryBook = ""
        Me.btnView.HoverControl = Nothing
        Me.btnView.HoverImage = Nothing
        Me.btnView.HoverMessage = "Hit To Save/Update Record"
        Me.btnView.HoverMessageLeave = ""
        Me.btnView.InsertOrUpdate = True
        Me.btnView.LeaveImage = Nothing
        Me.btnView.Location = New System.Drawing.Point(445, 55)
        Me.btnView.Method2InvokeAfterDelete = ""
        Me.btnView.Method2InvokeAfterInsert = "Print_Report"
        Me.btnView.Method2InvokeAfterUpdate = ""
        Me.btnView.Method2InvokeOnDelete = ""
        Me.btnView.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnView.Method2InvokeOnUpdate = ""
        Me.btnView.Name = "btnView"
        Me.btnView.ProcessStatus = ""
        Me.btnView.ReLoadData = True
        Me.btnView.SetButton2Standard = True
        Me.btnView.SetCustomImage = NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnView.ShowGridFillStatus = False
        Me.btnView.Size = New System.Drawing.Size(139, 36)
        Me.btnView.SQL4DataManipulation = Nothing
        Me.btnView.TabIndex = 20
        Me.btnView.TableName = ""
        Me.btnView.TestB4InsertSQL = False
        Me.btnView.Text = "View"
        Me.btnView.ToolTipBallon = True
        Me.btnView.ToolTipValue = ""
        Me.btnView.UpdateCaption = "&Update Record"
        Me.btnView.UserWhereClauseFromGrid4Delete = False
        Me.btnView.UseVisualStyleBackColor = True
        Me.btnView.WhereClause4Update = ""
        '
        'CopyGeneratedMobile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Manage_Generated_Mobile"
        Me.ClientSize = New System.Drawing.Size(587, 144)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.btnCopyNow)
        Me.Controls.Add(Me.btnSaveGroup)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtGroupname)
        Me.Controls.Add(Me.txtGruopID)
        Me.Controls.Add(Me.cboExistTranscode)
        Me.Controls.Add(Me.cboGroupName)
        Me.Name = "CopyGeneratedMobile"
        Me.Text = "Manage Generated Mobile"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboGroupName As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents txtGruopID As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtGroupname As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSaveGroup As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCopyNow As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnClose As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboExistTranscode As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents btnView As SMS_Blast_Tool_8._0.NorvinixButton
End Class
