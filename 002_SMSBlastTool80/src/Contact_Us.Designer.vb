<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Contact_Us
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Contact_Us))
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtBody = New NorvinixTextBox
        Me.txtFullName = New NorvinixTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTo = New NorvinixTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtLocation = New NorvinixTextBox
        Me.NorvinixButton1 = New NorvinixButton
        Me.btnSend = New NorvinixButton
        Me.NorvinixButton3 = New NorvinixButton
        Me.txtSubject = New NorvinixComboBox
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(204, 122)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 16)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Message Body"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(8, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(129, 16)
        Me.Label5.TabIndex = 54
        Me.Label5.Text = "Enter Your Full Name"
        '
        'txtBody
        '
        Me.txtBody.AllowCaption = False
        Me.txtBody.AllowFormating = False
        Me.txtBody.Authenticate = False
        Me.txtBody.AuthenticateMsg = "Required data have not being entered"
        Me.txtBody.AutoSeachSeperator = "///???\\\"
        Me.txtBody.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtBody.BackColorLostFocus = System.Drawing.Color.White
        Me.txtBody.BaseField = ""
        Me.txtBody.BaseSQL4Unique = ""
        Me.txtBody.BaseSQL4UniqueRestricted = ""
        Me.txtBody.BaseSQL4UniqueTabbed = False
        Me.txtBody.CaptionMsg = ""
        Me.txtBody.Control2Change = Nothing
        Me.txtBody.ControlObjectDisplayCaption = Nothing
        Me.txtBody.ConvertToDisplayWord = Nothing
        Me.txtBody.Currency = ""
        Me.txtBody.DecryptPassword = False
        Me.txtBody.dotSide = ""
        Me.txtBody.EnableEnterSearch = False
        Me.txtBody.EncryptPassword = False
        Me.txtBody.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtBody.FontOnNone = Nothing
        Me.txtBody.FontOnPassword = Nothing
        Me.txtBody.FontOnUsername = Nothing
        Me.txtBody.FormatString = "{0:N}"
        Me.txtBody.GrdView = Nothing
        Me.txtBody.HoldingFilePath = False
        Me.txtBody.HoverControl = Nothing
        Me.txtBody.HoverMessage = ""
        Me.txtBody.HoverMessageLeave = ""
        Me.txtBody.Location = New System.Drawing.Point(5, 141)
        Me.txtBody.Multiline = True
        Me.txtBody.Name = "txtBody"
        Me.txtBody.NoClearStatus = False
        Me.txtBody.PasswordCaption = "Enter Password"
        Me.txtBody.SaveOnPressEnter = False
        Me.txtBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBody.SearchAutoComplete = ""
        Me.txtBody.SearchAutoCompleteAllow = False
        Me.txtBody.Size = New System.Drawing.Size(472, 389)
        Me.txtBody.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtBody.SQLStore = ""
        Me.txtBody.SQLTag = ""
        Me.txtBody.TabIndex = 4
        Me.txtBody.Tag = "1"
        Me.txtBody.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtBody.ToolTipBallon = True
        Me.txtBody.ToolTipValue = ""
        Me.txtBody.UndoCurrencyFormat = False
        Me.txtBody.UseEnterKey4Tab = False
        Me.txtBody.UsernameCaption = "Enter Username"
        Me.txtBody.ValueErrorMsg = ""
        Me.txtBody.ValueIsUnique = False
        '
        'txtFullName
        '
        Me.txtFullName.AllowCaption = False
        Me.txtFullName.AllowFormating = False
        Me.txtFullName.Authenticate = False
        Me.txtFullName.AuthenticateMsg = "Required data have not being entered"
        Me.txtFullName.AutoSeachSeperator = "///???\\\"
        Me.txtFullName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtFullName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtFullName.BaseField = ""
        Me.txtFullName.BaseSQL4Unique = ""
        Me.txtFullName.BaseSQL4UniqueRestricted = ""
        Me.txtFullName.BaseSQL4UniqueTabbed = False
        Me.txtFullName.CaptionMsg = ""
        Me.txtFullName.Control2Change = Nothing
        Me.txtFullName.ControlObjectDisplayCaption = Nothing
        Me.txtFullName.ConvertToDisplayWord = Nothing
        Me.txtFullName.Currency = ""
        Me.txtFullName.DecryptPassword = False
        Me.txtFullName.dotSide = ""
        Me.txtFullName.EnableEnterSearch = False
        Me.txtFullName.EncryptPassword = False
        Me.txtFullName.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtFullName.FontOnNone = Nothing
        Me.txtFullName.FontOnPassword = Nothing
        Me.txtFullName.FontOnUsername = Nothing
        Me.txtFullName.FormatString = "{0:N}"
        Me.txtFullName.GrdView = Nothing
        Me.txtFullName.HoldingFilePath = False
        Me.txtFullName.HoverControl = Nothing
        Me.txtFullName.HoverMessage = ""
        Me.txtFullName.HoverMessageLeave = ""
        Me.txtFullName.Location = New System.Drawing.Point(185, 11)
        Me.txtFullName.Name = "txtFullName"
        Me.txtFullName.NoClearStatus = False
        Me.txtFullName.PasswordCaption = "Enter Password"
        Me.txtFullName.SaveOnPressEnter = False
        Me.txtFullName.SearchAutoComplete = ""
        Me.txtFullName.SearchAutoCompleteAllow = False
        Me.txtFullName.Size = New System.Drawing.Size(298, 21)
        Me.txtFullName.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtFullName.SQLStore = ""
        Me.txtFullName.SQLTag = ""
        Me.txtFullName.TabIndex = 0
        Me.txtFullName.Tag = "1"
        Me.txtFullName.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtFullName.ToolTipBallon = True
        Me.txtFullName.ToolTipValue = ""
        Me.txtFullName.UndoCurrencyFormat = False
        Me.txtFullName.UseEnterKey4Tab = False
        Me.txtFullName.UsernameCaption = "Enter Username"
        Me.txtFullName.ValueErrorMsg = ""
        Me.txtFullName.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(7, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 16)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Enter Your Email Address"
        '
        'txtTo
        '
        Me.txtTo.AllowCaption = False
        Me.txtTo.AllowFormating = False
        Me.txtTo.Authenticate = False
        Me.txtTo.AuthenticateMsg = "Required data have not being entered"
        Me.txtTo.AutoSeachSeperator = "///???\\\"
        Me.txtTo.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtTo.BackColorLostFocus = System.Drawing.Color.White
        Me.txtTo.BaseField = ""
        Me.txtTo.BaseSQL4Unique = ""
        Me.txtTo.BaseSQL4UniqueRestricted = ""
        Me.txtTo.BaseSQL4UniqueTabbed = False
        Me.txtTo.CaptionMsg = ""
        Me.txtTo.Control2Change = Nothing
        Me.txtTo.ControlObjectDisplayCaption = Nothing
        Me.txtTo.ConvertToDisplayWord = Nothing
        Me.txtTo.Currency = ""
        Me.txtTo.DecryptPassword = False
        Me.txtTo.dotSide = ""
        Me.txtTo.EnableEnterSearch = False
        Me.txtTo.EncryptPassword = False
        Me.txtTo.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtTo.FontOnNone = Nothing
        Me.txtTo.FontOnPassword = Nothing
        Me.txtTo.FontOnUsername = Nothing
        Me.txtTo.FormatString = "{0:N}"
        Me.txtTo.GrdView = Nothing
        Me.txtTo.HoldingFilePath = False
        Me.txtTo.HoverControl = Nothing
        Me.txtTo.HoverMessage = ""
        Me.txtTo.HoverMessageLeave = ""
        Me.txtTo.Location = New System.Drawing.Point(185, 39)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.NoClearStatus = False
        Me.txtTo.PasswordCaption = "Enter Password"
        Me.txtTo.SaveOnPressEnter = False
        Me.txtTo.SearchAutoComplete = ""
        Me.txtTo.SearchAutoCompleteAllow = False
        Me.txtTo.Size = New System.Drawing.Size(298, 21)
        Me.txtTo.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtTo.SQLStore = ""
        Me.txtTo.SQLTag = ""
        Me.txtTo.TabIndex = 1
        Me.txtTo.Tag = "1"
        Me.txtTo.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtTo.ToolTipBallon = True
        Me.txtTo.ToolTipValue = ""
        Me.txtTo.UndoCurrencyFormat = False
        Me.txtTo.UseEnterKey4Tab = False
        Me.txtTo.UsernameCaption = "Enter Username"
        Me.txtTo.ValueErrorMsg = ""
        Me.txtTo.ValueIsUnique = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 16)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Select Contact Type"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(5, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 16)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "Enter Location"
        Me.Label3.UseMnemonic = False
        '
        'txtLocation
        '
        Me.txtLocation.AllowCaption = False
        Me.txtLocation.AllowFormating = False
        Me.txtLocation.Authenticate = False
        Me.txtLocation.AuthenticateMsg = "Required data have not being entered"
        Me.txtLocation.AutoSeachSeperator = "///???\\\"
        Me.txtLocation.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtLocation.BackColorLostFocus = System.Drawing.Color.White
        Me.txtLocation.BaseField = ""
        Me.txtLocation.BaseSQL4Unique = ""
        Me.txtLocation.BaseSQL4UniqueRestricted = ""
        Me.txtLocation.BaseSQL4UniqueTabbed = False
        Me.txtLocation.CaptionMsg = ""
        Me.txtLocation.Control2Change = Nothing
        Me.txtLocation.ControlObjectDisplayCaption = Nothing
        Me.txtLocation.ConvertToDisplayWord = Nothing
        Me.txtLocation.Currency = ""
        Me.txtLocation.DecryptPassword = False
        Me.txtLocation.dotSide = ""
        Me.txtLocation.EnableEnterSearch = False
        Me.txtLocation.EncryptPassword = False
        Me.txtLocation.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtLocation.FontOnNone = Nothing
        Me.txtLocation.FontOnPassword = Nothing
        Me.txtLocation.FontOnUsername = Nothing
        Me.txtLocation.FormatString = "{0:N}"
        Me.txtLocation.GrdView = Nothing
        Me.txtLocation.HoldingFilePath = False
        Me.txtLocation.HoverControl = Nothing
        Me.txtLocation.HoverMessage = ""
        Me.txtLocation.HoverMessageLeave = ""
        Me.txtLocation.Location = New System.Drawing.Point(185, 96)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.NoClearStatus = False
        Me.txtLocation.PasswordCaption = "Enter Password"
        Me.txtLocation.SaveOnPressEnter = False
        Me.txtLocation.SearchAutoComplete = ""
        Me.txtLocation.SearchAutoCompleteAllow = False
        Me.txtLocation.Size = New System.Drawing.Size(298, 21)
        Me.txtLocation.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtLocation.SQLStore = ""
        Me.txtLocation.SQLTag = ""
        Me.txtLocation.TabIndex = 3
        Me.txtLocation.Tag = "1"
        Me.txtLocation.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtLocation.ToolTipBallon = True
        Me.txtLocation.ToolTipValue = ""
        Me.txtLocation.UndoCurrencyFormat = False
        Me.txtLocation.UseEnterKey4Tab = False
        Me.txtLocation.UsernameCaption = "Enter Username"
        Me.txtLocation.ValueErrorMsg = ""
        Me.txtLocation.ValueIsUnique = False
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton1.AutoNumberGrid = True
        Me.NorvinixButton1.BackColor = System.Drawing.Color.White
        Me.NorvinixButton1.BackgroundImage = CType(resources.GetObject("NorvinixButton1.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton1.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton1.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton1.ButtonType = NorvinixButton.ActionButton.CloseForm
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
        Me.NorvinixButton1.HoverMessage = "Hit To Delete Record"
        Me.NorvinixButton1.HoverMessageLeave = ""
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(383, 532)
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
        Me.NorvinixButton1.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(97, 34)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 7
        Me.NorvinixButton1.TableName = ""
        Me.NorvinixButton1.TestB4InsertSQL = False
        Me.NorvinixButton1.Text = "C&lose"
        Me.NorvinixButton1.ToolTipBallon = True
        Me.NorvinixButton1.ToolTipValue = ""
        Me.NorvinixButton1.UpdateCaption = "&Update Record"
        Me.NorvinixButton1.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton1.UseVisualStyleBackColor = False
        Me.NorvinixButton1.WhereClause4Update = ""
        '
        'btnSend
        '
        Me.btnSend.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSend.AutoNumberGrid = True
        Me.btnSend.BackColor = System.Drawing.Color.White
        Me.btnSend.BackgroundImage = CType(resources.GetObject("btnSend.BackgroundImage"), System.Drawing.Image)
        Me.btnSend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSend.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnSend.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSend.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnSend.CanGenerate = False
        Me.btnSend.ClearAfterSaving = True
        Me.btnSend.CommandText = ""
        Me.btnSend.ControlCaption = "&Save Record"
        Me.btnSend.DeleteSQL = ""
        Me.btnSend.DeleteSQLClauseControl = Nothing
        Me.btnSend.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnSend.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.ForeColor = System.Drawing.Color.White
        Me.btnSend.frm = Me
        Me.btnSend.frmContainingFunction = Nothing
        Me.btnSend.GenSQLUsingTable = ""
        Me.btnSend.GrdView = Nothing
        Me.btnSend.HistoryBook = ""
        Me.btnSend.HoverControl = Nothing
        Me.btnSend.HoverImage = Nothing
        Me.btnSend.HoverMessage = "Hit To Delete Record"
        Me.btnSend.HoverMessageLeave = ""
        Me.btnSend.InsertOrUpdate = False
        Me.btnSend.LeaveImage = Nothing
        Me.btnSend.Location = New System.Drawing.Point(184, 532)
        Me.btnSend.Method2InvokeAfterDelete = ""
        Me.btnSend.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSend.Method2InvokeAfterUpdate = ""
        Me.btnSend.Method2InvokeOnDelete = ""
        Me.btnSend.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSend.Method2InvokeOnUpdate = ""
        Me.btnSend.Name = "btnSend"
        Me.btnSend.ProcessStatus = ""
        Me.btnSend.ReLoadData = True
        Me.btnSend.SetButton2Standard = True
        Me.btnSend.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSend.ShowGridFillStatus = False
        Me.btnSend.Size = New System.Drawing.Size(124, 34)
        Me.btnSend.SQL4DataManipulation = Nothing
        Me.btnSend.TabIndex = 5
        Me.btnSend.TableName = ""
        Me.btnSend.TestB4InsertSQL = False
        Me.btnSend.Text = "&Send Message"
        Me.btnSend.ToolTipBallon = True
        Me.btnSend.ToolTipValue = ""
        Me.btnSend.UpdateCaption = "&Update Record"
        Me.btnSend.UserWhereClauseFromGrid4Delete = False
        Me.btnSend.UseVisualStyleBackColor = False
        Me.btnSend.WhereClause4Update = ""
        '
        'NorvinixButton3
        '
        Me.NorvinixButton3.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton3.AutoNumberGrid = True
        Me.NorvinixButton3.BackColor = System.Drawing.Color.White
        Me.NorvinixButton3.BackgroundImage = CType(resources.GetObject("NorvinixButton3.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton3.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton3.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton3.ButtonType = NorvinixButton.ActionButton.ClearType
        Me.NorvinixButton3.CanGenerate = False
        Me.NorvinixButton3.ClearAfterSaving = True
        Me.NorvinixButton3.CommandText = ""
        Me.NorvinixButton3.ControlCaption = "&Save Record"
        Me.NorvinixButton3.DeleteSQL = ""
        Me.NorvinixButton3.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton3.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton3.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton3.frm = Me
        Me.NorvinixButton3.frmContainingFunction = Nothing
        Me.NorvinixButton3.GenSQLUsingTable = ""
        Me.NorvinixButton3.GrdView = Nothing
        Me.NorvinixButton3.HistoryBook = ""
        Me.NorvinixButton3.HoverControl = Nothing
        Me.NorvinixButton3.HoverImage = Nothing
        Me.NorvinixButton3.HoverMessage = "Hit To Delete Record"
        Me.NorvinixButton3.HoverMessageLeave = ""
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(7, 532)
        Me.NorvinixButton3.Method2InvokeAfterDelete = ""
        Me.NorvinixButton3.Method2InvokeAfterInsert = "Print_Report"
        Me.NorvinixButton3.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton3.Method2InvokeOnDelete = ""
        Me.NorvinixButton3.Method2InvokeOnInsert = "Perform_Generate"
        Me.NorvinixButton3.Method2InvokeOnUpdate = ""
        Me.NorvinixButton3.Name = "NorvinixButton3"
        Me.NorvinixButton3.ProcessStatus = ""
        Me.NorvinixButton3.ReLoadData = True
        Me.NorvinixButton3.SetButton2Standard = True
        Me.NorvinixButton3.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.NorvinixButton3.ShowGridFillStatus = False
        Me.NorvinixButton3.Size = New System.Drawing.Size(97, 34)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 6
        Me.NorvinixButton3.TableName = ""
        Me.NorvinixButton3.TestB4InsertSQL = False
        Me.NorvinixButton3.Text = "&Clear"
        Me.NorvinixButton3.ToolTipBallon = True
        Me.NorvinixButton3.ToolTipValue = ""
        Me.NorvinixButton3.UpdateCaption = "&Update Record"
        Me.NorvinixButton3.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton3.UseVisualStyleBackColor = False
        Me.NorvinixButton3.WhereClause4Update = ""
        '
        'txtSubject
        '
        Me.txtSubject.AllowCaption = False
        Me.txtSubject.Authenticate = False
        Me.txtSubject.AuthenticateMsg = "Required data have not being entered"
        Me.txtSubject.BackColorFocused = System.Drawing.Color.Yellow
        Me.txtSubject.BackColorLostFocused = System.Drawing.Color.White
        Me.txtSubject.BaseField = ""
        Me.txtSubject.BaseSQL4Unique = ""
        Me.txtSubject.BaseSQL4UniqueRestricted = ""
        Me.txtSubject.BaseSQL4UniqueTabbed = False
        Me.txtSubject.CaptionMsg = ""
        Me.txtSubject.CharacterCasing = NorvinixComboBox.CasingCharacter.Normal
        Me.txtSubject.ClearItemList = False
        Me.txtSubject.ComboBoxType = NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.txtSubject.CommandText = Nothing
        Me.txtSubject.ControlObjectDisplayCaption = Nothing
        Me.txtSubject.EnableEnterSearch = False
        Me.txtSubject.EntryCharacterType = NorvinixComboBox.AllowedXter.AllCharacters
        Me.txtSubject.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtSubject.FormattingEnabled = True
        Me.txtSubject.GrdView = Nothing
        Me.txtSubject.HideAsscoiatedControl = True
        Me.txtSubject.HoverControl = Nothing
        Me.txtSubject.HoverMessage = ""
        Me.txtSubject.HoverMessageLeave = ""
        Me.txtSubject.Items.AddRange(New Object() {"Send Slip Code 4 Pay Confirmation", "Software Purchase", "Bulk SMS Purchase", "Business Discussion", "Comment", "Questions"})
        Me.txtSubject.Location = New System.Drawing.Point(185, 67)
        Me.txtSubject.Max_Number = 2147483647
        Me.txtSubject.Min_Number = 1
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.NoClearStatus = False
        Me.txtSubject.Number_Step = 1
        Me.txtSubject.PopulateControl = Nothing
        Me.txtSubject.PopulateControlx = Nothing
        Me.txtSubject.PopulateGridOnClick = False
        Me.txtSubject.RefreshAfterSave = False
        Me.txtSubject.RefreshAfterUpdate = False
        Me.txtSubject.SaveOnPressEnter = False
        Me.txtSubject.SelectOnly = True
        Me.txtSubject.SelectOnlyColor = System.Drawing.Color.Yellow
        Me.txtSubject.Size = New System.Drawing.Size(298, 23)
        Me.txtSubject.SQLTag = ""
        Me.txtSubject.TabIndex = 2
        Me.txtSubject.Tag = "1"
        Me.txtSubject.ToolTipBallon = True
        Me.txtSubject.ToolTipValue = ""
        Me.txtSubject.UseEnterKey4Tab = False
        Me.txtSubject.UseFirstAssociatedControl = False
        Me.txtSubject.ValueErrorMsg = ""
        Me.txtSubject.ValueIsUnique = False
        '
        'Contact_Us
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 568)
        Me.Controls.Add(Me.txtSubject)
        Me.Controls.Add(Me.NorvinixButton3)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtLocation)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTo)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtBody)
        Me.Controls.Add(Me.txtFullName)
        Me.MaximizeBox = True
        Me.Name = "Contact_Us"
        Me.ShowIcon = True
        Me.Text = "Contact Us"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtBody As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtFullName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTo As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLocation As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSend As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtSubject As SMS_Blast_Tool_8._0.NorvinixComboBox
End Class
