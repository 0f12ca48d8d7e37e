<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VersionConverter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VersionConverter))
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPassword = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnUpload = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnDataConversion = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(133, 14)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Existing Web Password"
        '
        'txtPassword
        '
        Me.txtPassword.AllowCaption = False
        Me.txtPassword.AllowFormating = False
        Me.txtPassword.Authenticate = False
        Me.txtPassword.AuthenticateMsg = "Required data have not being entered"
        Me.txtPassword.AutoSeachSeperator = "///???\\\"
        Me.txtPassword.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtPassword.BackColorLostFocus = System.Drawing.Color.White
        Me.txtPassword.BaseField = ""
        Me.txtPassword.BaseSQL4Unique = ""
        Me.txtPassword.BaseSQL4UniqueRestricted = ""
        Me.txtPassword.BaseSQL4UniqueTabbed = False
        Me.txtPassword.CaptionMsg = ""
        Me.txtPassword.Control2Change = Nothing
        Me.txtPassword.ControlObjectDisplayCaption = Nothing
        Me.txtPassword.ConvertToDisplayWord = Nothing
        Me.txtPassword.Currency = ""
        Me.txtPassword.DecryptPassword = False
        Me.txtPassword.dotSide = ""
        Me.txtPassword.EnableEnterSearch = False
        Me.txtPassword.EncryptPassword = False
        Me.txtPassword.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtPassword.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.FontOnPassword = Nothing
        Me.txtPassword.FontOnUsername = Nothing
        Me.txtPassword.FormatString = "{0:N}"
        Me.txtPassword.GrdView = Nothing
        Me.txtPassword.HoldingFilePath = False
        Me.txtPassword.HoverControl = Nothing
        Me.txtPassword.HoverMessage = ""
        Me.txtPassword.HoverMessageLeave = ""
        Me.txtPassword.Location = New System.Drawing.Point(157, 57)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.NoClearStatus = False
        Me.txtPassword.PasswordCaption = "Enter Password"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.SaveOnPressEnter = False
        Me.txtPassword.SearchAutoComplete = ""
        Me.txtPassword.SearchAutoCompleteAllow = False
        Me.txtPassword.Size = New System.Drawing.Size(197, 23)
        Me.txtPassword.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtPassword.SQLStore = ""
        Me.txtPassword.SQLTag = ""
        Me.txtPassword.TabIndex = 35
        Me.txtPassword.Tag = "password"
        Me.txtPassword.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtPassword.ToolTipBallon = True
        Me.txtPassword.ToolTipValue = ""
        Me.txtPassword.UndoCurrencyFormat = False
        Me.txtPassword.UseEnterKey4Tab = False
        Me.txtPassword.UsernameCaption = "Enter Username"
        Me.txtPassword.ValueErrorMsg = ""
        Me.txtPassword.ValueIsUnique = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 14)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Existing Web Username"
        '
        'txtUsername
        '
        Me.txtUsername.AllowCaption = False
        Me.txtUsername.AllowFormating = False
        Me.txtUsername.Authenticate = False
        Me.txtUsername.AuthenticateMsg = "Required data have not being entered"
        Me.txtUsername.AutoSeachSeperator = "///???\\\"
        Me.txtUsername.BackColorGotFocus = System.Drawing.Color.LemonChiffon
        Me.txtUsername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUsername.BaseField = ""
        Me.txtUsername.BaseSQL4Unique = ""
        Me.txtUsername.BaseSQL4UniqueRestricted = ""
        Me.txtUsername.BaseSQL4UniqueTabbed = False
        Me.txtUsername.CaptionMsg = ""
        Me.txtUsername.Control2Change = Nothing
        Me.txtUsername.ControlObjectDisplayCaption = Nothing
        Me.txtUsername.ConvertToDisplayWord = Nothing
        Me.txtUsername.Currency = ""
        Me.txtUsername.DecryptPassword = False
        Me.txtUsername.dotSide = ""
        Me.txtUsername.EnableEnterSearch = False
        Me.txtUsername.EncryptPassword = False
        Me.txtUsername.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtUsername.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnNone = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnPassword = Nothing
        Me.txtUsername.FontOnUsername = Nothing
        Me.txtUsername.FormatString = "{0:N}"
        Me.txtUsername.GrdView = Nothing
        Me.txtUsername.HoldingFilePath = False
        Me.txtUsername.HoverControl = Nothing
        Me.txtUsername.HoverMessage = ""
        Me.txtUsername.HoverMessageLeave = ""
        Me.txtUsername.Location = New System.Drawing.Point(157, 24)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.NoClearStatus = False
        Me.txtUsername.PasswordCaption = "Enter Password"
        Me.txtUsername.SaveOnPressEnter = False
        Me.txtUsername.SearchAutoComplete = ""
        Me.txtUsername.SearchAutoCompleteAllow = False
        Me.txtUsername.Size = New System.Drawing.Size(197, 23)
        Me.txtUsername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUsername.SQLStore = ""
        Me.txtUsername.SQLTag = ""
        Me.txtUsername.TabIndex = 34
        Me.txtUsername.Tag = "username"
        Me.txtUsername.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtUsername.ToolTipBallon = True
        Me.txtUsername.ToolTipValue = ""
        Me.txtUsername.UndoCurrencyFormat = False
        Me.txtUsername.UseEnterKey4Tab = False
        Me.txtUsername.UsernameCaption = "Enter Username"
        Me.txtUsername.ValueErrorMsg = ""
        Me.txtUsername.ValueIsUnique = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btnUpload)
        Me.GroupBox1.Controls.Add(Me.txtPassword)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtUsername)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(700, 90)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Move Your Account From .net to .com"
        '
        'btnUpload
        '
        Me.btnUpload.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnUpload.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnUpload.AutoNumberGrid = True
        Me.btnUpload.BackColor = System.Drawing.Color.White
        Me.btnUpload.BackgroundImage = CType(resources.GetObject("btnUpload.BackgroundImage"), System.Drawing.Image)
        Me.btnUpload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUpload.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnUpload.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnUpload.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnUpload.CanGenerate = False
        Me.btnUpload.ClearAfterSaving = True
        Me.btnUpload.CommandText = ""
        Me.btnUpload.ControlCaption = ""
        Me.btnUpload.DeleteSQL = ""
        Me.btnUpload.DeleteSQLClauseControl = Nothing
        Me.btnUpload.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnUpload.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpload.ForeColor = System.Drawing.Color.White
        Me.btnUpload.frmContainingFunction = Nothing
        Me.btnUpload.GenSQLUsingTable = ""
        Me.btnUpload.GrdView = Nothing
        Me.btnUpload.HistoryBook = ""
        Me.btnUpload.HoverControl = Nothing
        Me.btnUpload.HoverImage = Nothing
        Me.btnUpload.HoverMessage = "Hit To Save/Update Record"
        Me.btnUpload.HoverMessageLeave = ""
        Me.btnUpload.InsertOrUpdate = False
        Me.btnUpload.LeaveImage = Nothing
        Me.btnUpload.Location = New System.Drawing.Point(360, 22)
        Me.btnUpload.Method2InvokeAfterDelete = ""
        Me.btnUpload.Method2InvokeAfterInsert = "Print_Report"
        Me.btnUpload.Method2InvokeAfterUpdate = ""
        Me.btnUpload.Method2InvokeOnDelete = ""
        Me.btnUpload.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnUpload.Method2InvokeOnUpdate = ""
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.ProcessStatus = ""
        Me.btnUpload.ReLoadData = True
        Me.btnUpload.SetButton2Standard = True
        Me.btnUpload.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnUpload.ShowGridFillStatus = False
        Me.btnUpload.Size = New System.Drawing.Size(334, 60)
        Me.btnUpload.SQL4DataManipulation = Nothing
        Me.btnUpload.TabIndex = 39
        Me.btnUpload.TableName = ""
        Me.btnUpload.TestB4InsertSQL = False
        Me.btnUpload.Text = "&Move Your Account Details Of Version 5,6 To 7"
        Me.btnUpload.ToolTipBallon = True
        Me.btnUpload.ToolTipValue = ""
        Me.btnUpload.UpdateCaption = "&Update Record"
        Me.btnUpload.UserWhereClauseFromGrid4Delete = False
        Me.btnUpload.UseVisualStyleBackColor = False
        Me.btnUpload.WhereClause4Update = ""
        '
        'btnDataConversion
        '
        Me.btnDataConversion.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDataConversion.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnDataConversion.AutoNumberGrid = True
        Me.btnDataConversion.BackColor = System.Drawing.Color.White
        Me.btnDataConversion.BackgroundImage = CType(resources.GetObject("btnDataConversion.BackgroundImage"), System.Drawing.Image)
        Me.btnDataConversion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDataConversion.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnDataConversion.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnDataConversion.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnDataConversion.CanGenerate = False
        Me.btnDataConversion.ClearAfterSaving = True
        Me.btnDataConversion.CommandText = ""
        Me.btnDataConversion.ControlCaption = ""
        Me.btnDataConversion.DeleteSQL = ""
        Me.btnDataConversion.DeleteSQLClauseControl = Nothing
        Me.btnDataConversion.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnDataConversion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDataConversion.ForeColor = System.Drawing.Color.White
        Me.btnDataConversion.frmContainingFunction = Nothing
        Me.btnDataConversion.GenSQLUsingTable = ""
        Me.btnDataConversion.GrdView = Nothing
        Me.btnDataConversion.HistoryBook = ""
        Me.btnDataConversion.HoverControl = Nothing
        Me.btnDataConversion.HoverImage = Nothing
        Me.btnDataConversion.HoverMessage = "Hit To Save/Update Record"
        Me.btnDataConversion.HoverMessageLeave = ""
        Me.btnDataConversion.InsertOrUpdate = False
        Me.btnDataConversion.LeaveImage = Nothing
        Me.btnDataConversion.Location = New System.Drawing.Point(12, 121)
        Me.btnDataConversion.Method2InvokeAfterDelete = ""
        Me.btnDataConversion.Method2InvokeAfterInsert = "Print_Report"
        Me.btnDataConversion.Method2InvokeAfterUpdate = ""
        Me.btnDataConversion.Method2InvokeOnDelete = ""
        Me.btnDataConversion.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnDataConversion.Method2InvokeOnUpdate = ""
        Me.btnDataConversion.Name = "btnDataConversion"
        Me.btnDataConversion.ProcessStatus = ""
        Me.btnDataConversion.ReLoadData = True
        Me.btnDataConversion.SetButton2Standard = True
        Me.btnDataConversion.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnDataConversion.ShowGridFillStatus = False
        Me.btnDataConversion.Size = New System.Drawing.Size(700, 50)
        Me.btnDataConversion.SQL4DataManipulation = Nothing
        Me.btnDataConversion.TabIndex = 39
        Me.btnDataConversion.TableName = ""
        Me.btnDataConversion.TestB4InsertSQL = False
        Me.btnDataConversion.Text = "&Automatically Copy Contents of SMS Blast 5,6 Logs To X SMS Blast Version 7"
        Me.btnDataConversion.ToolTipBallon = True
        Me.btnDataConversion.ToolTipValue = ""
        Me.btnDataConversion.UpdateCaption = "&Update Record"
        Me.btnDataConversion.UserWhereClauseFromGrid4Delete = False
        Me.btnDataConversion.UseVisualStyleBackColor = False
        Me.btnDataConversion.WhereClause4Update = ""
        '
        'VersionConverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 181)
        Me.Controls.Add(Me.btnDataConversion)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "VersionConverter"
        Me.Text = "Version Converter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUsername As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnUpload As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnDataConversion As SMS_Blast_Tool_8._0.NorvinixButton
End Class
