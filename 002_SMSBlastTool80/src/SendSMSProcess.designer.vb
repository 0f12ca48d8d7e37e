<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendSMSProcess
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SendSMSProcess))
        Me.lblCounter = New System.Windows.Forms.Label
        Me.Bar1 = New System.Windows.Forms.ProgressBar
        Me.Bar2 = New System.Windows.Forms.ProgressBar
        Me.lblCounter1 = New System.Windows.Forms.Label
        Me.btnCalcel = New NorvinixButton
        Me.PleaseWait1 = New PleaseWait
        CType(Me.PleaseWait1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCounter
        '
        Me.lblCounter.AutoSize = True
        Me.lblCounter.BackColor = System.Drawing.Color.Transparent
        Me.lblCounter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCounter.Location = New System.Drawing.Point(445, 73)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(29, 14)
        Me.lblCounter.TabIndex = 15
        Me.lblCounter.Text = "0%"
        '
        'Bar1
        '
        Me.Bar1.Location = New System.Drawing.Point(10, 10)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(558, 35)
        Me.Bar1.TabIndex = 13
        '
        'Bar2
        '
        Me.Bar2.Location = New System.Drawing.Point(10, 104)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(494, 35)
        Me.Bar2.TabIndex = 16
        Me.Bar2.Visible = False
        '
        'lblCounter1
        '
        Me.lblCounter1.AutoSize = True
        Me.lblCounter1.BackColor = System.Drawing.Color.Transparent
        Me.lblCounter1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCounter1.Location = New System.Drawing.Point(528, 116)
        Me.lblCounter1.Name = "lblCounter1"
        Me.lblCounter1.Size = New System.Drawing.Size(29, 14)
        Me.lblCounter1.TabIndex = 17
        Me.lblCounter1.Text = "0%"
        Me.lblCounter1.Visible = False
        '
        'btnCalcel
        '
        Me.btnCalcel.AssignOrdinaryPrivilage = NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnCalcel.AutoNumberGrid = True
        Me.btnCalcel.BackgroundImage = CType(resources.GetObject("btnCalcel.BackgroundImage"), System.Drawing.Image)
        Me.btnCalcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCalcel.ButtonAlignment = NorvinixButton.GroupButtonAlign.None
        Me.btnCalcel.ButtondbAction = NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnCalcel.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnCalcel.CanGenerate = False
        Me.btnCalcel.ClearAfterSaving = True
        Me.btnCalcel.CommandText = ""
        Me.btnCalcel.ControlCaption = "&Save Record"
        Me.btnCalcel.DeleteSQL = ""
        Me.btnCalcel.DeleteSQLClauseControl = Nothing
        Me.btnCalcel.FillGridType = CLVar.FillGridTypeOption.Normal
        Me.btnCalcel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalcel.ForeColor = System.Drawing.Color.White
        Me.btnCalcel.frmContainingFunction = Nothing
        Me.btnCalcel.GenSQLUsingTable = ""
        Me.btnCalcel.GrdView = Nothing
        Me.btnCalcel.HistoryBook = ""
        Me.btnCalcel.HoverControl = Nothing
        Me.btnCalcel.HoverImage = Nothing
        Me.btnCalcel.HoverMessage = "Hit To Close The Window"
        Me.btnCalcel.HoverMessageLeave = ""
        Me.btnCalcel.InsertOrUpdate = True
        Me.btnCalcel.LeaveImage = Nothing
        Me.btnCalcel.Location = New System.Drawing.Point(502, 62)
        Me.btnCalcel.Method2InvokeAfterDelete = ""
        Me.btnCalcel.Method2InvokeAfterInsert = "Print_Report"
        Me.btnCalcel.Method2InvokeAfterUpdate = ""
        Me.btnCalcel.Method2InvokeOnDelete = ""
        Me.btnCalcel.Method2InvokeOnInsert = "Perform_Generate"
        Me.btnCalcel.Method2InvokeOnUpdate = ""
        Me.btnCalcel.Name = "btnCalcel"
        Me.btnCalcel.ProcessStatus = ""
        Me.btnCalcel.ReLoadData = True
        Me.btnCalcel.SetButton2Standard = True
        Me.btnCalcel.SetCustomImage = NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnCalcel.ShowGridFillStatus = False
        Me.btnCalcel.Size = New System.Drawing.Size(66, 36)
        Me.btnCalcel.SQL4DataManipulation = Nothing
        Me.btnCalcel.TabIndex = 14
        Me.btnCalcel.TableName = ""
        Me.btnCalcel.TestB4InsertSQL = False
        Me.btnCalcel.Text = "C&ancel"
        Me.btnCalcel.ToolTipBallon = True
        Me.btnCalcel.ToolTipValue = ""
        Me.btnCalcel.UpdateCaption = "&Update Record"
        Me.btnCalcel.UserWhereClauseFromGrid4Delete = False
        Me.btnCalcel.UseVisualStyleBackColor = True
        Me.btnCalcel.WhereClause4Update = ""
        '
        'PleaseWait1
        '
        Me.PleaseWait1.BackColor = System.Drawing.Color.Transparent
        Me.PleaseWait1.LabelBackColor = System.Drawing.Color.Transparent
        Me.PleaseWait1.Labelfont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PleaseWait1.LabelForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PleaseWait1.LabelName = "Please wait while system process your requests"
        Me.PleaseWait1.Location = New System.Drawing.Point(12, 69)
        Me.PleaseWait1.Name = "PleaseWait1"
        Me.PleaseWait1.ShowEngine = False
        Me.PleaseWait1.Size = New System.Drawing.Size(266, 18)
        Me.PleaseWait1.Start = False
        Me.PleaseWait1.TabIndex = 12
        Me.PleaseWait1.TabStop = False
        '
        'SendSMSProcess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.SMS_Blast_Tool_8._0.My.Resources.Resources.AddressBookHover
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(580, 150)
        Me.Controls.Add(Me.lblCounter1)
        Me.Controls.Add(Me.Bar2)
        Me.Controls.Add(Me.lblCounter)
        Me.Controls.Add(Me.btnCalcel)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.PleaseWait1)
        Me.DoubleBuffered = True
        Me.MaximizeBox = False
        Me.Name = "SendSMSProcess"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sending...."
        CType(Me.PleaseWait1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCounter As System.Windows.Forms.Label
    Friend WithEvents btnCalcel As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Bar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PleaseWait1 As SMS_Blast_Tool_8._0.PleaseWait
    Friend WithEvents Bar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblCounter1 As System.Windows.Forms.Label
End Class
