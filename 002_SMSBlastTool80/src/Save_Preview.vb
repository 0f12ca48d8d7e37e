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
        Dim groups As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each g As DataRow In CLVar.GenTool.DataSetData("select GroupName,TransCode from addressgroup").Tables(0).Rows
            groups(g(0).ToString) = g(1).ToString
        Next
        Dim saved As Integer = 0
        Try
            With CLVar.GenTool
                For i As Integer = 0 To grdAddress.RowCount - 1
                    Dim c As DataGridViewCellCollection = grdAddress.Rows(i).Cells
                    Dim mobile As String = Trim(CStr(c(3).Value))
                    If mobile = "" Then Continue For
                    Dim gName As String = Trim(CStr(c(6).Value))
                    If Not groups.ContainsKey(gName) Then
                        Dim gCode As String = .GenerateRNDCode(True, True) & .GenerateUniqueCode() & .GenerateRNDCode(True, True)
                        .ExecuteWithValues("Insert Into AddressGroup (IsPublic,GroupName,UserID,TransCode) VALUES (@p0,@p1,@p2,@p3)", GStatus, gName, CLVar.UserID, gCode)
                        .SaveInTempTable("AddressGroup", 1, gCode, "")
                        groups(gName) = gCode
                    End If
                    ' A DOB is stored as the address book stores it, yyyy-MM-dd; one that isn't a date as NULL.
                    Dim dob As String = Trim(CStr(c(7).Value))
                    Dim dobValue As Object = If(IsDate(dob), CObj(Format(CDate(dob), "yyyy-MM-dd")), DBNull.Value)
                    Dim tCode As String = .GenerateRNDCode(True, True) & .GenerateUniqueCode() & .GenerateRNDCode(True, True)
                    If .ExecuteWithValues("Insert into addressbook (Surname,Othernames,Mobile,EmailAddress,GeneralNote,GroupID,DOB,UserID,TransCode) values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8)", _
                        CStr(c(1).Value), CStr(c(2).Value), mobile, CStr(c(4).Value), CStr(c(5).Value), groups(gName), dobValue, CLVar.UserID, tCode) = 1 Then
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
