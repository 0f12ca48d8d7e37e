<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserGroup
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserGroup))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkUserEnabled = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox4 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox5 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox3 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox1 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox13 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox14 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.chkSysadm = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox24 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox7 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox8 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.NorvinixCheckBox2 = New SMS_Blast_Tool_8._0.NorvinixCheckBox
        Me.btnSave = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.grd = New SMS_Blast_Tool_8._0.NorvinixGridView
        Me.txtUsername = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.NorvinixDatePicker1 = New SMS_Blast_Tool_8._0.NorvinixDatePicker
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnDelete = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.NorvinixButton3 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.txtUserID = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.txtSysID = New SMS_Blast_Tool_8._0.NorvinixTextBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkUserEnabled)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox4)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox5)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox3)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox1)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox13)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox14)
        Me.GroupBox1.Controls.Add(Me.chkSysadm)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox24)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox7)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox8)
        Me.GroupBox1.Controls.Add(Me.NorvinixCheckBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(5, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(731, 95)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "System/Module Right"
        '
        'chkUserEnabled
        '
        Me.chkUserEnabled.AccessibleName = "1"
        Me.chkUserEnabled.ActionControl = Nothing
        Me.chkUserEnabled.ActionControl1 = Nothing
        Me.chkUserEnabled.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkUserEnabled.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkUserEnabled.AutoSize = True
        Me.chkUserEnabled.BackColor = System.Drawing.Color.Transparent
        Me.chkUserEnabled.CheckedLabel = "Group Disabled,Click To Enable The Group"
        Me.chkUserEnabled.Control2Enable1 = Nothing
        Me.chkUserEnabled.Control2Enable2 = Nothing
        Me.chkUserEnabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUserEnabled.ForRadionNCheckBox = False
        Me.chkUserEnabled.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ControlNone
        Me.chkUserEnabled.HoverControl = Nothing
        Me.chkUserEnabled.HoverMessage = "Select To Disable The Group From Using The Software"
        Me.chkUserEnabled.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.chkUserEnabled.Location = New System.Drawing.Point(181, 70)
        Me.chkUserEnabled.Name = "chkUserEnabled"
        Me.chkUserEnabled.NoClearStatus = False
        Me.chkUserEnabled.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkUserEnabled.SetOnCheckedControl1 = Nothing
        Me.chkUserEnabled.SetOnCheckedControl2 = Nothing
        Me.chkUserEnabled.SetOnCheckedTextValue = ""
        Me.chkUserEnabled.SetOnUnCheckedControl1 = Nothing
        Me.chkUserEnabled.SetOnUnCheckedControl2 = Nothing
        Me.chkUserEnabled.SetOnUnCheckedTextValue = ""
        Me.chkUserEnabled.Size = New System.Drawing.Size(250, 19)
        Me.chkUserEnabled.TabIndex = 19
        Me.chkUserEnabled.Tag = "RecordStatus"
        Me.chkUserEnabled.Text = "Group Enabled,Click To Disable The Group"
        Me.chkUserEnabled.ToolTipBallon = True
        Me.chkUserEnabled.ToolTipValue = ""
        Me.chkUserEnabled.UnCheckedLabel = "Group Enabled,Click To Disable The Group"
        Me.chkUserEnabled.UseEnterKey4Tab = False
        Me.chkUserEnabled.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox4
        '
        Me.NorvinixCheckBox4.AccessibleName = "1"
        Me.NorvinixCheckBox4.ActionControl = Nothing
        Me.NorvinixCheckBox4.ActionControl1 = Nothing
        Me.NorvinixCheckBox4.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox4.AutoSize = True
        Me.NorvinixCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox4.CheckedLabel = ""
        Me.NorvinixCheckBox4.Control2Enable1 = Nothing
        Me.NorvinixCheckBox4.Control2Enable2 = Nothing
        Me.NorvinixCheckBox4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox4.ForeColor = System.Drawing.Color.Black
        Me.NorvinixCheckBox4.ForRadionNCheckBox = False
        Me.NorvinixCheckBox4.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.NorvinixCheckBox4.HoverControl = Nothing
        Me.NorvinixCheckBox4.HoverMessage = "Select When The Group Has Power To Update Records"
        Me.NorvinixCheckBox4.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixCheckBox4.Location = New System.Drawing.Point(437, 20)
        Me.NorvinixCheckBox4.Name = "NorvinixCheckBox4"
        Me.NorvinixCheckBox4.NoClearStatus = False
        Me.NorvinixCheckBox4.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox4.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox4.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox4.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox4.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox4.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox4.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox4.Size = New System.Drawing.Size(123, 19)
        Me.NorvinixCheckBox4.TabIndex = 2
        Me.NorvinixCheckBox4.Tag = "OpinionPollRight"
        Me.NorvinixCheckBox4.Text = "Opinion Poll Right"
        Me.NorvinixCheckBox4.ToolTipBallon = True
        Me.NorvinixCheckBox4.ToolTipValue = ""
        Me.NorvinixCheckBox4.UnCheckedLabel = ""
        Me.NorvinixCheckBox4.UseEnterKey4Tab = False
        Me.NorvinixCheckBox4.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox5
        '
        Me.NorvinixCheckBox5.AccessibleName = "1"
        Me.NorvinixCheckBox5.ActionControl = Nothing
        Me.NorvinixCheckBox5.ActionControl1 = Nothing
        Me.NorvinixCheckBox5.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox5.AutoSize = True
        Me.NorvinixCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox5.CheckedLabel = ""
        Me.NorvinixCheckBox5.Control2Enable1 = Nothing
        Me.NorvinixCheckBox5.Control2Enable2 = Nothing
        Me.NorvinixCheckBox5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox5.ForeColor = System.Drawing.Color.Black
        Me.NorvinixCheckBox5.ForRadionNCheckBox = False
        Me.NorvinixCheckBox5.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.NorvinixCheckBox5.HoverControl = Nothing
        Me.NorvinixCheckBox5.HoverMessage = "Select When The Group Has Power To Update Records"
        Me.NorvinixCheckBox5.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixCheckBox5.Location = New System.Drawing.Point(437, 45)
        Me.NorvinixCheckBox5.Name = "NorvinixCheckBox5"
        Me.NorvinixCheckBox5.NoClearStatus = False
        Me.NorvinixCheckBox5.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox5.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox5.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox5.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox5.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox5.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox5.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox5.Size = New System.Drawing.Size(99, 19)
        Me.NorvinixCheckBox5.TabIndex = 2
        Me.NorvinixCheckBox5.Tag = "RegisterRight"
        Me.NorvinixCheckBox5.Text = "Register Right"
        Me.NorvinixCheckBox5.ToolTipBallon = True
        Me.NorvinixCheckBox5.ToolTipValue = ""
        Me.NorvinixCheckBox5.UnCheckedLabel = ""
        Me.NorvinixCheckBox5.UseEnterKey4Tab = False
        Me.NorvinixCheckBox5.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox3
        '
        Me.NorvinixCheckBox3.AccessibleName = "1"
        Me.NorvinixCheckBox3.ActionControl = Nothing
        Me.NorvinixCheckBox3.ActionControl1 = Nothing
        Me.NorvinixCheckBox3.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox3.AutoSize = True
        Me.NorvinixCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox3.CheckedLabel = ""
        Me.NorvinixCheckBox3.Control2Enable1 = Nothing
        Me.NorvinixCheckBox3.Control2Enable2 = Nothing
        Me.NorvinixCheckBox3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox3.ForeColor = System.Drawing.Color.Black
        Me.NorvinixCheckBox3.ForRadionNCheckBox = False
        Me.NorvinixCheckBox3.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.NorvinixCheckBox3.HoverControl = Nothing
        Me.NorvinixCheckBox3.HoverMessage = "Select When The Group Has Power To Update Records"
        Me.NorvinixCheckBox3.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixCheckBox3.Location = New System.Drawing.Point(437, 69)
        Me.NorvinixCheckBox3.Name = "NorvinixCheckBox3"
        Me.NorvinixCheckBox3.NoClearStatus = False
        Me.NorvinixCheckBox3.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox3.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox3.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox3.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox3.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox3.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox3.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox3.Size = New System.Drawing.Size(113, 19)
        Me.NorvinixCheckBox3.TabIndex = 2
        Me.NorvinixCheckBox3.Tag = "ComplaintRight"
        Me.NorvinixCheckBox3.Text = "Complaint Right"
        Me.NorvinixCheckBox3.ToolTipBallon = True
        Me.NorvinixCheckBox3.ToolTipValue = ""
        Me.NorvinixCheckBox3.UnCheckedLabel = ""
        Me.NorvinixCheckBox3.UseEnterKey4Tab = False
        Me.NorvinixCheckBox3.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox1
        '
        Me.NorvinixCheckBox1.AccessibleName = "1"
        Me.NorvinixCheckBox1.ActionControl = Nothing
        Me.NorvinixCheckBox1.ActionControl1 = Nothing
        Me.NorvinixCheckBox1.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox1.AutoSize = True
        Me.NorvinixCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox1.CheckedLabel = ""
        Me.NorvinixCheckBox1.Control2Enable1 = Nothing
        Me.NorvinixCheckBox1.Control2Enable2 = Nothing
        Me.NorvinixCheckBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox1.ForeColor = System.Drawing.Color.Black
        Me.NorvinixCheckBox1.ForRadionNCheckBox = False
        Me.NorvinixCheckBox1.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.NorvinixCheckBox1.HoverControl = Nothing
        Me.NorvinixCheckBox1.HoverMessage = "Select When The Group Has Power To Update Records"
        Me.NorvinixCheckBox1.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixCheckBox1.Location = New System.Drawing.Point(569, 69)
        Me.NorvinixCheckBox1.Name = "NorvinixCheckBox1"
        Me.NorvinixCheckBox1.NoClearStatus = False
        Me.NorvinixCheckBox1.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox1.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox1.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox1.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox1.Size = New System.Drawing.Size(92, 19)
        Me.NorvinixCheckBox1.TabIndex = 2
        Me.NorvinixCheckBox1.Tag = "ReportRight"
        Me.NorvinixCheckBox1.Text = "Report Right"
        Me.NorvinixCheckBox1.ToolTipBallon = True
        Me.NorvinixCheckBox1.ToolTipValue = ""
        Me.NorvinixCheckBox1.UnCheckedLabel = ""
        Me.NorvinixCheckBox1.UseEnterKey4Tab = False
        Me.NorvinixCheckBox1.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox13
        '
        Me.NorvinixCheckBox13.AccessibleName = "1"
        Me.NorvinixCheckBox13.ActionControl = Nothing
        Me.NorvinixCheckBox13.ActionControl1 = Nothing
        Me.NorvinixCheckBox13.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox13.AutoSize = True
        Me.NorvinixCheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox13.CheckedLabel = ""
        Me.NorvinixCheckBox13.Control2Enable1 = Nothing
        Me.NorvinixCheckBox13.Control2Enable2 = Nothing
        Me.NorvinixCheckBox13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox13.ForeColor = System.Drawing.Color.Black
        Me.NorvinixCheckBox13.ForRadionNCheckBox = False
        Me.NorvinixCheckBox13.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.NorvinixCheckBox13.HoverControl = Nothing
        Me.NorvinixCheckBox13.HoverMessage = "Select When The Group Has Power To Update Records"
        Me.NorvinixCheckBox13.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixCheckBox13.Location = New System.Drawing.Point(7, 69)
        Me.NorvinixCheckBox13.Name = "NorvinixCheckBox13"
        Me.NorvinixCheckBox13.NoClearStatus = False
        Me.NorvinixCheckBox13.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox13.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox13.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox13.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox13.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox13.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox13.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox13.Size = New System.Drawing.Size(95, 19)
        Me.NorvinixCheckBox13.TabIndex = 2
        Me.NorvinixCheckBox13.Tag = "UpdateRight"
        Me.NorvinixCheckBox13.Text = "Update Right"
        Me.NorvinixCheckBox13.ToolTipBallon = True
        Me.NorvinixCheckBox13.ToolTipValue = ""
        Me.NorvinixCheckBox13.UnCheckedLabel = ""
        Me.NorvinixCheckBox13.UseEnterKey4Tab = False
        Me.NorvinixCheckBox13.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox14
        '
        Me.NorvinixCheckBox14.AccessibleName = "1"
        Me.NorvinixCheckBox14.ActionControl = Nothing
        Me.NorvinixCheckBox14.ActionControl1 = Nothing
        Me.NorvinixCheckBox14.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox14.AutoSize = True
        Me.NorvinixCheckBox14.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox14.CheckedLabel = ""
        Me.NorvinixCheckBox14.Control2Enable1 = Nothing
        Me.NorvinixCheckBox14.Control2Enable2 = Nothing
        Me.NorvinixCheckBox14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox14.ForeColor = System.Drawing.Color.Black
        Me.NorvinixCheckBox14.ForRadionNCheckBox = False
        Me.NorvinixCheckBox14.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.NorvinixCheckBox14.HoverControl = Nothing
        Me.NorvinixCheckBox14.HoverMessage = "Select When The Group Has Power To Delete Records"
        Me.NorvinixCheckBox14.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixCheckBox14.Location = New System.Drawing.Point(181, 45)
        Me.NorvinixCheckBox14.Name = "NorvinixCheckBox14"
        Me.NorvinixCheckBox14.NoClearStatus = False
        Me.NorvinixCheckBox14.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox14.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox14.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox14.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox14.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox14.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox14.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox14.Size = New System.Drawing.Size(90, 19)
        Me.NorvinixCheckBox14.TabIndex = 3
        Me.NorvinixCheckBox14.Tag = "DeleteRight"
        Me.NorvinixCheckBox14.Text = "Delete Right"
        Me.NorvinixCheckBox14.ToolTipBallon = True
        Me.NorvinixCheckBox14.ToolTipValue = ""
        Me.NorvinixCheckBox14.UnCheckedLabel = ""
        Me.NorvinixCheckBox14.UseEnterKey4Tab = False
        Me.NorvinixCheckBox14.UseVisualStyleBackColor = True
        '
        'chkSysadm
        '
        Me.chkSysadm.AccessibleName = "1"
        Me.chkSysadm.ActionControl = Nothing
        Me.chkSysadm.ActionControl1 = Nothing
        Me.chkSysadm.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.chkSysadm.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkSysadm.AutoSize = True
        Me.chkSysadm.BackColor = System.Drawing.Color.Transparent
        Me.chkSysadm.CheckedLabel = ""
        Me.chkSysadm.Control2Enable1 = Nothing
        Me.chkSysadm.Control2Enable2 = Nothing
        Me.chkSysadm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSysadm.ForeColor = System.Drawing.Color.Maroon
        Me.chkSysadm.ForRadionNCheckBox = False
        Me.chkSysadm.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.chkSysadm.HoverControl = Nothing
        Me.chkSysadm.HoverMessage = "Select When The Group Has Power Over The Entire Software"
        Me.chkSysadm.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.chkSysadm.Location = New System.Drawing.Point(7, 18)
        Me.chkSysadm.Name = "chkSysadm"
        Me.chkSysadm.NoClearStatus = False
        Me.chkSysadm.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.chkSysadm.SetOnCheckedControl1 = Nothing
        Me.chkSysadm.SetOnCheckedControl2 = Nothing
        Me.chkSysadm.SetOnCheckedTextValue = ""
        Me.chkSysadm.SetOnUnCheckedControl1 = Nothing
        Me.chkSysadm.SetOnUnCheckedControl2 = Nothing
        Me.chkSysadm.SetOnUnCheckedTextValue = ""
        Me.chkSysadm.Size = New System.Drawing.Size(160, 18)
        Me.chkSysadm.TabIndex = 0
        Me.chkSysadm.Tag = "SystemAdministrator"
        Me.chkSysadm.Text = "System Administrator"
        Me.chkSysadm.ToolTipBallon = True
        Me.chkSysadm.ToolTipValue = ""
        Me.chkSysadm.UnCheckedLabel = ""
        Me.chkSysadm.UseEnterKey4Tab = False
        Me.chkSysadm.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox24
        '
        Me.NorvinixCheckBox24.ActionControl = Nothing
        Me.NorvinixCheckBox24.ActionControl1 = Nothing
        Me.NorvinixCheckBox24.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox24.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox24.AutoSize = True
        Me.NorvinixCheckBox24.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox24.CheckedLabel = ""
        Me.NorvinixCheckBox24.Control2Enable1 = Nothing
        Me.NorvinixCheckBox24.Control2Enable2 = Nothing
        Me.NorvinixCheckBox24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox24.ForeColor = System.Drawing.Color.Black
        Me.NorvinixCheckBox24.ForRadionNCheckBox = False
        Me.NorvinixCheckBox24.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.NorvinixCheckBox24.HoverControl = Nothing
        Me.NorvinixCheckBox24.HoverMessage = "Select When The Group Has Power To  Modify Purchase Register"
        Me.NorvinixCheckBox24.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixCheckBox24.Location = New System.Drawing.Point(181, 21)
        Me.NorvinixCheckBox24.Name = "NorvinixCheckBox24"
        Me.NorvinixCheckBox24.NoClearStatus = False
        Me.NorvinixCheckBox24.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox24.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox24.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox24.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox24.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox24.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox24.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox24.Size = New System.Drawing.Size(236, 19)
        Me.NorvinixCheckBox24.TabIndex = 13
        Me.NorvinixCheckBox24.Tag = "CodeConfigRight"
        Me.NorvinixCheckBox24.Text = "Two Way Messaging Code Config Right"
        Me.NorvinixCheckBox24.ToolTipBallon = True
        Me.NorvinixCheckBox24.ToolTipValue = ""
        Me.NorvinixCheckBox24.UnCheckedLabel = ""
        Me.NorvinixCheckBox24.UseEnterKey4Tab = False
        Me.NorvinixCheckBox24.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox7
        '
        Me.NorvinixCheckBox7.AccessibleName = "1"
        Me.NorvinixCheckBox7.ActionControl = Nothing
        Me.NorvinixCheckBox7.ActionControl1 = Nothing
        Me.NorvinixCheckBox7.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox7.AutoSize = True
        Me.NorvinixCheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox7.CheckedLabel = ""
        Me.NorvinixCheckBox7.Control2Enable1 = Nothing
        Me.NorvinixCheckBox7.Control2Enable2 = Nothing
        Me.NorvinixCheckBox7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox7.ForeColor = System.Drawing.Color.Black
        Me.NorvinixCheckBox7.ForRadionNCheckBox = False
        Me.NorvinixCheckBox7.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.NorvinixCheckBox7.HoverControl = Nothing
        Me.NorvinixCheckBox7.HoverMessage = "Select When The Group Has Power On Bank Module"
        Me.NorvinixCheckBox7.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixCheckBox7.Location = New System.Drawing.Point(569, 21)
        Me.NorvinixCheckBox7.Name = "NorvinixCheckBox7"
        Me.NorvinixCheckBox7.NoClearStatus = False
        Me.NorvinixCheckBox7.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox7.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox7.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox7.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox7.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox7.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox7.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox7.Size = New System.Drawing.Size(149, 19)
        Me.NorvinixCheckBox7.TabIndex = 17
        Me.NorvinixCheckBox7.Tag = "MobileExtractRight"
        Me.NorvinixCheckBox7.Text = "Mobile Extraction Right"
        Me.NorvinixCheckBox7.ToolTipBallon = True
        Me.NorvinixCheckBox7.ToolTipValue = ""
        Me.NorvinixCheckBox7.UnCheckedLabel = ""
        Me.NorvinixCheckBox7.UseEnterKey4Tab = False
        Me.NorvinixCheckBox7.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox8
        '
        Me.NorvinixCheckBox8.AccessibleName = "1"
        Me.NorvinixCheckBox8.ActionControl = Nothing
        Me.NorvinixCheckBox8.ActionControl1 = Nothing
        Me.NorvinixCheckBox8.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox8.AutoSize = True
        Me.NorvinixCheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox8.CheckedLabel = ""
        Me.NorvinixCheckBox8.Control2Enable1 = Nothing
        Me.NorvinixCheckBox8.Control2Enable2 = Nothing
        Me.NorvinixCheckBox8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox8.ForeColor = System.Drawing.Color.Black
        Me.NorvinixCheckBox8.ForRadionNCheckBox = False
        Me.NorvinixCheckBox8.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.NorvinixCheckBox8.HoverControl = Nothing
        Me.NorvinixCheckBox8.HoverMessage = "Select When The Group Has Power To Save Records"
        Me.NorvinixCheckBox8.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixCheckBox8.Location = New System.Drawing.Point(7, 42)
        Me.NorvinixCheckBox8.Name = "NorvinixCheckBox8"
        Me.NorvinixCheckBox8.NoClearStatus = False
        Me.NorvinixCheckBox8.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox8.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox8.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox8.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox8.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox8.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox8.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox8.Size = New System.Drawing.Size(81, 19)
        Me.NorvinixCheckBox8.TabIndex = 1
        Me.NorvinixCheckBox8.Tag = "SaveRight"
        Me.NorvinixCheckBox8.Text = "Save Right"
        Me.NorvinixCheckBox8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NorvinixCheckBox8.ToolTipBallon = True
        Me.NorvinixCheckBox8.ToolTipValue = ""
        Me.NorvinixCheckBox8.UnCheckedLabel = ""
        Me.NorvinixCheckBox8.UseEnterKey4Tab = False
        Me.NorvinixCheckBox8.UseVisualStyleBackColor = True
        '
        'NorvinixCheckBox2
        '
        Me.NorvinixCheckBox2.AccessibleName = "1"
        Me.NorvinixCheckBox2.ActionControl = Nothing
        Me.NorvinixCheckBox2.ActionControl1 = Nothing
        Me.NorvinixCheckBox2.ActionControlColor = System.Drawing.Color.Gainsboro
        Me.NorvinixCheckBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixCheckBox2.AutoSize = True
        Me.NorvinixCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixCheckBox2.CheckedLabel = ""
        Me.NorvinixCheckBox2.Control2Enable1 = Nothing
        Me.NorvinixCheckBox2.Control2Enable2 = Nothing
        Me.NorvinixCheckBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixCheckBox2.ForeColor = System.Drawing.Color.Black
        Me.NorvinixCheckBox2.ForRadionNCheckBox = False
        Me.NorvinixCheckBox2.Hide_Show_Control = SMS_Blast_Tool_8._0.NorvinixCheckBox.HideShowControl.ShowControl
        Me.NorvinixCheckBox2.HoverControl = Nothing
        Me.NorvinixCheckBox2.HoverMessage = "Select When The Group Has Power To View General Report"
        Me.NorvinixCheckBox2.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixCheckBox2.Location = New System.Drawing.Point(569, 45)
        Me.NorvinixCheckBox2.Name = "NorvinixCheckBox2"
        Me.NorvinixCheckBox2.NoClearStatus = False
        Me.NorvinixCheckBox2.SetOnChecked = SMS_Blast_Tool_8._0.NorvinixCheckBox.EnumSetValue.SetObjectEmpty
        Me.NorvinixCheckBox2.SetOnCheckedControl1 = Nothing
        Me.NorvinixCheckBox2.SetOnCheckedControl2 = Nothing
        Me.NorvinixCheckBox2.SetOnCheckedTextValue = ""
        Me.NorvinixCheckBox2.SetOnUnCheckedControl1 = Nothing
        Me.NorvinixCheckBox2.SetOnUnCheckedControl2 = Nothing
        Me.NorvinixCheckBox2.SetOnUnCheckedTextValue = ""
        Me.NorvinixCheckBox2.Size = New System.Drawing.Size(155, 19)
        Me.NorvinixCheckBox2.TabIndex = 9
        Me.NorvinixCheckBox2.Tag = "MobileGenRight"
        Me.NorvinixCheckBox2.Text = "Mobile Generation Right"
        Me.NorvinixCheckBox2.ToolTipBallon = True
        Me.NorvinixCheckBox2.ToolTipValue = ""
        Me.NorvinixCheckBox2.UnCheckedLabel = ""
        Me.NorvinixCheckBox2.UseEnterKey4Tab = False
        Me.NorvinixCheckBox2.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSave.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnSave.AutoNumberGrid = True
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnSave.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnSave.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.SaveType
        Me.btnSave.CanGenerate = False
        Me.btnSave.ClearAfterSaving = True
        Me.btnSave.CommandText = ""
        Me.btnSave.ControlCaption = "&Save Record"
        Me.btnSave.DeleteSQL = ""
        Me.btnSave.DeleteSQLClauseControl = Nothing
        Me.btnSave.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.frm = Me
        Me.btnSave.frmContainingFunction = Nothing
        Me.btnSave.GenSQLUsingTable = ""
        Me.btnSave.GrdView = Me.grd
        Me.btnSave.HistoryBook = "Application Group"
        Me.btnSave.HoverControl = Nothing
        Me.btnSave.HoverImage = Nothing
        Me.btnSave.HoverMessage = "Hit To Save/Update Record"
        Me.btnSave.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.btnSave.InsertOrUpdate = False
        Me.btnSave.LeaveImage = Nothing
        Me.btnSave.Location = New System.Drawing.Point(377, 144)
        Me.btnSave.Method2InvokeAfterDelete = ""
        Me.btnSave.Method2InvokeAfterInsert = ""
        Me.btnSave.Method2InvokeAfterUpdate = ""
        Me.btnSave.Method2InvokeOnDelete = ""
        Me.btnSave.Method2InvokeOnInsert = "GenSysID"
        Me.btnSave.Method2InvokeOnUpdate = ""
        Me.btnSave.Name = "btnSave"
        Me.btnSave.ProcessStatus = ""
        Me.btnSave.ReLoadData = True
        Me.btnSave.SetButton2Standard = True
        Me.btnSave.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnSave.ShowGridFillStatus = False
        Me.btnSave.Size = New System.Drawing.Size(136, 36)
        Me.btnSave.SQL4DataManipulation = Nothing
        Me.btnSave.TabIndex = 0
        Me.btnSave.TableName = "applicationgroup"
        Me.btnSave.TestB4InsertSQL = False
        Me.btnSave.Text = "&Save Record"
        Me.btnSave.ToolTipBallon = True
        Me.btnSave.ToolTipValue = ""
        Me.btnSave.UpdateCaption = "&Update Record"
        Me.btnSave.UserWhereClauseFromGrid4Delete = True
        Me.btnSave.UseVisualStyleBackColor = False
        Me.btnSave.WhereClause4Update = ""
        '
        'grd
        '
        Me.grd.AdminPower = False
        Me.grd.AllowUserToAddRows = False
        Me.grd.AllowUserToDeleteRows = False
        Me.grd.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grd.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd.AutoNumberFirstRows = True
        Me.grd.BackgroundColor = System.Drawing.Color.White
        Me.grd.BodyGridPens = System.Drawing.Color.Black
        Me.grd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.grd.CancelProcess = False
        Me.grd.Caption = ""
        Me.grd.CaptionColor = System.Drawing.Color.Black
        Me.grd.CaptionFont = Nothing
        Me.grd.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.grd.CharacterCasing = SMS_Blast_Tool_8._0.CLVar.CharacterCasingOption.NormalCasing
        Me.grd.Column2Hide = "1"
        Me.grd.Column2HideOption = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grd.ColumnNOsToOmitWhilePrinting = ""
        Me.grd.CommandText = resources.GetString("grd.CommandText")
        Me.grd.Control2Change = Me.btnSave
        Me.grd.Control2Disbable1 = Nothing
        Me.grd.Control2Disbable2 = Nothing
        Me.grd.CustomToolTip = "Double Click To Make Changes To The Record"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd.DefaultCellStyle = DataGridViewCellStyle3
        Me.grd.DefaultOrientation = SMS_Blast_Tool_8._0.NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grd.DisplayGridError = False
        Me.grd.DoubleClick2Act = True
        Me.grd.EnableHeadersVisualStyles = False
        Me.grd.FillControl = True
        Me.grd.FillGridColorHeader = System.Drawing.Color.LightGray
        Me.grd.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grd.frm = Me
        Me.grd.GridCellFont = Nothing
        Me.grd.GridHeaderPen = System.Drawing.Color.Black
        Me.grd.HeaderFont = Nothing
        Me.grd.HoverControl = Nothing
        Me.grd.HoverMessage = ""
        Me.grd.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.grd.IsUniqueCol4WhereCluaseANumber = True
        Me.grd.IsUniqueCol4WhereCluaseANumberB = False
        Me.grd.LabelBackColor = System.Drawing.SystemColors.Control
        Me.grd.Labelfont = Nothing
        Me.grd.LabelForeColor = System.Drawing.Color.Red
        Me.grd.LabelName = ""
        Me.grd.Location = New System.Drawing.Point(5, 180)
        Me.grd.LocationOfPageNo = 36
        Me.grd.MultiSelect = False
        Me.grd.Name = "grd"
        Me.grd.PrintDate = False
        Me.grd.ReadOnly = True
        Me.grd.RecieptFormat = False
        Me.grd.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grd.RowHeadersVisible = False
        Me.grd.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me.grd.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.grd.SelectedColumn = 0
        Me.grd.SelectedRow = 0
        Me.grd.SetSummaryReportAllowed = False
        Me.grd.ShowEngine = False
        Me.grd.ShowGridFillStatus = False
        Me.grd.Size = New System.Drawing.Size(731, 391)
        Me.grd.Start = False
        Me.grd.TabIndex = 208
        Me.grd.UniqueCol4WhereCluaseA = 1
        Me.grd.UniqueCol4WhereCluaseB = -12
        Me.grd.UseDataGridColorInreport = False
        Me.grd.UseMyCaption = False
        Me.grd.UserIDPgSp = Nothing
        '
        'txtUsername
        '
        Me.txtUsername.AllowCaption = False
        Me.txtUsername.AllowFormating = False
        Me.txtUsername.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtUsername.Authenticate = True
        Me.txtUsername.AuthenticateMsg = "Priviledge name is mandatory"
        Me.txtUsername.AutoSeachSeperator = "///???\\\"
        Me.txtUsername.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtUsername.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUsername.BaseField = ""
        Me.txtUsername.BaseSQL4Unique = "Select sysID from applicationgroup"
        Me.txtUsername.BaseSQL4UniqueRestricted = ""
        Me.txtUsername.BaseSQL4UniqueTabbed = False
        Me.txtUsername.CaptionMsg = ""
        Me.txtUsername.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUsername.Control2Change = Nothing
        Me.txtUsername.ControlObjectDisplayCaption = Nothing
        Me.txtUsername.ConvertToDisplayWord = Nothing
        Me.txtUsername.Currency = ""
        Me.txtUsername.DecryptPassword = False
        Me.txtUsername.dotSide = ""
        Me.txtUsername.EnableEnterSearch = False
        Me.txtUsername.EncryptPassword = False
        Me.txtUsername.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtUsername.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsername.FontOnPassword = Nothing
        Me.txtUsername.FontOnUsername = Nothing
        Me.txtUsername.FormatString = "{0:N}"
        Me.txtUsername.GrdView = Nothing
        Me.txtUsername.HoldingFilePath = False
        Me.txtUsername.HoverControl = Nothing
        Me.txtUsername.HoverMessage = "Enter Priviledge Name"
        Me.txtUsername.HoverMessageLeave = "Authentic Groups"
        Me.txtUsername.Location = New System.Drawing.Point(126, 13)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.NoClearStatus = False
        Me.txtUsername.PasswordCaption = "Enter Password"
        Me.txtUsername.SaveOnPressEnter = False
        Me.txtUsername.SearchAutoComplete = ""
        Me.txtUsername.SearchAutoCompleteAllow = False
        Me.txtUsername.Size = New System.Drawing.Size(382, 22)
        Me.txtUsername.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUsername.SQLStore = ""
        Me.txtUsername.SQLTag = ""
        Me.txtUsername.TabIndex = 0
        Me.txtUsername.Tag = "GroupName"
        Me.txtUsername.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtUsername.ToolTipBallon = True
        Me.txtUsername.ToolTipValue = ""
        Me.txtUsername.UndoCurrencyFormat = False
        Me.txtUsername.UseEnterKey4Tab = False
        Me.txtUsername.UsernameCaption = "Enter Username"
        Me.txtUsername.ValueErrorMsg = "Priviledge Name Is Already Existing"
        Me.txtUsername.ValueIsUnique = True
        '
        'NorvinixDatePicker1
        '
        Me.NorvinixDatePicker1.AllowCaption = False
        Me.NorvinixDatePicker1.AllowFormating = False
        Me.NorvinixDatePicker1.Authenticate = False
        Me.NorvinixDatePicker1.AuthenticateMsg = "Required data have not being entered"
        Me.NorvinixDatePicker1.AutoSeachSeperator = "///???\\\"
        Me.NorvinixDatePicker1.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.NorvinixDatePicker1.BackColorLostFocus = System.Drawing.Color.White
        Me.NorvinixDatePicker1.BaseField = ""
        Me.NorvinixDatePicker1.BaseSQL4Unique = ""
        Me.NorvinixDatePicker1.BaseSQL4UniqueRestricted = ""
        Me.NorvinixDatePicker1.BaseSQL4UniqueTabbed = False
        Me.NorvinixDatePicker1.CaptionMsg = ""
        Me.NorvinixDatePicker1.Control2Change = Nothing
        Me.NorvinixDatePicker1.ControlObjectDisplayCaption = Nothing
        Me.NorvinixDatePicker1.ConvertToDisplayWord = Nothing
        Me.NorvinixDatePicker1.Currency = ""
        Me.NorvinixDatePicker1.DateTimeAlign = SMS_Blast_Tool_8._0.NorvinixDatePicker.AlignDateTime.DTPAlignLeft
        Me.NorvinixDatePicker1.DecryptPassword = False
        Me.NorvinixDatePicker1.dotSide = ""
        Me.NorvinixDatePicker1.EnableEnterSearch = False
        Me.NorvinixDatePicker1.EncryptPassword = False
        Me.NorvinixDatePicker1.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.NorvinixDatePicker1.fixCurrentDate = False
        Me.NorvinixDatePicker1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixDatePicker1.FontOnNone = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixDatePicker1.FontOnPassword = Nothing
        Me.NorvinixDatePicker1.FontOnUsername = Nothing
        Me.NorvinixDatePicker1.FormatString = "{0:N}"
        Me.NorvinixDatePicker1.GrdView = Nothing
        Me.NorvinixDatePicker1.HideAssociatedControl = True
        Me.NorvinixDatePicker1.HoldingFilePath = False
        Me.NorvinixDatePicker1.HoverControl = Nothing
        Me.NorvinixDatePicker1.HoverMessage = "Select Date Created"
        Me.NorvinixDatePicker1.HoverMessageLeave = "Authentic Groups"
        Me.NorvinixDatePicker1.Initialize2CurrentDate = True
        Me.NorvinixDatePicker1.Location = New System.Drawing.Point(612, 13)
        Me.NorvinixDatePicker1.Multiline = True
        Me.NorvinixDatePicker1.MySQL_DateType = True
        Me.NorvinixDatePicker1.Name = "NorvinixDatePicker1"
        Me.NorvinixDatePicker1.NoClearStatus = True
        Me.NorvinixDatePicker1.OnClearInitialize = True
        Me.NorvinixDatePicker1.PasswordCaption = "Enter Password"
        Me.NorvinixDatePicker1.SaveOnPressEnter = False
        Me.NorvinixDatePicker1.SearchAutoComplete = ""
        Me.NorvinixDatePicker1.SearchAutoCompleteAllow = False
        Me.NorvinixDatePicker1.Size = New System.Drawing.Size(108, 23)
        Me.NorvinixDatePicker1.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.NorvinixDatePicker1.SQLStore = ""
        Me.NorvinixDatePicker1.SQLTag = ""
        Me.NorvinixDatePicker1.TabIndex = 1
        Me.NorvinixDatePicker1.Tag = "DateCreated"
        Me.NorvinixDatePicker1.Text = "2011-09-06"
        Me.NorvinixDatePicker1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NorvinixDatePicker1.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.NorvinixDatePicker1.ToolTipBallon = True
        Me.NorvinixDatePicker1.ToolTipText = "Click at the nudge to display calender. Entry format: yyyy-mm-dd"
        Me.NorvinixDatePicker1.ToolTipValue = ""
        Me.NorvinixDatePicker1.UndoCurrencyFormat = False
        Me.NorvinixDatePicker1.UseEnterKey4Tab = False
        Me.NorvinixDatePicker1.UsernameCaption = "Enter Username"
        Me.NorvinixDatePicker1.ValueErrorMsg = ""
        Me.NorvinixDatePicker1.ValueIsUnique = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.NorvinixDatePicker1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtUsername)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(5, -3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(731, 43)
        Me.GroupBox2.TabIndex = 150
        Me.GroupBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(514, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 14)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Date Created:"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(25, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 14)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Privilege Name:"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDelete.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnDelete.AutoNumberGrid = True
        Me.btnDelete.BackColor = System.Drawing.Color.White
        Me.btnDelete.BackgroundImage = CType(resources.GetObject("btnDelete.BackgroundImage"), System.Drawing.Image)
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDelete.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnDelete.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnDelete.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.DeleteRecord
        Me.btnDelete.CanGenerate = False
        Me.btnDelete.CcControl = Me.btnSave
        Me.btnDelete.ClearAfterSaving = True
        Me.btnDelete.CommandText = ""
        Me.btnDelete.ControlCaption = "&Save Record"
        Me.btnDelete.DeleteSQL = "Delete from applicationgroup"
        Me.btnDelete.DeleteSQLClauseControl = Me.txtUsername
        Me.btnDelete.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.frm = Me
        Me.btnDelete.frmContainingFunction = Nothing
        Me.btnDelete.GenSQLUsingTable = ""
        Me.btnDelete.GrdView = Me.grd
        Me.btnDelete.HistoryBook = "Application Group"
        Me.btnDelete.HoverControl = Nothing
        Me.btnDelete.HoverImage = Nothing
        Me.btnDelete.HoverMessage = "Hit To Delete Record"
        Me.btnDelete.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.btnDelete.InsertOrUpdate = False
        Me.btnDelete.LeaveImage = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(231, 144)
        Me.btnDelete.Method2InvokeAfterDelete = ""
        Me.btnDelete.Method2InvokeAfterInsert = ""
        Me.btnDelete.Method2InvokeAfterUpdate = ""
        Me.btnDelete.Method2InvokeOnDelete = ""
        Me.btnDelete.Method2InvokeOnInsert = ""
        Me.btnDelete.Method2InvokeOnUpdate = ""
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.ProcessStatus = ""
        Me.btnDelete.ReLoadData = True
        Me.btnDelete.SetButton2Standard = True
        Me.btnDelete.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.DeleteImageButton
        Me.btnDelete.ShowGridFillStatus = False
        Me.btnDelete.Size = New System.Drawing.Size(136, 36)
        Me.btnDelete.SQL4DataManipulation = Nothing
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.TableName = "applicationgroup"
        Me.btnDelete.TestB4InsertSQL = False
        Me.btnDelete.Text = "&Delete Record"
        Me.btnDelete.ToolTipBallon = True
        Me.btnDelete.ToolTipValue = ""
        Me.btnDelete.UpdateCaption = "&Update Record"
        Me.btnDelete.UserWhereClauseFromGrid4Delete = True
        Me.btnDelete.UseVisualStyleBackColor = False
        Me.btnDelete.WhereClause4Update = ""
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
        Me.NorvinixButton2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.ClearType
        Me.NorvinixButton2.CanGenerate = False
        Me.NorvinixButton2.CcControl = Me.btnSave
        Me.NorvinixButton2.ClearAfterSaving = True
        Me.NorvinixButton2.CommandText = ""
        Me.NorvinixButton2.ControlCaption = "&Save Record"
        Me.NorvinixButton2.DeleteSQL = ""
        Me.NorvinixButton2.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton2.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton2.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton2.frm = Me
        Me.NorvinixButton2.frmContainingFunction = Nothing
        Me.NorvinixButton2.GenSQLUsingTable = ""
        Me.NorvinixButton2.GrdView = Nothing
        Me.NorvinixButton2.HistoryBook = ""
        Me.NorvinixButton2.HoverControl = Nothing
        Me.NorvinixButton2.HoverImage = Nothing
        Me.NorvinixButton2.HoverMessage = "Hit To Reset The Form"
        Me.NorvinixButton2.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(5, 144)
        Me.NorvinixButton2.Method2InvokeAfterDelete = ""
        Me.NorvinixButton2.Method2InvokeAfterInsert = ""
        Me.NorvinixButton2.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton2.Method2InvokeOnDelete = ""
        Me.NorvinixButton2.Method2InvokeOnInsert = ""
        Me.NorvinixButton2.Method2InvokeOnUpdate = ""
        Me.NorvinixButton2.Name = "NorvinixButton2"
        Me.NorvinixButton2.ProcessStatus = ""
        Me.NorvinixButton2.ReLoadData = True
        Me.NorvinixButton2.SetButton2Standard = True
        Me.NorvinixButton2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.NewImageButton
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(136, 36)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 2
        Me.NorvinixButton2.TableName = "applicationusers"
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "&New Record"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = False
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'NorvinixButton3
        '
        Me.NorvinixButton3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixButton3.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.NorvinixButton3.AutoNumberGrid = True
        Me.NorvinixButton3.BackColor = System.Drawing.Color.Maroon
        Me.NorvinixButton3.BackgroundImage = CType(resources.GetObject("NorvinixButton3.BackgroundImage"), System.Drawing.Image)
        Me.NorvinixButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NorvinixButton3.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.NorvinixButton3.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.NorvinixButton3.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton3.CanGenerate = False
        Me.NorvinixButton3.ClearAfterSaving = True
        Me.NorvinixButton3.CommandText = ""
        Me.NorvinixButton3.ControlCaption = "&Save Record"
        Me.NorvinixButton3.DeleteSQL = ""
        Me.NorvinixButton3.DeleteSQLClauseControl = Nothing
        Me.NorvinixButton3.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.NorvinixButton3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NorvinixButton3.ForeColor = System.Drawing.Color.White
        Me.NorvinixButton3.frm = Me
        Me.NorvinixButton3.frmContainingFunction = Nothing
        Me.NorvinixButton3.GenSQLUsingTable = ""
        Me.NorvinixButton3.GrdView = Nothing
        Me.NorvinixButton3.HistoryBook = ""
        Me.NorvinixButton3.HoverControl = Nothing
        Me.NorvinixButton3.HoverImage = Nothing
        Me.NorvinixButton3.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton3.HoverMessageLeave = "Authentic Groups... Press F3 To Save Record"
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(600, 143)
        Me.NorvinixButton3.Method2InvokeAfterDelete = ""
        Me.NorvinixButton3.Method2InvokeAfterInsert = ""
        Me.NorvinixButton3.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton3.Method2InvokeOnDelete = ""
        Me.NorvinixButton3.Method2InvokeOnInsert = ""
        Me.NorvinixButton3.Method2InvokeOnUpdate = ""
        Me.NorvinixButton3.Name = "NorvinixButton3"
        Me.NorvinixButton3.ProcessStatus = ""
        Me.NorvinixButton3.ReLoadData = True
        Me.NorvinixButton3.SetButton2Standard = True
        Me.NorvinixButton3.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton3.ShowGridFillStatus = False
        Me.NorvinixButton3.Size = New System.Drawing.Size(136, 36)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 3
        Me.NorvinixButton3.TableName = "applicationusers"
        Me.NorvinixButton3.TestB4InsertSQL = False
        Me.NorvinixButton3.Text = "C&lose"
        Me.NorvinixButton3.ToolTipBallon = True
        Me.NorvinixButton3.ToolTipValue = ""
        Me.NorvinixButton3.UpdateCaption = "&Update Record"
        Me.NorvinixButton3.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton3.UseVisualStyleBackColor = False
        Me.NorvinixButton3.WhereClause4Update = ""
        '
        'txtUserID
        '
        Me.txtUserID.AccessibleName = "1"
        Me.txtUserID.AllowCaption = False
        Me.txtUserID.AllowFormating = False
        Me.txtUserID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtUserID.Authenticate = False
        Me.txtUserID.AuthenticateMsg = "Required data have not being entered"
        Me.txtUserID.AutoSeachSeperator = "///???\\\"
        Me.txtUserID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtUserID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtUserID.BaseField = ""
        Me.txtUserID.BaseSQL4Unique = "select sysID from stores"
        Me.txtUserID.BaseSQL4UniqueRestricted = ""
        Me.txtUserID.BaseSQL4UniqueTabbed = False
        Me.txtUserID.CaptionMsg = ""
        Me.txtUserID.Control2Change = Nothing
        Me.txtUserID.ControlObjectDisplayCaption = Nothing
        Me.txtUserID.ConvertToDisplayWord = Nothing
        Me.txtUserID.Currency = ""
        Me.txtUserID.DecryptPassword = False
        Me.txtUserID.dotSide = ""
        Me.txtUserID.EnableEnterSearch = False
        Me.txtUserID.EncryptPassword = False
        Me.txtUserID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtUserID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.FontOnNone = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserID.FontOnPassword = Nothing
        Me.txtUserID.FontOnUsername = Nothing
        Me.txtUserID.FormatString = "{0:N}"
        Me.txtUserID.GrdView = Nothing
        Me.txtUserID.HoldingFilePath = False
        Me.txtUserID.HoverControl = Nothing
        Me.txtUserID.HoverMessage = ""
        Me.txtUserID.HoverMessageLeave = ""
        Me.txtUserID.Location = New System.Drawing.Point(554, 146)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.NoClearStatus = True
        Me.txtUserID.PasswordCaption = "Enter Password"
        Me.txtUserID.SaveOnPressEnter = False
        Me.txtUserID.SearchAutoComplete = ""
        Me.txtUserID.SearchAutoCompleteAllow = False
        Me.txtUserID.Size = New System.Drawing.Size(17, 20)
        Me.txtUserID.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtUserID.SQLStore = ""
        Me.txtUserID.SQLTag = ""
        Me.txtUserID.TabIndex = 207
        Me.txtUserID.Tag = "UserID"
        Me.txtUserID.Text = "1"
        Me.txtUserID.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxUserID
        Me.txtUserID.ToolTipBallon = True
        Me.txtUserID.ToolTipValue = ""
        Me.txtUserID.UndoCurrencyFormat = False
        Me.txtUserID.UseEnterKey4Tab = False
        Me.txtUserID.UsernameCaption = "Enter Username"
        Me.txtUserID.ValueErrorMsg = "Folder Name Existing"
        Me.txtUserID.ValueIsUnique = False
        Me.txtUserID.Visible = False
        '
        'txtSysID
        '
        Me.txtSysID.AccessibleName = "1"
        Me.txtSysID.AllowCaption = False
        Me.txtSysID.AllowFormating = False
        Me.txtSysID.Authenticate = False
        Me.txtSysID.AuthenticateMsg = "Required data have not being entered"
        Me.txtSysID.AutoSeachSeperator = "///???\\\"
        Me.txtSysID.BackColorGotFocus = System.Drawing.Color.Yellow
        Me.txtSysID.BackColorLostFocus = System.Drawing.Color.White
        Me.txtSysID.BaseField = ""
        Me.txtSysID.BaseSQL4Unique = ""
        Me.txtSysID.BaseSQL4UniqueRestricted = ""
        Me.txtSysID.BaseSQL4UniqueTabbed = False
        Me.txtSysID.CaptionMsg = ""
        Me.txtSysID.Control2Change = Nothing
        Me.txtSysID.ControlObjectDisplayCaption = Nothing
        Me.txtSysID.ConvertToDisplayWord = Nothing
        Me.txtSysID.Currency = ""
        Me.txtSysID.DecryptPassword = False
        Me.txtSysID.dotSide = ""
        Me.txtSysID.EnableEnterSearch = False
        Me.txtSysID.EncryptPassword = False
        Me.txtSysID.EntryCharacterType = SMS_Blast_Tool_8._0.NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtSysID.FontOnNone = Nothing
        Me.txtSysID.FontOnPassword = Nothing
        Me.txtSysID.FontOnUsername = Nothing
        Me.txtSysID.FormatString = "{0:N}"
        Me.txtSysID.GrdView = Nothing
        Me.txtSysID.HoldingFilePath = False
        Me.txtSysID.HoverControl = Nothing
        Me.txtSysID.HoverMessage = ""
        Me.txtSysID.HoverMessageLeave = ""
        Me.txtSysID.Location = New System.Drawing.Point(173, 151)
        Me.txtSysID.Name = "txtSysID"
        Me.txtSysID.NoClearStatus = False
        Me.txtSysID.PasswordCaption = "Enter Password"
        Me.txtSysID.SaveOnPressEnter = False
        Me.txtSysID.SearchAutoComplete = ""
        Me.txtSysID.SearchAutoCompleteAllow = False
        Me.txtSysID.Size = New System.Drawing.Size(39, 21)
        Me.txtSysID.SpecialSecurityEntry = SMS_Blast_Tool_8._0.NorvinixTextBox.TextSpecialXterType.TextNone
        Me.txtSysID.SQLStore = ""
        Me.txtSysID.SQLTag = ""
        Me.txtSysID.TabIndex = 209
        Me.txtSysID.Tag = "sysID"
        Me.txtSysID.TextBoxBaseDataInitializer = SMS_Blast_Tool_8._0.NorvinixTextBox.TextBoxInializerType.TextBoxNone
        Me.txtSysID.ToolTipBallon = True
        Me.txtSysID.ToolTipValue = ""
        Me.txtSysID.UndoCurrencyFormat = False
        Me.txtSysID.UseEnterKey4Tab = False
        Me.txtSysID.UsernameCaption = "Enter Username"
        Me.txtSysID.ValueErrorMsg = ""
        Me.txtSysID.ValueIsUnique = False
        Me.txtSysID.Visible = False
        '
        'UserGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 574)
        Me.Controls.Add(Me.txtSysID)
        Me.Controls.Add(Me.grd)
        Me.Controls.Add(Me.txtUserID)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.NorvinixButton2)
        Me.Controls.Add(Me.NorvinixButton3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnSave)
        Me.Name = "UserGroup"
        Me.Text = "Authentic Groups"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtUsername As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkUserEnabled As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents chkSysadm As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixCheckBox7 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixCheckBox8 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixCheckBox13 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixCheckBox14 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents btnDelete As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnSave As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents txtUserID As SMS_Blast_Tool_8._0.NorvinixTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NorvinixDatePicker1 As SMS_Blast_Tool_8._0.NorvinixDatePicker
    Friend WithEvents grd As SMS_Blast_Tool_8._0.NorvinixGridView
    Friend WithEvents NorvinixCheckBox2 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixCheckBox24 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixCheckBox1 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixCheckBox4 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixCheckBox3 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents NorvinixCheckBox5 As SMS_Blast_Tool_8._0.NorvinixCheckBox
    Friend WithEvents txtSysID As SMS_Blast_Tool_8._0.NorvinixTextBox
End Class
