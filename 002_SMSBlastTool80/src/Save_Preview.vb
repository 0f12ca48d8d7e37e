''' <summary>
''' Preview of the contacts Import_To_Address_Book prepared (SN, Surname, Othernames, Mobile
''' Numbers, Email Address, GeneralNote, Group Name, DOB); Save writes them into addressbook,
''' creating any group that does not exist yet with the privacy flag GStatus.
''' </summary>
Public Class Save_Preview
    Friend GStatus As Integer = 0

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If grdAddress.RowCount < 1 Then Exit Sub
        If MessageBox.Show("Are you sure you want to save " & grdAddress.RowCount & " contact(s) into the address book", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
        Dim groups As New Dictionary(Of String, String)
        Dim saved As Integer = 0
        Try
            With CLVar.GenTool
                For i As Integer = 0 To grdAddress.RowCount - 1
                    Dim c As DataGridViewCellCollection = grdAddress.Rows(i).Cells
                    Dim mobile As String = Trim(CStr(c(3).Value))
                    If mobile = "" Then Continue For
                    Dim gName As String = Trim(CStr(c(6).Value))
                    If Not groups.ContainsKey(gName) Then
                        Dim gCode As String = .getSingleValue("select TransCode from addressgroup where GroupName=" & .addbackslash(gName, 0, False))
                        If gCode = "" Then
                            gCode = .GenerateRNDCode(True, True) & .GenerateUniqueCode() & .GenerateRNDCode(True, True)
                            .ExecuteDatabase("Insert Into AddressGroup (IsPublic,GroupName,UserID,TransCode) VALUES (" & GStatus & "," & .addbackslash(gName, 0, True) & CLVar.UserID & "," & .addbackslash(gCode, 0, False) & ")", False)
                            .SaveInTempTable("AddressGroup", 1, gCode, "")
                        End If
                        groups(gName) = gCode
                    End If
                    Dim dob As String = Trim(CStr(c(7).Value))
                    dob = IIf(IsDate(dob), .addbackslash(dob, 2, False), "NULL")
                    Dim tCode As String = .GenerateRNDCode(True, True) & .GenerateUniqueCode() & .GenerateRNDCode(True, True)
                    If .ExecuteDatabase("Insert into addressbook (Surname,Othernames,Mobile,EmailAddress,GeneralNote,GroupID,DOB,UserID,TransCode) values (" & _
                        .addbackslash(CStr(c(1).Value), 0, True) & .addbackslash(CStr(c(2).Value), 0, True) & .addbackslash(mobile, 0, True) & _
                        .addbackslash(CStr(c(4).Value), 0, True) & .addbackslash(CStr(c(5).Value), 0, True) & .addbackslash(groups(gName), 0, True) & _
                        dob & "," & CLVar.UserID & "," & .addbackslash(tCode, 0, False) & ")", False) Then
                        .SaveInTempTable("addressbook", 1, tCode, "")
                        saved += 1
                    End If
                    Me.Text = "Save Preview:: " & saved & " saved"
                    Application.DoEvents()
                Next
                .CreateAuditHistory(saved & " Contact(s) Imported Into Address Book")
            End With
            MessageBox.Show(saved & " record(s) was/were saved successfully", "Success")
        Catch ex As Exception
            CLVar.GrabError(ex.Message, Me.Text)
            MessageBox.Show("Error occured please try again", "Error")
        End Try
    End Sub
End Class
