Public Class import_text_file
    ''' <summary>
    ''' Full path of the chosen text file. It stays empty until btnTextFile sets it, and Button1
    ''' does nothing while it is empty.
    ''' </summary>
    Dim fp As String = ""
    Friend GenMobile As String
    Private Sub import_text_file_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Each time the form is shown, the digit count and prefix boxes are refilled from these
        ' shared values. getformatmobile reads the boxes, so any edits the user makes before
        ' extracting take effect.
        txtDigitMax.Text = MobileMaxDigit
        txtZip.Text = ZipCodeName
    End Sub

    Private Sub btnTextFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextFile.Click
        ' The picker is limited to .txt files. The returned path replaces fp, and GetFileName with
        ' True gives the name shown in the text box.
        fp = GenTool.getExcelFile("All Text Files|*.txt", False)
        txtFileName.Text = (GenTool.GetFileName(fp, True))
    End Sub

    ''' <summary>
    ''' Loads the whole file into txtRealText and then rebuilds it as one comma-separated list of
    ''' numbers, either line by line or as a single comma-separated text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If fp = "" Then
            Exit Sub
        End If
        Dim mobile As String = ""
        If System.IO.File.Exists(fp) = False Then
            Return
        End If
        ' The progress form is disposed in Finally, which also runs on the Exit Sub paths, so it
        ' closes after completion, cancellation or an error.
        Dim proccess As New SendSMSProcess()
        Try

            proccess.CancelStartedProcess = False

            Dim tr1 As System.IO.TextReader = _
            System.IO.File.OpenText(fp)

            ' The text box works as the buffer: both modes read from txtRealText, not from the
            ' file again.
            Me.txtRealText.Text = tr1.ReadToEnd()
            tr1.Close()
            proccess.Show(Me)
            proccess.PleaseWait1.Visible = True
            Dim line As String = "", arr_line() As String, lstarr() As String, cc As Long = 0, i As Short = 0

            ' Each line is split on commas, and the pieces from all lines are joined into one
            ' list. For example, the lines "a,b" and "c" become "a,b,c".
            If optLines.Checked Then
                For cc = 0 To txtRealText.Lines.Length - 1
                    line = txtRealText.Lines(cc)
                    arr_line = line.Split(",")
                    ' Bar1 follows the lines, while Bar2 follows the pieces of the current line.
                    GenTool.Docountering(proccess.Bar1, proccess.lblCounter, txtRealText.Lines.Length, cc, "")
                    proccess.PleaseWait1.LabelName = "Extracting mobile ..." & cc & " please wait"
                    For i = 0 To arr_line.Length - 1
                        GenTool.Docountering(proccess.Bar2, proccess.lblCounter1, arr_line.Length, i, "")
                        ' This test trims first, so empty or space-only pieces are skipped,
                        ' such as those from blank lines or a trailing comma.
                        If Not arr_line(i).Trim = "" Then
                            If ckhReformat.Checked Then
                                If mobile = "" Then
                                    mobile = getformatmobile(arr_line(i)).Trim
                                Else
                                    mobile = mobile & "," & getformatmobile(arr_line(i)).Trim
                                End If
                            Else
                                If mobile = "" Then
                                    mobile = arr_line(i).Trim
                                Else
                                    mobile = mobile & "," & arr_line(i).Trim
                                End If
                            End If
                        End If
                        ' DoEvents lets the progress form process its cancel action, which sets
                        ' CancelStartedProcess. The flag is checked after every piece and again
                        ' after every line.
                        Application.DoEvents()
                        If proccess.CancelStartedProcess Then
                            If MessageBox.Show("Are you sure you want to CANCEL bulk sms blast", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                                proccess.CancelStartedProcess = False
                            Else
                                ' When the user confirms the cancel, the list built so far is
                                ' written back, so the text box holds only part of the numbers.
                                Me.txtRealText.Text = mobile.Trim
                                Exit Sub
                            End If
                        End If
                    Next
                    Application.DoEvents()
                    If proccess.CancelStartedProcess Then
                        If MessageBox.Show("Are you sure you want to CANCEL bulk sms blast", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                            proccess.CancelStartedProcess = False
                        Else
                            Me.txtRealText.Text = mobile.Trim
                            Exit Sub
                        End If
                    End If
                Next
                Me.txtRealText.Text = mobile
                Exit Sub
            End If


            ' In the non-line mode, the file text is changed only when reformatting is checked.
            ' Otherwise the text box keeps the raw file contents.
            If ckhReformat.Checked Then
                ' Splitting here is on commas only, so numbers separated just by a line break stay
                ' together in one piece.
                lstarr = txtRealText.Text.Split(",")
                mobile = ""
                For cc = 0 To lstarr.Length - 1
                    GenTool.Docountering(proccess.Bar1, proccess.lblCounter, lstarr.Length - 1, cc, "")
                    If Not lstarr(cc).Trim = "" Then
                        proccess.PleaseWait1.LabelName = "Extracting mobile ..." & cc & " please wait"
                        If mobile = "" Then
                            mobile = getformatmobile(lstarr(cc)).Trim
                        Else
                            mobile = mobile & "," & getformatmobile(lstarr(cc)).Trim
                        End If
                    End If

                    Application.DoEvents()
                    If proccess.CancelStartedProcess Then
                        If MessageBox.Show("Are you sure you want to CANCEL bulk sms blast", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                            proccess.CancelStartedProcess = False
                        Else
                            Me.txtRealText.Text = mobile.Trim
                            Exit Sub
                        End If
                    End If
                Next

                Me.txtRealText.Text = mobile.Trim
            End If

        Catch ex As Exception
            ' The user sees a generic message, while the exception text is passed on to GrabError
            ' together with the form title.
            MessageBox.Show("Error occured please try again", "Rading failed")
            GrabError(ex.Message, Me.Text)
        Finally
            proccess.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Keeps the last (digits − 1) characters of the trimmed number and puts the prefix in front.
    ''' For example, prefix "63", digits 11 and "09171234567" give "63" &amp; "9171234567". A number
    ''' shorter than that is kept whole. If the digit box is blank or not a number, Val gives 0 and
    ''' Right throws, which Button1's Catch handles.
    ''' </summary>
    Private Function getformatmobile(ByVal s As String) As String

        s = s.Trim
        Return txtZip.Text & Microsoft.VisualBasic.Right(s, Val(txtDigitMax.Text) - 1)


    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The caller reads GenMobile after this dialog closes, so it must be set first.
        GenMobile = Me.txtRealText.Text
        ' Closing here hands control back to the caller that opened this dialog.
        Me.Close()
    End Sub
End Class
