<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpinionPoll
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OpinionPoll))
        Me.cboCodeGroup = New SMS_Blast_Tool_8._0.NorvinixComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.btnViewOnTable = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.btnViewOnChart = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.chkArchive = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboCodeGroup
        '
        Me.cboCodeGroup.AllowCaption = False
        Me.cboCodeGroup.Authenticate = False
        Me.cboCodeGroup.AuthenticateMsg = "You have not selected Group"
        Me.cboCodeGroup.BackColorFocused = System.Drawing.Color.Yellow
        Me.cboCodeGroup.BackColorLostFocused = System.Drawing.Color.White
        Me.cboCodeGroup.BaseField = ""
        Me.cboCodeGroup.BaseSQL4Unique = ""
        Me.cboCodeGroup.BaseSQL4UniqueRestricted = ""
        Me.cboCodeGroup.BaseSQL4UniqueTabbed = False
        Me.cboCodeGroup.CaptionMsg = ""
        Me.cboCodeGroup.CharacterCasing = SMS_Blast_Tool_8._0.NorvinixComboBox.CasingCharacter.Normal
        Me.cboCodeGroup.ClearItemList = False
        Me.cboCodeGroup.ComboBoxType = SMS_Blast_Tool_8._0.NorvinixComboBox.ComboBox_Type.Single_ComboBox
        Me.cboCodeGroup.CommandText = "select distinct codeGroup from codeconfig where codeStatus=1 AND codeType='Opinio" & _
            "n Poll'"
        Me.cboCodeGroup.ControlObjectDisplayCaption = Nothing
        Me.cboCodeGroup.EnableEnterSearch = False
        Me.cboCodeGroup.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixComboBox.AllowedXter.AllCharacters
        Me.cboCodeGroup.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCodeGroup.FormattingEnabled = True
        Me.cboCodeGroup.GrdView = Nothing
        Me.cboCodeGroup.HideAsscoiatedControl = True
        Me.cboCodeGroup.HoverControl = Nothing
        Me.cboCodeGroup.HoverMessage = ""
        Me.cboCodeGroup.HoverMessageLeave = ""
        Me.cboCodeGroup.Location = New System.Drawing.Point(111, 5)
        Me.cboCodeGroup.Max_Number = 2147483647
        Me.cboCodeGroup.Min_Number = 1
        Me.cboCodeGroup.Name = "cboCodeGroup"
        Me.cboCodeGroup.NoClearStatus = True
        Me.cboCodeGroup.Number_Step = 1
        Me.cboCodeGroup.PopulateControl = Nothing
        Me.cboCodeGroup.PopulateControlx = Nothing
        Me.cboCodeGroup.PopulateGridOnClick = False
        Me.cboCodeGroup.RefreshAfterSave = False
        Me.cboCodeGroup.RefreshAfterUpdate = False
        Me.cboCodeGroup.SaveOnPressEnter = False
        Me.cboCodeGroup.SelectOnly = True
        Me.cboCodeGroup.SelectOnlyColor = System.Drawing.Color.SeaShell
        Me.cboCodeGroup.Size = New System.Drawing.Size(293, 22)
        Me.cboCodeGroup.SQLTag = ""
        Me.cboCodeGroup.TabIndex = 28
        Me.cboCodeGroup.Tag = "1"
        Me.cboCodeGroup.ToolTipBallon = True
        Me.cboCodeGroup.ToolTipValue = ""
        Me.cboCodeGroup.UseEnterKey4Tab = False
        Me.cboCodeGroup.UseFirstAssociatedControl = False
        Me.cboCodeGroup.ValueErrorMsg = ""
        Me.cboCodeGroup.ValueIsUnique = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 15)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Select Code Group"
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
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
        Me.grd.Column2Hide = "1"
        Me.grd.Column2HideOption = True
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = "Select sysID as SN,sysID,portname,portSpeed,simNumber,modemworktype,if(recordStat" & _
            "us=0,'Dormant','Active') as RecordStatus,'' as ModemStatus from gsmports"
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.FillControl = True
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
        Me.grd.Location = New System.Drawing.Point(5, 44)
        Me.grd.LocationOfPageNo = 36
        Me.grd.MultiSelect = False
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
        Me.grd.Size = New System.Drawing.Size(719, 531)
        Me.grd.Start = False
        Me.grd.TabIndex = 30
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'btnViewOnTable
        '
        Me.btnViewOnTable.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnViewOnTable.AutoNumberGrid = True
        Me.btnViewOnTable.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnViewOnTable.BackgroundImage = CType(resources.GetObject("btnViewOnTable.BackgroundImage"), System.Drawing.Image)
        Me.btnViewOnTable.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnViewOnTable.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnViewOnTable.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnViewOnTable.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnViewOnTable.CanGenerate = False
        Me.btnViewOnTable.ClearAfterSaving = True
        Me.btnViewOnTable.CommandText = ""
        Me.btnViewOnTable.ControlCaption = "&Save Record"
        Me.btnViewOnTable.DeleteSQL = ""
        Me.btnViewOnTable.DeleteSQLClauseControl = Nothing
        Me.btnViewOnTable.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnViewOnTable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewOnTable.ForeColor = System.Drawing.Color.White
        Me.btnViewOnTable.frmContainingFunction = Nothing
        Me.btnViewOnTable.GenSQLUsingTable = ""
        Me.btnViewOnTable.GrdView = Me.grd
        Me.btnViewOnTable.HistoryBook = "Application Group"
        Me.btnViewOnTable.HoverControl = Nothing
        Me.btnViewOnTable.HoverImage = Nothing
        Me.btnViewOnTable.HoverMessage = "Hit To Find Record"
        Me.btnViewOnTable.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.btnViewOnTable.InsertOrUpdate = False
        Me.btnViewOnTable.LeaveImage = Nothing
        Me.btnViewOnTable.Location = New System.Drawing.Point(504, 2)
        Me.btnViewOnTable.Method2InvokeAfterDelete = ""
        Me.btnViewOnTable.Method2InvokeAfterInsert = ""
        Me.btnViewOnTable.Method2InvokeAfterUpdate = ""
        Me.btnViewOnTable.Method2InvokeOnDelete = ""
        Me.btnViewOnTable.Method2InvokeOnInsert = ""
        Me.btnViewOnTable.Method2InvokeOnUpdate = ""
        Me.btnViewOnTable.Name = "btnViewOnTable"
        Me.btnViewOnTable.ProcessStatus = ""
        Me.btnViewOnTable.ReLoadData = False
        Me.btnViewOnTable.SetButton2Standard = True
        Me.btnViewOnTable.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SearchImageButton
        Me.btnViewOnTable.ShowGridFillStatus = False
        Me.btnViewOnTable.Size = New System.Drawing.Size(111, 36)
        Me.btnViewOnTable.SQL4DataManipulation = Nothing
        Me.btnViewOnTable.TabIndex = 31
        Me.btnViewOnTable.TableName = "applicationgroup"
        Me.btnViewOnTable.TestB4InsertSQL = False
        Me.btnViewOnTable.Text = "View On Table"
        Me.btnViewOnTable.ToolTipBallon = True
        Me.btnViewOnTable.ToolTipValue = ""
        Me.btnViewOnTable.UpdateCaption = "&Update Record"
        Me.btnViewOnTable.UserWhereClauseFromGrid4Delete = True
        Me.btnViewOnTable.UseVisualStyleBackColor = False
        Me.btnViewOnTable.WhereClause4Update = ""
        '
        'btnViewOnChart
        '
        Me.btnViewOnChart.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnViewOnChart.AutoNumberGrid = True
        Me.btnViewOnChart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnViewOnChart.BackgroundImage = CType(resources.GetObject("btnViewOnChart.BackgroundImage"), System.Drawing.Image)
        Me.btnViewOnChart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnViewOnChart.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnViewOnChart.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnViewOnChart.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnViewOnChart.CanGenerate = False
        Me.btnViewOnChart.ClearAfterSaving = True
        Me.btnViewOnChart.CommandText = ""
        Me.btnViewOnChart.ControlCaption = "&Save Record"
        Me.btnViewOnChart.DeleteSQL = ""
        Me.btnViewOnChart.DeleteSQLClauseControl = Nothing
        Me.btnViewOnChart.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnViewOnChart.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewOnChart.ForeColor = System.Drawing.Color.White
        Me.btnViewOnChart.frmContainingFunction = Nothing
        Me.btnViewOnChart.GenSQLUsingTable = ""
        Me.btnViewOnChart.GrdView = Nothing
        Me.btnViewOnChart.HistoryBook = "Application Group"
        Me.btnViewOnChart.HoverControl = Nothing
        Me.btnViewOnChart.HoverImage = Nothing
        Me.btnViewOnChart.HoverMessage = "Hit To Find Record"
        Me.btnViewOnChart.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.btnViewOnChart.InsertOrUpdate = False
        Me.btnViewOnChart.LeaveImage = Nothing
        Me.btnViewOnChart.Location = New System.Drawing.Point(619, 2)
        Me.btnViewOnChart.Method2InvokeAfterDelete = ""
        Me.btnViewOnChart.Method2InvokeAfterInsert = ""
        Me.btnViewOnChart.Method2InvokeAfterUpdate = ""
        Me.btnViewOnChart.Method2InvokeOnDelete = ""
        Me.btnViewOnChart.Method2InvokeOnInsert = ""
        Me.btnViewOnChart.Method2InvokeOnUpdate = ""
        Me.btnViewOnChart.Name = "btnViewOnChart"
        Me.btnViewOnChart.ProcessStatus = ""
        Me.btnViewOnChart.ReLoadData = False
        Me.btnViewOnChart.SetButton2Standard = True
        Me.btnViewOnChart.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SearchImageButton
        Me.btnViewOnChart.ShowGridFillStatus = False
        Me.btnViewOnChart.Size = New System.Drawing.Size(106, 36)
        Me.btnViewOnChart.SQL4DataManipulation = Nothing
        Me.btnViewOnChart.TabIndex = 31
        Me.btnViewOnChart.TableName = "applicationgroup"
        Me.btnViewOnChart.TestB4InsertSQL = False
        Me.btnViewOnChart.Text = "View On Chart"
        Me.btnViewOnChart.ToolTipBallon = True
        Me.btnViewOnChart.ToolTipValue = ""
        Me.btnViewOnChart.UpdateCaption = "&Update Record"
        Me.btnViewOnChart.UserWhereClauseFromGrid4Delete = True
        Me.btnViewOnChart.UseVisualStyleBackColor = False
        Me.btnViewOnChart.WhereClause4Update = ""
        '
        'chkArchive
        '
        Me.chkArchive.ActionControl = Nothing
        Me.chkArchive.ActionControl1 = Nothing
        Me.chkArchive.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkArchive.AutoSize = True
        Me.chkArchive.BackColor = System.Drawing.Color.Transparent
        Me.chkArchive.CheckedLabel = ""
        Me.chkArchive.Control2Enable1 = Nothing
        Me.chkArchive.Control2Enable2 = Nothing
        Me.chkArchive.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkArchive.ForRadionNCheckBox = False
        Me.chkArchive.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkArchive.HoverControl = Nothing
        Me.chkArchive.HoverMessage = ""
        Me.chkArchive.HoverMessageLeave = ""
        Me.chkArchive.Location = New System.Drawing.Point(410, 7)
        Me.chkArchive.Name = "chkArchive"
        Me.chkArchive.NoClearStatus = False
        Me.chkArchive.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkArchive.SetOnCheckedControl1 = Nothing
        Me.chkArchive.SetOnCheckedControl2 = Nothing
        Me.chkArchive.SetOnCheckedTextValue = ""
        Me.chkArchive.SetOnUnCheckedControl1 = Nothing
        Me.chkArchive.SetOnUnCheckedControl2 = Nothing
        Me.chkArchive.SetOnUnCheckedTextValue = ""
        Me.chkArchive.Size = New System.Drawing.Size(79, 19)
        Me.chkArchive.TabIndex = 32
        Me.chkArchive.Text = "In Archive"
        Me.chkArchive.ToolTipBallon = True
        Me.chkArchive.ToolTipValue = ""
        Me.chkArchive.UnCheckedLabel = ""
        Me.chkArchive.UseEnterKey4Tab = False
        Me.chkArchive.UseVisualStyleBackColor = True
        '
        'OpinionPoll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 578)
        Me.Controls.Add(Me.chkArchive)
        Me.Controls.Add(Me.btnViewOnChart)
        Me.Controls.Add(Me.btnViewOnTable)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboCodeGroup)
        Me.Name = "OpinionPoll"
        Me.Text = "Opinion Poll"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboCodeGroup As SMS_Blast_Tool_8._0.NorvinixComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents btnViewOnTable As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnViewOnChart As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents chkArchive As SMS_Blast_Tool_8._0.NorvinixCheckBox
End Class
