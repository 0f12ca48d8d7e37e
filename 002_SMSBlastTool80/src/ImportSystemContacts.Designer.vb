<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportSystemContacts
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportSystemContacts))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.chkNoFormat = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.dtV = New System.Windows.Forms.DateTimePicker()
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.lblHoverControl = New System.Windows.Forms.Label()
        Me.lblReformat = New System.Windows.Forms.Label()
        Me.txtZipCode = New System.Windows.Forms.TextBox()
        Me.lblReformat1 = New System.Windows.Forms.Label()
        Me.txtMaxCharacter = New System.Windows.Forms.TextBox()
        Me.NorvinixButton3 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView()
        Me.btnLoad = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnRemove1 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnRemoveAll = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.NorvinixButton1 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.chkDate = New SMS_Blast_Tool_8._0.NorvinixCheckBox()
        Me.btnView = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.DptTo = New SMS_Blast_Tool_8._0.NorvinixDatePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dptFrom = New SMS_Blast_Tool_8._0.NorvinixDatePicker()
        Me.txtSysID = New System.Windows.Forms.TextBox()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkNoFormat
        '
        Me.chkNoFormat.ActionControl = Nothing
        Me.chkNoFormat.ActionControl1 = Nothing
        Me.chkNoFormat.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkNoFormat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkNoFormat.BackColor = System.Drawing.Color.Transparent
        Me.chkNoFormat.Checked = True
        Me.chkNoFormat.CheckedLabel = ""
        Me.chkNoFormat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNoFormat.Control2Enable1 = Nothing
        Me.chkNoFormat.Control2Enable2 = Nothing
        Me.chkNoFormat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNoFormat.ForRadionNCheckBox = False
        Me.chkNoFormat.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkNoFormat.HoverControl = Nothing
        Me.chkNoFormat.HoverMessage = ""
        Me.chkNoFormat.HoverMessageLeave = ""
        Me.chkNoFormat.Location = New System.Drawing.Point(611, 219)
        Me.chkNoFormat.Name = "chkNoFormat"
        Me.chkNoFormat.NoClearStatus = False
        Me.chkNoFormat.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkNoFormat.SetOnCheckedControl1 = Nothing
        Me.chkNoFormat.SetOnCheckedControl2 = Nothing
        Me.chkNoFormat.SetOnCheckedTextValue = ""
        Me.chkNoFormat.SetOnUnCheckedControl1 = Nothing
        Me.chkNoFormat.SetOnUnCheckedControl2 = Nothing
        Me.chkNoFormat.SetOnUnCheckedTextValue = ""
        Me.chkNoFormat.Size = New System.Drawing.Size(104, 46)
        Me.chkNoFormat.TabIndex = 236
        Me.chkNoFormat.Text = "Re-Format Mobile"
        Me.chkNoFormat.ToolTipBallon = True
        Me.chkNoFormat.ToolTipValue = ""
        Me.chkNoFormat.UnCheckedLabel = ""
        Me.chkNoFormat.UseEnterKey4Tab = False
        Me.chkNoFormat.UseVisualStyleBackColor = True
        '
        'dtV
        '
        Me.dtV.Location = New System.Drawing.Point(850, 314)
        Me.dtV.Name = "dtV"
        Me.dtV.Size = New System.Drawing.Size(18, 21)
        Me.dtV.TabIndex = 229
        Me.dtV.Visible = False
        '
        'NorvinixButton2
        '
        Me.NorvinixButton2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton2.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton2.AutoNumberGrid = True
        Me.NorvinixButton2.BackColor = System.Drawing.Color.White
        Me.NorvinixButton2.BackgroundImage = CType(resources.GetObject("NorvinixButton2.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton2.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton2.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.NorvinixButton2.CanGenerate = False
        Me.NorvinixButton2.ClearAfterSaving = True
        Me.NorvinixButton2.CommandText = ""
        Me.NorvinixButton2.ControlCaption = "&Save Record"
        Me.NorvinixButton2.DeleteSQL = ""
        Me.NorvinixButton2.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton2.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton2.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton2.frmContainingFunction = Nothing
        Me.NorvinixButton2.GenSQLUsingTable = ""
        Me.NorvinixButton2.GrdView = Nothing
        Me.NorvinixButton2.HistoryBook = ""
        Me.NorvinixButton2.HoverControl = Me.lblHoverControl
        Me.NorvinixButton2.HoverImage = Nothing
        Me.NorvinixButton2.HoverMessage = "Hit To Open Window For Address Book Importation"
        Me.NorvinixButton2.HoverMessageLeave = "Select Mobile Numbers And Click Load Button To Select Them."
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(606, 347)
        Me.NorvinixButton2.Method2InvokeAfterDelete = ""
        Me.NorvinixButton2.Method2InvokeAfterInsert = "Print_Report"
        Me.NorvinixButton2.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton2.Method2InvokeOnDelete = ""
        Me.NorvinixButton2.Method2InvokeOnInsert = "Perform_Generate"
        Me.NorvinixButton2.Method2InvokeOnUpdate = ""
        Me.NorvinixButton2.Name = "NorvinixButton2"
        Me.NorvinixButton2.ProcessStatus = ""
        Me.NorvinixButton2.ReLoadData = True
        Me.NorvinixButton2.SetButton2Standard = True
        Me.NorvinixButton2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(104, 36)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 225
        Me.NorvinixButton2.TableName = ""
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "&Address Book"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = False
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'lblHoverControl
        '
        Me.lblHoverControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHoverControl.BackColor = System.Drawing.Color.Transparent
        Me.lblHoverControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoverControl.ForeColor = System.Drawing.Color.Black
        Me.lblHoverControl.Location = New System.Drawing.Point(24, 3)
        Me.lblHoverControl.Name = "lblHoverControl"
        Me.lblHoverControl.Size = New System.Drawing.Size(682, 27)
        Me.lblHoverControl.TabIndex = 388
        Me.lblHoverControl.Text = "Select Mobile Numbers And Click Load Button To Select Them."
        Me.lblHoverControl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReformat
        '
        Me.lblReformat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReformat.BackColor = System.Drawing.Color.Transparent
        Me.lblReformat.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReformat.ForeColor = System.Drawing.Color.Black
        Me.lblReformat.Location = New System.Drawing.Point(608, 33)
        Me.lblReformat.Name = "lblReformat"
        Me.lblReformat.Size = New System.Drawing.Size(94, 15)
        Me.lblReformat.TabIndex = 222
        Me.lblReformat.Text = "Enter Zip Code"
        Me.lblReformat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtZipCode
        '
        Me.txtZipCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZipCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZipCode.Location = New System.Drawing.Point(626, 52)
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Size = New System.Drawing.Size(56, 22)
        Me.txtZipCode.TabIndex = 221
        Me.txtZipCode.Text = "234"
        Me.txtZipCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblReformat1
        '
        Me.lblReformat1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReformat1.BackColor = System.Drawing.Color.Transparent
        Me.lblReformat1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReformat1.ForeColor = System.Drawing.Color.Black
        Me.lblReformat1.Location = New System.Drawing.Point(603, 89)
        Me.lblReformat1.Name = "lblReformat1"
        Me.lblReformat1.Size = New System.Drawing.Size(109, 49)
        Me.lblReformat1.TabIndex = 220
        Me.lblReformat1.Text = "Enter Max Mobile Digit Lenght(No Zip Code)"
        Me.lblReformat1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtMaxCharacter
        '
        Me.txtMaxCharacter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMaxCharacter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaxCharacter.Location = New System.Drawing.Point(626, 142)
        Me.txtMaxCharacter.Name = "txtMaxCharacter"
        Me.txtMaxCharacter.Size = New System.Drawing.Size(56, 22)
        Me.txtMaxCharacter.TabIndex = 219
        Me.txtMaxCharacter.Text = "11"
        Me.txtMaxCharacter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NorvinixButton3
        '
        Me.NorvinixButton3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton3.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton3.AutoNumberGrid = True
        Me.NorvinixButton3.BackColor = System.Drawing.Color.White
        Me.NorvinixButton3.BackgroundImage = CType(resources.GetObject("NorvinixButton3.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton3.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton3.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton3.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.RefreshGridView
        Me.NorvinixButton3.CanGenerate = False
        Me.NorvinixButton3.ClearAfterSaving = True
        Me.NorvinixButton3.CommandText = ""
        Me.NorvinixButton3.ControlCaption = "&Save Record"
        Me.NorvinixButton3.DeleteSQL = ""
        Me.NorvinixButton3.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton3.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton3.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton3.frmContainingFunction = Nothing
        Me.NorvinixButton3.GenSQLUsingTable = ""
        Me.NorvinixButton3.GrdView = Me.grd
        Me.NorvinixButton3.HistoryBook = ""
        Me.NorvinixButton3.HoverControl = Me.lblHoverControl
        Me.NorvinixButton3.HoverImage = Nothing
        Me.NorvinixButton3.HoverMessage = "Hit To Reset The Form"
        Me.NorvinixButton3.HoverMessageLeave = "Select Mobile Numbers And Click Load Button To Select Them."
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(606, 412)
        Me.NorvinixButton3.Method2InvokeAfterDelete = ""
        Me.NorvinixButton3.Method2InvokeAfterInsert = "Print_Report"
        Me.NorvinixButton3.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton3.Method2InvokeOnDelete = ""
        Me.NorvinixButton3.Method2InvokeOnInsert = "Perform_Generate"
        Me.NorvinixButton3.Method2InvokeOnUpdate = ""
        Me.NorvinixButton3.Name = "NorvinixButton3"
        Me.NorvinixButton3.ProcessStatus = ""
        Me.NorvinixButton3.ReLoadData = True
        Me.NorvinixButton3.SetButton2Standard = True
        Me.NorvinixButton3.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.NorvinixButton3.ShowGridFillStatus = False
        Me.NorvinixButton3.Size = New System.Drawing.Size(104, 36)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 218
        Me.NorvinixButton3.TableName = ""
        Me.NorvinixButton3.TestB4InsertSQL = False
        Me.NorvinixButton3.Text = "&Refresh"
        Me.NorvinixButton3.ToolTipBallon = True
        Me.NorvinixButton3.ToolTipValue = ""
        Me.NorvinixButton3.UpdateCaption = "&Update Record"
        Me.NorvinixButton3.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton3.UseVisualStyleBackColor = False
        Me.NorvinixButton3.WhereClause4Update = ""
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.AutoNumberFirstRows = True
        Me.grd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = ""
        Me.grd.Column2HideOption = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = "Select  sysID as SN,Surname , Mobile,DOB from addressbook  Order By CompleteName"
        Me.grd.Control2Change = Nothing
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd.DefaultCellStyle = DataGridViewCellStyle3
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
        Me.grd.Location = New System.Drawing.Point(4, 74)
        Me.grd.LocationOfPageNo = 36
        Me.grd.MultiSelect = False
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.ReadOnly = True
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersVisible = False
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(593, 484)
        Me.grd.Start = False
        Me.grd.TabIndex = 210
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'btnLoad
        '
        Me.btnLoad.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnLoad.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnLoad.AutoNumberGrid = True
        Me.btnLoad.BackColor = System.Drawing.Color.White
        Me.btnLoad.BackgroundImage = CType(resources.GetObject("btnLoad.BackgroundImage"), System.Drawing.Image)
        Me.btnLoad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLoad.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnLoad.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnLoad.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnLoad.CanGenerate = False
        Me.btnLoad.ClearAfterSaving = True
        Me.btnLoad.CommandText = ""
        Me.btnLoad.ControlCaption = "&Save Record"
        Me.btnLoad.DeleteSQL = ""
        Me.btnLoad.DeleteSQLClauseControl = Nothing
        Me.btnLoad.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnLoad.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.ForeColor = System.Drawing.Color.White
        Me.btnLoad.frmContainingFunction = Nothing
        Me.btnLoad.GenSQLUsingTable = ""
        Me.btnLoad.GrdView = Nothing
        Me.btnLoad.HistoryBook = ""
        Me.btnLoad.HoverControl = Me.lblHoverControl
        Me.btnLoad.HoverImage = Nothing
        Me.btnLoad.HoverMessage = "Hit To Load The Selected Mobile Number"
        Me.btnLoad.HoverMessageLeave = "Select Mobile Numbers And Click Load Button To Select Them."
        Me.btnLoad.InsertOrUpdate = False
        Me.btnLoad.LeaveImage = Nothing
        Me.btnLoad.Location = New System.Drawing.Point(606, 469)
        Me.btnLoad.Method2InvokeAfterDelete = ""
        Me.btnLoad.Method2InvokeAfterInsert = ""
        Me.btnLoad.Method2InvokeAfterUpdate = ""
        Me.btnLoad.Method2InvokeOnDelete = ""
        Me.btnLoad.Method2InvokeOnInsert = ""
        Me.btnLoad.Method2InvokeOnUpdate = ""
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.ProcessStatus = ""
        Me.btnLoad.ReLoadData = True
        Me.btnLoad.SetButton2Standard = True
        Me.btnLoad.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnLoad.ShowGridFillStatus = False
        Me.btnLoad.Size = New System.Drawing.Size(104, 36)
        Me.btnLoad.SQL4DataManipulation = Nothing
        Me.btnLoad.TabIndex = 217
        Me.btnLoad.TableName = ""
        Me.btnLoad.TestB4InsertSQL = False
        Me.btnLoad.Text = "L&oad"
        Me.btnLoad.ToolTipBallon = True
        Me.btnLoad.ToolTipValue = ""
        Me.btnLoad.UpdateCaption = "&Update Record"
        Me.btnLoad.UserWhereClauseFromGrid4Delete = False
        Me.btnLoad.UseVisualStyleBackColor = False
        Me.btnLoad.WhereClause4Update = ""
        '
        'btnRemove1
        '
        Me.btnRemove1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnRemove1.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnRemove1.AutoNumberGrid = True
        Me.btnRemove1.BackgroundImage = CType(resources.GetObject("btnRemove1.BackgroundImage"), System.Drawing.Image)
        Me.btnRemove1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRemove1.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnRemove1.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnRemove1.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnRemove1.CanGenerate = False
        Me.btnRemove1.ClearAfterSaving = True
        Me.btnRemove1.CommandText = ""
        Me.btnRemove1.ControlCaption = "&Save Record"
        Me.btnRemove1.DeleteSQL = ""
        Me.btnRemove1.DeleteSQLClauseControl = Nothing
        Me.btnRemove1.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnRemove1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove1.ForeColor = System.Drawing.Color.White
        Me.btnRemove1.frmContainingFunction = Nothing
        Me.btnRemove1.GenSQLUsingTable = ""
        Me.btnRemove1.GrdView = Nothing
        Me.btnRemove1.HistoryBook = ""
        Me.btnRemove1.HoverControl = Me.lblHoverControl
        Me.btnRemove1.HoverImage = Nothing
        Me.btnRemove1.HoverMessage = "Hit To Remove Current/Active Data"
        Me.btnRemove1.HoverMessageLeave = "Select Mobile Numbers And Click Load Button To Select Them."
        Me.btnRemove1.InsertOrUpdate = True
        Me.btnRemove1.LeaveImage = Nothing
        Me.btnRemove1.Location = New System.Drawing.Point(606, 286)
        Me.btnRemove1.Method2InvokeAfterDelete = ""
        Me.btnRemove1.Method2InvokeAfterInsert = "Print_Report"
        Me.btnRemove1.Method2InvokeAfterUpdate = ""
        Me.btnRemove1.Method2InvokeOnDelete = ""
        Me.btnRemove1.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnRemove1.Method2InvokeOnUpdate = ""
        Me.btnRemove1.Name = "btnRemove1"
        Me.btnRemove1.ProcessStatus = ""
        Me.btnRemove1.ReLoadData = True
        Me.btnRemove1.SetButton2Standard = True
        Me.btnRemove1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnRemove1.ShowGridFillStatus = False
        Me.btnRemove1.Size = New System.Drawing.Size(51, 36)
        Me.btnRemove1.SQL4DataManipulation = Nothing
        Me.btnRemove1.TabIndex = 214
        Me.btnRemove1.TableName = ""
        Me.btnRemove1.TestB4InsertSQL = False
        Me.btnRemove1.Text = ">"
        Me.ToolTip1.SetToolTip(Me.btnRemove1, "Remove one contact")
        Me.btnRemove1.ToolTipBallon = True
        Me.btnRemove1.ToolTipValue = ""
        Me.btnRemove1.UpdateCaption = "&Update Record"
        Me.btnRemove1.UserWhereClauseFromGrid4Delete = False
        Me.btnRemove1.UseVisualStyleBackColor = True
        Me.btnRemove1.WhereClause4Update = ""
        '
        'btnRemoveAll
        '
        Me.btnRemoveAll.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnRemoveAll.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnRemoveAll.AutoNumberGrid = True
        Me.btnRemoveAll.BackgroundImage = CType(resources.GetObject("btnRemoveAll.BackgroundImage"), System.Drawing.Image)
        Me.btnRemoveAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRemoveAll.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnRemoveAll.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnRemoveAll.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnRemoveAll.CanGenerate = False
        Me.btnRemoveAll.ClearAfterSaving = True
        Me.btnRemoveAll.CommandText = ""
        Me.btnRemoveAll.ControlCaption = "&Save Record"
        Me.btnRemoveAll.DeleteSQL = ""
        Me.btnRemoveAll.DeleteSQLClauseControl = Nothing
        Me.btnRemoveAll.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnRemoveAll.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveAll.ForeColor = System.Drawing.Color.White
        Me.btnRemoveAll.frmContainingFunction = Nothing
        Me.btnRemoveAll.GenSQLUsingTable = ""
        Me.btnRemoveAll.GrdView = Nothing
        Me.btnRemoveAll.HistoryBook = ""
        Me.btnRemoveAll.HoverControl = Me.lblHoverControl
        Me.btnRemoveAll.HoverImage = Nothing
        Me.btnRemoveAll.HoverMessage = "Hit To Remove All Displayed Date"
        Me.btnRemoveAll.HoverMessageLeave = "Select Mobile Numbers And Click Load Button To Select Them."
        Me.btnRemoveAll.InsertOrUpdate = True
        Me.btnRemoveAll.LeaveImage = Nothing
        Me.btnRemoveAll.Location = New System.Drawing.Point(663, 286)
        Me.btnRemoveAll.Method2InvokeAfterDelete = ""
        Me.btnRemoveAll.Method2InvokeAfterInsert = "Print_Report"
        Me.btnRemoveAll.Method2InvokeAfterUpdate = ""
        Me.btnRemoveAll.Method2InvokeOnDelete = ""
        Me.btnRemoveAll.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnRemoveAll.Method2InvokeOnUpdate = ""
        Me.btnRemoveAll.Name = "btnRemoveAll"
        Me.btnRemoveAll.ProcessStatus = ""
        Me.btnRemoveAll.ReLoadData = True
        Me.btnRemoveAll.SetButton2Standard = True
        Me.btnRemoveAll.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnRemoveAll.ShowGridFillStatus = False
        Me.btnRemoveAll.Size = New System.Drawing.Size(47, 36)
        Me.btnRemoveAll.SQL4DataManipulation = Nothing
        Me.btnRemoveAll.TabIndex = 215
        Me.btnRemoveAll.TableName = ""
        Me.btnRemoveAll.TestB4InsertSQL = False
        Me.btnRemoveAll.Text = ">>"
        Me.ToolTip1.SetToolTip(Me.btnRemoveAll, "Remove all contacts")
        Me.btnRemoveAll.ToolTipBallon = True
        Me.btnRemoveAll.ToolTipValue = ""
        Me.btnRemoveAll.UpdateCaption = "&Update Record"
        Me.btnRemoveAll.UserWhereClauseFromGrid4Delete = False
        Me.btnRemoveAll.UseVisualStyleBackColor = True
        Me.btnRemoveAll.WhereClause4Update = ""
        '
        'NorvinixButton1
        '
        Me.NorvinixButton1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton1.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton1.AutoNumberGrid = True
        Me.NorvinixButton1.BackColor = System.Drawing.Color.White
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
        Me.NorvinixButton1.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton1.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton1.frm = Me
        Me.NorvinixButton1.frmContainingFunction = Nothing
        Me.NorvinixButton1.GenSQLUsingTable = ""
        Me.NorvinixButton1.GrdView = Nothing
        Me.NorvinixButton1.HistoryBook = ""
        Me.NorvinixButton1.HoverControl = Me.lblHoverControl
        Me.NorvinixButton1.HoverImage = Nothing
        Me.NorvinixButton1.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton1.HoverMessageLeave = "Select Mobile Numbers And Click Load Button To Select Them."
        Me.NorvinixButton1.InsertOrUpdate = False
        Me.NorvinixButton1.LeaveImage = Nothing
        Me.NorvinixButton1.Location = New System.Drawing.Point(606, 522)
        Me.NorvinixButton1.Method2InvokeAfterDelete = ""
        Me.NorvinixButton1.Method2InvokeAfterInsert = ""
        Me.NorvinixButton1.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton1.Method2InvokeOnDelete = ""
        Me.NorvinixButton1.Method2InvokeOnInsert = ""
        Me.NorvinixButton1.Method2InvokeOnUpdate = ""
        Me.NorvinixButton1.Name = "NorvinixButton1"
        Me.NorvinixButton1.ProcessStatus = ""
        Me.NorvinixButton1.ReLoadData = True
        Me.NorvinixButton1.SetButton2Standard = True
        Me.NorvinixButton1.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton1.ShowGridFillStatus = False
        Me.NorvinixButton1.Size = New System.Drawing.Size(104, 36)
        Me.NorvinixButton1.SQL4DataManipulation = Nothing
        Me.NorvinixButton1.TabIndex = 216
        Me.NorvinixButton1.TableName = ""
        Me.NorvinixButton1.TestB4InsertSQL = False
        Me.NorvinixButton1.Text = "C&lose"
        Me.NorvinixButton1.ToolTipBallon = True
        Me.NorvinixButton1.ToolTipValue = ""
        Me.NorvinixButton1.UpdateCaption = "&Update Record"
        Me.NorvinixButton1.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton1.UseVisualStyleBackColor = False
        Me.NorvinixButton1.WhereClause4Update = ""
        '
        'chkDate
        '
        Me.chkDate.ActionControl = Nothing
        Me.chkDate.ActionControl1 = Nothing
        Me.chkDate.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkDate.AutoSize = True
        Me.chkDate.BackColor = System.Drawing.Color.Transparent
        Me.chkDate.CheckedLabel = ""
        Me.chkDate.Control2Enable1 = Nothing
        Me.chkDate.Control2Enable2 = Nothing
        Me.chkDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDate.ForeColor = System.Drawing.Color.Black
        Me.chkDate.ForRadionNCheckBox = False
        Me.chkDate.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkDate.HoverControl = Me.lblHoverControl
        Me.chkDate.HoverMessage = "Tick To Restrict Data Selection By Date"
        Me.chkDate.HoverMessageLeave = "Select Mobile Numbers And Click Load Button To Select Them."
        Me.chkDate.Location = New System.Drawing.Point(10, 44)
        Me.chkDate.Name = "chkDate"
        Me.chkDate.NoClearStatus = False
        Me.chkDate.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkDate.SetOnCheckedControl1 = Nothing
        Me.chkDate.SetOnCheckedControl2 = Nothing
        Me.chkDate.SetOnCheckedTextValue = ""
        Me.chkDate.SetOnUnCheckedControl1 = Nothing
        Me.chkDate.SetOnUnCheckedControl2 = Nothing
        Me.chkDate.SetOnUnCheckedTextValue = ""
        Me.chkDate.Size = New System.Drawing.Size(131, 18)
        Me.chkDate.TabIndex = 247
        Me.chkDate.Tag = "1"
        Me.chkDate.Text = "Include Date From:"
        Me.chkDate.ToolTipBallon = True
        Me.chkDate.ToolTipValue = ""
        Me.chkDate.UnCheckedLabel = ""
        Me.chkDate.UseEnterKey4Tab = False
        Me.chkDate.UseVisualStyleBackColor = True
        '
        'btnView
        '
        Me.btnView.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnView.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnView.AutoNumberGrid = True
        Me.btnView.BackgroundImage = CType(resources.GetObject("btnView.BackgroundImage"), System.Drawing.Image)
        Me.btnView.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnView.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnView.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnView.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnView.CanGenerate = False
        Me.btnView.ClearAfterSaving = True
        Me.btnView.CommandText = ""
        Me.btnView.ControlCaption = "&Save Record"
        Me.btnView.DeleteSQL = ""
        Me.btnView.DeleteSQLClauseControl = Nothing
        Me.btnView.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnView.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnView.ForeColor = System.Drawing.Color.White
        Me.btnView.frmContainingFunction = Nothing
        Me.btnView.GenSQLUsingTable = ""
        Me.btnView.GrdView = Nothing
        Me.btnView.HistoryBook = ""
        Me.btnView.HoverControl = Me.lblHoverControl
        Me.btnView.HoverImage = Nothing
        Me.btnView.HoverMessage = "Hit To Find Mobile Numbers"
        Me.btnView.HoverMessageLeave = "Select Mobile Numbers And Click Load Button To Select Them."
        Me.btnView.InsertOrUpdate = True
        Me.btnView.LeaveImage = Nothing
        Me.btnView.Location = New System.Drawing.Point(418, 33)
        Me.btnView.Method2InvokeAfterDelete = ""
        Me.btnView.Method2InvokeAfterInsert = "Print_Report"
        Me.btnView.Method2InvokeAfterUpdate = ""
        Me.btnView.Method2InvokeOnDelete = ""
        Me.btnView.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnView.Method2InvokeOnUpdate = ""
        Me.btnView.Name = "btnView"
        Me.btnView.ProcessStatus = ""
        Me.btnView.ReLoadData = True
        Me.btnView.SetButton2Standard = True
        Me.btnView.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnView.ShowGridFillStatus = False
        Me.btnView.Size = New System.Drawing.Size(179, 41)
        Me.btnView.SQL4DataManipulation = Nothing
        Me.btnView.TabIndex = 246
        Me.btnView.TableName = ""
        Me.btnView.TestB4InsertSQL = False
        Me.btnView.Text = "&Search Mobile"
        Me.btnView.ToolTipBallon = True
        Me.btnView.ToolTipValue = ""
        Me.btnView.UpdateCaption = "&Update Record"
        Me.btnView.UserWhereClauseFromGrid4Delete = False
        Me.btnView.UseVisualStyleBackColor = True
        Me.btnView.WhereClause4Update = ""
        '
        'DptTo
        '
        Me.DptTo.AllowCaption = False
        Me.DptTo.AllowFormating = False
        Me.DptTo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.DptTo.Authenticate = False
        Me.DptTo.AuthenticateMsg = "Required data have not being entered"
        Me.DptTo.AutoSeachSeperator = "///???\\\"
        Me.DptTo.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.DptTo.BackColorLostFocus = System.Drawing.Color.White
        Me.DptTo.BaseField = ""
        Me.DptTo.BaseSQL4Unique = ""
        Me.DptTo.BaseSQL4UniqueRestricted = ""
        Me.DptTo.BaseSQL4UniqueTabbed = False
        Me.DptTo.CaptionMsg = ""
        Me.DptTo.Control2Change = Nothing
        Me.DptTo.ControlObjectDisplayCaption = Nothing
        Me.DptTo.ConvertToDisplayWord = Nothing
        Me.DptTo.Currency = ""
        Me.DptTo.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignLeft
        Me.DptTo.DecryptPassword = False
        Me.DptTo.dotSide = ""
        Me.DptTo.EnableEnterSearch = False
        Me.DptTo.EncryptPassword = False
        Me.DptTo.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.DptTo.fixCurrentDate = False
        Me.DptTo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DptTo.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DptTo.FontOnPassword = Nothing
        Me.DptTo.FontOnUsername = Nothing
        Me.DptTo.FormatString = "{0:N}"
        Me.DptTo.GrdView = Nothing
        Me.DptTo.HideAssociatedControl = True
        Me.DptTo.HoldingFilePath = False
        Me.DptTo.HoverControl = Me.lblHoverControl
        Me.DptTo.HoverMessage = "Select Maximium Date Range"
        Me.DptTo.HoverMessageLeave = "Select Mobile Numbers And Click Load Button To Select Them."
        Me.DptTo.Initialize2CurrentDate = True
        Me.DptTo.Location = New System.Drawing.Point(304, 42)
        Me.DptTo.Multiline = True
        Me.DptTo.MySQL_DateType = True
        Me.DptTo.Name = "DptTo"
        Me.DptTo.NoClearStatus = False
        Me.DptTo.OnClearInitialize = True
        Me.DptTo.PasswordCaption = "Enter Password"
        Me.DptTo.SaveOnPressEnter = False
        Me.DptTo.SearchAutoComplete = ""
        Me.DptTo.SearchAutoCompleteAllow = False
        Me.DptTo.Size = New System.Drawing.Size(108, 26)
        Me.DptTo.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.DptTo.SQLStore = ""
        Me.DptTo.SQLTag = ""
        Me.DptTo.TabIndex = 244
        Me.DptTo.Text = "2011-09-01"
        Me.DptTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.DptTo.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.DptTo.ToolTipBallon = True
        Me.DptTo.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.DptTo.ToolTipValue = ""
        Me.DptTo.UndoCurrencyFormat = False
        Me.DptTo.UseEnterKey4Tab = False
        Me.DptTo.UsernameCaption = "Enter Username"
        Me.DptTo.ValueErrorMsg = ""
        Me.DptTo.ValueIsUnique = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(271, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 14)
        Me.Label2.TabIndex = 245
        Me.Label2.Text = "To:"
        '
        'dptFrom
        '
        Me.dptFrom.AllowCaption = False
        Me.dptFrom.AllowFormating = False
        Me.dptFrom.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dptFrom.Authenticate = False
        Me.dptFrom.AuthenticateMsg = "Required data have not being entered"
        Me.dptFrom.AutoSeachSeperator = "///???\\\"
        Me.dptFrom.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.dptFrom.BackColorLostFocus = System.Drawing.Color.White
        Me.dptFrom.BaseField = ""
        Me.dptFrom.BaseSQL4Unique = ""
        Me.dptFrom.BaseSQL4UniqueRestricted = ""
        Me.dptFrom.BaseSQL4UniqueTabbed = False
        Me.dptFrom.CaptionMsg = ""
        Me.dptFrom.Control2Change = Nothing
        Me.dptFrom.ControlObjectDisplayCaption = Nothing
        Me.dptFrom.ConvertToDisplayWord = Nothing
        Me.dptFrom.Currency = ""
        Me.dptFrom.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignLeft
        Me.dptFrom.DecryptPassword = False
        Me.dptFrom.dotSide = ""
        Me.dptFrom.EnableEnterSearch = False
        Me.dptFrom.EncryptPassword = False
        Me.dptFrom.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.dptFrom.fixCurrentDate = False
        Me.dptFrom.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.dptFrom.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!)
        Me.dptFrom.FontOnPassword = Nothing
        Me.dptFrom.FontOnUsername = Nothing
        Me.dptFrom.FormatString = "{0:N}"
        Me.dptFrom.GrdView = Nothing
        Me.dptFrom.HideAssociatedControl = True
        Me.dptFrom.HoldingFilePath = False
        Me.dptFrom.HoverControl = Me.lblHoverControl
        Me.dptFrom.HoverMessage = "Select Minimium Date Range"
        Me.dptFrom.HoverMessageLeave = "Select Mobile Numbers And Click Load Button To Select Them."
        Me.dptFrom.Initialize2CurrentDate = True
        Me.dptFrom.Location = New System.Drawing.Point(150, 40)
        Me.dptFrom.Multiline = True
        Me.dptFrom.MySQL_DateType = True
        Me.dptFrom.Name = "dptFrom"
        Me.dptFrom.NoClearStatus = False
        Me.dptFrom.OnClearInitialize = True
        Me.dptFrom.PasswordCaption = "Enter Password"
        Me.dptFrom.SaveOnPressEnter = False
        Me.dptFrom.SearchAutoComplete = ""
        Me.dptFrom.SearchAutoCompleteAllow = False
        Me.dptFrom.Size = New System.Drawing.Size(115, 26)
        Me.dptFrom.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.dptFrom.SQLStore = ""
        Me.dptFrom.SQLTag = ""
        Me.dptFrom.TabIndex = 243
        Me.dptFrom.Text = "2011-09-01"
        Me.dptFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dptFrom.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.dptFrom.ToolTipBallon = True
        Me.dptFrom.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.dptFrom.ToolTipValue = ""
        Me.dptFrom.UndoCurrencyFormat = False
        Me.dptFrom.UseEnterKey4Tab = False
        Me.dptFrom.UsernameCaption = "Enter Username"
        Me.dptFrom.ValueErrorMsg = ""
        Me.dptFrom.ValueIsUnique = False
        '
        'txtSysID
        '
        Me.txtSysID.AccessibleName = "1"
        Me.txtSysID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSysID.Location = New System.Drawing.Point(689, 192)
        Me.txtSysID.Name = "txtSysID"
        Me.txtSysID.Size = New System.Drawing.Size(17, 21)
        Me.txtSysID.TabIndex = 239
        Me.txtSysID.Tag = "sysID"
        Me.txtSysID.Visible = False
        '
        'ImportSystemContacts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Import_From_System"
        Me.ClientSize = New System.Drawing.Size(721, 560)
        Me.Controls.Add(Me.lblHoverControl)
        Me.Controls.Add(Me.chkDate)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.DptTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dptFrom)
        Me.Controls.Add(Me.txtSysID)
        Me.Controls.Add(Me.chkNoFormat)
        Me.Controls.Add(Me.dtV)
        Me.Controls.Add(Me.NorvinixButton2)
        Me.Controls.Add(Me.lblReformat)
        Me.Controls.Add(Me.txtZipCode)
        Me.Controls.Add(Me.lblReformat1)
        Me.Controls.Add(Me.txtMaxCharacter)
        Me.Controls.Add(Me.NorvinixButton3)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnRemove1)
        Me.Controls.Add(Me.NorvinixButton1)
        Me.Controls.Add(Me.btnRemoveAll)
        Me.Controls.Add(Me.grd)
        Me.Name = "ImportSystemContacts"
        Me.Text = "Import User Contacts"
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkNoFormat As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents dtV As System.Windows.Forms.DateTimePicker
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents lblReformat As System.Windows.Forms.Label
    Friend WithEvents txtZipCode As System.Windows.Forms.TextBox
    Friend WithEvents lblReformat1 As System.Windows.Forms.Label
    Friend WithEvents txtMaxCharacter As System.Windows.Forms.TextBox
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents btnLoad As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnRemove1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnRemoveAll As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton1 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents chkDate As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents btnView As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents DptTo As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dptFrom As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents lblHoverControl As System.Windows.Forms.Label
    Friend WithEvents txtSysID As System.Windows.Forms.TextBox
End Class
