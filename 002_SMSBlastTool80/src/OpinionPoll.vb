' Shows opinion poll results for a chosen code group. It reads the group's codes from codeconfig,
' counts the matching inbound messages for each code in either the live or the archive table, and
' fills a five-column grid with each count and its percentage share. Both buttons run the same
' grid fill. The chart button then passes the filled grid, plus a scale taken from the leading
' row's percentage, to a pollChart child window. The column layout that displayPoll and
' genHighestscore index into is built when the form is shown.
Imports System.Windows.Forms
Public Class OpinionPoll

    Private Sub OpinionPoll_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        cboCodeGroup.Refresh_SQL(False, "")
        grd.ColumnCount = 5
        grd.Columns(0).HeaderText = "S/N"
        grd.Columns(0).Width = 50
        grd.Columns(1).HeaderText = "Poll Code"
        grd.Columns(2).HeaderText = "Poll Name"
        grd.Columns(2).Width = 400
        grd.Columns(3).HeaderText = "Result"
        grd.Columns(3).Width = 93
        grd.Columns(4).HeaderText = "% Result"
        grd.Columns(4).Width = 95
    End Sub

    Private Sub btnViewOnTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewOnTable.Click
        If Not displayPoll() Then Exit Sub

    End Sub

    Private Sub btnViewOnChart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewOnChart.Click
        If Not displayPoll() Then Exit Sub
        Dim pc As New pollChart
        pc.MdiParent = MoreVariables.frmGlobalSMSCenter

        pc.gridChart = grd
        ' The scale comes from the leading row's percentage: a top row at 40% gives
        ' highestScoreValue 40 and highestScore 81.
        pc.highestScoreValue = genHighestscore()
        pc.highestScore = (pc.highestScoreValue * 2) + 1
        pc.Show()
    End Sub

    ''' <summary>
    ''' Compares every row with every other row and returns the percentage of the first row whose
    ''' count no other row exceeds. Tied leaders resolve to the earlier row, and an empty grid
    ''' returns 0.
    ''' </summary>
    Private Function genHighestscore() As Integer
        Dim i As Long = 0
        Dim j As Long = 0
        Dim isHighest As Boolean
        For i = 0 To grd.RowCount - 1
            isHighest = True
            For j = 0 To grd.RowCount - 1
                If i <> j Then
                    If cellCount(grd.Rows(i).Cells(3).Value) < cellCount(grd.Rows(j).Cells(3).Value) Then
                        isHighest = False
                        Exit For
                    End If
                End If
            Next
            If isHighest Then
                Return Val(grd.Rows(i).Cells(4).Value.ToString.Replace("%", ""))
            End If
        Next
        Return 0
    End Function

    Private Function cellCount(ByVal v As Object) As Double
        ' Column 3 holds group-separated text such as "1,234". Val stops at the comma and would
        ' read 1, so the separator is removed first to give 1234.
        Return Val(Convert.ToString(v).Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberGroupSeparator, ""))
    End Function

    Private Function displayPoll() As Boolean
        Dim tblName As String
        ' SendSMSProcess is shown as a progress window, and the Using block disposes it on every
        ' exit path, including the early returns and the error path.
        Using master As New SendSMSProcess
            Try
                Dim ds As DataSet
                tblName = ""
                ' The archive checkbox switches the counts to the intboundtemp table.
                If chkArchive.Checked Then
                    tblName = "intboundtemp"
                Else
                    tblName = "intbound"
                End If
                If cboCodeGroup.Text = "" Then
                    MessageBox.Show("You have not selected code group", "Choose one group name")
                    cboCodeGroup.Focus()
                    Return False
                End If

                ds = CLVar.GenTool.DataSetData("select codeName,codeRealName,uniqueMobile from codeconfig where  codeGroup=" & CLVar.GenTool.addbackslash(cboCodeGroup.Text, NorvinixFunctions.DBType.DBString, False))
                If Not ds Is Nothing AndAlso ds.Tables(0).Rows.Count > 0 Then
                    'put all that should b in the drop down in array
                    Dim pollArray(,) As String
                    Dim totalNumberOfPoll As Integer
                    Dim totalCountofPoll As Long
                    ' The array is sized one larger than needed in each dimension. Only rows 0 to
                    ' n-1 and columns 0 and 1 are filled.
                    ReDim pollArray(ds.Tables(0).Rows.Count, 2)
                    totalNumberOfPoll = ds.Tables(0).Rows.Count
                    totalCountofPoll = 0
                    master.Show()
                    Dim i As Integer
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        With ds.Tables(0).Rows(i)
                            ' When the code's uniqueMobile flag is 1, each mobile number counts
                            ' once however often it replied; otherwise every matching message
                            ' counts.
                            If Val(.Item(2)) = 1 Then
                                SQL = "select count(distinct Mobile) from " & tblName & " where CodeName<>'' AND CodeName=" & CLVar.GenTool.addbackslash(CStr(.Item(0)), NorvinixFunctions.DBType.DBString, False)
                            Else
                                SQL = "select count(sysID) from " & tblName & " where CodeName<>'' AND CodeName=" & CLVar.GenTool.addbackslash(CStr(.Item(0)), NorvinixFunctions.DBType.DBString, False)
                            End If
                            ' Code name and real name share one cell, joined by a marker that the
                            ' display loop splits on.
                            pollArray(i, 0) = .Item(0) & ";;;)9#;" & .Item(1)
                            pollArray(i, 1) = CLVar.GenTool.getSingleValue(SQL)
                            ' This running sum is the denominator for every percentage below.
                            totalCountofPoll += Val(pollArray(i, 1))
                            master.Text = "Processing...." & .Item(0)
                            CLVar.GenTool.Docountering(master.Bar1, master.lblCounter, totalNumberOfPoll, i, "")
                        End With
                    Next
                    Dim content As String
                    content = ""
                    For i = 0 To totalNumberOfPoll - 1
                        Try
                            Dim cont() As String = Split(pollArray(i, 0), ";;;)9#;")
                            ' RowCount is reset to i + 1 on each pass, so it ends equal to the
                            ' number of codes. That drops any extra rows left from an earlier,
                            ' longer result.
                            grd.RowCount = i + 1
                            grd.Rows(i).Cells(0).Value = i + 1
                            grd.Rows(i).Cells(1).Value = cont(0)
                            grd.Rows(i).Cells(2).Value = cont(1)
                            grd.Rows(i).Cells(3).Value = Format(Val(pollArray(i, 1)), "0,0")
                            Dim percCoverage As String = "0"
                            ' Zero-count rows stay at "0". The guard also means that whenever the
                            ' division runs, the total is at least this row's count, so it is
                            ' never zero.
                            If Val(pollArray(i, 1)) > 0 Then
                                percCoverage = Format(Val(pollArray(i, 1)) / totalCountofPoll * 100, "0.00")
                                ' Passing through Val drops trailing zeros: 25 of 200 formats as
                                ' "12.50" and is shown as "12.5%".
                                percCoverage = Val(percCoverage)
                            End If
                            grd.Rows(i).Cells(4).Value = percCoverage & "%"
                            master.Text = "Displaying results...." & cont(0)
                            CLVar.GenTool.Docountering(master.Bar1, master.lblCounter, totalNumberOfPoll, i, "")
                        Catch ex As Exception
                        End Try
                        ' Lets the progress window repaint between rows.
                        Application.DoEvents()
                    Next
                    Return True
                Else
                    MessageBox.Show("No record was found", "Error!")
                    Return False
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error!")
                Return False
            End Try
        End Using

    End Function
End Class
