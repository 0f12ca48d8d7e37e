<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientFileUploadWindow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClientFileUploadWindow))
        Me.cchkSelFiles = New System.Windows.Forms.CheckedListBox()
        Me.btnBrowse = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.btnUploadNow = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.NorvinixButton2 = New SMS_Blast_Tool_8._0.NorvinixButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cchkSelFiles
        '
        Me.cchkSelFiles.CheckOnClick = True
        Me.cchkSelFiles.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cchkSelFiles.FormattingEnabled = True
        Me.cchkSelFiles.Location = New System.Drawing.Point(10, 24)
        Me.cchkSelFiles.Name = "cchkSelFiles"
        Me.cchkSelFiles.Size = New System.Drawing.Size(411, 382)
        Me.cchkSelFiles.TabIndex = 0
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBrowse.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnBrowse.AutoNumberGrid = True
        Me.btnBrowse.BackColor = System.Drawing.Color.White
        Me.btnBrowse.BackgroundImage = CType(resources.GetObject("btnBrowse.BackgroundImage"), System.Drawing.Image)
        Me.btnBrowse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBrowse.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnBrowse.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnBrowse.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnBrowse.CanGenerate = False
        Me.btnBrowse.ClearAfterSaving = True
        Me.btnBrowse.CommandText = ""
        Me.btnBrowse.ControlCaption = "&Save Record"
        Me.btnBrowse.DeleteSQL = ""
        Me.btnBrowse.DeleteSQLClauseControl = Nothing
        Me.btnBrowse.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnBrowse.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowse.ForeColor = System.Drawing.Color.White
        Me.btnBrowse.frmContainingFunction = Nothing
        Me.btnBrowse.GenSQLUsingTable = ""
        Me.btnBrowse.GrdView = Nothing
        Me.btnBrowse.HistoryBook = ""
        Me.btnBrowse.HoverControl = Nothing
        Me.btnBrowse.HoverImage = Nothing
        Me.btnBrowse.HoverMessage = "Hit To Find Record"
        Me.btnBrowse.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.btnBrowse.Image = CType(resources.GetObject("btnBrowse.Image"), System.Drawing.Image)
        Me.btnBrowse.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnBrowse.InsertOrUpdate = False
        Me.btnBrowse.LeaveImage = Nothing
        Me.btnBrowse.Location = New System.Drawing.Point(429, 24)
        Me.btnBrowse.Method2InvokeAfterDelete = ""
        Me.btnBrowse.Method2InvokeAfterInsert = ""
        Me.btnBrowse.Method2InvokeAfterUpdate = ""
        Me.btnBrowse.Method2InvokeOnDelete = ""
        Me.btnBrowse.Method2InvokeOnInsert = ""
        Me.btnBrowse.Method2InvokeOnUpdate = ""
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.ProcessStatus = ""
        Me.btnBrowse.ReLoadData = True
        Me.btnBrowse.SetButton2Standard = True
        Me.btnBrowse.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnBrowse.ShowGridFillStatus = False
        Me.btnBrowse.Size = New System.Drawing.Size(101, 59)
        Me.btnBrowse.SQL4DataManipulation = Nothing
        Me.btnBrowse.TabIndex = 189
        Me.btnBrowse.TableName = "documentdata"
        Me.btnBrowse.TestB4InsertSQL = False
        Me.btnBrowse.Text = "Browse Folder"
        Me.btnBrowse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBrowse.ToolTipBallon = True
        Me.btnBrowse.ToolTipValue = ""
        Me.btnBrowse.UpdateCaption = "&Update Record"
        Me.btnBrowse.UserWhereClauseFromGrid4Delete = False
        Me.btnBrowse.UseVisualStyleBackColor = False
        Me.btnBrowse.WhereClause4Update = ""
        '
        'btnUploadNow
        '
        Me.btnUploadNow.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnUploadNow.AssignOrdinaryPrivilage = SMS_Blast_Tool_8._0.NorvinixButton.OrdinaryPrivilageAssignment.NonePrivilage
        Me.btnUploadNow.AutoNumberGrid = True
        Me.btnUploadNow.BackColor = System.Drawing.Color.White
        Me.btnUploadNow.BackgroundImage = CType(resources.GetObject("btnUploadNow.BackgroundImage"), System.Drawing.Image)
        Me.btnUploadNow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUploadNow.ButtonAlignment = SMS_Blast_Tool_8._0.NorvinixButton.GroupButtonAlign.None
        Me.btnUploadNow.ButtondbAction = SMS_Blast_Tool_8._0.NorvinixButton.ButtondbActionType.NormaldbAction
        Me.btnUploadNow.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.OrdinaryType
        Me.btnUploadNow.CanGenerate = False
        Me.btnUploadNow.ClearAfterSaving = True
        Me.btnUploadNow.CommandText = ""
        Me.btnUploadNow.ControlCaption = "&Save Record"
        Me.btnUploadNow.DeleteSQL = ""
        Me.btnUploadNow.DeleteSQLClauseControl = Nothing
        Me.btnUploadNow.FillGridType = SMS_Blast_Tool_8._0.CLVar.FillGridTypeOption.Normal
        Me.btnUploadNow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUploadNow.ForeColor = System.Drawing.Color.White
        Me.btnUploadNow.frmContainingFunction = Nothing
        Me.btnUploadNow.GenSQLUsingTable = ""
        Me.btnUploadNow.GrdView = Nothing
        Me.btnUploadNow.HistoryBook = ""
        Me.btnUploadNow.HoverControl = Nothing
        Me.btnUploadNow.HoverImage = Nothing
        Me.btnUploadNow.HoverMessage = "Hit To Enable You Select Backup Path"
        Me.btnUploadNow.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.btnUploadNow.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUploadNow.InsertOrUpdate = False
        Me.btnUploadNow.LeaveImage = Nothing
        Me.btnUploadNow.Location = New System.Drawing.Point(427, 269)
        Me.btnUploadNow.Method2InvokeAfterDelete = ""
        Me.btnUploadNow.Method2InvokeAfterInsert = ""
        Me.btnUploadNow.Method2InvokeAfterUpdate = ""
        Me.btnUploadNow.Method2InvokeOnDelete = ""
        Me.btnUploadNow.Method2InvokeOnInsert = ""
        Me.btnUploadNow.Method2InvokeOnUpdate = ""
        Me.btnUploadNow.Name = "btnUploadNow"
        Me.btnUploadNow.ProcessStatus = ""
        Me.btnUploadNow.ReLoadData = True
        Me.btnUploadNow.SetButton2Standard = True
        Me.btnUploadNow.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnUploadNow.ShowGridFillStatus = False
        Me.btnUploadNow.Size = New System.Drawing.Size(103, 59)
        Me.btnUploadNow.SQL4DataManipulation = Nothing
        Me.btnUploadNow.TabIndex = 189
        Me.btnUploadNow.TableName = "documentdata"
        Me.btnUploadNow.TestB4InsertSQL = False
        Me.btnUploadNow.Text = "Upload Now!"
        Me.btnUploadNow.ToolTipBallon = True
        Me.btnUploadNow.ToolTipValue = ""
        Me.btnUploadNow.UpdateCaption = "&Update Record"
        Me.btnUploadNow.UserWhereClauseFromGrid4Delete = False
        Me.btnUploadNow.UseVisualStyleBackColor = False
        Me.btnUploadNow.WhereClause4Update = ""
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
        Me.NorvinixButton2.ButtonType = SMS_Blast_Tool_8._0.NorvinixButton.ActionButton.CloseForm
        Me.NorvinixButton2.CanGenerate = False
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
        Me.NorvinixButton2.HoverMessage = "Hit To Close The Window"
        Me.NorvinixButton2.HoverMessageLeave = "System Configuration,Press F3 To Save Record"
        Me.NorvinixButton2.InsertOrUpdate = False
        Me.NorvinixButton2.LeaveImage = Nothing
        Me.NorvinixButton2.Location = New System.Drawing.Point(429, 350)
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
        Me.NorvinixButton2.SetCustomImage = SMS_Blast_Tool_8._0.NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.NorvinixButton2.ShowGridFillStatus = False
        Me.NorvinixButton2.Size = New System.Drawing.Size(103, 59)
        Me.NorvinixButton2.SQL4DataManipulation = Nothing
        Me.NorvinixButton2.TabIndex = 190
        Me.NorvinixButton2.TableName = ""
        Me.NorvinixButton2.TestB4InsertSQL = False
        Me.NorvinixButton2.Text = "C&lose"
        Me.NorvinixButton2.ToolTipBallon = True
        Me.NorvinixButton2.ToolTipValue = ""
        Me.NorvinixButton2.UpdateCaption = "&Update Record"
        Me.NorvinixButton2.UserWhereClauseFromGrid4Delete = False
        Me.NorvinixButton2.UseVisualStyleBackColor = False
        Me.NorvinixButton2.WhereClause4Update = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(430, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 157)
        Me.Label1.TabIndex = 191
        Me.Label1.Text = "From Among The Selected Files, Tick Those You Want To Upload Before You Click Upl" & _
            "oad Now Button."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ClientFileUploadWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BookmarkLink = "Upload_Client_Files"
        Me.ClientSize = New System.Drawing.Size(542, 421)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NorvinixButton2)
        Me.Controls.Add(Me.btnUploadNow)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.cchkSelFiles)
        Me.Name = "ClientFileUploadWindow"
        Me.Text = "Client Files Uploader"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cchkSelFiles As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnBrowse As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents btnUploadNow As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents NorvinixButton2 As SMS_Blast_Tool_8._0.NorvinixButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
