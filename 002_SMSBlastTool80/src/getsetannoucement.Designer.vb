<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class getsetannoucement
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(getsetannoucement))
        Me.txtAnnouce = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.btnEdit = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnSave = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblsmsbase = New System.Windows.Forms.Label
        Me.chkStatus = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.SuspendLayout()
        '
        'txtAnnouce
        '
        Me.txtAnnouce.AllowCaption = False
        Me.txtAnnouce.AllowFormating = False
        Me.txtAnnouce.Authenticate = False
        Me.txtAnnouce.AuthenticateMsg = "Required data have not being entered"
        Me.txtAnnouce.AutoSeachSeperator = "///???\\\"
        Me.txtAnnouce.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtAnnouce.BackColorLostFocus = System.Drawing.Color.White
        Me.txtAnnouce.BaseField = ""
        Me.txtAnnouce.BaseSQL4Unique = ""
        Me.txtAnnouce.BaseSQL4UniqueRestricted = ""
        Me.txtAnnouce.BaseSQL4UniqueTabbed = False
        Me.txtAnnouce.CaptionMsg = ""
        Me.txtAnnouce.Control2Change = Nothing
        Me.txtAnnouce.ControlObjectDisplayCaption = Nothing
        Me.txtAnnouce.ConvertToDisplayWord = Nothing
        Me.txtAnnouce.Currency = ""
        Me.txtAnnouce.DecryptPassword = False
        Me.txtAnnouce.dotSide = ""
        Me.txtAnnouce.EnableEnterSearch = False
        Me.txtAnnouce.EncryptPassword = False
        Me.txtAnnouce.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtAnnouce.FontOnNone = Nothing
        Me.txtAnnouce.FontOnPassword = Nothing
        Me.txtAnnouce.FontOnUsername = Nothing
        Me.txtAnnouce.FormatString = "{0:N}"
        Me.txtAnnouce.GrdView = Nothing
        Me.txtAnnouce.HoldingFilePath = False
        Me.txtAnnouce.HoverControl = Nothing
        Me.txtAnnouce.HoverMessage = ""
        Me.txtAnnouce.HoverMessageLeave = ""
        Me.txtAnnouce.Location = New System.Drawing.Point(1, 2)
        Me.txtAnnouce.Multiline = True
        Me.txtAnnouce.Name = "txtAnnouce"
        Me.txtAnnouce.NoClearStatus = False
        Me.txtAnnouce.PasswordCaption = "Enter Password"
        Me.txtAnnouce.SaveOnPressEnter = False
        Me.txtAnnouce.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAnnouce.SearchAutoComplete = ""
        Me.txtAnnouce.SearchAutoCompleteAllow = False
        Me.txtAnnouce.Size = New System.Drawing.Size(480, 235)
        Me.txtAnnouce.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtAnnouce.SQLStore = ""
        Me.txtAnnouce.SQLTag = ""
        Me.txtAnnouce.TabIndex = 0
        Me.txtAnnouce.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtAnnouce.ToolTipBallon = True
        Me.txtAnnouce.ToolTipValue = ""
        Me.txtAnnouce.UndoCurrencyFormat = False
        Me.txtAnnouce.UseEnterKey4Tab = False
        Me.txtAnnouce.UsernameCaption = "Enter Username"
        Me.txtAnnouce.ValueErrorMsg = ""
        Me.txtAnnouce.ValueIsUnique = False
        '
        'btnEdit
        '
        Me.btnEdit.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnEdit.AutoNumberGrid = True
        Me.btnEdit.BackgroundImage = CType(resources.GetObject("btnEdit.BackgroundImage"), System.Drawing.Image)
        Me.btnEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEdit.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnEdit.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnEdit.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnEdit.CanGenerate = False
        Me.btnEdit.ClearAfterSaving = True
        Me.btnEdit.CommandText = ""
        Me.btnEdit.ControlCaption = "&Save Record"
        Me.btnEdit.DeleteSQL = ""
        Me.btnEdit.DeleteSQLClauseControl = Nothing
        Me.btnEdit.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnEdit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.White
        Me.btnEdit.frmContainingFunction = Nothing
        Me.btnEdit.GenSQLUsingTable = ""
        Me.btnEdit.GrdView = Nothing
        Me.btnEdit.HistoryBook = ""
        Me.btnEdit.HoverControl = Nothing
        Me.btnEdit.HoverImage = Nothing
        Me.btnEdit.HoverMessage = "Hit To Delete Record"
        Me.btnEdit.HoverMessageLeave = ""
        Me.btnEdit.InsertOrUpdate = True
        Me.btnEdit.LeaveImage = Nothing
        Me.btnEdit.Location = New System.Drawing.Point(1, 250)
        Me.btnEdit.Method2InvokeAfterDelete = ""
        Me.btnEdit.Method2InvokeAfterInsert = "Print_Report"
        Me.btnEdit.Method2InvokeAfterUpdate = ""
        Me.btnEdit.Method2InvokeOnDelete = ""
        Me.btnEdit.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnEdit.Method2InvokeOnUpdate = ""
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.ProcessStatus = ""
        Me.btnEdit.ReLoadData = True
        Me.btnEdit.SetButton2Standard = True
        Me.btnEdit.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnEdit.ShowGridFillStatus = False
        Me.btnEdit.Size = New System.Drawing.Size(74, 44)
        Me.btnEdit.SQL4DataManipulation = Nothing
        Me.btnEdit.TabIndex = 1
        Me.btnEdit.TableName = ""
        Me.btnEdit.TestB4InsertSQL = False
        Me.btnEdit.Text = "Retrieve"
        Me.btnEdit.ToolTipBallon = True
        Me.btnEdit.ToolTipValue = ""
        Me.btnEdit.UpdateCaption = "&Update Record"
        Me.btnEdit.UserWhereClauseFromGrid4Delete = False
        Me.btnEdit.UseVisualStyleBackColor = True
        Me.btnEdit.WhereClause4Update = ""
        '
        'btnSave
        '
        Me.btnSave.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSave.AutoNumberGrid = True
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSave.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSave.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnSave.CanGenerate = False
        Me.btnSave.ClearAfterSaving = True
        Me.btnSave.CommandText = ""
        Me.btnSave.ControlCaption = "&Save Record"
        Me.btnSave.DeleteSQL = ""
        Me.btnSave.DeleteSQLClauseControl = Nothing
        Me.btnSave.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.frmContainingFunction = Nothing
        Me.btnSave.GenSQLUsingTable = ""
        Me.btnSave.GrdView = Nothing
        Me.btnSave.HistoryBook = ""
        Me.btnSave.HoverControl = Nothing
        Me.btnSave.HoverImage = Nothing
        Me.btnSave.HoverMessage = "Hit To Delete Record"
        Me.btnSave.HoverMessageLeave = ""
        Me.btnSave.InsertOrUpdate = True
        Me.btnSave.LeaveImage = Nothing
        Me.btnSave.Location = New System.Drawing.Point(407, 250)
        Me.btnSave.Method2InvokeAfterDelete = ""
        Me.btnSave.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSave.Method2InvokeAfterUpdate = ""
        Me.btnSave.Method2InvokeOnDelete = ""
        Me.btnSave.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSave.Method2InvokeOnUpdate = ""
        Me.btnSave.Name = "btnSave"
        Me.btnSave.ProcessStatus = ""
        Me.btnSave.ReLoadData = True
        Me.btnSave.SetButton2Standard = True
        Me.btnSave.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSave.ShowGridFillStatus = False
        Me.btnSave.Size = New System.Drawing.Size(74, 44)
        Me.btnSave.SQL4DataManipulation = Nothing
        Me.btnSave.TabIndex = 2
        Me.btnSave.TableName = ""
        Me.btnSave.TestB4InsertSQL = False
        Me.btnSave.Text = "Upload"
        Me.btnSave.ToolTipBallon = True
        Me.btnSave.ToolTipValue = ""
        Me.btnSave.UpdateCaption = "&Update Record"
        Me.btnSave.UserWhereClauseFromGrid4Delete = False
        Me.btnSave.UseVisualStyleBackColor = True
        Me.btnSave.WhereClause4Update = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(91, 255)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "SMS Base:"
        '
        'lblsmsbase
        '
        Me.lblsmsbase.AutoSize = True
        Me.lblsmsbase.BackColor = System.Drawing.Color.Transparent
        Me.lblsmsbase.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsmsbase.Location = New System.Drawing.Point(172, 250)
        Me.lblsmsbase.Name = "lblsmsbase"
        Me.lblsmsbase.Size = New System.Drawing.Size(21, 19)
        Me.lblsmsbase.TabIndex = 3
        Me.lblsmsbase.Text = "::"
        '
        'chkStatus
        '
        Me.chkStatus.ActionControl = Nothing
        Me.chkStatus.ActionControl1 = Nothing
        Me.chkStatus.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkStatus.AutoSize = True
        Me.chkStatus.BackColor = System.Drawing.Color.Transparent
        Me.chkStatus.CheckedLabel = ""
        Me.chkStatus.Control2Enable1 = Nothing
        Me.chkStatus.Control2Enable2 = Nothing
        Me.chkStatus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStatus.ForRadionNCheckBox = False
        Me.chkStatus.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkStatus.HoverControl = Nothing
        Me.chkStatus.HoverMessage = ""
        Me.chkStatus.HoverMessageLeave = ""
        Me.chkStatus.Location = New System.Drawing.Point(252, 250)
        Me.chkStatus.Name = "chkStatus"
        Me.chkStatus.NoClearStatus = False
        Me.chkStatus.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkStatus.SetOnCheckedControl1 = Nothing
        Me.chkStatus.SetOnCheckedControl2 = Nothing
        Me.chkStatus.SetOnCheckedTextValue = ""
        Me.chkStatus.SetOnUnCheckedControl1 = Nothing
        Me.chkStatus.SetOnUnCheckedControl2 = Nothing
        Me.chkStatus.SetOnUnCheckedTextValue = ""
        Me.chkStatus.Size = New System.Drawing.Size(132, 20)
        Me.chkStatus.TabIndex = 4
        Me.chkStatus.Text = "Company Is Active"
        Me.chkStatus.ToolTipBallon = True
        Me.chkStatus.ToolTipValue = ""
        Me.chkStatus.UnCheckedLabel = ""
        Me.chkStatus.UseEnterKey4Tab = False
        Me.chkStatus.UseVisualStyleBackColor = True
        '
        'getsetannoucement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 306)
        Me.Controls.Add(Me.chkStatus)
        Me.Controls.Add(Me.lblsmsbase)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.txtAnnouce)
        Me.Name = "getsetannoucement"
        Me.Text = "Edit Annoucement"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtAnnouce As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents btnEdit As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSave As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblsmsbase As System.Windows.Forms.Label
    Friend WithEvents chkStatus As SMS_Blast_Tool_8._0.NorvinixCheckBox
End Class
