''' <summary>
''' Compares row counts for each table in the comma-separated xLocalDB list between the local
''' database and a remote copy reached through a SOAP service, then shows both counts and their
''' difference in a grid. The Shown handler makes one grid row per caption in XDBCaption, and the
''' compare handler writes to those rows by the same index as the table list. While the compare
''' runs, a SendSMSProcess form shows progress, is checked for a cancel flag after each table, and
''' is disposed at the end. Another button opens a utilities window inside the main MDI window.
''' </summary>
Public Class CompareDatabase

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim obj As New SendSMSProcess
        Try
            obj.Show()
            obj.Text = "Comparing Database.. "
            obj.PleaseWait1.Visible = True

            obj.PleaseWait1.LabelName = "Querying Local Database..."
            Application.DoEvents()

            ' xLocalDB and XDBCaption are parallel lists, so index i names the same table, caption
            ' and grid row. Both lists need as many entries as the rows built on Shown.
            Dim dbCount1() As String = xLocalDB.Split(","c)
            Dim ObjectCount1() As String = XDBCaption.Split(","c)
            obj.CancelStartedProcess = False

            Dim i As Short
            ' The "0,0" format adds thousands separators, so 12345 shows as "12,345". The
            ' difference step later strips these commas.
            For i = 0 To dbCount1.Length - 1
                'total count on the local DB
                grd.Rows(i).Cells(1).Value = Format(Val(GenTool.getSingleValue("Select count(TransCode) from " & dbCount1(i))), "0,0")
                obj.PleaseWait1.LabelName = "Querying Local Object... " & ObjectCount1(i)
                Application.DoEvents()

                GenTool.Docountering(obj.Bar1, obj.lblCounter, dbCount1.Length, i, "")

                ' The cancel flag is checked once per table. Answering No clears the flag and the
                ' loop goes on. Answering Yes leaves the Sub, and Finally still disposes the
                ' progress form.
                If obj.CancelStartedProcess = True Then
                    If MessageBox.Show("Are you sure you want to cancel the process", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                        obj.CancelStartedProcess = False
                    Else
                        Exit Sub
                    End If
                End If
            Next

            'core process of the entire function
            Application.DoEvents()
            dbCount1 = xLocalDB.Split(","c)
            Dim strCountrsDB As String = ""
            Dim soap As xsmsblast.mitatiasmsBlast = GenTool.MakeSoapLink
            For i = 0 To dbCount1.Length - 1
                strCountrsDB = "select count(UniqueCode) from " & dbCount1(i) & " where UniqueCode=" & GenTool.addbackslash(UniqueCode, NorvinixFunctions.DBType.DBString, False) & " AND cUniqueCode=" & GenTool.addbackslash(cUniqueCode, NorvinixFunctions.DBType.DBString, False)
                ' The count query is sent after the encrypted computer name, joined by "|||". A
                ' blank reply marks the row "error!" instead of a count.
                Dim objValue As String = soap.getTextLevel(UniqueCode, GenTool.EncryptSQL(My.Computer.Name) & "|||" & strCountrsDB, My.Computer.Name)
                If Trim(objValue) <> "" Then
                    grd.Rows(i).Cells(2).Value = Format(Val(objValue), "0,0")
                Else
                    grd.Rows(i).Cells(2).Value = ("error!")
                End If

                obj.PleaseWait1.LabelName = "Querying NET Object... " & ObjectCount1(i)
                Application.DoEvents()

                GenTool.Docountering(obj.Bar1, obj.lblCounter, dbCount1.Length, i, "")

                If obj.CancelStartedProcess = True Then
                    If MessageBox.Show("Are you sure you want to cancel the process", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                        obj.CancelStartedProcess = False
                    Else
                        Exit Sub
                    End If
                End If
            Next
            ' Column 3 holds the local count minus the remote count, so "12,345" and "12,300" give
            ' 45. A row whose remote count failed shows "error!" here too.
            For i = 0 To dbCount1.Length - 1
                If grd.Rows(i).Cells(2).Value.ToString() = "error!" Then
                    grd.Rows(i).Cells(3).Value = "error!"
                Else
                    grd.Rows(i).Cells(3).Value = Val(grd.Rows(i).Cells(1).Value.ToString().Replace(",", "")) - Val(grd.Rows(i).Cells(2).Value.ToString().Replace(",", ""))
                End If
            Next
        Catch ex As Exception
            GrabError(ex.Message, Me.Text)
        Finally
            ' This runs after a cancel or an error as well, so the progress form is always
            ' released.
            obj.Dispose()

        End Try
    End Sub

    Private Sub CompareDatabase_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim dbCount1() As String = XDBCaption.Split(","c)
        Dim i As Short
        For i = 0 To dbCount1.Length - 1
            ' RowCount grows by one on each pass, which creates row i just before it is filled.
            grd.RowCount = i + 1
            grd.Rows(i).Cells(0).Value = dbCount1(i)
            grd.Rows(i).Cells(1).Value = "0"
            grd.Rows(i).Cells(2).Value = "0"
        Next
    End Sub

    Private Sub btnNetUtility_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNetUtility.Click
        Try
            ' The new window becomes a child of the main MDI form.
            Dim obj As New X_Utilities
            obj.MdiParent = MoreVariables.frmGlobalSMSCenter
            obj.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub
End Class
