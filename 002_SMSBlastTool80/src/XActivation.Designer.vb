<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
  Partial Class XActivation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XActivation))
        Me.txtCode = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnViaEmail = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnViaNet = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnViaSMS = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnCopy = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtActivationCode = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMobile = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnActivate = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCode
        '
        Me.txtCode.AllowCaption = False
        Me.txtCode.AllowFormating = False
        Me.txtCode.Authenticate = False
        Me.txtCode.AuthenticateMsg = "Required data have not being entered"
        Me.txtCode.AutoSeachSeperator = "///???\\\"
        Me.txtCode.BackColor = System.Drawing.Color.White
        Me.txtCode.BackColorGotFocus = System.Drawing.Color.White
        Me.txtCode.BackColorLostFocus = System.Drawing.Color.White
        Me.txtCode.BaseField = ""
        Me.txtCode.BaseSQL4Unique = ""
        Me.txtCode.BaseSQL4UniqueRestricted = ""
        Me.txtCode.BaseSQL4UniqueTabbed = False
        Me.txtCode.CaptionMsg = ""
        Me.txtCode.Control2Change = Nothing
        Me.txtCode.ControlObjectDisplayCaption = Nothing
        Me.txtCode.ConvertToDisplayWord = Nothing
        Me.txtCode.Currency = ""
        Me.txtCode.DecryptPassword = False
        Me.txtCode.dotSide = ""
        Me.txtCode.EnableEnterSearch = False
        Me.txtCode.EncryptPassword = False
        Me.txtCode.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtCode.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode.FontOnNone = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode.FontOnPassword = Nothing
        Me.txtCode.FontOnUsername = Nothing
        Me.txtCode.FormatString = "{0:N}"
        Me.txtCode.GrdView = Nothing
        Me.txtCode.HoldingFilePath = False
        Me.txtCode.HoverControl = Nothing
        Me.txtCode.HoverMessage = ""
        Me.txtCode.HoverMessageLeave = ""
        Me.txtCode.Location = New System.Drawing.Point(8, 203)
        Me.txtCode.Multiline = True
        Me.txtCode.Name = "txtCode"
        Me.txtCode.NoClearStatus = False
        Me.txtCode.PasswordCaption = "Enter Password"
        Me.txtCode.ReadOnly = True
        Me.txtCode.SaveOnPressEnter = False
        Me.txtCode.SearchAutoComplete = ""
        Me.txtCode.SearchAutoCompleteAllow = False
        Me.txtCode.Size = New System.Drawing.Size(379, 225)
        Me.txtCode.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtCode.SQLStore = ""
        Me.txtCode.SQLTag = ""
        Me.txtCode.TabIndex = 1
        Me.txtCode.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtCode.ToolTipBallon = True
        Me.txtCode.ToolTipValue = ""
        Me.txtCode.UndoCurrencyFormat = False
        Me.txtCode.UseEnterKey4Tab = False
        Me.txtCode.UsernameCaption = "Enter Username"
        Me.txtCode.ValueErrorMsg = ""
        Me.txtCode.ValueIsUnique = False
        '
        'btnViaEmail
        '
        Me.btnViaEmail.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnViaEmail.AutoNumberGrid = True
        Me.btnViaEmail.BackgroundImage = CType(resources.GetObject("btnViaEmail.BackgroundImage"), System.Drawing.Image)
        Me.btnViaEmail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnViaEmail.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnViaEmail.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnViaEmail.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnViaEmail.CanGenerate = False
        Me.btnViaEmail.ClearAfterSaving = True
        Me.btnViaEmail.CommandText = ""
        Me.btnViaEmail.ControlCaption = "&Save Record"
        Me.btnViaEmail.DeleteSQL = ""
        Me.btnViaEmail.DeleteSQLClauseControl = Nothing
        Me.btnViaEmail.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnViaEmail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViaEmail.ForeColor = System.Drawing.Color.White
        Me.btnViaEmail.frmContainingFunction = Nothing
        Me.btnViaEmail.GenSQLUsingTable = ""
        Me.btnViaEmail.GrdView = Nothing
        Me.btnViaEmail.HistoryBook = ""
        Me.btnViaEmail.HoverControl = Nothing
        Me.btnViaEmail.HoverImage = Nothing
        Me.btnViaEmail.HoverMessage = "Hit To Save/Update Record"
        Me.btnViaEmail.HoverMessageLeave = "Activation Center"
        Me.btnViaEmail.InsertOrUpdate = True
        Me.btnViaEmail.LeaveImage = Nothing
        Me.btnViaEmail.Location = New System.Drawing.Point(120, 12)
        Me.btnViaEmail.Method2InvokeAfterDelete = ""
        Me.btnViaEmail.Method2InvokeAfterInsert = "Print_Report"
        Me.btnViaEmail.Method2InvokeAfterUpdate = ""
        Me.btnViaEmail.Method2InvokeOnDelete = ""
        Me.btnViaEmail.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnViaEmail.Method2InvokeOnUpdate = ""
        Me.btnViaEmail.Name = "btnViaEmail"
        Me.btnViaEmail.ProcessStatus = ""
        Me.btnViaEmail.ReLoadData = True
        Me.btnViaEmail.SetButton2Standard = True
        Me.btnViaEmail.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnViaEmail.ShowGridFillStatus = False
        Me.btnViaEmail.Size = New System.Drawing.Size(128, 26)
        Me.btnViaEmail.SQL4DataManipulation = Nothing
        Me.btnViaEmail.TabIndex = 2
        Me.btnViaEmail.TableName = ""
        Me.btnViaEmail.TestB4InsertSQL = False
        Me.btnViaEmail.Text = "Send Via Email"
        Me.btnViaEmail.ToolTipBallon = True
        Me.btnViaEmail.ToolTipValue = ""
        Me.btnViaEmail.UpdateCaption = "&Update Record"
        Me.btnViaEmail.UserWhereClauseFromGrid4Delete = False
        Me.btnViaEmail.UseVisualStyleBackColor = True
        Me.btnViaEmail.WhereClause4Update = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btnViaNet)
        Me.GroupBox1.Controls.Add(Me.btnViaSMS)
        Me.GroupBox1.Controls.Add(Me.btnCopy)
        Me.GroupBox1.Controls.Add(Me.btnViaEmail)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(375, 77)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'btnViaNet
        '
        Me.btnViaNet.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnViaNet.AutoNumberGrid = True
        Me.btnViaNet.BackgroundImage = CType(resources.GetObject("btnViaNet.BackgroundImage"), System.Drawing.Image)
        Me.btnViaNet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnViaNet.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnViaNet.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnViaNet.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnViaNet.CanGenerate = False
        Me.btnViaNet.ClearAfterSaving = True
        Me.btnViaNet.CommandText = ""
        Me.btnViaNet.ControlCaption = "&Save Record"
        Me.btnViaNet.DeleteSQL = ""
        Me.btnViaNet.DeleteSQLClauseControl = Nothing
        Me.btnViaNet.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnViaNet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViaNet.ForeColor = System.Drawing.Color.White
        Me.btnViaNet.frmContainingFunction = Nothing
        Me.btnViaNet.GenSQLUsingTable = ""
        Me.btnViaNet.GrdView = Nothing
        Me.btnViaNet.HistoryBook = ""
        Me.btnViaNet.HoverControl = Nothing
        Me.btnViaNet.HoverImage = Nothing
        Me.btnViaNet.HoverMessage = "Hit To Save/Update Record"
        Me.btnViaNet.HoverMessageLeave = "Activation Center"
        Me.btnViaNet.InsertOrUpdate = True
        Me.btnViaNet.LeaveImage = Nothing
        Me.btnViaNet.Location = New System.Drawing.Point(5, 43)
        Me.btnViaNet.Method2InvokeAfterDelete = ""
        Me.btnViaNet.Method2InvokeAfterInsert = "Print_Report"
        Me.btnViaNet.Method2InvokeAfterUpdate = ""
        Me.btnViaNet.Method2InvokeOnDelete = ""
        Me.btnViaNet.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnViaNet.Method2InvokeOnUpdate = ""
        Me.btnViaNet.Name = "btnViaNet"
        Me.btnViaNet.ProcessStatus = ""
        Me.btnViaNet.ReLoadData = True
        Me.btnViaNet.SetButton2Standard = True
        Me.btnViaNet.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnViaNet.ShowGridFillStatus = False
        Me.btnViaNet.Size = New System.Drawing.Size(364, 26)
        Me.btnViaNet.SQL4DataManipulation = Nothing
        Me.btnViaNet.TabIndex = 6
        Me.btnViaNet.TableName = ""
        Me.btnViaNet.TestB4InsertSQL = False
        Me.btnViaNet.Text = "Activate Via Internet"
        Me.btnViaNet.ToolTipBallon = True
        Me.btnViaNet.ToolTipValue = ""
        Me.btnViaNet.UpdateCaption = "&Update Record"
        Me.btnViaNet.UserWhereClauseFromGrid4Delete = False
        Me.btnViaNet.UseVisualStyleBackColor = True
        Me.btnViaNet.WhereClause4Update = ""
        '
        'btnViaSMS
        '
        Me.btnViaSMS.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnViaSMS.AutoNumberGrid = True
        Me.btnViaSMS.BackgroundImage = CType(resources.GetObject("btnViaSMS.BackgroundImage"), System.Drawing.Image)
        Me.btnViaSMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnViaSMS.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnViaSMS.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnViaSMS.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnViaSMS.CanGenerate = False
        Me.btnViaSMS.ClearAfterSaving = True
        Me.btnViaSMS.CommandText = ""
        Me.btnViaSMS.ControlCaption = "&Save Record"
        Me.btnViaSMS.DeleteSQL = ""
        Me.btnViaSMS.DeleteSQLClauseControl = Nothing
        Me.btnViaSMS.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnViaSMS.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViaSMS.ForeColor = System.Drawing.Color.White
        Me.btnViaSMS.frmContainingFunction = Nothing
        Me.btnViaSMS.GenSQLUsingTable = ""
        Me.btnViaSMS.GrdView = Nothing
        Me.btnViaSMS.HistoryBook = ""
        Me.btnViaSMS.HoverControl = Nothing
        Me.btnViaSMS.HoverImage = Nothing
        Me.btnViaSMS.HoverMessage = "Hit To Save/Update Record"
        Me.btnViaSMS.HoverMessageLeave = "Activation Center"
        Me.btnViaSMS.InsertOrUpdate = True
        Me.btnViaSMS.LeaveImage = Nothing
        Me.btnViaSMS.Location = New System.Drawing.Point(5, 12)
        Me.btnViaSMS.Method2InvokeAfterDelete = ""
        Me.btnViaSMS.Method2InvokeAfterInsert = "Print_Report"
        Me.btnViaSMS.Method2InvokeAfterUpdate = ""
        Me.btnViaSMS.Method2InvokeOnDelete = ""
        Me.btnViaSMS.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnViaSMS.Method2InvokeOnUpdate = ""
        Me.btnViaSMS.Name = "btnViaSMS"
        Me.btnViaSMS.ProcessStatus = ""
        Me.btnViaSMS.ReLoadData = True
        Me.btnViaSMS.SetButton2Standard = True
        Me.btnViaSMS.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnViaSMS.ShowGridFillStatus = False
        Me.btnViaSMS.Size = New System.Drawing.Size(109, 26)
        Me.btnViaSMS.SQL4DataManipulation = Nothing
        Me.btnViaSMS.TabIndex = 5
        Me.btnViaSMS.TableName = ""
        Me.btnViaSMS.TestB4InsertSQL = False
        Me.btnViaSMS.Text = "Send Via SMS"
        Me.btnViaSMS.ToolTipBallon = True
        Me.btnViaSMS.ToolTipValue = ""
        Me.btnViaSMS.UpdateCaption = "&Update Record"
        Me.btnViaSMS.UserWhereClauseFromGrid4Delete = False
        Me.btnViaSMS.UseVisualStyleBackColor = True
        Me.btnViaSMS.WhereClause4Update = ""
        '
        'btnCopy
        '
        Me.btnCopy.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnCopy.AutoNumberGrid = True
        Me.btnCopy.BackgroundImage = CType(resources.GetObject("btnCopy.BackgroundImage"), System.Drawing.Image)
        Me.btnCopy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCopy.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnCopy.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnCopy.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnCopy.CanGenerate = False
        Me.btnCopy.ClearAfterSaving = True
        Me.btnCopy.CommandText = ""
        Me.btnCopy.ControlCaption = "&Save Record"
        Me.btnCopy.DeleteSQL = ""
        Me.btnCopy.DeleteSQLClauseControl = Nothing
        Me.btnCopy.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnCopy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy.ForeColor = System.Drawing.Color.White
        Me.btnCopy.frmContainingFunction = Nothing
        Me.btnCopy.GenSQLUsingTable = ""
        Me.btnCopy.GrdView = Nothing
        Me.btnCopy.HistoryBook = ""
        Me.btnCopy.HoverControl = Nothing
        Me.btnCopy.HoverImage = Nothing
        Me.btnCopy.HoverMessage = "Hit To Save/Update Record"
        Me.btnCopy.HoverMessageLeave = "Activation Center"
        Me.btnCopy.InsertOrUpdate = True
        Me.btnCopy.LeaveImage = Nothing
        Me.btnCopy.Location = New System.Drawing.Point(251, 12)
        Me.btnCopy.Method2InvokeAfterDelete = ""
        Me.btnCopy.Method2InvokeAfterInsert = "Print_Report"
        Me.btnCopy.Method2InvokeAfterUpdate = ""
        Me.btnCopy.Method2InvokeOnDelete = ""
        Me.btnCopy.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnCopy.Method2InvokeOnUpdate = ""
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.ProcessStatus = ""
        Me.btnCopy.ReLoadData = True
        Me.btnCopy.SetButton2Standard = True
        Me.btnCopy.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnCopy.ShowGridFillStatus = False
        Me.btnCopy.Size = New System.Drawing.Size(120, 26)
        Me.btnCopy.SQL4DataManipulation = Nothing
        Me.btnCopy.TabIndex = 4
        Me.btnCopy.TableName = ""
        Me.btnCopy.TestB4InsertSQL = False
        Me.btnCopy.Text = "To Clipboard"
        Me.btnCopy.ToolTipBallon = True
        Me.btnCopy.ToolTipValue = ""
        Me.btnCopy.UpdateCaption = "&Update Record"
        Me.btnCopy.UserWhereClauseFromGrid4Delete = False
        Me.btnCopy.UseVisualStyleBackColor = True
        Me.btnCopy.WhereClause4Update = ""
        '
        'txtActivationCode
        '
        Me.txtActivationCode.AllowCaption = False
        Me.txtActivationCode.AllowFormating = False
        Me.txtActivationCode.Authenticate = False
        Me.txtActivationCode.AuthenticateMsg = "Required data have not being entered"
        Me.txtActivationCode.AutoSeachSeperator = "///???\\\"
        Me.txtActivationCode.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtActivationCode.BackColorLostFocus = System.Drawing.Color.White
        Me.txtActivationCode.BaseField = ""
        Me.txtActivationCode.BaseSQL4Unique = ""
        Me.txtActivationCode.BaseSQL4UniqueRestricted = ""
        Me.txtActivationCode.BaseSQL4UniqueTabbed = False
        Me.txtActivationCode.CaptionMsg = ""
        Me.txtActivationCode.Control2Change = Nothing
        Me.txtActivationCode.ControlObjectDisplayCaption = Nothing
        Me.txtActivationCode.ConvertToDisplayWord = Nothing
        Me.txtActivationCode.Currency = ""
        Me.txtActivationCode.DecryptPassword = False
        Me.txtActivationCode.dotSide = ""
        Me.txtActivationCode.EnableEnterSearch = False
        Me.txtActivationCode.EncryptPassword = False
        Me.txtActivationCode.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtActivationCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActivationCode.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActivationCode.FontOnPassword = Nothing
        Me.txtActivationCode.FontOnUsername = Nothing
        Me.txtActivationCode.FormatString = "{0:N}"
        Me.txtActivationCode.GrdView = Nothing
        Me.txtActivationCode.HoldingFilePath = False
        Me.txtActivationCode.HoverControl = Nothing
        Me.txtActivationCode.HoverMessage = "Enter Activation Code"
        Me.txtActivationCode.HoverMessageLeave = "Activation Center"
        Me.txtActivationCode.Location = New System.Drawing.Point(101, 6)
        Me.txtActivationCode.Name = "txtActivationCode"
        Me.txtActivationCode.NoClearStatus = False
        Me.txtActivationCode.PasswordCaption = "Enter Password"
        Me.txtActivationCode.SaveOnPressEnter = False
        Me.txtActivationCode.SearchAutoComplete = ""
        Me.txtActivationCode.SearchAutoCompleteAllow = False
        Me.txtActivationCode.Size = New System.Drawing.Size(209, 22)
        Me.txtActivationCode.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtActivationCode.SQLStore = ""
        Me.txtActivationCode.SQLTag = ""
        Me.txtActivationCode.TabIndex = 5
        Me.txtActivationCode.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtActivationCode.ToolTipBallon = True
        Me.txtActivationCode.ToolTipValue = ""
        Me.txtActivationCode.UndoCurrencyFormat = False
        Me.txtActivationCode.UseEnterKey4Tab = False
        Me.txtActivationCode.UsernameCaption = "Enter Username"
        Me.txtActivationCode.ValueErrorMsg = ""
        Me.txtActivationCode.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 14)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Activation Code"
        '
        'txtMobile
        '
        Me.txtMobile.AllowCaption = False
        Me.txtMobile.AllowFormating = False
        Me.txtMobile.Authenticate = False
        Me.txtMobile.AuthenticateMsg = "Required data have not being entered"
        Me.txtMobile.AutoSeachSeperator = "///???\\\"
        Me.txtMobile.BackColor = System.Drawing.Color.White
        Me.txtMobile.BackColorGotFocus = System.Drawing.Color.White
        Me.txtMobile.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMobile.BaseField = ""
        Me.txtMobile.BaseSQL4Unique = ""
        Me.txtMobile.BaseSQL4UniqueRestricted = ""
        Me.txtMobile.BaseSQL4UniqueTabbed = False
        Me.txtMobile.CaptionMsg = ""
        Me.txtMobile.Control2Change = Nothing
        Me.txtMobile.ControlObjectDisplayCaption = Nothing
        Me.txtMobile.ConvertToDisplayWord = Nothing
        Me.txtMobile.Currency = ""
        Me.txtMobile.DecryptPassword = False
        Me.txtMobile.dotSide = ""
        Me.txtMobile.EnableEnterSearch = False
        Me.txtMobile.EncryptPassword = False
        Me.txtMobile.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtMobile.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobile.FontOnNone = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobile.FontOnPassword = Nothing
        Me.txtMobile.FontOnUsername = Nothing
        Me.txtMobile.FormatString = "{0:N}"
        Me.txtMobile.GrdView = Nothing
        Me.txtMobile.HoldingFilePath = False
        Me.txtMobile.HoverControl = Nothing
        Me.txtMobile.HoverMessage = ""
        Me.txtMobile.HoverMessageLeave = ""
        Me.txtMobile.Location = New System.Drawing.Point(9, 112)
        Me.txtMobile.Multiline = True
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.NoClearStatus = False
        Me.txtMobile.PasswordCaption = "Enter Password"
        Me.txtMobile.SaveOnPressEnter = False
        Me.txtMobile.SearchAutoComplete = ""
        Me.txtMobile.SearchAutoCompleteAllow = False
        Me.txtMobile.Size = New System.Drawing.Size(378, 84)
        Me.txtMobile.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtMobile.SQLStore = ""
        Me.txtMobile.SQLTag = ""
        Me.txtMobile.TabIndex = 7
        Me.txtMobile.Text = "Copy the code below and send it to:"
        Me.txtMobile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMobile.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtMobile.ToolTipBallon = True
        Me.txtMobile.ToolTipValue = ""
        Me.txtMobile.UndoCurrencyFormat = False
        Me.txtMobile.UseEnterKey4Tab = False
        Me.txtMobile.UsernameCaption = "Enter Username"
        Me.txtMobile.ValueErrorMsg = ""
        Me.txtMobile.ValueIsUnique = False
        '
        'btnActivate
        '
        Me.btnActivate.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnActivate.AutoNumberGrid = True
        Me.btnActivate.BackgroundImage = CType(resources.GetObject("btnActivate.BackgroundImage"), System.Drawing.Image)
        Me.btnActivate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnActivate.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnActivate.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnActivate.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnActivate.CanGenerate = False
        Me.btnActivate.ClearAfterSaving = True
        Me.btnActivate.CommandText = ""
        Me.btnActivate.ControlCaption = "&Save Record"
        Me.btnActivate.DeleteSQL = ""
        Me.btnActivate.DeleteSQLClauseControl = Nothing
        Me.btnActivate.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnActivate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActivate.ForeColor = System.Drawing.Color.White
        Me.btnActivate.frmContainingFunction = Nothing
        Me.btnActivate.GenSQLUsingTable = ""
        Me.btnActivate.GrdView = Nothing
        Me.btnActivate.HistoryBook = ""
        Me.btnActivate.HoverControl = Nothing
        Me.btnActivate.HoverImage = Nothing
        Me.btnActivate.HoverMessage = "Hit To Save/Update Record"
        Me.btnActivate.HoverMessageLeave = "Activation Center"
        Me.btnActivate.InsertOrUpdate = True
        Me.btnActivate.LeaveImage = Nothing
        Me.btnActivate.Location = New System.Drawing.Point(314, 5)
        Me.btnActivate.Method2InvokeAfterDelete = ""
        Me.btnActivate.Method2InvokeAfterInsert = "Print_Report"
        Me.btnActivate.Method2InvokeAfterUpdate = ""
        Me.btnActivate.Method2InvokeOnDelete = ""
        Me.btnActivate.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnActivate.Method2InvokeOnUpdate = ""
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.ProcessStatus = ""
        Me.btnActivate.ReLoadData = True
        Me.btnActivate.SetButton2Standard = True
        Me.btnActivate.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnActivate.ShowGridFillStatus = False
        Me.btnActivate.Size = New System.Drawing.Size(77, 26)
        Me.btnActivate.SQL4DataManipulation = Nothing
        Me.btnActivate.TabIndex = 8
        Me.btnActivate.TableName = ""
        Me.btnActivate.TestB4InsertSQL = False
        Me.btnActivate.Text = "Activate"
        Me.btnActivate.ToolTipBallon = True
        Me.btnActivate.ToolTipValue = ""
        Me.btnActivate.UpdateCaption = "&Update Record"
        Me.btnActivate.UserWhereClauseFromGrid4Delete = False
        Me.btnActivate.UseVisualStyleBackColor = True
        Me.btnActivate.WhereClause4Update = ""
        '
        'XActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Activation"
        Me.ClientSize = New System.Drawing.Size(395, 437)
        Me.Controls.Add(Me.btnActivate)
        Me.Controls.Add(Me.txtMobile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtActivationCode)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "XActivation"
        Me.ShowNormalDisplay = True
        Me.Text = "Activation"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCode As NorvinixTextBox
    Friend WithEvents btnViaEmail As NorvinixButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtActivationCode As NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnViaSMS As NorvinixButton
    Friend WithEvents btnCopy As NorvinixButton
    Friend WithEvents txtMobile As NorvinixTextBox
    Friend WithEvents btnActivate As NorvinixButton
    Friend WithEvents btnViaNet As NorvinixButton
End Class
