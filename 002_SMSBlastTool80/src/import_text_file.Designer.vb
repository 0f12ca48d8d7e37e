<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class import_text_file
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(import_text_file))
        Me.btnTextFile = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.txtFileName = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.ckhReformat = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtZip = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDigitMax = New SMS_Blast_Tool_8._0.NorvinixTextBox()
        Me.optLines = New SMS_Blast_Tool_8._0.NorvinixRadioButton()
        Me.optCommas = New SMS_Blast_Tool_8._0.NorvinixRadioButton()
        Me.Button1 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.txtRealText = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.SuspendLayout()
        '
        'btnTextFile
        '
        Me.btnTextFile.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnTextFile.AutoNumberGrid = True
        Me.btnTextFile.BackgroundImage = CType(resources.GetObject("btnTextFile.BackgroundImage"), System.Drawing.Image)
        Me.btnTextFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTextFile.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnTextFile.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnTextFile.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnTextFile.CanGenerate = False
        Me.btnTextFile.ClearAfterSaving = True
        Me.btnTextFile.CommandText = ""
        Me.btnTextFile.ControlCaption = "&Save Record"
        Me.btnTextFile.DeleteSQL = ""
        Me.btnTextFile.DeleteSQLClauseControl = Nothing
        Me.btnTextFile.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.[Normal]
        Me.btnTextFile.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTextFile.ForeColor = System.Drawing.Color.White
        Me.btnTextFile.frmContainingFunction = Nothing
        Me.btnTextFile.GenSQLUsingTable = ""
        Me.btnTextFile.GrdView = Nothing
        Me.btnTextFile.HistoryBook = ""
        Me.btnTextFile.HoverControl = Nothing
        Me.btnTextFile.HoverImage = Nothing
        Me.btnTextFile.HoverMessage = "Hit To Delete Record"
        Me.btnTextFile.HoverMessageLeave = ""
        Me.btnTextFile.InsertOrUpdate = True
        Me.btnTextFile.LeaveImage = Nothing
        Me.btnTextFile.Location = New System.Drawing.Point(221, 11)
        Me.btnTextFile.Method2InvokeAfterDelete = ""
        Me.btnTextFile.Method2InvokeAfterInsert = "Print_Report"
        Me.btnTextFile.Method2InvokeAfterUpdate = ""
        Me.btnTextFile.Method2InvokeOnDelete = ""
        Me.btnTextFile.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnTextFile.Method2InvokeOnUpdate = ""
        Me.btnTextFile.Name = "btnTextFile"
        Me.btnTextFile.ProcessStatus = ""
        Me.btnTextFile.ReLoadData = True
        Me.btnTextFile.SetButton2Standard = True
        Me.btnTextFile.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnTextFile.ShowGridFillStatus = False
        Me.btnTextFile.Size = New System.Drawing.Size(105, 38)
        Me.btnTextFile.SQL4DataManipulation = Nothing
        Me.btnTextFile.TabIndex = 0
        Me.btnTextFile.TableName = ""
        Me.btnTextFile.TestB4InsertSQL = False
        Me.btnTextFile.Text = "&Load Text File"
        Me.btnTextFile.ToolTipBallon = True
        Me.btnTextFile.ToolTipValue = ""
        Me.btnTextFile.UpdateCaption = "&Update Record"
        Me.btnTextFile.UserWhereClauseFromGrid4Delete = False
        Me.btnTextFile.UseVisualStyleBackColor = True
        Me.btnTextFile.WhereClause4Update = ""
        '
        'txtFileName
        '
        Me.txtFileName.AllowCaption = False
        Me.txtFileName.AllowFormating = False
        Me.txtFileName.Authenticate = False
        Me.txtFileName.AuthenticateMsg = "Required data have not being entered"
        Me.txtFileName.AutoSeachSeperator = "///???\\\"
        Me.txtFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtFileName.BackColorGotFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtFileName.BackColorLostFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtFileName.BaseField = ""
        Me.txtFileName.BaseSQL4Unique = ""
        Me.txtFileName.BaseSQL4UniqueRestricted = ""
        Me.txtFileName.BaseSQL4UniqueTabbed = False
        Me.txtFileName.CaptionMsg = ""
        Me.txtFileName.Control2Change = Nothing
        Me.txtFileName.ControlObjectDisplayCaption = Nothing
        Me.txtFileName.ConvertToDisplayWord = Nothing
        Me.txtFileName.Currency = ""
        Me.txtFileName.DecryptPassword = False
        Me.txtFileName.dotSide = ""
        Me.txtFileName.EnableEnterSearch = False
        Me.txtFileName.EncryptPassword = False
        Me.txtFileName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtFileName.FontOnNone = Nothing
        Me.txtFileName.FontOnPassword = Nothing
        Me.txtFileName.FontOnUsername = Nothing
        Me.txtFileName.FormatString = "{0:N}"
        Me.txtFileName.GrdView = Nothing
        Me.txtFileName.HoldingFilePath = False
        Me.txtFileName.HoverControl = Nothing
        Me.txtFileName.HoverMessage = ""
        Me.txtFileName.HoverMessageLeave = ""
        Me.txtFileName.Location = New System.Drawing.Point(12, 20)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.NoClearStatus = False
        Me.txtFileName.PasswordCaption = "Enter Password"
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.SaveOnPressEnter = False
        Me.txtFileName.SearchAutoComplete = ""
        Me.txtFileName.SearchAutoCompleteAllow = False
        Me.txtFileName.Size = New System.Drawing.Size(203, 21)
        Me.txtFileName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtFileName.SQLStore = ""
        Me.txtFileName.SQLTag = ""
        Me.txtFileName.TabIndex = 1
        Me.txtFileName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtFileName.ToolTipBallon = True
        Me.txtFileName.ToolTipValue = ""
        Me.txtFileName.UndoCurrencyFormat = False
        Me.txtFileName.UseEnterKey4Tab = False
        Me.txtFileName.UsernameCaption = "Enter Username"
        Me.txtFileName.ValueErrorMsg = ""
        Me.txtFileName.ValueIsUnique = False
        '
        'ckhReformat
        '
        Me.ckhReformat.ActionControl = Nothing
        Me.ckhReformat.ActionControl1 = Nothing
        Me.ckhReformat.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.ckhReformat.AutoSize = True
        Me.ckhReformat.BackColor = System.Drawing.Color.Transparent
        Me.ckhReformat.CheckedLabel = ""
        Me.ckhReformat.Control2Enable1 = Nothing
        Me.ckhReformat.Control2Enable2 = Nothing
        Me.ckhReformat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckhReformat.ForRadionNCheckBox = False
        Me.ckhReformat.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.ckhReformat.HoverControl = Nothing
        Me.ckhReformat.HoverMessage = ""
        Me.ckhReformat.HoverMessageLeave = ""
        Me.ckhReformat.Location = New System.Drawing.Point(235, 52)
        Me.ckhReformat.Name = "ckhReformat"
        Me.ckhReformat.NoClearStatus = False
        Me.ckhReformat.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.ckhReformat.SetOnCheckedControl1 = Nothing
        Me.ckhReformat.SetOnCheckedControl2 = Nothing
        Me.ckhReformat.SetOnCheckedTextValue = ""
        Me.ckhReformat.SetOnUnCheckedControl1 = Nothing
        Me.ckhReformat.SetOnUnCheckedControl2 = Nothing
        Me.ckhReformat.SetOnUnCheckedTextValue = ""
        Me.ckhReformat.Size = New System.Drawing.Size(88, 18)
        Me.ckhReformat.TabIndex = 2
        Me.ckhReformat.Text = "Re Format?"
        Me.ckhReformat.ToolTipBallon = True
        Me.ckhReformat.ToolTipValue = ""
        Me.ckhReformat.UnCheckedLabel = ""
        Me.ckhReformat.UseEnterKey4Tab = False
        Me.ckhReformat.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 14)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Enter Zip Code"
        '
        'txtZip
        '
        Me.txtZip.AllowCaption = False
        Me.txtZip.AllowFormating = False
        Me.txtZip.Authenticate = False
        Me.txtZip.AuthenticateMsg = "Required data have not being entered"
        Me.txtZip.AutoSeachSeperator = "///???\\\"
        Me.txtZip.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtZip.BackColorLostFocus = System.Drawing.Color.White
        Me.txtZip.BaseField = ""
        Me.txtZip.BaseSQL4Unique = ""
        Me.txtZip.BaseSQL4UniqueRestricted = ""
        Me.txtZip.BaseSQL4UniqueTabbed = False
        Me.txtZip.CaptionMsg = ""
        Me.txtZip.Control2Change = Nothing
        Me.txtZip.ControlObjectDisplayCaption = Nothing
        Me.txtZip.ConvertToDisplayWord = Nothing
        Me.txtZip.Currency = ""
        Me.txtZip.DecryptPassword = False
        Me.txtZip.dotSide = ""
        Me.txtZip.EnableEnterSearch = False
        Me.txtZip.EncryptPassword = False
        Me.txtZip.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtZip.FontOnNone = Nothing
        Me.txtZip.FontOnPassword = Nothing
        Me.txtZip.FontOnUsername = Nothing
        Me.txtZip.FormatString = "{0:N}"
        Me.txtZip.GrdView = Nothing
        Me.txtZip.HoldingFilePath = False
        Me.txtZip.HoverControl = Nothing
        Me.txtZip.HoverMessage = ""
        Me.txtZip.HoverMessageLeave = ""
        Me.txtZip.Location = New System.Drawing.Point(155, 50)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.NoClearStatus = False
        Me.txtZip.PasswordCaption = "Enter Password"
        Me.txtZip.SaveOnPressEnter = False
        Me.txtZip.SearchAutoComplete = ""
        Me.txtZip.SearchAutoCompleteAllow = False
        Me.txtZip.Size = New System.Drawing.Size(40, 21)
        Me.txtZip.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtZip.SQLStore = ""
        Me.txtZip.SQLTag = ""
        Me.txtZip.TabIndex = 15
        Me.txtZip.Text = "234"
        Me.txtZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtZip.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtZip.ToolTipBallon = True
        Me.txtZip.ToolTipValue = ""
        Me.txtZip.UndoCurrencyFormat = False
        Me.txtZip.UseEnterKey4Tab = False
        Me.txtZip.UsernameCaption = "Enter Username"
        Me.txtZip.ValueErrorMsg = ""
        Me.txtZip.ValueIsUnique = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 14)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Enter max mobile digit"
        '
        'txtDigitMax
        '
        Me.txtDigitMax.AllowCaption = False
        Me.txtDigitMax.AllowFormating = False
        Me.txtDigitMax.Authenticate = False
        Me.txtDigitMax.AuthenticateMsg = "Required data have not being entered"
        Me.txtDigitMax.AutoSeachSeperator = "///???\\\"
        Me.txtDigitMax.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtDigitMax.BackColorLostFocus = System.Drawing.Color.White
        Me.txtDigitMax.BaseField = ""
        Me.txtDigitMax.BaseSQL4Unique = ""
        Me.txtDigitMax.BaseSQL4UniqueRestricted = ""
        Me.txtDigitMax.BaseSQL4UniqueTabbed = False
        Me.txtDigitMax.CaptionMsg = ""
        Me.txtDigitMax.Control2Change = Nothing
        Me.txtDigitMax.ControlObjectDisplayCaption = Nothing
        Me.txtDigitMax.ConvertToDisplayWord = Nothing
        Me.txtDigitMax.Currency = ""
        Me.txtDigitMax.DecryptPassword = False
        Me.txtDigitMax.dotSide = ""
        Me.txtDigitMax.EnableEnterSearch = False
        Me.txtDigitMax.EncryptPassword = False
        Me.txtDigitMax.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtDigitMax.FontOnNone = Nothing
        Me.txtDigitMax.FontOnPassword = Nothing
        Me.txtDigitMax.FontOnUsername = Nothing
        Me.txtDigitMax.FormatString = "{0:N}"
        Me.txtDigitMax.GrdView = Nothing
        Me.txtDigitMax.HoldingFilePath = False
        Me.txtDigitMax.HoverControl = Nothing
        Me.txtDigitMax.HoverMessage = ""
        Me.txtDigitMax.HoverMessageLeave = ""
        Me.txtDigitMax.Location = New System.Drawing.Point(155, 74)
        Me.txtDigitMax.Name = "txtDigitMax"
        Me.txtDigitMax.NoClearStatus = False
        Me.txtDigitMax.PasswordCaption = "Enter Password"
        Me.txtDigitMax.SaveOnPressEnter = False
        Me.txtDigitMax.SearchAutoComplete = ""
        Me.txtDigitMax.SearchAutoCompleteAllow = False
        Me.txtDigitMax.Size = New System.Drawing.Size(40, 21)
        Me.txtDigitMax.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtDigitMax.SQLStore = ""
        Me.txtDigitMax.SQLTag = ""
        Me.txtDigitMax.TabIndex = 13
        Me.txtDigitMax.Text = "11"
        Me.txtDigitMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDigitMax.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtDigitMax.ToolTipBallon = True
        Me.txtDigitMax.ToolTipValue = ""
        Me.txtDigitMax.UndoCurrencyFormat = False
        Me.txtDigitMax.UseEnterKey4Tab = False
        Me.txtDigitMax.UsernameCaption = "Enter Username"
        Me.txtDigitMax.ValueErrorMsg = ""
        Me.txtDigitMax.ValueIsUnique = False
        '
        'optLines
        '
        Me.optLines.AutoSize = True
        Me.optLines.BackColor = System.Drawing.Color.Transparent
        Me.optLines.CheckedLabel = ""
        Me.optLines.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.optLines.Control2Disable1 = Nothing
        Me.optLines.Control2Disable2 = Nothing
        Me.optLines.Control2Enable = Nothing
        Me.optLines.Control2EnableSecond = Nothing
        Me.optLines.Control2HideOnChecked = Nothing
        Me.optLines.Control2UnHideOnChecked = Nothing
        Me.optLines.ControlNormalColor = System.Drawing.Color.White
        Me.optLines.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLines.HoverControl = Nothing
        Me.optLines.HoverMessage = ""
        Me.optLines.HoverMessageLeave = ""
        Me.optLines.Location = New System.Drawing.Point(191, 114)
        Me.optLines.Name = "optLines"
        Me.optLines.NoClearStatus = False
        Me.optLines.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.optLines.SetTextOnEnable = Nothing
        Me.optLines.Size = New System.Drawing.Size(137, 18)
        Me.optLines.TabIndex = 17
        Me.optLines.Text = "Seperated with lines"
        Me.optLines.ToolTipBallon = True
        Me.optLines.ToolTipValue = ""
        Me.optLines.UnCheckedLabel = ""
        Me.optLines.UseEnterKey4Tab = False
        Me.optLines.UseVisualStyleBackColor = True
        '
        'optCommas
        '
        Me.optCommas.AutoSize = True
        Me.optCommas.BackColor = System.Drawing.Color.Transparent
        Me.optCommas.Checked = True
        Me.optCommas.CheckedLabel = ""
        Me.optCommas.ColorOnDisable = System.Drawing.SystemColors.ButtonFace
        Me.optCommas.Control2Disable1 = Nothing
        Me.optCommas.Control2Disable2 = Nothing
        Me.optCommas.Control2Enable = Nothing
        Me.optCommas.Control2EnableSecond = Nothing
        Me.optCommas.Control2HideOnChecked = Nothing
        Me.optCommas.Control2UnHideOnChecked = Nothing
        Me.optCommas.ControlNormalColor = System.Drawing.Color.White
        Me.optCommas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCommas.HoverControl = Nothing
        Me.optCommas.HoverMessage = ""
        Me.optCommas.HoverMessageLeave = ""
        Me.optCommas.Location = New System.Drawing.Point(15, 114)
        Me.optCommas.Name = "optCommas"
        Me.optCommas.NoClearStatus = False
        Me.optCommas.OnEnableAction = SMS_Blast_Tool_8._0.NorvinixRadioButton.OnEnableDoWhat.SetEmpty
        Me.optCommas.SetTextOnEnable = Nothing
        Me.optCommas.Size = New System.Drawing.Size(159, 18)
        Me.optCommas.TabIndex = 24
        Me.optCommas.TabStop = True
        Me.optCommas.Text = "Seperated with Commas"
        Me.optCommas.ToolTipBallon = True
        Me.optCommas.ToolTipValue = ""
        Me.optCommas.UnCheckedLabel = ""
        Me.optCommas.UseEnterKey4Tab = False
        Me.optCommas.UseVisualStyleBackColor = True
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
        Me.Button1.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.[Normal]
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.frmContainingFunction = Nothing
        Me.Button1.GenSQLUsingTable = ""
        Me.Button1.GrdView = Nothing
        Me.Button1.HistoryBook = ""
        Me.Button1.HoverControl = Nothing
        Me.Button1.HoverImage = Nothing
        Me.Button1.HoverMessage = "Hit To Save/Update Record"
        Me.Button1.HoverMessageLeave = ""
        Me.Button1.InsertOrUpdate = True
        Me.Button1.LeaveImage = Nothing
        Me.Button1.Location = New System.Drawing.Point(9, 141)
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
        Me.Button1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.Button1.ShowGridFillStatus = False
        Me.Button1.Size = New System.Drawing.Size(134, 44)
        Me.Button1.SQL4DataManipulation = Nothing
        Me.Button1.TabIndex = 19
        Me.Button1.TableName = ""
        Me.Button1.TestB4InsertSQL = False
        Me.Button1.Text = "&Extract Mobile"
        Me.Button1.ToolTipBallon = True
        Me.Button1.ToolTipValue = ""
        Me.Button1.UpdateCaption = "&Update Record"
        Me.Button1.UserWhereClauseFromGrid4Delete = False
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.WhereClause4Update = ""
        '
        'txtRealText
        '
        Me.txtRealText.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRealText.Location = New System.Drawing.Point(334, 20)
        Me.txtRealText.Name = "txtRealText"
        Me.txtRealText.Size = New System.Drawing.Size(223, 173)
        Me.txtRealText.TabIndex = 20
        Me.txtRealText.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(388, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 14)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Mobile Numbers"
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
        Me.Button2.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.[Normal]
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.frmContainingFunction = Nothing
        Me.Button2.GenSQLUsingTable = ""
        Me.Button2.GrdView = Nothing
        Me.Button2.HistoryBook = ""
        Me.Button2.HoverControl = Nothing
        Me.Button2.HoverImage = Nothing
        Me.Button2.HoverMessage = "Hit To Delete Record"
        Me.Button2.HoverMessageLeave = ""
        Me.Button2.InsertOrUpdate = True
        Me.Button2.LeaveImage = Nothing
        Me.Button2.Location = New System.Drawing.Point(149, 141)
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
        Me.Button2.Size = New System.Drawing.Size(91, 44)
        Me.Button2.SQL4DataManipulation = Nothing
        Me.Button2.TabIndex = 22
        Me.Button2.TableName = ""
        Me.Button2.TestB4InsertSQL = False
        Me.Button2.Text = "&Next"
        Me.Button2.ToolTipBallon = True
        Me.Button2.ToolTipValue = ""
        Me.Button2.UpdateCaption = "&Update Record"
        Me.Button2.UserWhereClauseFromGrid4Delete = False
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.WhereClause4Update = ""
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
        Me.NorvinixButton1.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.[Normal]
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
        Me.NorvinixButton1.Location = New System.Drawing.Point(246, 141)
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
        Me.NorvinixButton1.Size = New System.Drawing.Size(83, 44)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 23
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
        'import_text_file
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 197)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtRealText)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.optCommas)
        Me.Controls.Add(Me.optLines)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtZip)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDigitMax)
        Me.Controls.Add(Me.ckhReformat)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.btnTextFile)
        Me.Name = "import_text_file"
        Me.Text = "Import Text File"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTextFile As NorvinixButton
    Friend WithEvents txtFileName As NorvinixTextBox
    Friend WithEvents ckhReformat As NorvinixCheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtZip As NorvinixTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDigitMax As NorvinixTextBox
    Friend WithEvents optLines As NorvinixRadioButton
    Friend WithEvents optCommas As NorvinixRadioButton
    Friend WithEvents Button1 As NorvinixButton
    Friend WithEvents txtRealText As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As NorvinixButton
    Friend WithEvents NorvinixButton1 As NorvinixButton
End Class
