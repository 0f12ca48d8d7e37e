Partial Class Mobile_Extractor
    Inherits SMS_Blast_Tool_8._0.BaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mobile_Extractor))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.txtTextZipName.Size = New System.Drawing.Size(40, 22)
        Me.txtTextZipName.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtTextZipName.SQLStore = ""
        Me.txtTextZipName.SQLTag = ""
        Me.txtTextZipName.TabIndex = 71
        Me.txtTextZipName.Text = "234"
        Me.txtTextZipName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTextZipName.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtTextZipName.ToolTipBallon = True
        Me.txtTextZipName.ToolTipValue = ""
        Me.txtTextZipName.UndoCurrencyFormat = False
        Me.txtTextZipName.UseEnterKey4Tab = False
        Me.txtTextZipName.UsernameCaption = "Enter Username"
        Me.txtTextZipName.ValueErrorMsg = ""
        Me.txtTextZipName.ValueIsUnique = False
        '
        'btnFetchText
        '
        Me.btnFetchText.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnFetchText.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnFetchText.AutoNumberGrid = True
        Me.btnFetchText.BackgroundImage = CType(resources.GetObject("btnFetchText.BackgroundImage"), System.Drawing.Image)
        Me.btnFetchText.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFetchText.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnFetchText.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnFetchText.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnFetchText.CanGenerate = False
        Me.btnFetchText.ClearAfterSaving = True
        Me.btnFetchText.CommandText = ""
        Me.btnFetchText.ControlCaption = "&Save Record"
        Me.btnFetchText.DeleteSQL = ""
        Me.btnFetchText.DeleteSQLClauseControl = Nothing
        Me.btnFetchText.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnFetchText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFetchText.ForeColor = System.Drawing.Color.White
        Me.btnFetchText.frmContainingFunction = Nothing
        Me.btnFetchText.GenSQLUsingTable = ""
        Me.btnFetchText.GrdView = Nothing
        Me.btnFetchText.HistoryBook = ""
        Me.btnFetchText.HoverControl = Nothing
        Me.btnFetchText.HoverImage = Nothing
        Me.btnFetchText.HoverMessage = "Hit To Save/Update Record"
        Me.btnFetchText.HoverMessageLeave = ""
        Me.btnFetchText.InsertOrUpdate = True
        Me.btnFetchText.LeaveImage = Nothing
        Me.btnFetchText.Location = New System.Drawing.Point(170, 122)
        Me.btnFetchText.Method2InvokeAfterDelete = ""
        Me.btnFetchText.Method2InvokeAfterInsert = "Print_Report"
        Me.btnFetchText.Method2InvokeAfterUpdate = ""
        Me.btnFetchText.Method2InvokeOnDelete = ""
        Me.btnFetchText.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnFetchText.Method2InvokeOnUpdate = ""
        Me.btnFetchText.Name = "btnFetchText"
        Me.btnFetchText.ProcessStatus = ""
        Me.btnFetchText.ReLoadData = True
        Me.btnFetchText.SetButton2Standard = True
        Me.btnFetchText.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnFetchText.ShowGridFillStatus = False
        Me.btnFetchText.Size = New System.Drawing.Size(298, 32)
        Me.btnFetchText.SQL4DataManipulation = Nothing
        Me.btnFetchText.TabIndex = 64
        Me.btnFetchText.TableName = ""
        Me.btnFetchText.TestB4InsertSQL = False
        Me.btnFetchText.Text = "Fetch Data From"
        Me.btnFetchText.ToolTipBallon = True
        Me.btnFetchText.ToolTipValue = ""
        Me.btnFetchText.UpdateCaption = "&Update Record"
        Me.btnFetchText.UserWhereClauseFromGrid4Delete = False
        Me.btnFetchText.UseVisualStyleBackColor = True
        Me.btnFetchText.WhereClause4Update = ""
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(515, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 16)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Enter max mobile digit"
        '
        'txtTextColName
        '
        Me.txtTextColName.AllowCaption = False
        Me.txtTextColName.AllowFormating = False
        Me.txtTextColName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtTextColName.Authenticate = False
        Me.txtTextColName.AuthenticateMsg = "Required data have not being entered"
        Me.txtTextColName.AutoSeachSeperator = "///???\\\"
        Me.txtTextColName.BackColor = System.Drawing.Color.White
        Me.txtTextColName.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtTextColName.BackColorLostFocus = System.Drawing.Color.White
        Me.txtTextColName.BaseField = ""
        Me.txtTextColName.BaseSQL4Unique = ""
        Me.txtTextColName.BaseSQL4UniqueRestricted = ""
        Me.txtTextColName.BaseSQL4UniqueTabbed = False
        Me.txtTextColName.CaptionMsg = ""
        Me.txtTextColName.Control2Change = Nothing
        Me.txtTextColName.ControlObjectDisplayCaption = Nothing
        Me.txtTextColName.ConvertToDisplayWord = Nothing
        Me.txtTextColName.Currency = ""
        Me.txtTextColName.DecryptPassword = False
        Me.txtTextColName.dotSide = ""
        Me.txtTextColName.EnableEnterSearch = False
        Me.txtTextColName.EncryptPassword = False
        Me.txtTextColName.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtTextColName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTextColName.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTextColName.FontOnPassword = Nothing
        Me.txtTextColName.FontOnUsername = Nothing
        Me.txtTextColName.FormatString = "{0:N}"
        Me.txtTextColName.GrdView = Nothing
        Me.txtTextColName.HoldingFilePath = False
        Me.txtTextColName.HoverControl = Nothing
        Me.txtTextColName.HoverMessage = ""
        Me.txtTextColName.HoverMessageLeave = ""
        Me.txtTextColName.Location = New System.Drawing.Point(419, 162)
        Me.txtTextColName.Name = "txtTextColName"
        Me.txtTextColName.NoClearStatus = False
        Me.txtTextColName.PasswordCaption = "Enter Password"
        Me.txtTextColName.ReadOnly = True
        Me.txtTextColName.SaveOnPressEnter = False
        Me.txtTextColName.SearchAutoComplete = ""
        Me.txtTextColName.SearchAutoCompleteAllow = False
        Me.txtTextColName.Size = New System.Drawing.Size(49, 22)
        Me.txtTextColName.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtTextColName.SQLStore = ""
        Me.txtTextColName.SQLTag = ""
        Me.txtTextColName.TabIndex = 66
        Me.txtTextColName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTextColName.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtTextColName.ToolTipBallon = True
        Me.txtTextColName.ToolTipValue = ""
        Me.txtTextColName.UndoCurrencyFormat = False
        Me.txtTextColName.UseEnterKey4Tab = False
        Me.txtTextColName.UsernameCaption = "Enter Username"
        Me.txtTextColName.ValueErrorMsg = ""
        Me.txtTextColName.ValueIsUnique = False
        '
        'btnSaveText
        '
        Me.btnSaveText.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSaveText.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSaveText.AutoNumberGrid = True
        Me.btnSaveText.BackColor = System.Drawing.Color.White
        Me.btnSaveText.BackgroundImage = CType(resources.GetObject("btnSaveText.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveText.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSaveText.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnSaveText.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSaveText.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnSaveText.CanGenerate = False
        Me.btnSaveText.ClearAfterSaving = True
        Me.btnSaveText.CommandText = ""
        Me.btnSaveText.ControlCaption = "&Save Record"
        Me.btnSaveText.DeleteSQL = ""
        Me.btnSaveText.DeleteSQLClauseControl = Nothing
        Me.btnSaveText.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnSaveText.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveText.ForeColor = System.Drawing.Color.White
        Me.btnSaveText.frmContainingFunction = Nothing
        Me.btnSaveText.GenSQLUsingTable = ""
        Me.btnSaveText.GrdView = Nothing
        Me.btnSaveText.HistoryBook = ""
        Me.btnSaveText.HoverControl = Nothing
        Me.btnSaveText.HoverImage = Nothing
        Me.btnSaveText.HoverMessage = "Hit To Save/Update Record"
        Me.btnSaveText.HoverMessageLeave = ""
        Me.btnSaveText.InsertOrUpdate = False
        Me.btnSaveText.LeaveImage = Nothing
        Me.btnSaveText.Location = New System.Drawing.Point(474, 121)
        Me.btnSaveText.Method2InvokeAfterDelete = ""
        Me.btnSaveText.Method2InvokeAfterInsert = "Print_Report"
        Me.btnSaveText.Method2InvokeAfterUpdate = ""
        Me.btnSaveText.Method2InvokeOnDelete = ""
        Me.btnSaveText.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnSaveText.Method2InvokeOnUpdate = ""
        Me.btnSaveText.Name = "btnSaveText"
        Me.btnSaveText.ProcessStatus = ""
        Me.btnSaveText.ReLoadData = True
        Me.btnSaveText.SetButton2Standard = True
        Me.btnSaveText.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnSaveText.ShowGridFillStatus = False
        Me.btnSaveText.Size = New System.Drawing.Size(220, 32)
        Me.btnSaveText.SQL4DataManipulation = Nothing
        Me.btnSaveText.TabIndex = 67
        Me.btnSaveText.TableName = ""
        Me.btnSaveText.TestB4InsertSQL = False
        Me.btnSaveText.Text = "Save Contacts"
        Me.btnSaveText.ToolTipBallon = True
        Me.btnSaveText.ToolTipValue = ""
        Me.btnSaveText.UpdateCaption = "&Update Record"
        Me.btnSaveText.UserWhereClauseFromGrid4Delete = False
        Me.btnSaveText.UseVisualStyleBackColor = False
        Me.btnSaveText.WhereClause4Update = ""
        '
        'btnTextBulksms
        '
        Me.btnTextBulksms.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnTextBulksms.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnTextBulksms.AutoNumberGrid = True
        Me.btnTextBulksms.BackColor = System.Drawing.Color.White
        Me.btnTextBulksms.BackgroundImage = CType(resources.GetObject("btnTextBulksms.BackgroundImage"), System.Drawing.Image)
        Me.btnTextBulksms.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTextBulksms.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnTextBulksms.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnTextBulksms.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnTextBulksms.CanGenerate = False
        Me.btnTextBulksms.ClearAfterSaving = True
        Me.btnTextBulksms.CommandText = ""
        Me.btnTextBulksms.ControlCaption = "&Save Record"
        Me.btnTextBulksms.DeleteSQL = ""
        Me.btnTextBulksms.DeleteSQLClauseControl = Nothing
        Me.btnTextBulksms.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnTextBulksms.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTextBulksms.ForeColor = System.Drawing.Color.White
        Me.btnTextBulksms.frmContainingFunction = Nothing
        Me.btnTextBulksms.GenSQLUsingTable = ""
        Me.btnTextBulksms.GrdView = Nothing
        Me.btnTextBulksms.HistoryBook = ""
        Me.btnTextBulksms.HoverControl = Nothing
        Me.btnTextBulksms.HoverImage = Nothing
        Me.btnTextBulksms.HoverMessage = "Hit To Save/Update Record"
        Me.btnTextBulksms.HoverMessageLeave = ""
        Me.btnTextBulksms.InsertOrUpdate = False
        Me.btnTextBulksms.LeaveImage = Nothing
        Me.btnTextBulksms.Location = New System.Drawing.Point(474, 156)
        Me.btnTextBulksms.Method2InvokeAfterDelete = ""
        Me.btnTextBulksms.Method2InvokeAfterInsert = "Print_Report"
        Me.btnTextBulksms.Method2InvokeAfterUpdate = ""
        Me.btnTextBulksms.Method2InvokeOnDelete = ""
        Me.btnTextBulksms.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnTextBulksms.Method2InvokeOnUpdate = ""
        Me.btnTextBulksms.Name = "btnTextBulksms"
        Me.btnTextBulksms.ProcessStatus = ""
        Me.btnTextBulksms.ReLoadData = True
        Me.btnTextBulksms.SetButton2Standard = True
        Me.btnTextBulksms.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnTextBulksms.ShowGridFillStatus = False
        Me.btnTextBulksms.Size = New System.Drawing.Size(220, 32)
        Me.btnTextBulksms.SQL4DataManipulation = Nothing
        Me.btnTextBulksms.TabIndex = 67
        Me.btnTextBulksms.TableName = ""
        Me.btnTextBulksms.TestB4InsertSQL = False
        Me.btnTextBulksms.Text = "&Send Bulk SMS"
        Me.btnTextBulksms.ToolTipBallon = True
        Me.btnTextBulksms.ToolTipValue = ""
        Me.btnTextBulksms.UpdateCaption = "&Update Record"
        Me.btnTextBulksms.UserWhereClauseFromGrid4Delete = False
        Me.btnTextBulksms.UseVisualStyleBackColor = False
        Me.btnTextBulksms.WhereClause4Update = ""
        '
        'txttextMD
        '
        Me.txttextMD.AllowCaption = False
        Me.txttextMD.AllowFormating = False
        Me.txttextMD.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txttextMD.Authenticate = False
        Me.txttextMD.AuthenticateMsg = "Required data have not being entered"
        Me.txttextMD.AutoSeachSeperator = "///???\\\"
        Me.txttextMD.BackColor = System.Drawing.Color.White
        Me.txttextMD.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txttextMD.BackColorLostFocus = System.Drawing.Color.White
        Me.txttextMD.BaseField = ""
        Me.txttextMD.BaseSQL4Unique = ""
        Me.txttextMD.BaseSQL4UniqueRestricted = ""
        Me.txttextMD.BaseSQL4UniqueTabbed = False
        Me.txttextMD.CaptionMsg = ""
        Me.txttextMD.Control2Change = Nothing
        Me.txttextMD.ControlObjectDisplayCaption = Nothing
        Me.txttextMD.ConvertToDisplayWord = Nothing
        Me.txttextMD.Currency = ""
        Me.txttextMD.DecryptPassword = False
        Me.txttextMD.dotSide = ""
        Me.txttextMD.EnableEnterSearch = False
        Me.txttextMD.EncryptPassword = False
        Me.txttextMD.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txttextMD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttextMD.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttextMD.FontOnPassword = Nothing
        Me.txttextMD.FontOnUsername = Nothing
        Me.txttextMD.FormatString = "{0:N}"
        Me.txttextMD.GrdView = Nothing
        Me.txttextMD.HoldingFilePath = False
        Me.txttextMD.HoverControl = Nothing
        Me.txttextMD.HoverMessage = ""
        Me.txttextMD.HoverMessageLeave = ""
        Me.txttextMD.Location = New System.Drawing.Point(654, 60)
        Me.txttextMD.Name = "txttextMD"
        Me.txttextMD.NoClearStatus = False
        Me.txttextMD.PasswordCaption = "Enter Password"
        Me.txttextMD.SaveOnPressEnter = False
        Me.txttextMD.SearchAutoComplete = ""
        Me.txttextMD.SearchAutoCompleteAllow = False
        Me.txttextMD.Size = New System.Drawing.Size(40, 22)
        Me.txttextMD.SpecialSecurityEntry = NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txttextMD.SQLStore = ""
        Me.txttextMD.SQLTag = ""
        Me.txttextMD.TabIndex = 65
        Me.txttextMD.Text = "11"
        Me.txttextMD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txttextMD.TextBoxBaseDataInitializer = NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txttextMD.ToolTipBallon = True
        Me.txttextMD.ToolTipValue = ""
        Me.txttextMD.UndoCurrencyFormat = False
        Me.txttextMD.UseEnterKey4Tab = False
        Me.txttextMD.UsernameCaption = "Enter Username"
        Me.txttextMD.ValueErrorMsg = ""
        Me.txttextMD.ValueIsUnique = False
        '
        'grdText
        '
        Me.grdText.AdminPower = False
        Me.grdText.AllowUserToAddRows = False
        Me.grdText.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdText.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.grdText.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdText.AutoNumberFirstRows = False
        Me.grdText.BackgroundColor = System.Drawing.Color.White
        Me.grdText.BodyGridPens = System.Drawing.Color.Black
        Me.grdText.CancelProcess = False
        Me.grdText.Caption = ""
        Me.grdText.CaptionColor = System.Drawing.Color.Black
        Me.grdText.CaptionFont = Nothing
        Me.grdText.CharacterCasing = CLVar.CharacterCasingOption.NormalCasing
        Me.grdText.Column2Hide = ""
        Me.grdText.Column2HideOption = False
        Me.grdText.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdText.ColumnNOsToOmitWhilePrinting = ""
        Me.grdText.CommandText = "Select sysID as SN,Carrier,UniqueNetworkID from GSMProviders order by carrier,Uni" &
    "queNetworkID"
        Me.grdText.Control2Change = Nothing
        Me.grdText.Control2Disbable1 = Nothing
        Me.grdText.Control2Disbable2 = Nothing
        Me.grdText.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grdText.DefaultOrientation = NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grdText.DisplayGridError = False
        Me.grdText.DoubleClick2Act = True
        Me.grdText.FillControl = False
        Me.grdText.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grdText.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdText.GridCellFont = Nothing
        Me.grdText.GridHeaderPen = System.Drawing.Color.Black
        Me.grdText.HeaderFont = Nothing
        Me.grdText.HoverControl = Nothing
        Me.grdText.HoverMessage = ""
        Me.grdText.HoverMessageLeave = ""
        Me.grdText.IsUniqueCol4WhereCluaseANumber = True
        Me.grdText.IsUniqueCol4WhereCluaseANumberB = True
        Me.grdText.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grdText.Labelfont = Nothing
        Me.grdText.LabelForeColor = System.Drawing.Color.Red
        Me.grdText.LabelName = ""
        Me.grdText.Location = New System.Drawing.Point(6, 194)
        Me.grdText.LocationOfPageNo = 36
        Me.grdText.Name = "grdText"
        Me.grdText.PrintDate = False
        Me.grdText.RecieptFormat = False
        Me.grdText.RowHeadersVisible = False
        Me.grdText.SelectedColumn = 0
        Me.grdText.SelectedRow = 0
        Me.grdText.SetSummaryReportAllowed = False
        Me.grdText.ShowEngine = False
        Me.grdText.ShowGridFillStatus = False
        Me.grdText.Size = New System.Drawing.Size(685, 342)
        Me.grdText.Start = False
        Me.grdText.TabIndex = 70
        Me.grdText.UniqueCol4WhereCluaseA = -12
        Me.grdText.UniqueCol4WhereCluaseB = -12
        Me.grdText.UseDataGridColorInreport = False
        Me.grdText.UseMyCaption = False
        Me.grdText.UserIDPgSp = Nothing
        '
        'Mobile_Extractor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Mobile_Extractors"
        Me.ClientSize = New System.Drawing.Size(705, 571)
        Me.Controls.Add(Me.MainTab)
        Me.Name = "Mobile_Extractor"
        Me.Text = "Mobile Extractor"
        Me.MainTab.ResumeLayout(False)
        Me.MSExcel.ResumeLayout(False)
        Me.MSExcel.PerformLayout()
        CType(Me.grdExcel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MSAccess.ResumeLayout(False)
        Me.MSAccess.PerformLayout()
        CType(Me.grdAccess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MSOutlook.ResumeLayout(False)
        Me.MSOutlook.PerformLayout()
        CType(Me.grdOutlook, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SQLServer.ResumeLayout(False)
        Me.SQLServer.PerformLayout()
        CType(Me.grdSQLServer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MySQL.ResumeLayout(False)
        Me.MySQL.PerformLayout()
        CType(Me.grdMySQL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Oracle.ResumeLayout(False)
        Me.Oracle.PerformLayout()
        CType(Me.grdOracle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ODBC.ResumeLayout(False)
        Me.ODBC.PerformLayout()
        CType(Me.grdODBC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.grdText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
