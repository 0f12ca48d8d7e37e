<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdressBookReport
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdressBookReport))
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.txtSearchMobile = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtSurnameSearch = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboSearchGruop = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.NorvinixButton4 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grd
        '
        Me.grd.AdminPower = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.AutoNumberFirstRows = True
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = ""
        Me.grd.Column2HideOption = False
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = ""
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.FillControl = False
        Me.grd.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grd.GridCellFont = Nothing
        Me.grd.GridHeaderPen = System.Drawing.Color.Black
        Me.grd.HeaderFont = Nothing
        Me.grd.HoverControl = Nothing
        Me.grd.HoverMessage = ""
        Me.grd.HoverMessageLeave = ""
        Me.grd.IsUniqueCol4WhereCluaseANumber = True
        Me.grd.IsUniqueCol4WhereCluaseANumberB = True
        Me.grd.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grd.Labelfont = Nothing
        Me.grd.LabelForeColor = System.Drawing.Color.Red
        Me.grd.LabelName = ""
        Me.grd.Location = New System.Drawing.Point(5, 83)
        Me.grd.LocationOfPageNo = 36
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.ReadOnly = True
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersVisible = False
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = True
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(766, 496)
        Me.grd.Start = False
        Me.grd.TabIndex = 21
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'txtSearchMobile
        '
        Me.txtSearchMobile.AllowCaption = False
        Me.txtSearchMobile.AllowFormating = False
        Me.txtSearchMobile.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSearchMobile.Authenticate = False
        Me.txtSearchMobile.AuthenticateMsg = "Required data have not being entered"
        Me.txtSearchMobile.AutoSeachSeperator = "///???\\\"
        Me.txtSearchMobile.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSearchMobile.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSearchMobile.BaseField = ""
        Me.txtSearchMobile.BaseSQL4Unique = ""
        Me.txtSearchMobile.BaseSQL4UniqueRestricted = ""
        Me.txtSearchMobile.BaseSQL4UniqueTabbed = False
        Me.txtSearchMobile.CaptionMsg = ""
        Me.txtSearchMobile.Control2Change = Nothing
        Me.txtSearchMobile.ControlObjectDisplayCaption = Nothing
        Me.txtSearchMobile.ConvertToDisplayWord = Nothing
        Me.txtSearchMobile.Currency = ""
        Me.txtSearchMobile.DecryptPassword = False
        Me.txtSearchMobile.dotSide = ""
        Me.txtSearchMobile.EnableEnterSearch = False
        Me.txtSearchMobile.EncryptPassword = False
        Me.txtSearchMobile.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSearchMobile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchMobile.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchMobile.FontOnPassword = Nothing
        Me.txtSearchMobile.FontOnUsername = Nothing
        Me.txtSearchMobile.FormatString = "{0:N}"
        Me.txtSearchMobile.GrdView = Nothing
        Me.txtSearchMobile.HoldingFilePath = False
        Me.txtSearchMobile.HoverControl = Nothing
        Me.txtSearchMobile.HoverMessage = ""
        Me.txtSearchMobile.HoverMessageLeave = ""
        Me.txtSearchMobile.Location = New System.Drawing.Point(187, 44)
        Me.txtSearchMobile.Multiline = True
        Me.txtSearchMobile.Name = "txtSearchMobile"
        Me.txtSearchMobile.NoClearStatus = False
        Me.txtSearchMobile.PasswordCaption = "Enter Password"
        Me.txtSearchMobile.SaveOnPressEnter = False
        Me.txtSearchMobile.SearchAutoComplete = ""
        Me.txtSearchMobile.SearchAutoCompleteAllow = False
        Me.txtSearchMobile.Size = New System.Drawing.Size(173, 23)
        Me.txtSearchMobile.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSearchMobile.SQLStore = ""
        Me.txtSearchMobile.SQLTag = ""
        Me.txtSearchMobile.TabIndex = 93
        Me.txtSearchMobile.Tag = ""
        Me.txtSearchMobile.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSearchMobile.ToolTipBallon = True
        Me.txtSearchMobile.ToolTipValue = ""
        Me.txtSearchMobile.UndoCurrencyFormat = False
        Me.txtSearchMobile.UseEnterKey4Tab = False
        Me.txtSearchMobile.UsernameCaption = "Enter Username"
        Me.txtSearchMobile.ValueErrorMsg = ""
        Me.txtSearchMobile.ValueIsUnique = False
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(202, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 15)
        Me.Label17.TabIndex = 99
        Me.Label17.Text = "Search By Mobile"
        '
        'txtSurnameSearch
        '
        Me.txtSurnameSearch.AllowCaption = False
        Me.txtSurnameSearch.AllowFormating = False
        Me.txtSurnameSearch.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSurnameSearch.Authenticate = False
        Me.txtSurnameSearch.AuthenticateMsg = "Required data have not being entered"
        Me.txtSurnameSearch.AutoSeachSeperator = "///???\\\"
        Me.txtSurnameSearch.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSurnameSearch.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSurnameSearch.BaseField = ""
        Me.txtSurnameSearch.BaseSQL4Unique = ""
        Me.txtSurnameSearch.BaseSQL4UniqueRestricted = ""
        Me.txtSurnameSearch.BaseSQL4UniqueTabbed = False
        Me.txtSurnameSearch.CaptionMsg = ""
        Me.txtSurnameSearch.Control2Change = Nothing
        Me.txtSurnameSearch.ControlObjectDisplayCaption = Nothing
        Me.txtSurnameSearch.ConvertToDisplayWord = Nothing
        Me.txtSurnameSearch.Currency = ""
        Me.txtSurnameSearch.DecryptPassword = False
        Me.txtSurnameSearch.dotSide = ""
        Me.txtSurnameSearch.EnableEnterSearch = False
        Me.txtSurnameSearch.EncryptPassword = False
        Me.txtSurnameSearch.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSurnameSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurnameSearch.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSurnameSearch.FontOnPassword = Nothing
        Me.txtSurnameSearch.FontOnUsername = Nothing
        Me.txtSurnameSearch.FormatString = "{0:N}"
        Me.txtSurnameSearch.GrdView = Nothing
        Me.txtSurnameSearch.HoldingFilePath = False
        Me.txtSurnameSearch.HoverControl = Nothing
        Me.txtSurnameSearch.HoverMessage = ""
        Me.txtSurnameSearch.HoverMessageLeave = ""
        Me.txtSurnameSearch.Location = New System.Drawing.Point(13, 44)
        Me.txtSurnameSearch.Multiline = True
        Me.txtSurnameSearch.Name = "txtSurnameSearch"
        Me.txtSurnameSearch.NoClearStatus = False
        Me.txtSurnameSearch.PasswordCaption = "Enter Password"
        Me.txtSurnameSearch.SaveOnPressEnter = False
        Me.txtSurnameSearch.SearchAutoComplete = ""
        Me.txtSurnameSearch.SearchAutoCompleteAllow = False
        Me.txtSurnameSearch.Size = New System.Drawing.Size(168, 23)
        Me.txtSurnameSearch.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSurnameSearch.SQLStore = ""
        Me.txtSurnameSearch.SQLTag = ""
        Me.txtSurnameSearch.TabIndex = 92
        Me.txtSurnameSearch.Tag = ""
        Me.txtSurnameSearch.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSurnameSearch.ToolTipBallon = True
        Me.txtSurnameSearch.ToolTipValue = ""
        Me.txtSurnameSearch.UndoCurrencyFormat = False
        Me.txtSurnameSearch.UseEnterKey4Tab = False
        Me.txtSurnameSearch.UsernameCaption = "Enter Username"
        Me.txtSurnameSearch.ValueErrorMsg = ""
        Me.txtSurnameSearch.ValueIsUnique = False
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(41, 27)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 15)
        Me.Label16.TabIndex = 98
        Me.Label16.Text = "Search By Surname"
        '
        'cboSearchGruop
        '
        Me.cboSearchGruop.AllowCaption = False
        Me.cboSearchGruop.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboSearchGruop.Authenticate = False
        Me.cboSearchGruop.AuthenticateMsg = "Required data have not being entered"
        Me.cboSearchGruop.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboSearchGruop.BackColorLostFocused = System.Drawing.Color.White
        Me.cboSearchGruop.BaseField = ""
        Me.cboSearchGruop.BaseSQL4Unique = ""
        Me.cboSearchGruop.BaseSQL4UniqueRestricted = ""
        Me.cboSearchGruop.BaseSQL4UniqueTabbed = False
        Me.cboSearchGruop.CaptionMsg = ""
        Me.cboSearchGruop.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboSearchGruop.ClearItemList = False
        Me.cboSearchGruop.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Single_ComboBox
        Me.cboSearchGruop.CommandText = "Select GroupName, Transcode from AddressGroup"
        Me.cboSearchGruop.ControlObjectDisplayCaption = Nothing
        Me.cboSearchGruop.EnableEnterSearch = False
        Me.cboSearchGruop.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboSearchGruop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearchGruop.FormattingEnabled = True
        Me.cboSearchGruop.GrdView = Nothing
        Me.cboSearchGruop.HideAsscoiatedControl = True
        Me.cboSearchGruop.HoverControl = Nothing
        Me.cboSearchGruop.HoverMessage = ""
        Me.cboSearchGruop.HoverMessageLeave = ""
        Me.cboSearchGruop.Location = New System.Drawing.Point(366, 44)
        Me.cboSearchGruop.Max_Number = 2147483647
        Me.cboSearchGruop.Min_Number = 1
        Me.cboSearchGruop.Name = "cboSearchGruop"
        Me.cboSearchGruop.NoClearStatus = False
        Me.cboSearchGruop.Number_Step = 1
        Me.cboSearchGruop.PopulateControl = Nothing
        Me.cboSearchGruop.PopulateControlx = Nothing
        Me.cboSearchGruop.PopulateGridOnClick = False
        Me.cboSearchGruop.RefreshAfterSave = False
        Me.cboSearchGruop.RefreshAfterUpdate = False
        Me.cboSearchGruop.SaveOnPressEnter = False
        Me.cboSearchGruop.SelectOnly = True
        Me.cboSearchGruop.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboSearchGruop.Size = New System.Drawing.Size(291, 22)
        Me.cboSearchGruop.SQLTag = ""
        Me.cboSearchGruop.TabIndex = 94
        Me.cboSearchGruop.ToolTipBallon = True
        Me.cboSearchGruop.ToolTipValue = ""
        Me.cboSearchGruop.UseEnterKey4Tab = False
        Me.cboSearchGruop.UseFirstAssociatedControl = False
        Me.cboSearchGruop.ValueErrorMsg = ""
        Me.cboSearchGruop.ValueIsUnique = False
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(443, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 15)
        Me.Label4.TabIndex = 97
        Me.Label4.Text = "Search By Group Name"
        '
        'NorvinixButton4
        '
        Me.NorvinixButton4.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.NorvinixButton4.GrdView = Me.grd
        Me.NorvinixButton4.HistoryBook = ""
        Me.NorvinixButton4.HoverControl = Nothing
        Me.NorvinixButton4.HoverImage = Nothing
        Me.NorvinixButton4.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton4.HoverMessageLeave = ""
        Me.NorvinixButton4.InsertOrUpdate = False
        Me.NorvinixButton4.LeaveImage = Nothing
        Me.NorvinixButton4.Location = New System.Drawing.Point(663, 35)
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
        Me.NorvinixButton4.Size = New System.Drawing.Size(91, 36)
        Me.NorvinixButton4.SQL4DataManipulation = Nothing
        Me.NorvinixButton4.TabIndex = 102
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.NorvinixButton4)
        Me.GroupBox1.Controls.Add(Me.txtSearchMobile)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtSurnameSearch)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.cboSearchGruop)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(766, 76)
        Me.GroupBox1.TabIndex = 104
        Me.GroupBox1.TabStop = False
        '
        'AdressBookReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "addressbookreport"
        Me.ClientSize = New System.Drawing.Size(777, 582)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grd)
        Me.MaximizeBox = True
        Me.Name = "AdressBookReport"
        Me.ShowIcon = True
        Me.Text = "Address Book Report"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents txtSearchMobile As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtSurnameSearch As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboSearchGruop As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NorvinixButton4 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
