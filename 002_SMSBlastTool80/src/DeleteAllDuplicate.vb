''' <summary>
''' Loads a set of mobile numbers from the query in MobileSQL into grdA. For each number it queries
''' the matching address-book entries into grdB, limited to the group in GTransCode when that is
''' set, and copies every match after the first into grd for review. A checkbox column, ticked on
''' every row, lets the user untick entries. The delete button counts the ticked rows, asks for
''' confirmation, deletes each ticked entry by its id and writes an audit entry. MobileSQL and
''' GTransCode must be set before the form is shown, and both handlers use SendSMSProcess as a
''' progress window that Finally disposes.
''' </summary>
Public Class DeleteAllDuplicate
    Private _MobileSQL As String = ""
    Public Property MobileSQL() As String
        Get
            Return _MobileSQL
        End Get
        Set(ByVal value As String)
            _MobileSQL = value
        End Set
    End Property
    ''' <summary>
    ''' An empty value means matches are searched across all groups, and a non-empty value adds a
    ''' GroupID filter to each lookup.
    ''' </summary>
    Friend GTransCode As String = ""
    Private WithEvents GroupNameData As New DataGridViewCheckBoxColumn

    Private Sub DeleteAllDuplicate_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Dim obShow = New SendSMSProcess
        Try
            Dim mobileInt As Long
            Dim Myquery As String = ""
            ' The lookup loop below takes the mobile number from cell index 3 of grdA, so this
            ' query must return it in that column.
            grdA.CommandText = _MobileSQL
            grdA.FillGrid()
            mobileInt = 1
            Myquery = ""
            grd.ColumnCount = 6
            grd.Columns(0).ReadOnly = True
            grd.Columns(1).ReadOnly = True
            grd.Columns(2).ReadOnly = True
            grd.Columns(3).ReadOnly = True
            grd.Columns(4).ReadOnly = True
            grd.Columns(5).ReadOnly = True

            grd.Columns(0).HeaderText = "SN"
            grd.Columns(1).HeaderText = "Mobile ID"
            grd.Columns(2).HeaderText = "Mobile Number"
            grd.Columns(3).HeaderText = "Group Name"
            grd.Columns(4).HeaderText = "Surname"
            grd.Columns(5).HeaderText = "Othernames"
            grd.Columns(2).Width = 140
            obShow.Show()
            obShow.Text = "Extracting all duplicates..."
            Dim i As Long

            For i = 0 To (grdA.RowCount - 1)

                CLVar.GenTool.Docountering(obShow.Bar1, obShow.lblCounter, grdA.RowCount, i, "")
                If GTransCode <> "" Then
                    ' The number and group code pass through addbackslash before being joined into
                    ' the SQL text.
                    Myquery = "Select addressbook.TransCode,Mobile,GroupName,Surname,Othernames from addressbook,addressgroup where addressbook.GroupID=addressgroup.TransCode AND Mobile=" & CLVar.GenTool.addbackslash(grdA.Rows(i).Cells(3).Value, NorvinixFunctions.DBType.DBString, False) & " AND addressbook.GroupID=" & CLVar.GenTool.addbackslash(GTransCode, NorvinixFunctions.DBType.DBString, False)
                Else
                    Myquery = "Select addressbook.TransCode,Mobile,GroupName,Surname,Othernames from addressbook,addressgroup where addressbook.GroupID=addressgroup.TransCode AND Mobile=" & CLVar.GenTool.addbackslash(grdA.Rows(i).Cells(3).Value, NorvinixFunctions.DBType.DBString, False)
                End If
                grdB.CommandText = Myquery
                grdB.FillGrid()
                Dim j As Short
                ' Starting at 1 leaves out the first returned match, so one entry per number is
                ' kept. With three matches, rows 1 and 2 are listed, and a single match adds
                ' nothing.
                For j = 1 To grdB.RowCount - 1
                    ' The grid grows by one row per listed match, and mobileInt doubles as the SN
                    ' value. For example, the third listed row has RowCount 3, index 2 and SN 3.
                    grd.RowCount = mobileInt
                    grd.Rows(mobileInt - 1).Cells(0).Value = mobileInt
                    grd.Rows(mobileInt - 1).Cells(1).Value = grdB.Rows(j).Cells(0).Value
                    grd.Rows(mobileInt - 1).Cells(2).Value = grdB.Rows(j).Cells(1).Value
                    grd.Rows(mobileInt - 1).Cells(3).Value = grdB.Rows(j).Cells(2).Value
                    grd.Rows(mobileInt - 1).Cells(4).Value = grdB.Rows(j).Cells(3).Value
                    grd.Rows(mobileInt - 1).Cells(5).Value = grdB.Rows(j).Cells(4).Value

                    mobileInt = mobileInt + 1
                Next
                ' Lets the progress window repaint during a long run of queries.
                Application.DoEvents()

            Next
            GroupNameData.Name = "DeleteChk"
            GroupNameData.HeaderText = "Delete?"
            ' The checkbox column is added after the six text columns are filled, so it takes
            ' index 6, which both handlers read.
            grd.Columns.AddRange(New DataGridViewColumn() {GroupNameData})
            For i = 0 To grd.RowCount - 1
                ' Stored as the string "True", which Boolean.Parse in the delete handler accepts.
                grd.Rows(i).Cells(6).Value = "True"
            Next
            Me.Text = "Delete Only Duplicate (" & grd.RowCount & ")"


        Catch ex As Exception
            CLVar.GrabError(ex.Message, Me.Text)
            MessageBox.Show("Error occured please try again")
        Finally
            obShow.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The ticked count from the first pass is reused in the confirmation prompt, the audit text
    ''' and the final message.
    ''' </summary>
    Private k As Short = 0
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Dim obShow = New SendSMSProcess
        Try
            Dim outcome As Boolean
            Dim i As Long
            k = 0
            obShow.Show()
            obShow.Text = "Checking for selected items....."
            For i = 0 To grd.RowCount - 1
                CLVar.GenTool.Docountering(obShow.Bar1, obShow.lblCounter, grd.RowCount, i, "")
                Try
                    ' An empty or unparsable cell makes Parse throw, and the catch counts that row
                    ' as not ticked.
                    outcome = Boolean.Parse(grd.Rows(i).Cells(6).Value)
                Catch ex As Exception
                    outcome = False
                End Try
                If outcome = True Then
                    k = k + 1
                End If
            Next

            If k = 0 Then
                MessageBox.Show("You have not selected item you want to delete", "Select item(s)", MessageBoxButtons.OK)
                ' Exit Try skips the deletes but still reaches Finally, so the progress window is
                ' disposed.
                Exit Try
            ElseIf MessageBox.Show("Are you sure you want to delete " & k.ToString & " Contact(s)", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Try
            End If
            obShow.Text = "Deleting process has started..."
            For i = 0 To grd.RowCount - 1
                CLVar.GenTool.Docountering(obShow.Bar1, obShow.lblCounter, grd.RowCount, i, "")
                Try
                    ' Ticks are read again here, and rows are deleted one at a time by the id in
                    ' column 1.
                    outcome = Boolean.Parse(grd.Rows(i).Cells(6).Value)
                Catch ex As Exception
                    outcome = False
                End Try
                If outcome = True Then
                    CLVar.GenTool.ExecuteSQL("Delete  From addressbook where TransCode=" & CLVar.GenTool.addbackslash(grd.Rows(i).Cells(1).Value, NorvinixFunctions.DBType.DBString, False))
                End If
            Next
            ' The audit entry and the success message report k from the counting pass, not a count
            ' of rows actually removed.
            CLVar.GenTool.CreateAuditHistory("Deleted " & k.ToString & " Duplicated name(s) from addressbook")

            MessageBox.Show(k.ToString & " contact(s) has/have been deleted", "Success", MessageBoxButtons.OK)


        Catch ex As Exception
            CLVar.GrabError(ex.Message, Me.Text)
            MessageBox.Show("Error occured please try again")
        Finally
            obShow.Dispose()
        End Try
    End Sub
End Class
