Partial Class Mobile_Extractor
    Inherits SMS_Blast_Tool_8._0.BaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Label33.Location = New System.Drawing.Point(8, 61)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(96, 16)
        Me.Label33.TabIndex = 60
        Me.Label33.Text = "Enter DSN name"
        '
        'NorvinixLabel6
        '
        Me.NorvinixLabel6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel6.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixLabel6.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel6.Location = New System.Drawing.Point(5, 4)
        Me.NorvinixLabel6.Name = "NorvinixLabel6"
        Me.NorvinixLabel6.Size = New System.Drawing.Size(688, 45)
        Me.NorvinixLabel6.TabIndex = 42
        Me.NorvinixLabel6.Text = "Extract mobile numbers through ODBC: enter the Data Source Name (DSN) set up on this computer, hit Execute, select the table and fetch its data."
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(379, 89)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(92, 16)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Enter Zip Code"
        '
        'txtODBCZip
        '
        Me.txtODBCZip.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtODBCZip.Authenticate = False
        Me.txtODBCZip.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtODBCZip.Location = New System.Drawing.Point(510, 85)
        Me.txtODBCZip.Name = "txtODBCZip"
        Me.txtODBCZip.Size = New System.Drawing.Size(40, 22)
        Me.txtODBCZip.TabIndex = 40
        Me.txtODBCZip.Text = "234"
        Me.txtODBCZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtODBCZip.UseEnterKey4Tab = False
        '
        'btnODBCStop
        '
        Me.btnODBCStop.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnODBCStop.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnODBCStop.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnODBCStop.ForeColor = System.Drawing.Color.White
        Me.btnODBCStop.Location = New System.Drawing.Point(312, 123)
        Me.btnODBCStop.Name = "btnODBCStop"
        Me.btnODBCStop.SetCustomImage = NorvinixButton.SetCustomImageOption.CloseImageButton
        Me.btnODBCStop.Size = New System.Drawing.Size(55, 34)
        Me.btnODBCStop.TabIndex = 37
        Me.btnODBCStop.Text = "Stop"
        Me.btnODBCStop.Visible = False
        '
        'btnODBCFetchData
        '
        Me.btnODBCFetchData.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnODBCFetchData.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnODBCFetchData.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnODBCFetchData.ForeColor = System.Drawing.Color.White
        Me.btnODBCFetchData.Location = New System.Drawing.Point(5, 121)
        Me.btnODBCFetchData.Name = "btnODBCFetchData"
        Me.btnODBCFetchData.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnODBCFetchData.Size = New System.Drawing.Size(304, 38)
        Me.btnODBCFetchData.TabIndex = 31
        Me.btnODBCFetchData.Text = "Fetch Data From"
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(372, 112)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 16)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Enter max mobile digit"
        '
        'txtODBCMobileCol
        '
        Me.txtODBCMobileCol.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtODBCMobileCol.Authenticate = False
        Me.txtODBCMobileCol.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtODBCMobileCol.Location = New System.Drawing.Point(638, 132)
        Me.txtODBCMobileCol.Name = "txtODBCMobileCol"
        Me.txtODBCMobileCol.ReadOnly = True
        Me.txtODBCMobileCol.Size = New System.Drawing.Size(49, 22)
        Me.txtODBCMobileCol.TabIndex = 34
        Me.txtODBCMobileCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtODBCMobileCol.UseEnterKey4Tab = False
        '
        'btnODBCBlast
        '
        Me.btnODBCBlast.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnODBCBlast.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnODBCBlast.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnODBCBlast.ForeColor = System.Drawing.Color.White
        Me.btnODBCBlast.Location = New System.Drawing.Point(557, 89)
        Me.btnODBCBlast.Name = "btnODBCBlast"
        Me.btnODBCBlast.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnODBCBlast.Size = New System.Drawing.Size(137, 39)
        Me.btnODBCBlast.TabIndex = 35
        Me.btnODBCBlast.Text = "&Send Bulk SMS"
        '
        'txtODBCMaxDigit
        '
        Me.txtODBCMaxDigit.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtODBCMaxDigit.Authenticate = False
        Me.txtODBCMaxDigit.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtODBCMaxDigit.Location = New System.Drawing.Point(510, 111)
        Me.txtODBCMaxDigit.Name = "txtODBCMaxDigit"
        Me.txtODBCMaxDigit.Size = New System.Drawing.Size(40, 22)
        Me.txtODBCMaxDigit.TabIndex = 33
        Me.txtODBCMaxDigit.Text = "11"
        Me.txtODBCMaxDigit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtODBCMaxDigit.UseEnterKey4Tab = False
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(11, 92)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(79, 16)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "Select Table"
        '
        'grdODBC
        '
        Me.grdODBC.AllowUserToAddRows = False
        Me.grdODBC.AllowUserToResizeRows = False
        Me.grdODBC.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.grdODBC.AutoNumberFirstRows = False
        Me.grdODBC.BackgroundColor = System.Drawing.Color.White
        Me.grdODBC.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdODBC.CommandText = ""
        Me.grdODBC.DefaultOrientation = NorvinixGridView.OrientationDefault.DefaultPortrait
        Me.grdODBC.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.grdODBC.Location = New System.Drawing.Point(6, 159)
        Me.grdODBC.Name = "grdODBC"
        Me.grdODBC.RowHeadersVisible = False
        Me.grdODBC.Size = New System.Drawing.Size(685, 375)
        Me.grdODBC.TabIndex = 38
        '
        'cboODBCTable
        '
        Me.cboODBCTable.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboODBCTable.FormattingEnabled = True
        Me.cboODBCTable.Location = New System.Drawing.Point(145, 89)
        Me.cboODBCTable.Name = "cboODBCTable"
        Me.cboODBCTable.Size = New System.Drawing.Size(228, 26)
        Me.cboODBCTable.TabIndex = 30
        '
        'btnODBCImport
        '
        Me.btnODBCImport.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnODBCImport.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnODBCImport.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnODBCImport.ForeColor = System.Drawing.Color.White
        Me.btnODBCImport.Location = New System.Drawing.Point(389, 53)
        Me.btnODBCImport.Name = "btnODBCImport"
        Me.btnODBCImport.SetCustomImage = NorvinixButton.SetCustomImageOption.SaveImageButton
        Me.btnODBCImport.Size = New System.Drawing.Size(108, 33)
        Me.btnODBCImport.TabIndex = 29
        Me.btnODBCImport.Text = "Execute"
        '
        'txtODBCDNS
        '
        Me.txtODBCDNS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtODBCDNS.Authenticate = False
        Me.txtODBCDNS.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtODBCDNS.Location = New System.Drawing.Point(145, 59)
        Me.txtODBCDNS.Name = "txtODBCDNS"
        Me.txtODBCDNS.Size = New System.Drawing.Size(228, 22)
        Me.txtODBCDNS.TabIndex = 59
        Me.txtODBCDNS.UseEnterKey4Tab = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.NorvinixLabel17)
        Me.TabPage1.Controls.Add(Me.NorvinixLabel18)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtTextZipName)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtTextColName)
        Me.TabPage1.Controls.Add(Me.btnTextBulksms)
        Me.TabPage1.Controls.Add(Me.txttextMD)
        Me.TabPage1.Controls.Add(Me.grdText)
        Me.TabPage1.Controls.Add(Me.btnTextImport)
        Me.TabPage1.Controls.Add(Me.btnFetchText)
        Me.TabPage1.Controls.Add(Me.txtTextIDName)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.btnSaveText)
        Me.TabPage1.Controls.Add(Me.cbotxtGroup)
        Me.TabPage1.Controls.Add(Me.txtGroupID)
        Me.TabPage1.Controls.Add(Me.optCommas)
        Me.TabPage1.Controls.Add(Me.optLines)
        Me.TabPage1.Controls.Add(Me.ckhReformat)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(697, 540)
        Me.TabPage1.TabIndex = 7
        Me.TabPage1.Text = "Text File"
        '
        'NorvinixLabel17
        '
        Me.NorvinixLabel17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel17.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixLabel17.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel17.Location = New System.Drawing.Point(5, 4)
        Me.NorvinixLabel17.Name = "NorvinixLabel17"
        Me.NorvinixLabel17.Size = New System.Drawing.Size(688, 45)
        Me.NorvinixLabel17.TabIndex = 72
        Me.NorvinixLabel17.Text = "Extract mobile numbers from a text file: select the file, enter an identity name and a group, choose how the numbers are separated and fetch them."
        '
        'NorvinixLabel18
        '
        Me.NorvinixLabel18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NorvinixLabel18.BackColor = System.Drawing.Color.Transparent
        Me.NorvinixLabel18.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NorvinixLabel18.LabelType = NorvinixLabel.TypeLabel.OrdinaryLabel
        Me.NorvinixLabel18.Location = New System.Drawing.Point(170, 166)
        Me.NorvinixLabel18.Name = "NorvinixLabel18"
        Me.NorvinixLabel18.Size = New System.Drawing.Size(245, 13)
        Me.NorvinixLabel18.TabIndex = 73
        Me.NorvinixLabel18.Text = "For Direct Bulk SMS, Dbl Click column Cont. Mobile No."
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(340, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 16)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "Enter Zip Code"
        '
        'btnTextImport
        '
        Me.btnTextImport.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnTextImport.ButtonType = NorvinixButton.ActionButton.OrdinaryType
        Me.btnTextImport.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTextImport.ForeColor = System.Drawing.Color.White
        Me.btnTextImport.Location = New System.Drawing.Point(6, 122)
        Me.btnTextImport.Name = "btnTextImport"
        Me.btnTextImport.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
        Me.btnTextImport.Size = New System.Drawing.Size(158, 32)
        Me.btnTextImport.TabIndex = 63
        Me.btnTextImport.Text = "Select Text File"
        '
        'txtTextIDName
        '
        Me.txtTextIDName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtTextIDName.Authenticate = False
        Me.txtTextIDName.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtTextIDName.Location = New System.Drawing.Point(120, 60)
        Me.txtTextIDName.Name = "txtTextIDName"
        Me.txtTextIDName.Size = New System.Drawing.Size(200, 22)
        Me.txtTextIDName.TabIndex = 60
        Me.txtTextIDName.UseEnterKey4Tab = False
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(8, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 16)
        Me.Label14.TabIndex = 75
        Me.Label14.Text = "Identity Name"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(8, 92)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.TabIndex = 76
        Me.Label10.Text = "Group Name"
        '
        'cbotxtGroup
        '
        Me.cbotxtGroup.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cbotxtGroup.AssociateControl = Me.txtGroupID
        Me.cbotxtGroup.ComboBoxType = NorvinixComboBox.ComboBox_Type.Database_ComboBox
        Me.cbotxtGroup.CommandText = "Select GroupName, Transcode from AddressGroup"
        Me.cbotxtGroup.FormattingEnabled = True
        Me.cbotxtGroup.HideAsscoiatedControl = True
        Me.cbotxtGroup.Location = New System.Drawing.Point(120, 89)
        Me.cbotxtGroup.Name = "cbotxtGroup"
        Me.cbotxtGroup.SelectOnly = True
        Me.cbotxtGroup.Size = New System.Drawing.Size(200, 24)
        Me.cbotxtGroup.TabIndex = 61
        '
        'txtGroupID
        '
        Me.txtGroupID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtGroupID.Authenticate = False
        Me.txtGroupID.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtGroupID.Location = New System.Drawing.Point(326, 89)
        Me.txtGroupID.Name = "txtGroupID"
        Me.txtGroupID.Visible = False
        Me.txtGroupID.Size = New System.Drawing.Size(10, 22)
        Me.txtGroupID.TabIndex = 77
        Me.txtGroupID.UseEnterKey4Tab = False
        '
        'optCommas
        '
        Me.optCommas.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.optCommas.AutoSize = True
        Me.optCommas.BackColor = System.Drawing.Color.Transparent
        Me.optCommas.Location = New System.Drawing.Point(340, 92)
        Me.optCommas.Name = "optCommas"
        Me.optCommas.Size = New System.Drawing.Size(170, 20)
        Me.optCommas.TabIndex = 62
        Me.optCommas.Text = "Numbers separated by commas"
        '
        'optLines
        '
        Me.optLines.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.optLines.AutoSize = True
        Me.optLines.BackColor = System.Drawing.Color.Transparent
        Me.optLines.Checked = True
        Me.optLines.Location = New System.Drawing.Point(515, 92)
        Me.optLines.Name = "optLines"
        Me.optLines.Size = New System.Drawing.Size(150, 20)
        Me.optLines.TabIndex = 78
        Me.optLines.TabStop = True
        Me.optLines.Text = "One or more a line"
        '
        'ckhReformat
        '
        Me.ckhReformat.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ckhReformat.AutoSize = True
        Me.ckhReformat.BackColor = System.Drawing.Color.Transparent
        Me.ckhReformat.Location = New System.Drawing.Point(8, 164)
        Me.ckhReformat.Name = "ckhReformat"
        Me.ckhReformat.Size = New System.Drawing.Size(150, 20)
        Me.ckhReformat.TabIndex = 79
        Me.ckhReformat.Text = "Reformat mobile"
        '
        'txtTextZipName
        '
        Me.txtTextZipName.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtTextZipName.Authenticate = False
        Me.txtTextZipName.EntryCharacterType = NorvinixTextBox.AllowedXter.AllCharacters
        Me.txtTextZipName.Location = New System.Drawing.Point(450, 60)
        Me.txtTextZipName.Name = "txtTextZipName"
    End Sub

End Class
