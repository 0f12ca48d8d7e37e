<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class X_Tune_MobileOffice_To_MySQL
    Inherits SMS_Blast_Tool_8._0.BaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label 'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public WithEvents Shape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(X_Tune_MobileOffice_To_MySQL))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.Shape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnTune = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnClose = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtMySQLUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtMySQLPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboDBType = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(315, 292)
        Me.ShapeContainer1.TabIndex = 6
        Me.ShapeContainer1.TabStop = False
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Shape1.BorderWidth = 3
        Me.Shape1.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape1.Location = New System.Drawing.Point(0, 3)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(313, 265)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(88, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(153, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Your MySQL Username"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(32, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(153, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Your MySQL Password"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnTune
        '
        Me.btnTune.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnTune.AutoNumberGrid = True
        Me.btnTune.BackgroundImage = CType(resources.GetObject("btnTune.BackgroundImage"), System.Drawing.Image)
        Me.btnTune.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTune.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnTune.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnTune.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnTune.CanGenerate = False
        Me.btnTune.ClearAfterSaving = True
        Me.btnTune.CommandText = ""
        Me.btnTune.ControlCaption = "&Save Record"
        Me.btnTune.DeleteSQL = ""
        Me.btnTune.DeleteSQLClauseControl = Nothing
        Me.btnTune.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnTune.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTune.ForeColor = System.Drawing.Color.White
        Me.btnTune.frmContainingFunction = Nothing
        Me.btnTune.GenSQLUsingTable = ""
        Me.btnTune.GrdView = Nothing
        Me.btnTune.HistoryBook = ""
        Me.btnTune.HoverControl = Nothing
        Me.btnTune.HoverImage = Nothing
        Me.btnTune.HoverMessage = "Hit To Save/Update Record"
        Me.btnTune.HoverMessageLeave = ""
        Me.btnTune.InsertOrUpdate = False
        Me.btnTune.LeaveImage = Nothing
        Me.btnTune.Location = New System.Drawing.Point(192, 150)
        Me.btnTune.Method2InvokeAfterDelete = ""
        Me.btnTune.Method2InvokeAfterInsert = "Print_Report"
        Me.btnTune.Method2InvokeAfterUpdate = ""
        Me.btnTune.Method2InvokeOnDelete = ""
        Me.btnTune.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnTune.Method2InvokeOnUpdate = ""
        Me.btnTune.Name = "btnTune"
        Me.btnTune.ProcessStatus = ""
        Me.btnTune.ReLoadData = True
        Me.btnTune.SetButton2Standard = True
        Me.btnTune.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnTune.ShowGridFillStatus = False
        Me.btnTune.Size = New System.Drawing.Size(103, 32)
        Me.btnTune.SQL4DataManipulation = Nothing
        Me.btnTune.TabIndex = 2
        Me.btnTune.TableName = ""
        Me.btnTune.TestB4InsertSQL = False
        Me.btnTune.Text = "Tune Now!"
        Me.btnTune.ToolTipBallon = True
        Me.btnTune.ToolTipValue = ""
        Me.btnTune.UpdateCaption = "&Update Record"
        Me.btnTune.UserWhereClauseFromGrid4Delete = False
        Me.btnTune.UseVisualStyleBackColor = True
        Me.btnTune.WhereClause4Update = ""
        '
        'btnClose
        '
        Me.btnClose.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnClose.AutoNumberGrid = True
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
        Me.btnClose.Location = New System.Drawing.Point(112, 217)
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
        Me.btnClose.Size = New System.Drawing.Size(97, 31)
        Me.btnClose.SQL4DataManipulation = Nothing
        Me.btnClose.TabIndex = 3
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
        'txtMySQLUsername
        '
        Me.txtMySQLUsername.AllowCaption = False
        Me.txtMySQLUsername.AllowFormating = False
        Me.txtMySQLUsername.Authenticate = False
        Me.txtMySQLUsername.AuthenticateMsg = "Required data have not being entered"
        Me.txtMySQLUsername.AutoSeachSeperator = "///???\\\"
        Me.txtMySQLUsername.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtMySQLUsername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMySQLUsername.BaseField = ""
        Me.txtMySQLUsername.BaseSQL4Unique = ""
        Me.txtMySQLUsername.BaseSQL4UniqueRestricted = ""
        Me.txtMySQLUsername.BaseSQL4UniqueTabbed = False
        Me.txtMySQLUsername.CaptionMsg = ""
        Me.txtMySQLUsername.Control2Change = Nothing
        Me.txtMySQLUsername.ControlObjectDisplayCaption = Nothing
        Me.txtMySQLUsername.ConvertToDisplayWord = Nothing
        Me.txtMySQLUsername.Currency = ""
        Me.txtMySQLUsername.DecryptPassword = False
        Me.txtMySQLUsername.dotSide = ""
        Me.txtMySQLUsername.EnableEnterSearch = False
        Me.txtMySQLUsername.EncryptPassword = False
        Me.txtMySQLUsername.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtMySQLUsername.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLUsername.FontOnNone = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLUsername.FontOnPassword = Nothing
        Me.txtMySQLUsername.FontOnUsername = Nothing
        Me.txtMySQLUsername.FormatString = "{0:N}"
        Me.txtMySQLUsername.GrdView = Nothing
        Me.txtMySQLUsername.HoldingFilePath = False
        Me.txtMySQLUsername.HoverControl = Nothing
        Me.txtMySQLUsername.HoverMessage = ""
        Me.txtMySQLUsername.HoverMessageLeave = ""
        Me.txtMySQLUsername.Location = New System.Drawing.Point(86, 52)
        Me.txtMySQLUsername.Name = "txtMySQLUsername"
        Me.txtMySQLUsername.NoClearStatus = False
        Me.txtMySQLUsername.PasswordCaption = "Enter Password"
        Me.txtMySQLUsername.SaveOnPressEnter = False
        Me.txtMySQLUsername.SearchAutoComplete = ""
        Me.txtMySQLUsername.SearchAutoCompleteAllow = False
        Me.txtMySQLUsername.Size = New System.Drawing.Size(139, 26)
        Me.txtMySQLUsername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtMySQLUsername.SQLStore = ""
        Me.txtMySQLUsername.SQLTag = ""
        Me.txtMySQLUsername.TabIndex = 0
        Me.txtMySQLUsername.Text = "root"
        Me.txtMySQLUsername.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtMySQLUsername.ToolTipBallon = True
        Me.txtMySQLUsername.ToolTipValue = ""
        Me.txtMySQLUsername.UndoCurrencyFormat = False
        Me.txtMySQLUsername.UseEnterKey4Tab = True
        Me.txtMySQLUsername.UsernameCaption = "Enter Username"
        Me.txtMySQLUsername.ValueErrorMsg = ""
        Me.txtMySQLUsername.ValueIsUnique = False
        '
        'txtMySQLPassword
        '
        Me.txtMySQLPassword.AllowCaption = False
        Me.txtMySQLPassword.AllowFormating = False
        Me.txtMySQLPassword.Authenticate = False
        Me.txtMySQLPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtMySQLPassword.AutoSeachSeperator = "///???\\\"
        Me.txtMySQLPassword.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtMySQLPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtMySQLPassword.BaseField = ""
        Me.txtMySQLPassword.BaseSQL4Unique = ""
        Me.txtMySQLPassword.BaseSQL4UniqueRestricted = ""
        Me.txtMySQLPassword.BaseSQL4UniqueTabbed = False
        Me.txtMySQLPassword.CaptionMsg = ""
        Me.txtMySQLPassword.Control2Change = Nothing
        Me.txtMySQLPassword.ControlObjectDisplayCaption = Nothing
        Me.txtMySQLPassword.ConvertToDisplayWord = Nothing
        Me.txtMySQLPassword.Currency = ""
        Me.txtMySQLPassword.DecryptPassword = False
        Me.txtMySQLPassword.dotSide = ""
        Me.txtMySQLPassword.EnableEnterSearch = False
        Me.txtMySQLPassword.EncryptPassword = False
        Me.txtMySQLPassword.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtMySQLPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLPassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMySQLPassword.FontOnPassword = Nothing
        Me.txtMySQLPassword.FontOnUsername = Nothing
        Me.txtMySQLPassword.FormatString = "{0:N}"
        Me.txtMySQLPassword.GrdView = Nothing
        Me.txtMySQLPassword.HoldingFilePath = False
        Me.txtMySQLPassword.HoverControl = Nothing
        Me.txtMySQLPassword.HoverMessage = ""
        Me.txtMySQLPassword.HoverMessageLeave = ""
        Me.txtMySQLPassword.Location = New System.Drawing.Point(35, 108)
        Me.txtMySQLPassword.Name = "txtMySQLPassword"
        Me.txtMySQLPassword.NoClearStatus = False
        Me.txtMySQLPassword.PasswordCaption = "Enter Password"
        Me.txtMySQLPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtMySQLPassword.SaveOnPressEnter = False
        Me.txtMySQLPassword.SearchAutoComplete = ""
        Me.txtMySQLPassword.SearchAutoCompleteAllow = False
        Me.txtMySQLPassword.Size = New System.Drawing.Size(137, 23)
        Me.txtMySQLPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtMySQLPassword.SQLStore = ""
        Me.txtMySQLPassword.SQLTag = ""
        Me.txtMySQLPassword.TabIndex = 1
        Me.txtMySQLPassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtMySQLPassword.ToolTipBallon = True
        Me.txtMySQLPassword.ToolTipValue = ""
        Me.txtMySQLPassword.UndoCurrencyFormat = False
        Me.txtMySQLPassword.UseEnterKey4Tab = True
        Me.txtMySQLPassword.UsernameCaption = "Enter Username"
        Me.txtMySQLPassword.ValueErrorMsg = ""
        Me.txtMySQLPassword.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(36, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(98, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Select DB Type"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboDBType
        '
        Me.cboDBType.AllowCaption = False
        Me.cboDBType.Authenticate = False
        Me.cboDBType.AuthenticateMsg = "Required data have not being entered"
        Me.cboDBType.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboDBType.BackColorLostFocused = System.Drawing.Color.White
        Me.cboDBType.BaseField = ""
        Me.cboDBType.BaseSQL4Unique = ""
        Me.cboDBType.BaseSQL4UniqueRestricted = ""
        Me.cboDBType.BaseSQL4UniqueTabbed = False
        Me.cboDBType.CaptionMsg = ""
        Me.cboDBType.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboDBType.ClearItemList = False
        Me.cboDBType.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Ordinary_ComboBox
        Me.cboDBType.CommandText = Nothing
        Me.cboDBType.ControlObjectDisplayCaption = Nothing
        Me.cboDBType.EnableEnterSearch = False
        Me.cboDBType.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboDBType.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cboDBType.FormattingEnabled = True
        Me.cboDBType.GrdView = Nothing
        Me.cboDBType.HideAsscoiatedControl = True
        Me.cboDBType.HoverControl = Nothing
        Me.cboDBType.HoverMessage = ""
        Me.cboDBType.HoverMessageLeave = ""
        Me.cboDBType.Items.AddRange(New Object() {"ODBC 3.5", "ODBC 5.5", "DSN", "MSSQL", "Oracle", "ACCESS", "XML"})
        Me.cboDBType.Location = New System.Drawing.Point(35, 156)
        Me.cboDBType.Max_Number = 2147483647
        Me.cboDBType.Name = "cboDBType"
        Me.cboDBType.NoClearStatus = False
        Me.cboDBType.Number_Step = 1
        Me.cboDBType.PopulateControl = Nothing
        Me.cboDBType.PopulateControlx = Nothing
        Me.cboDBType.PopulateGridOnClick = False
        Me.cboDBType.RefreshAfterSave = False
        Me.cboDBType.RefreshAfterUpdate = False
        Me.cboDBType.SaveOnPressEnter = False
        Me.cboDBType.SelectOnly = True
        Me.cboDBType.SelectOnlyColor = System.Drawing.Color.WhiteSmoke
        Me.cboDBType.Size = New System.Drawing.Size(137, 22)
        Me.cboDBType.SQLTag = ""
        Me.cboDBType.TabIndex = 7
        Me.cboDBType.ToolTipBallon = True
        Me.cboDBType.ToolTipValue = ""
        Me.cboDBType.UseEnterKey4Tab = False
        Me.cboDBType.UseFirstAssociatedControl = False
        Me.cboDBType.ValueErrorMsg = ""
        Me.cboDBType.ValueIsUnique = False
        '
        'X_Tune_MobileOffice_To_MySQL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BookmarkLink = "tune2mysqlserver"
        Me.ClientSize = New System.Drawing.Size(315, 292)
        Me.Controls.Add(Me.cboDBType)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtMySQLPassword)
        Me.Controls.Add(Me.txtMySQLUsername)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnTune)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 21)
        Me.MinimizeBox = False
        Me.Name = "X_Tune_MobileOffice_To_MySQL"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tune Mobile Office To MySQL"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTune As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnClose As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtMySQLUsername As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents txtMySQLPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboDBType As SMS_Blast_Tool_8._0.NorvinixComboBox
End Class
