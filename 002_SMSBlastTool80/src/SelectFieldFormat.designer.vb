<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectFieldFormat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectFieldFormat))
        Me.ChkField = New System.Windows.Forms.CheckedListBox
        Me.btnOk = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.NorvinixButton3 = New SMS_Blast_Tool_8._0.NorvinixButton
        Me.SuspendLayout()
        'ChkField
        Me.ChkField.CheckOnClick = True
        Me.ChkField.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkField.FormattingEnabled = True
        Me.ChkField.Items.AddRange(New Object() {"SN", "Surname", "Mobile", "CompanyName", "ContactAddress", "OfficeAddress", "Designation", "EmailAddress", "GroupName", "Remark", "StateName", "DistrictName", "Town", "DutyName", "Assignment", "SchoolName", "DOB", "UniqueCode", "GroupID"})
        Me.ChkField.Location = New System.Drawing.Point(3, 5)
        Me.ChkField.Name = "ChkField"
        Me.ChkField.Size = New System.Drawing.Size(367, 472)
        Me.ChkField.TabIndex = 0
        'btnOk
        Me.btnOk.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnOk.AutoNumberGrid = True
        Me.btnOk.BackgroundImage = CType(resources.GetObject("btnOk.BackgroundImage"), System.Drawing.Image)
        Me.btnOk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOk.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnOk.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnOk.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnOk.CanGenerate = False
        Me.btnOk.ClearAfterSaving = True
        Me.btnOk.CommandText = ""
        Me.btnOk.ControlCaption = "&Save Record"
        Me.btnOk.DeleteSQL = ""
        Me.btnOk.DeleteSQLClauseControl = Nothing
        Me.btnOk.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnOk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.ForeColor = System.Drawing.Color.White
        Me.btnOk.frmContainingFunction = Nothing
        Me.btnOk.GenSQLUsingTable = ""
        Me.btnOk.GrdView = Nothing
        Me.btnOk.HistoryBook = ""
        Me.btnOk.HoverControl = Nothing
        Me.btnOk.HoverImage = Nothing
        Me.btnOk.HoverMessage = "Hit To Save/Update Record"
        Me.btnOk.HoverMessageLeave = ""
        Me.btnOk.InsertOrUpdate = True
        Me.btnOk.LeaveImage = Nothing
        Me.btnOk.Location = New System.Drawing.Point(147, 478)
        Me.btnOk.Method2InvokeAfterDelete = ""
        Me.btnOk.Method2InvokeAfterInsert = "Print_Report"
        Me.btnOk.Method2InvokeAfterUpdate = ""
        Me.btnOk.Method2InvokeOnDelete = ""
        Me.btnOk.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnOk.Method2InvokeOnUpdate = ""
        Me.btnOk.Name = "btnOk"
        Me.btnOk.ProcessStatus = ""
        Me.btnOk.ReLoadData = True
        Me.btnOk.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnOk.ShowGridFillStatus = False
        Me.btnOk.Size = New System.Drawing.Size(68, 28)
        Me.btnOk.SQL4DataManipulation = Nothing
        Me.btnOk.TabIndex = 1
        Me.btnOk.TableName = ""
        Me.btnOk.TestB4InsertSQL = False
        Me.btnOk.Text = "&Ok"
        Me.btnOk.ToolTipBallon = True
        Me.btnOk.ToolTipValue = ""
        Me.btnOk.UpdateCaption = "&Update Record"
        Me.btnOk.UserWhereClauseFromGrid4Delete = False
        Me.btnOk.UseVisualStyleBackColor = True
        Me.btnOk.WhereClause4Update = ""
        'NorvinixButton3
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
        Me.NorvinixButton3.HoverMessageLeave = ""
        Me.NorvinixButton3.InsertOrUpdate = False
        Me.NorvinixButton3.LeaveImage = Nothing
        Me.NorvinixButton3.Location = New System.Drawing.Point(284, 479)
        Me.NorvinixButton3.Method2InvokeAfterDelete = ""
        Me.NorvinixButton3.Method2InvokeAfterInsert = ""
        Me.NorvinixButton3.Method2InvokeAfterUpdate = ""
        Me.NorvinixButton3.Method2InvokeOnDelete = ""
        Me.NorvinixButton3.Method2InvokeOnInsert = ""
        Me.NorvinixButton3.Method2InvokeOnUpdate = ""
        Me.NorvinixButton3.Name = "NorvinixButton3"
        Me.NorvinixButton3.ProcessStatus = ""
        Me.NorvinixButton3.ReLoadData = True
        Me.NorvinixButton3.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton3.ShowGridFillStatus = False
        Me.NorvinixButton3.Size = New System.Drawing.Size(83, 28)
        Me.NorvinixButton3.SQL4DataManipulation = Nothing
        Me.NorvinixButton3.TabIndex = 248
        Me.NorvinixButton3.TableName = "documentdata"
        Me.NorvinixButton3.TestB4InsertSQL = False
        Me.NorvinixButton3.Text = "&Cancel"
        Me.NorvinixButton3.ToolTipBallon = True
        Me.NorvinixButton3.ToolTipValue = ""
        Me.NorvinixButton3.UpdateCaption = "&Update Record"
        Me.NorvinixButton3.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton3.UseVisualStyleBackColor = False
        Me.NorvinixButton3.WhereClause4Update = ""
        'SelectFieldFormat
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 508)
        Me.Controls.Add(Me.NorvinixButton3)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.ChkField)
        Me.MaximizeBox = False
        Me.Name = "SelectFieldFormat"
        Me.ShowIcon = False
        Me.Text = "Select Field"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ChkField As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnOk As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton3 As SMS_Blast_Tool_8._0.NorvinixButton
End Class
