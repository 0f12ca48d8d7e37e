<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class resetpassword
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(resetpassword))
        Me.txtemail = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnresetPassword = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.SuspendLayout()
        '
        'txtemail
        '
        Me.txtemail.AllowCaption = False
        Me.txtemail.AllowFormating = False
        Me.txtemail.Authenticate = False
        Me.txtemail.AuthenticateMsg = "Required data have not being entered"
        Me.txtemail.AutoSeachSeperator = "///???\\\"
        Me.txtemail.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtemail.BackColorLostFocus = System.Drawing.Color.White
        Me.txtemail.BaseField = ""
        Me.txtemail.BaseSQL4Unique = ""
        Me.txtemail.BaseSQL4UniqueRestricted = ""
        Me.txtemail.BaseSQL4UniqueTabbed = False
        Me.txtemail.CaptionMsg = ""
        Me.txtemail.Control2Change = Nothing
        Me.txtemail.ControlObjectDisplayCaption = Nothing
        Me.txtemail.ConvertToDisplayWord = Nothing
        Me.txtemail.Currency = ""
        Me.txtemail.DecryptPassword = False
        Me.txtemail.dotSide = ""
        Me.txtemail.EnableEnterSearch = False
        Me.txtemail.EncryptPassword = False
        Me.txtemail.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtemail.FontOnNone = Nothing
        Me.txtemail.FontOnPassword = Nothing
        Me.txtemail.FontOnUsername = Nothing
        Me.txtemail.FormatString = "{0:N}"
        Me.txtemail.GrdView = Nothing
        Me.txtemail.HoldingFilePath = False
        Me.txtemail.HoverControl = Nothing
        Me.txtemail.HoverMessage = ""
        Me.txtemail.HoverMessageLeave = ""
        Me.txtemail.Location = New System.Drawing.Point(121, 14)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.NoClearStatus = False
        Me.txtemail.PasswordCaption = "Enter Password"
        Me.txtemail.SaveOnPressEnter = False
        Me.txtemail.SearchAutoComplete = ""
        Me.txtemail.SearchAutoCompleteAllow = False
        Me.txtemail.Size = New System.Drawing.Size(208, 21)
        Me.txtemail.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtemail.SQLStore = ""
        Me.txtemail.SQLTag = ""
        Me.txtemail.TabIndex = 0
        Me.txtemail.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtemail.ToolTipBallon = True
        Me.txtemail.ToolTipValue = ""
        Me.txtemail.UndoCurrencyFormat = False
        Me.txtemail.UseEnterKey4Tab = False
        Me.txtemail.UsernameCaption = "Enter Username"
        Me.txtemail.ValueErrorMsg = ""
        Me.txtemail.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Enter your email:"
        '
        'btnresetPassword
        '
        Me.btnresetPassword.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnresetPassword.AutoNumberGrid = True
        Me.btnresetPassword.BackgroundImage = CType(resources.GetObject("btnresetPassword.BackgroundImage"), System.Drawing.Image)
        Me.btnresetPassword.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnresetPassword.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnresetPassword.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnresetPassword.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnresetPassword.CanGenerate = False
        Me.btnresetPassword.ClearAfterSaving = True
        Me.btnresetPassword.CommandText = ""
        Me.btnresetPassword.ControlCaption = "&Save Record"
        Me.btnresetPassword.DeleteSQL = ""
        Me.btnresetPassword.DeleteSQLClauseControl = Nothing
        Me.btnresetPassword.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnresetPassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnresetPassword.ForeColor = System.Drawing.Color.White
        Me.btnresetPassword.frmContainingFunction = Nothing
        Me.btnresetPassword.GenSQLUsingTable = ""
        Me.btnresetPassword.GrdView = Nothing
        Me.btnresetPassword.HistoryBook = ""
        Me.btnresetPassword.HoverControl = Nothing
        Me.btnresetPassword.HoverImage = Nothing
        Me.btnresetPassword.HoverMessage = "Hit To Save/Update Record"
        Me.btnresetPassword.HoverMessageLeave = ""
        Me.btnresetPassword.InsertOrUpdate = True
        Me.btnresetPassword.LeaveImage = Nothing
        Me.btnresetPassword.Location = New System.Drawing.Point(121, 46)
        Me.btnresetPassword.Method2InvokeAfterDelete = ""
        Me.btnresetPassword.Method2InvokeAfterInsert = "Print_Report"
        Me.btnresetPassword.Method2InvokeAfterUpdate = ""
        Me.btnresetPassword.Method2InvokeOnDelete = ""
        Me.btnresetPassword.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnresetPassword.Method2InvokeOnUpdate = ""
        Me.btnresetPassword.Name = "btnresetPassword"
        Me.btnresetPassword.ProcessStatus = ""
        Me.btnresetPassword.ReLoadData = True
        Me.btnresetPassword.SetButton2Standard = True
        Me.btnresetPassword.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnresetPassword.ShowGridFillStatus = False
        Me.btnresetPassword.Size = New System.Drawing.Size(166, 47)
        Me.btnresetPassword.SQL4DataManipulation = Nothing
        Me.btnresetPassword.TabIndex = 1
        Me.btnresetPassword.TableName = ""
        Me.btnresetPassword.TestB4InsertSQL = False
        Me.btnresetPassword.Text = "Reset Password"
        Me.btnresetPassword.ToolTipBallon = True
        Me.btnresetPassword.ToolTipValue = ""
        Me.btnresetPassword.UpdateCaption = "&Update Record"
        Me.btnresetPassword.UserWhereClauseFromGrid4Delete = False
        Me.btnresetPassword.UseVisualStyleBackColor = True
        Me.btnresetPassword.WhereClause4Update = ""
        '
        'resetpassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(341, 112)
        Me.Controls.Add(Me.btnresetPassword)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtemail)
        Me.Name = "resetpassword"
        Me.Text = "Reset Password"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtemail As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnresetPassword As SMS_Blast_Tool_8._0.NorvinixButton
End Class
