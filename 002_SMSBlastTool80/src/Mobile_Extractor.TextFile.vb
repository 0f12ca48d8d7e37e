#Region " Imports "
Imports System.IO
#End Region

Partial Public Class Mobile_Extractor
    Inherits SMS_Blast_Tool_8._0.BaseForm

#Region " Text File Extractor "

    Private Sub btnFetchText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFetchText.Click
        If cbotxtGroup.Text = "" Then
            MessageBox.Show("Please select group name", "Invalid entry")

        ElseIf txtTextIDName.Text = "" Then
            MessageBox.Show("Please select identity name", "Invalid entry")

        ElseIf TextPath = "" Then
            MessageBox.Show("Please selected text file containing mobile numbers", _
                            "Invalid entry")
        Else
            Dim reader As TextReader
            Dim fileText As New TextBox
            Dim MobileNumber As String = ""
            Dim mono As Long

            If File.Exists(TextPath) = False Then
                MessageBox.Show("Selected path is not existing...", _
                                "Invalid selection")
                Exit Sub
            End If
            Dim SendProcess As New SendSMSProcess

            SendProcess.Text = "Extracting"
            grdText.RowCount = 0
            grdText.ColumnCount = 5

            grdText.Columns(0).HeaderText = "SN"
            grdText.Columns(1).HeaderText = "Identity Name"
            grdText.Columns(2).HeaderText = "Mobile"
            grdText.Columns(3).HeaderText = "Group Name"
            grdText.Columns(4).HeaderText = "Group Code"

            Try : SendProcess.CancelStartedProcess = False
                reader = File.OpenText(TextPath)
                fileText.Text = reader.ReadToEnd()
                reader.Close()
                SendProcess.Show(Me)
                SendProcess.PleaseWait1.Visible = True
                mono = 0
                If optLines.Checked = True Then
                    For mt As Long = 0 To fileText.Lines.Length - 1
                        Dim Lines() As String = fileText.Lines(mt).Split(",")
                        Call CLVar.GenTool.Docountering(SendProcess.Bar2, SendProcess.lblCounter1, _
                                                        fileText.Lines.Length, mt, "")
                        SendProcess.PleaseWait1.LabelName = "Extracting mobile ..." & CStr(mt) & _
                                                            " please wait"
                        For jj As Short = 0 To Lines.Length - 1
                            Call CLVar.GenTool.Docountering(SendProcess.Bar1, SendProcess.lblCounter, _
                                                            Lines.Length, jj, "")
                            If String.IsNullOrEmpty(Lines(jj)) = False AndAlso _
                            Lines(jj).Length > txtTextZipName.Text.Length Then

                                If ckhReformat.Checked = True Then
                                    MobileNumber = getformatmobile(Lines(jj))
                                    putInsideGrid(MobileNumber, mono)
                                Else
                                    MobileNumber = Lines(jj)
                                    putInsideGrid(MobileNumber, mono)
                                End If
                                mono = mono + 1
                            End If
                            System.Windows.Forms.Application.DoEvents()
                            If SendProcess.CancelStartedProcess = True Then
                                If MessageBox.Show("Are you sure you want to CANCEL mobile extraction", _
                                                    "Choose either Yes or No", _
                                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
                                                                    Windows.Forms.DialogResult.No Then
                                    SendProcess.CancelStartedProcess = False
                                Else
                                    Exit Sub
                                End If
                            End If
                        Next
                        System.Windows.Forms.Application.DoEvents()
                        If SendProcess.CancelStartedProcess = True Then
                            If MessageBox.Show("Are you sure you want to CANCEL mobile extraction", _
                                                "Choose either Yes or No", _
                                                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
                                                                Windows.Forms.DialogResult.No Then
                                SendProcess.CancelStartedProcess = False
                            Else
                                Exit Sub
                            End If
                        End If
                    Next
                Else
                    mono = 0
                    Dim Lines() As String = fileText.Text.Split(",")
                    Dim tempString As String = ""
                    For k As Long = 0 To Lines.Length - 1
                        Call CLVar.GenTool.Docountering(SendProcess.Bar1, SendProcess.lblCounter, _
                                                        Lines.Length - 1, k, "")
                        SendProcess.PleaseWait1.LabelName = "Extracting mobile ..." & CStr(k) & _
                                                            " please wait"
                        If String.IsNullOrEmpty(Lines(k)) = False AndAlso _
                        Lines(k).Length > txtTextZipName.Text.Length Then
                            If ckhReformat.Checked = True Then
                                MobileNumber = getformatmobile(Lines(k))
                                putInsideGrid(MobileNumber, mono)
                            Else
                                MobileNumber = Lines(k)
                                putInsideGrid(MobileNumber, mono)
                            End If
                            mono = mono + 1
                        End If
                        System.Windows.Forms.Application.DoEvents()
                        If SendProcess.CancelStartedProcess = True Then
                            If MessageBox.Show("Are you sure you want to CANCEL mobile extraction", _
                                                "Choose either Yes or No", _
                                                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
                                                                Windows.Forms.DialogResult.No Then
                                SendProcess.CancelStartedProcess = False
                            Else
                                Exit Sub
                            End If
                        End If
                    Next
                End If
            Catch ex As Exception
                MessageBox.Show("Error occured please try again", "Rading failed")
                Call CLVar.GrabError(ex.Message, Me.Text)
            Finally
                SendProcess.Dispose()
            End Try

        End If
    End Sub


    Private Sub btnSaveText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveText.Click

        If grdText.RowCount < 1 Then

        Else

            Dim SendProcess As New SendSMSProcess

            If MessageBox.Show("Are you sure you want to SAVE save this extraction", _
                                "Choose either Yes or No", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
                                                Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            Try
                Dim sql As String = ""
                SendProcess.Show()
                SendProcess.Text = "Saving"
                For i As Long = 0 To grdText.RowCount - 1
                    Call CLVar.GenTool.Docountering(SendProcess.Bar1, SendProcess.lblCounter, _
                                                    grdText.RowCount, i, "")
                    sql = ("Insert into addressbook(Surname,Mobile,TransCode,GroupID,UserID) " & _
                           "Values (" & _
                           CLVar.GenTool.addbackslash(grdText.Rows(i).Cells(1).Value, NorvinixFunctions.DBType.DBString, True) & _
                           CLVar.GenTool.addbackslash(grdText.Rows(i).Cells(2).Value, NorvinixFunctions.DBType.DBString, True) & _
                           CLVar.GenTool.addbackslash(CLVar.GenTool.GenerateRNDCode(True, True) & CLVar.GenTool.GenerateUniqueCode() & CLVar.GenTool.GenerateRNDCode(True, True), NorvinixFunctions.DBType.DBString, True) & _
                           CLVar.GenTool.addbackslash(grdText.Rows(i).Cells(4).Value, NorvinixFunctions.DBType.DBString, True) & _
                           CLVar.UserID & ")")
                    Call CLVar.GenTool.ExecuteDatabase(sql, False)
                    System.Windows.Forms.Application.DoEvents()
                    If SendProcess.CancelStartedProcess = True Then
                        If System.Windows.Forms.MessageBox.Show("Are you sure you want to CANCEL mobile extraction", _
                                                "Choose either Yes or No", _
                                                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = _
                                                                Windows.Forms.DialogResult.No Then
                            SendProcess.CancelStartedProcess = False
                        Else
                            Exit Sub
                        End If
                    End If
                Next
                MessageBox.Show(grdText.RowCount & " record(s) was/were saved successfully", "Success")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error")
            Finally
                SendProcess.Dispose()
            End Try
        End If
    End Sub
#End Region

    Private Sub btnTextBulksms_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTextBulksms.Click
        Call BlastNow(txtTextZipName.Text, txttextMD.Text, txtTextColName.Text, grdText)
    End Sub
End Class
