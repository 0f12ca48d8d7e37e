''' <summary>
''' Shows a received mail in a form and lists its attachments, with printing of the message. The
''' caller fills the two comma-separated name lists before the form is shown. The Shown handler
''' splits them and builds an open button and a SaveAs button per attachment, each tagged with its
''' stored path. Printing copies a header and the body into a hidden text box, then pages that text
''' through the preview dialog.
''' </summary>
Public Class Read_Mail

    ''' <summary>
    ''' Comma-separated display names, matched by position with the stored paths in
    ''' MailSysFileNames.
    ''' </summary>
    Friend MailFileNames As String = ""
    Friend MailSysFileNames As String = ""

    Private mFiles() As String
    Private msysFile() As String
    Private mPrintRemain As String = ""

    Private Sub Read_Mail_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        mFiles = MailFileNames.Split(","c)
        msysFile = MailSysFileNames.Split(","c)
        ' Splitting an empty string yields one empty element, so that case also counts as having
        ' no attachments and leaves the panel hidden.
        If mFiles.Length = 0 OrElse (mFiles.Length = 1 AndAlso mFiles(0).Trim = "") Then Exit Sub
        Panel1.Visible = True
        CreateAttachemtnControls()
    End Sub

    Private Sub CreateAttachemtnControls()
        Dim Y As Integer = 4
        Dim mView As Short = 16
        Dim objFile As NorvinixButton
        Dim objSaveAs As NorvinixButton
        ' The loop runs over the stored paths and reads the display name at the same index.
        For j As Short = 0 To CShort(msysFile.Length - 1)
            objFile = New NorvinixButton()
            objSaveAs = New NorvinixButton
            ' With mView at 16, the open button is 112 by 70 and SaveAs is 45 by 70, placed at x
            ' 116 just right of it.
            objFile.Size = New System.Drawing.Size(96 + mView, 54 + mView)
            objSaveAs.Size = New System.Drawing.Size(45, 54 + mView)
            objSaveAs.Text = "SaveAs"
            objFile.Font = New System.Drawing.Font("Tahoma", 8)
            objSaveAs.Font = New System.Drawing.Font("Tahoma", 9)
            AddHandler objFile.Click, AddressOf ObjectFileLoad
            AddHandler objSaveAs.Click, AddressOf ObjectFileSaveAs
            objFile.Tag = msysFile(j)
            objSaveAs.Tag = msysFile(j)
            objFile.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
            objSaveAs.SetCustomImage = NorvinixButton.SetCustomImageOption.OrdinaryBackGround
            objFile.AccessibleName = mFiles(j)
            objSaveAs.AccessibleName = mFiles(j)
            objFile.Text = mFiles(j)
            objFile.Location = CType(New System.Drawing.Size(1, Y), System.Drawing.Point)
            objSaveAs.Location = CType(New System.Drawing.Size(100 + mView, Y), System.Drawing.Point)
            Panel1.Controls.Add(objFile)
            Panel1.Controls.Add(objSaveAs)
            ' Each row steps down 73 pixels, so rows start at Y 4, 77, 150 and so on.
            Y = Y + 57 + mView
        Next
    End Sub

    Private Sub ObjectFileLoad(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mButton As System.Windows.Forms.Button = CType(sender, System.Windows.Forms.Button)
        Dim mObjPath As String = ""
        mObjPath = CStr(mButton.Tag)
        ' The stored path from the tag is passed both as the path and again as the last string
        ' argument, with the button text as the name.
        CLVar.GenTool.ViewGlobalObject(mObjPath, mButton.Text, CStr(mButton.Tag), False)
    End Sub

    Private Sub ObjectFileSaveAs(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mButton As System.Windows.Forms.Button = CType(sender, System.Windows.Forms.Button)
        Dim mObjPath As String = ""
        mObjPath = CStr(mButton.Tag)
        ' An extension such as ".pdf" becomes the save filter ".pdf|*.pdf", and the display name
        ' is offered as the file name.
        Dim FileType As String = System.IO.Path.GetExtension(CStr(mButton.Tag))
        Dim mFileName As String = CLVar.GenTool.SaveExcelFile(FileType & "|*" & FileType, mButton.AccessibleName)
        ' An empty result from the save dialog ends the handler without copying.
        If mFileName = "" Then Exit Sub
        Try
            ' CopyFile without the overwrite flag fails when the target already exists, which
            ' lands in the failure message.
            My.Computer.FileSystem.CopyFile(mObjPath, mFileName)
            MessageBox.Show("File operation copied successfully", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch xx As Exception
            MessageBox.Show("File was not copied", "Fail", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If Trim(txtBody.Text) = "" Then Exit Sub
        Dim Header As String = ""
        Header = "From:   " & txtTo.Text & vbNewLine & "Date:    " & txtDate.Text & vbNewLine & "Time:    " & txtTime.Text & vbNewLine & "Subject: " & txtSubject.Text & vbNewLine & vbNewLine & txtBody.Text
        txtMessagePrint.Text = Header
        ' Answering No keeps the document's current printer settings.
        If System.Windows.Forms.MessageBox.Show("Do you want to choose from among your printer", "Choose either Yes or No", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            PrintDialog1.ShowDialog()
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        End If
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.UseAntiAlias = True
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Reloading the remaining text at the start of each print run lets the preview and a later
        ' print from it both start at the first page.
        mPrintRemain = txtMessagePrint.Text
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws as much text as fits in the margins and carries the rest over to the next page.
        Dim mChars As Integer = 0
        Dim mLines As Integer = 0
        Using mFormat As New StringFormat(StringFormatFlags.LineLimit)
            ' LineLimit leaves out partly fitting lines, so mChars counts only whole lines. For
            ' example, with 5000 characters of which 1800 fit, the next page starts at character
            ' 1800.
            e.Graphics.MeasureString(mPrintRemain, txtMessagePrint.Font, New SizeF(e.MarginBounds.Width, e.MarginBounds.Height), mFormat, mChars, mLines)
            e.Graphics.DrawString(mPrintRemain, txtMessagePrint.Font, Brushes.Black, New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height), mFormat)
        End Using
        ' Zero fitting characters ends the job, so paging cannot loop without end.
        If mChars > 0 AndAlso mChars < mPrintRemain.Length Then
            mPrintRemain = mPrintRemain.Substring(mChars)
            e.HasMorePages = True
        Else
            mPrintRemain = ""
            e.HasMorePages = False
        End If
    End Sub
End Class
