<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ServerConnection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ServerConnection))
        Me.btnBackup = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtServerName = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixLabel1 = New SMS_Blast_Tool_8._0.NorvinixLabel
        Me.NorvinixButton4 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.SuspendLayout()
        '
        'btnBackup
        '
        Me.btnBackup.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBackup.AutoNumberGrid = True
        Me.btnBackup.BackColor = System.Drawing.Color.White
        Me.btnBackup.BackgroundImage = CType(resources.GetObject("btnBackup.BackgroundImage"), System.Drawing.Image)
        Me.btnBackup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackup.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnBackup.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBackup.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnBackup.CanGenerate = False
        Me.btnBackup.ClearAfterSaving = True
        Me.btnBackup.CommandText = ""
        Me.btnBackup.ControlCaption = "&Save Record"
        Me.btnBackup.DeleteSQL = ""
        Me.btnBackup.DeleteSQLClauseControl = Nothing
        Me.btnBackup.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnBackup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackup.ForeColor = System.Drawing.Color.White
        Me.btnBackup.frmContainingFunction = Nothing
        Me.btnBackup.GenSQLUsingTable = ""
        Me.btnBackup.GrdView = Nothing
        Me.btnBackup.HistoryBook = ""
        Me.btnBackup.HoverControl = Nothing
        Me.btnBackup.HoverImage = Nothing
        Me.btnBackup.HoverMessage = "Hit To Save/Update Record"
        Me.btnBackup.HoverMessageLeave = ""
        Me.btnBackup.InsertOrUpdate = False
        Me.btnBackup.LeaveImage = Nothing
        Me.btnBackup.Location = New System.Drawing.Point(12, 93)
        Me.btnBackup.Method2InvokeAfterDelete = ""
        Me.btnBackup.Method2InvokeAfterInsert = "Print_Report"
        Me.btnBackup.Method2InvokeAfterUpdate = ""
        Me.btnBackup.Method2InvokeOnDelete = ""
        Me.btnBackup.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnBackup.Method2InvokeOnUpdate = ""
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.ProcessStatus = ""
        Me.btnBackup.ReLoadData = True
        Me.btnBackup.SetButton2Standard = True
        Me.btnBackup.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.ButtonUsingBAckground
        Me.btnBackup.ShowGridFillStatus = False
        Me.btnBackup.Size = New System.Drawing.Size(173, 26)
        Me.btnBackup.SQL4DataManipulation = Nothing
        Me.btnBackup.TabIndex = 4
        Me.btnBackup.TableName = ""
        Me.btnBackup.TestB4InsertSQL = False
        Me.btnBackup.Text = "&Connect To Server!"
        Me.btnBackup.ToolTipBallon = True
        Me.btnBackup.ToolTipValue = ""
        Me.btnBackup.UpdateCaption = "&Update Record"
        Me.btnBackup.UserWhereClauseFromGrid4Delete = False
        Me.btnBackup.UseVisualStyleBackColor = False
        Me.btnBackup.WhereClause4Update = ""
        '
        'txtServerName
        '
        Me.txtServerName.AllowCaption = False
        Me.txtServerName.AllowFormating = False
        Me.txtServerName.Authenticate = False
        Me.txtServerName.AuthenticateMsg = "Required data have not being entered"
        Me.txtServerName.AutoSeachSeperator = "///???\\\"
        Me.txtServerName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtServerName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtServerName.BaseField = ""
        Me.txtServerName.BaseSQL4Unique = ""
        Me.txtServerName.BaseSQL4UniqueRestricted = ""
        Me.txtServerName.BaseSQL4UniqueTabbed = False
        Me.txtServerName.CaptionMsg = ""
        Me.txtServerName.Control2Change = Nothing
        Me.txtServerName.ControlObjectDisplayCaption = Nothing
        Me.txtServerName.ConvertToDisplayWord = Nothing
        Me.txtServerName.Currency = ""
        Me.txtServerName.DecryptPassword = False
        Me.txtServerName.dotSide = ""
        Me.txtServerName.EnableEnterSearch = False
        Me.txtServerName.EncryptPassword = False
        Me.txtServerName.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtServerName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServerName.FontOnNone = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServerName.FontOnPassword = Nothing
        Me.txtServerName.FontOnUsername = Nothing
        Me.txtServerName.FormatString = "{0:N}"
        Me.txtServerName.GrdView = Nothing
        Me.txtServerName.HoldingFilePath = False
        Me.txtServerName.HoverControl = Nothing
        Me.txtServerName.HoverMessage = ""
        Me.txtServerName.HoverMessageLeave = ""
        Me.txtServerName.Location = New System.Drawing.Point(19, 41)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.NoClearStatus = False
        Me.txtServerName.PasswordCaption = "Enter Password"
        Me.txtServerName.SaveOnPressEnter = False
        Me.txtServerName.SearchAutoComplete = ""
        Me.txtServerName.SearchAutoCompleteAllow = False
        Me.txtServerName.Size = New System.Drawing.Size(269, 27)
        Me.txtServerName.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtServerName.SQLStore = ""
        Me.txtServerName.SQLTag = ""
        Me.txtServerName.TabIndex = 5
        Me.txtServerName.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtServerName.ToolTipBallon = True
        Me.txtServerName.ToolTipValue = ""
        Me.txtServerName.UndoCurrencyFormat = False
        Me.txtServerName.UseEnterKey4Tab = False
        Me.txtServerName.UsernameCaption = "Enter Username"
        Me.txtServerName.ValueErrorMsg = ""
        Me.txtServerName.ValueIsUnique = False
        '
        'NorvinixLabel1
        '
        Me.NorvinixLabel1.AutoSize = True
        Me.NorvinixLabel1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.NorvinixLabel1.Interval = 100
        Me.NorvinixLabel1.LabelString = "To edit record;double click the grid,make changes & hit update button"
        Me.NorvinixLabel1.LabelType = SMS_Blast_Tool_8._0.NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel1.Location = New System.Drawing.Point(45, 20)
        Me.NorvinixLabel1.MotionDirection = SMS_Blast_Tool_8._0.NorvinixLabel.MotionDirectionType.RightDirection
        Me.NorvinixLabel1.MotionSpeed = 1
        Me.NorvinixLabel1.Name = "NorvinixLabel1"
        Me.NorvinixLabel1.Size = New System.Drawing.Size(219, 16)
        Me.NorvinixLabel1.StartLabelMotion = False
        Me.NorvinixLabel1.TabIndex = 6
        Me.NorvinixLabel1.Text = "Enter Your Remote Server Name"
        Me.NorvinixLabel1.ToolTipBallon = True
        Me.NorvinixLabel1.ToolTipValue = ""
        '
        'NorvinixButton4
        '
        Me.NorvinixButton4.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton4.AutoNumberGrid = True
        Me.NorvinixButton4.BackColor = System.Drawing.Color.White
        Me.NorvinixButton4.BackgroundImage = CType(resources.GetObject("NorvinixButton4.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton4.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton4.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton4.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton4.CanGenerate = False
        Me.NorvinixButton4.ClearAfterSaving = True
        Me.NorvinixButton4.CommandText = ""
        Me.NorvinixButton4.ControlCaption = "&Save Record"
        Me.NorvinixButton4.DeleteSQL = ""
        Me.NorvinixButton4.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton4.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton4.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton4.frm = Me
        Me.NorvinixButton4.frmContainingFunction = Nothing
        Me.NorvinixButton4.GenSQLUsingTable = ""
        Me.NorvinixButton4.GrdView = Nothing
        Me.NorvinixButton4.HistoryBook = ""
        Me.NorvinixButton4.HoverControl = Nothing
        Me.NorvinixButton4.HoverImage = Nothing
        Me.NorvinixButton4.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton4.HoverMessageLeave = ""
        Me.NorvinixButton4.InsertOrUpdate = False
        Me.NorvinixButton4.LeaveImage = Nothing
        Me.NorvinixButton4.Location = New System.Drawing.Point(191, 93)
        Me.NorvinixButton4.Method2InvokeAfterDelete = ""
        Me.NorvinixButton4.Method2InvokeAfterInsert = "Print_Report"
        Me.NorvinixButton4.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton4.Method2InvokeOnDelete = ""
        Me.NorvinixButton4.Method2InvokeOnInsert = "Perform_Generate"
        Me.NorvinixButton4.Method2InvokeOnUpdate = ""
        Me.NorvinixButton4.Name = "NorvinixButton4"
        Me.NorvinixButton4.ProcessStatus = ""
        Me.NorvinixButton4.ReLoadData = True
        Me.NorvinixButton4.SetButton2Standard = True
        Me.NorvinixButton4.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton4.ShowGridFillStatus = False
        Me.NorvinixButton4.Size = New System.Drawing.Size(97, 26)
        Me.NorvinixButton4.SQL4DataManipulation = Nothing
        Me.NorvinixButton4.TabIndex = 8
        Me.NorvinixButton4.TableName = ""
        Me.NorvinixButton4.TestB4InsertSQL = False
        Me.NorvinixButton4.Text = "C&lose"
        Me.NorvinixButton4.ToolTipBallon = True
        Me.NorvinixButton4.ToolTipValue = ""
        Me.NorvinixButton4.UpdateCaption = "&Update Record"
        Me.NorvinixButton4.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton4.UseVisualStyleBackColor = False
        Me.NorvinixButton4.WhereClause4Update = ""
        '
        'ServerConnection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.BookmarkLink = "remoteserverconnetion"
        Me.ClientSize = New System.Drawing.Size(302, 131)
        Me.Controls.Add(Me.NorvinixButton4)
        Me.Controls.Add(Me.NorvinixLabel1)
        Me.Controls.Add(Me.txtServerName)
        Me.Controls.Add(Me.btnBackup)
        Me.Name = "ServerConnection"
        Me.Text = "Remote Server Connection"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBackup As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtServerName As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents NorvinixLabel1 As SMS_Blast_Tool_8._0.NorvinixLabel
    Friend WithEvents NorvinixButton4 As SMS_Blast_Tool_8._0.NorvinixButton
End Class
