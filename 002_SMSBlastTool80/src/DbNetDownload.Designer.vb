<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DbNetDownload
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DbNetDownload))
        Me.btnDownload = New NorvinixButton
        Me.NorvinixButton1 = New NorvinixButton
        Me.chkContinue = New NorvinixCheckBox
        Me.txtDSpeed = New NorvinixTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnDownload
        '
        Me.btnDownload.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnDownload.AutoNumberGrid = True
        Me.btnDownload.BackgroundImage = CType(resources.GetObject("btnDownload.BackgroundImage"), System.Drawing.Image)
        Me.btnDownload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDownload.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnDownload.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnDownload.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnDownload.CanGenerate = False
        Me.btnDownload.ClearAfterSaving = True
        Me.btnDownload.CommandText = ""
        Me.btnDownload.ControlCaption = "&Save Record"
        Me.btnDownload.DeleteSQL = ""
        Me.btnDownload.DeleteSQLClauseControl = Nothing
        Me.btnDownload.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnDownload.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownload.ForeColor = System.Drawing.Color.White
        Me.btnDownload.frmContainingFunction = Nothing
        Me.btnDownload.GenSQLUsingTable = ""
        Me.btnDownload.GrdView = Nothing
        Me.btnDownload.HistoryBook = ""
        Me.btnDownload.HoverControl = Nothing
        Me.btnDownload.HoverImage = Nothing
        Me.btnDownload.HoverMessage = "Hit To Save/Update Record"
        Me.btnDownload.HoverMessageLeave = ""
        Me.btnDownload.InsertOrUpdate = False
        Me.btnDownload.LeaveImage = Nothing
        Me.btnDownload.Location = New System.Drawing.Point(254, 49)
        Me.btnDownload.Method2InvokeAfterDelete = ""
        Me.btnDownload.Method2InvokeAfterInsert = ""
        Me.btnDownload.Method2InvokeAfterUpdate = ""
        Me.btnDownload.Method2InvokeOnDelete = ""
        Me.btnDownload.Method2InvokeOnInsert = ""
        Me.btnDownload.Method2InvokeOnUpdate = ""
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.ProcessStatus = ""
        Me.btnDownload.ReLoadData = True
        Me.btnDownload.SetButton2Standard = True
        Me.btnDownload.SetCustomImage = NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnDownload.ShowGridFillStatus = False
        Me.btnDownload.Size = New System.Drawing.Size(134, 41)
        Me.btnDownload.SQL4DataManipulation = Nothing
        Me.btnDownload.TabIndex = 0
        Me.btnDownload.TableName = ""
        Me.btnDownload.TestB4InsertSQL = False
        Me.btnDownload.Text = "Download Now"
        Me.btnDownload.ToolTipBallon = True
        Me.btnDownload.ToolTipValue = ""
        Me.btnDownload.UpdateCaption = "&Update Record"
        Me.btnDownload.UserWhereClauseFromGrid4Delete = False
        Me.btnDownload.UseVisualStyleBackColor = True
        Me.btnDownload.WhereClause4Update = ""
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton1.AutoNumberGrid = True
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
        Me.NorvinixButton1.Location = New System.Drawing.Point(394, 48)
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
        Me.NorvinixButton1.SetCustomImage = NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(62, 41)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 2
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
        'chkContinue
        '
        Me.chkContinue.ActionControl = Nothing
        Me.chkContinue.ActionControl1 = Nothing
        Me.chkContinue.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkContinue.AutoSize = True
        Me.chkContinue.BackColor = System.Drawing.Color.Transparent
        Me.chkContinue.CheckedLabel = ""
        Me.chkContinue.Control2Enable1 = Nothing
        Me.chkContinue.Control2Enable2 = Nothing
        Me.chkContinue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkContinue.ForRadionNCheckBox = False
        Me.chkContinue.Hide_Show_Control = NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkContinue.HoverControl = Nothing
        Me.chkContinue.HoverMessage = ""
        Me.chkContinue.HoverMessageLeave = ""
        Me.chkContinue.Location = New System.Drawing.Point(12, 12)
        Me.chkContinue.Name = "chkContinue"
        Me.chkContinue.NoClearStatus = False
        Me.chkContinue.SetOnChecked = NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkContinue.SetOnCheckedControl1 = Nothing
        Me.chkContinue.SetOnCheckedControl2 = Nothing
        Me.chkContinue.SetOnCheckedTextValue = ""
        Me.chkContinue.SetOnUnCheckedControl1 = Nothing
        Me.chkContinue.SetOnUnCheckedControl2 = Nothing
        Me.chkContinue.SetOnUnCheckedTextValue = ""
        Me.chkContinue.Size = New System.Drawing.Size(440, 18)
        Me.chkContinue.TabIndex = 3
        Me.chkContinue.Text = "Previous Download Was Not Completed,Do You Want To Continue?"
        Me.chkContinue.ToolTipBallon = True
        Me.chkContinue.ToolTipValue = ""
        Me.chkContinue.UnCheckedLabel = ""
        Me.chkContinue.UseEnterKey4Tab = False
        Me.chkContinue.UseVisualStyleBackColor = True
        Me.chkContinue.Visible = False
        '
        'txtDSpeed
        '
        Me.txtDSpeed.AllowCaption = False
        Me.txtDSpeed.AllowFormating = False
        Me.txtDSpeed.Authenticate = False
        Me.txtDSpeed.AuthenticateMsg = "Required data have not being entered"
        Me.txtDSpeed.AutoSeachSeperator = "///???\\\"
        Me.txtDSpeed.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtDSpeed.BackColorLostFocus = System.Drawing.Color.White
        Me.txtDSpeed.BaseField = ""
        Me.txtDSpeed.BaseSQL4Unique = ""
        Me.txtDSpeed.BaseSQL4UniqueRestricted = ""
        Me.txtDSpeed.BaseSQL4UniqueTabbed = False
        Me.txtDSpeed.CaptionMsg = ""
        Me.txtDSpeed.Control2Change = Nothing
        Me.txtDSpeed.ControlObjectDisplayCaption = Nothing
        Me.txtDSpeed.ConvertToDisplayWord = Nothing
        Me.txtDSpeed.Currency = ""
        Me.txtDSpeed.DecryptPassword = False
        Me.txtDSpeed.dotSide = ""
        Me.txtDSpeed.EnableEnterSearch = False
        Me.txtDSpeed.EncryptPassword = False
        Me.txtDSpeed.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtDSpeed.FontOnNone = Nothing
        Me.txtDSpeed.FontOnPassword = Nothing
        Me.txtDSpeed.FontOnUsername = Nothing
        Me.txtDSpeed.FormatString = "{0:N}"
        Me.txtDSpeed.GrdView = Nothing
        Me.txtDSpeed.HoldingFilePath = False
        Me.txtDSpeed.HoverControl = Nothing
        Me.txtDSpeed.HoverMessage = ""
        Me.txtDSpeed.HoverMessageLeave = ""
        Me.txtDSpeed.Location = New System.Drawing.Point(148, 59)
        Me.txtDSpeed.Name = "txtDSpeed"
        Me.txtDSpeed.NoClearStatus = False
        Me.txtDSpeed.PasswordCaption = "Enter Password"
        Me.txtDSpeed.SaveOnPressEnter = False
        Me.txtDSpeed.SearchAutoComplete = ""
        Me.txtDSpeed.SearchAutoCompleteAllow = False
        Me.txtDSpeed.Size = New System.Drawing.Size(100, 21)
        Me.txtDSpeed.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtDSpeed.SQLStore = ""
        Me.txtDSpeed.SQLTag = ""
        Me.txtDSpeed.TabIndex = 4
        Me.txtDSpeed.Text = "80"
        Me.txtDSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtDSpeed.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtDSpeed.ToolTipBallon = True
        Me.txtDSpeed.ToolTipValue = ""
        Me.txtDSpeed.UndoCurrencyFormat = False
        Me.txtDSpeed.UseEnterKey4Tab = False
        Me.txtDSpeed.UsernameCaption = "Enter Username"
        Me.txtDSpeed.ValueErrorMsg = ""
        Me.txtDSpeed.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(13, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Enter Download Speed"
        '
        'DbNetDownload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "contactdownload"
        Me.ClientSize = New System.Drawing.Size(459, 98)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtDSpeed)
        Me.Controls.Add(Me.chkContinue)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.btnDownload)
        Me.Name = "DbNetDownload"
        Me.ShowNormalDisplay = True
        Me.Text = "Retrieve From Net Backup"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDownload As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents chkContinue As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDSpeed As SMS_Blast_Tool_8._0.NorvinixTextBox
End Class
