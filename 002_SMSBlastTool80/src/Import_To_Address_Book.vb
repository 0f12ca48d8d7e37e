''' <summary>
''' Imports the rows of a caller-supplied grid (Grd) into an address-book preview. On Shown, every
''' row is copied into this form's own grid, grdAddress, and each mapping combo box is filled with
''' 1-based column numbers. The user picks a column for each field, either in the combos or by
''' clicking a combo and then a grid column. Save turns the chosen columns into an eight-column
''' table on a Save_Preview form, filtering, reformatting and de-duplicating the mobile numbers on
''' the way. Grd, and IsExcel if needed, must be set before the form is shown, or the Shown handler
''' leaves the grid empty.
''' </summary>
Public Class Import_To_Address_Book

    Private _GrdView As DataGridView
    ''' <summary>
    ''' Source grid that is read once, on Shown. Nothing stops the import.
    ''' </summary>
    Public Property Grd() As DataGridView
        Get
            Return _GrdView
        End Get
        Set(ByVal value As DataGridView)
            _GrdView = value
        End Set
    End Property

    Private _IsExcel As Boolean = False
    ''' <summary>
    ''' When True, header texts come from the cells of Grd's first row instead of Grd's column
    ''' headers.
    ''' </summary>
    Public Property IsExcel() As Boolean
        Get
            Return _IsExcel
        End Get
        Set(ByVal value As Boolean)
            _IsExcel = value
        End Set
    End Property


    Private Sub Extract_To_Address_Book_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' The group list refreshes before the Nothing check, so it fills even when no source grid
        ' was given.
        cboDGN.Refresh_SQL(False, "")

        If Grd Is Nothing Then Exit Sub

        Try
            txtODBCZip.Text = ZipCodeName
            txtODBCMaxDigit.Text = MobileMaxDigit.ToString

            Dim ControlComponent As Control
            ' Each combo except the default-group one lists column numbers. For three source
            ' columns the list is "1", "2", "3". VB adds 1 + "0" numerically, so the items start
            ' at 1. The Save handler subtracts one again with Val(...) - 1.
            For Each ControlComponent In GroupBox1.Controls
                If TypeOf ControlComponent Is ComboBox And ControlComponent.Name <> "cboDGN" Then
                    With DirectCast(ControlComponent, ComboBox)
                        .Items.Clear()
                        AddHandler .Click, AddressOf GeneralCombo
                        For KJ As Integer = 0 To Grd.ColumnCount - 1
                            .Items.Add(1 + KJ.ToString)
                        Next
                    End With
                End If
            Next

            grdAddress.RowCount = Grd.RowCount
            grdAddress.ColumnCount = Grd.ColumnCount

            For I As Integer = 0 To Grd.ColumnCount - 1
                If _IsExcel Then
                    grdAddress.Columns(I).HeaderText = Grd.Rows(0).Cells(I).Value
                Else
                    grdAddress.Columns(I).HeaderText = Grd.Columns(I).HeaderText
                End If
            Next

            Dim J As Short = 0
            For I As Integer = J To Grd.RowCount - 1
                For K As Integer = 0 To Grd.ColumnCount - 1
                    ' Only values that are not empty are copied. Empty or database null cells
                    ' stay blank in grdAddress.
                    If Not IsDBNull(Grd.Rows(I).Cells(K).Value) AndAlso _
                    Not String.IsNullOrEmpty(Grd.Rows(I).Cells(K).Value) Then
                        grdAddress.Rows(I - J).Cells(K).Value = Grd.Rows(I).Cells(K).Value
                    End If
                Next K
            Next I
            ' The title shows the row count less one. For example, 11 grid rows give "( 10 )".
            ' Errors in this handler are swallowed, leaving whatever was copied so far.
            Me.Text = Me.Text & "( " & grdAddress.RowCount - 1 & " )"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns False when the number starts with any comma-separated entry in txtRemove. It returns
    ''' True when txtRemove is blank or on any error. A blank entry, as from a trailing comma,
    ''' is ignored.
    ''' </summary>
    Private Function findRejectZIpCode(ByVal ms As String) As Boolean

        Try
            ms = ms.Trim

            If txtRemove.Text.Trim = "" Then Return True

            Dim RemovedZip() As String = txtRemove.Text.Split(",")

            Dim J As Short
            For J = 0 To RemovedZip.Length - 1
                Dim KS As String = RemovedZip(J).Trim
                ' Example: with txtRemove "234, 44" and ms "2348012345678", the entry "234" is
                ' compared with Left(ms, 3) = "234", which matches, so the function returns False.
                ' An entry longer than the number never matches, because Left then returns the
                ' whole shorter number.
                Dim KSS As String = Microsoft.VisualBasic.Left(ms.Trim, RemovedZip(J).Trim.Length)
                If KS <> "" AndAlso KS = KSS Then
                    Return False
                End If
            Next
            Return True

        Catch ex As Exception
            Return True
        End Try

    End Function

    ''' <summary>
    ''' Builds the preview table from grdAddress using the column mappings. Preview row N is written
    ''' at index N-1 after RowCount is set to N. A record abandoned midway does not advance
    ''' MyNewRecNo, so the next record reuses that slot.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Created before the Try, so the Finally disposes it even when a validation check exits
        ' early.
        Dim BlastSMS As New SendSMSProcess

        Try

            If cboMobile.Text = "" Then
                MessageBox.Show("You have not selected column containing Mobile Number", "Mandatory data not entered")
                Exit Sub
            End If

            ' Group name, max digits and zip are required even when the reformat fields are
            ' hidden.
            If cboDGN.Text = "" OrElse txtODBCMaxDigit.Text = "" OrElse _
            txtODBCZip.Text = "" Then

                MessageBox.Show("Group Name,Max Mobile digit and Zip is mandatory data,please fill them and continue", "filling Error")
                Exit Sub

            End If

            If cboName.Text = "" Then
                If MessageBox.Show("You have not either selected comumn containing name. Do you want to continue without them", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If

            If grdAddress.RowCount < 1 Then Exit Sub

            Dim MyNewRecNo As Integer = 1
            Dim GN As New Save_Preview
            GenTool.LoadForms(GN, Me)

            ' chkStatus becomes 1 or 0 in GStatus.
            GN.GStatus = IIf(chkStatus.Checked = True, 1, 0)

            GN.grdAddress.RowCount = 2
            GN.grdAddress.ColumnCount = 8

            GN.grdAddress.Columns(0).HeaderText = "SN"
            GN.grdAddress.Columns(1).HeaderText = "Surname"
            GN.grdAddress.Columns(2).HeaderText = "Othernames"
            GN.grdAddress.Columns(3).HeaderText = "Mobile Numbers"
            GN.grdAddress.Columns(4).HeaderText = "Email Address"
            GN.grdAddress.Columns(5).HeaderText = "GeneralNote"
            GN.grdAddress.Columns(6).HeaderText = "Group Name"
            GN.grdAddress.Columns(7).HeaderText = "DOB"

            BlastSMS.Show()
            BlastSMS.Text = "Preparing..."

            ' Shared cancel flag. It is cleared here and checked for each source row.
            CancelBlastAuto = False
            For I As Integer = 0 To grdAddress.RowCount - 1
                Dim StartBal As Short = 0
                Dim MobileStr As String = ""

                ' DoEvents lets the progress form repaint and lets the cancel flag change during
                ' the loop.
                Application.DoEvents()
                GenTool.Docountering(BlastSMS.Bar1, BlastSMS.lblCounter, grdAddress.RowCount, I, "")

                If CancelBlastAuto = True Then
                    ' Answering No clears the flag and carries on. Yes leaves the sub, and the
                    ' Finally still disposes the progress form.
                    If MessageBox.Show("Are you sure you want to stop the process", "Choose either Yes or No", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.No Then
                        CancelBlastAuto = False
                    Else
                        Exit Sub
                    End If
                End If


                ' The combo holds a 1-based column number. For example, "3" gives cell index 2.
                StartBal = CShort(Val(cboMobile.Text) - 1)
                MobileStr = grdAddress.Rows(I).Cells(StartBal).Value
                ' Recreated for every source row, so duplicates are caught only among the numbers
                ' from the same source row.
                Dim myArrayListString As New ArrayList

                If MobileStr Is Nothing Then
                    GoTo bullstForTheOpenPlacit
                End If


                If String.IsNullOrEmpty(MobileStr) Then
                    GoTo bullstForTheOpenPlacit
                End If

                If MobileStr.Length < 7 Then
                    GoTo bullstForTheOpenPlacit
                End If

                ' With max digits 11, a value shorter than 10 characters is skipped. In split mode
                ' this tests the whole comma-joined string, not each part.
                If MobileStr.Length < Val(txtODBCMaxDigit.Text) - 1 Then
                    GoTo bullstForTheOpenPlacit
                End If

                ' Each comma-separated part becomes its own preview record. Every part repeats the
                ' row's name, email, note, group and DOB.
                If chkSplit.Checked Then
                    Dim MobileArr() As String = MobileStr.Split(",")
                    For j As Short = 0 To MobileArr.Length - 1
                        GN.grdAddress.RowCount = MyNewRecNo
                        GN.grdAddress.Rows(MyNewRecNo - 1).Cells(0).Value = MyNewRecNo

                        If cboName.Text <> "" Then
                            StartBal = CShort(Val(cboName.Text) - 1)
                            GN.grdAddress.Rows(MyNewRecNo - 1).Cells(1).Value = grdAddress.Rows(I).Cells(StartBal).Value
                        End If

                        If cboOthernames.Text <> "" Then
                            StartBal = CShort(Val(cboOthernames.Text) - 1)
                            GN.grdAddress.Rows(MyNewRecNo - 1).Cells(2).Value = grdAddress.Rows(I).Cells(StartBal).Value
                        End If

                        If chkNoFormat.Checked Then
                            ' Example: zip "+234", max digits 11, part "08012345678". Right keeps
                            ' the last 10 characters, "8012345678", giving "2348012345678".
                            MobileStr = txtODBCZip.Text.Replace("+", "") & Microsoft.VisualBasic.Right(MobileArr(j), Val(txtODBCMaxDigit.Text) - 1)
                        Else
                            MobileStr = MobileArr(j)
                        End If

                        If Not myArrayListString.Contains(MobileStr) Then
                            myArrayListString.Add(MobileStr)
                        Else
                            ' Continue For skips to the next part without advancing MyNewRecNo, so
                            ' the slot already holding name cells is reused.
                            Continue For
                        End If

                        If MobileStr.Length < 7 Then
                            Continue For
                        End If

                        If findRejectZIpCode(MobileStr) = True Then
                            ' Punctuation is stripped only when the number is stored. The
                            ' duplicate and prefix checks above see the unstripped text.
                            GN.grdAddress.Rows(MyNewRecNo - 1).Cells(3).Value = MobileStr.Replace(" ", "").Replace("'", "").Replace("`", "").Replace("-", "").Replace(".", "").Replace(")", "").Replace("(", "")
                        Else
                            Continue For
                        End If
                        If cboEmail.Text <> "" Then
                            StartBal = CShort(Val(cboEmail.Text) - 1)
                            GN.grdAddress.Rows(MyNewRecNo - 1).Cells(4).Value = grdAddress.Rows(I).Cells(StartBal).Value
                        End If

                        If CboGNote.Text <> "" Then
                            StartBal = CShort(Val(CboGNote.Text) - 1)
                            GN.grdAddress.Rows(MyNewRecNo - 1).Cells(5).Value = grdAddress.Rows(I).Cells(StartBal).Value
                        End If

                        If cboGN.Text <> "" Then
                            StartBal = CShort(Val(cboGN.Text) - 1)
                            GN.grdAddress.Rows(MyNewRecNo - 1).Cells(6).Value = grdAddress.Rows(I).Cells(StartBal).Value
                        Else
                            ' With no group column mapped, every record gets the default group
                            ' typed in cboDGN.
                            GN.grdAddress.Rows(MyNewRecNo - 1).Cells(6).Value = cboDGN.Text
                        End If

                        If cboDOB.Text <> "" Then
                            StartBal = CShort(Val(cboDOB.Text) - 1)
                            GN.grdAddress.Rows(MyNewRecNo - 1).Cells(7).Value = grdAddress.Rows(I).Cells(StartBal).Value
                        Else
                            ' Records with no DOB column get the fixed text "0000-00-00".
                            GN.grdAddress.Rows(MyNewRecNo - 1).Cells(7).Value = "0000-00-00"
                        End If

                        MyNewRecNo += 1
                    Next
                Else

                    GN.grdAddress.RowCount = MyNewRecNo
                    GN.grdAddress.Rows(MyNewRecNo - 1).Cells(0).Value = MyNewRecNo
                    If cboName.Text <> "" Then
                        StartBal = CShort(Val(cboName.Text) - 1)
                        GN.grdAddress.Rows(MyNewRecNo - 1).Cells(1).Value = grdAddress.Rows(I).Cells(StartBal).Value
                    End If

                    If cboOthernames.Text <> "" Then
                        StartBal = CShort(Val(cboOthernames.Text) - 1)
                        GN.grdAddress.Rows(MyNewRecNo - 1).Cells(2).Value = grdAddress.Rows(I).Cells(StartBal).Value
                    End If

                    If MobileStr.Length < 6 Then
                        GoTo bullstForTheOpenPlacit
                    End If

                    If chkNoFormat.Checked Then
                        ' The same zip plus rightmost (max digits - 1) rebuild as in split mode,
                        ' applied once to the whole cell.
                        MobileStr = txtODBCZip.Text.Replace("+", "") & Microsoft.VisualBasic.Right(MobileStr, Val(txtODBCMaxDigit.Text) - 1)
                    End If
                    If Not myArrayListString.Contains(MobileStr) Then
                        myArrayListString.Add(MobileStr)
                    Else
                        ' A skipped row jumps past MyNewRecNo += 1, so its partly filled slot is
                        ' overwritten by the next kept record.
                        GoTo bullstForTheOpenPlacit
                    End If

                    If MobileStr.Length < 7 Then
                        GoTo bullstForTheOpenPlacit
                    End If

                    If findRejectZIpCode(MobileStr) = True Then
                        GN.grdAddress.Rows(MyNewRecNo - 1).Cells(3).Value = MobileStr.Replace(" ", "").Replace("'", "").Replace("`", "").Replace("-", "").Replace(".", "").Replace(")", "").Replace("(", "")
                    Else
                        GoTo bullstForTheOpenPlacit
                    End If

                    If cboEmail.Text <> "" Then
                        StartBal = CShort(Val(cboEmail.Text) - 1)
                        GN.grdAddress.Rows(MyNewRecNo - 1).Cells(4).Value = grdAddress.Rows(I).Cells(StartBal).Value
                    End If

                    If CboGNote.Text <> "" Then
                        StartBal = CShort(Val(CboGNote.Text) - 1)
                        GN.grdAddress.Rows(MyNewRecNo - 1).Cells(5).Value = grdAddress.Rows(I).Cells(StartBal).Value
                    End If

                    If cboGN.Text <> "" Then
                        StartBal = CShort(Val(cboGN.Text) - 1)
                        GN.grdAddress.Rows(MyNewRecNo - 1).Cells(6).Value = grdAddress.Rows(I).Cells(StartBal).Value
                    Else
                        GN.grdAddress.Rows(MyNewRecNo - 1).Cells(6).Value = cboDGN.Text
                    End If

                    If cboDOB.Text <> "" Then
                        StartBal = CShort(Val(cboDOB.Text) - 1)
                        GN.grdAddress.Rows(MyNewRecNo - 1).Cells(7).Value = grdAddress.Rows(I).Cells(StartBal).Value
                    Else
                        GN.grdAddress.Rows(MyNewRecNo - 1).Cells(7).Value = "0000-00-00"
                    End If

                    MyNewRecNo += 1

                End If

' Target for every skipped source row.
bullstForTheOpenPlacit:
40:
                ' Every source row, kept or skipped, passes here before the next iteration.
                Application.DoEvents()

            Next

            ' The two counts are equal only when the last slot was started and then abandoned.
            ' Example: record 1 kept (RowCount 1, MyNewRecNo 2), then a skipped row sets RowCount
            ' 2. Since 2 = 2, row index 1 is removed.
            If GN.grdAddress.RowCount = MyNewRecNo Then
                GN.grdAddress.Rows.RemoveAt(MyNewRecNo - 1)
            End If

        Catch ex As Exception
            ' The error is logged with the form title, and then a generic message is shown.
            CLVar.GrabError(ex.Message, Me.Text)
            MessageBox.Show("Error Occured Please  try again", "Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            BlastSMS.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Shows the zip and max-digit fields only while reformatting is on.
    ''' </summary>
    Private Sub chkNoFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoFormat.CheckedChanged
        If chkNoFormat.Checked Then
            lblReformat.Visible = True
            txtODBCZip.Visible = True
            lblReformat1.Visible = True
            txtODBCMaxDigit.Visible = True

        Else
            If (MessageBox.Show("Are You Sure That Your Mobile Numbers Sepecified Containing Correct Zip Code And Are Formted", "Choose Yes Or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No) Then
                ' Re-checking raises this handler again with Checked True, which keeps the fields
                ' visible.
                chkNoFormat.Checked = True
                Exit Sub
            End If
            lblReformat.Visible = False
            txtODBCZip.Visible = False
            lblReformat1.Visible = False
            txtODBCMaxDigit.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' After a cell in the second-to-last column is edited, its text is treated as a group name.
    ''' The transCode found for that group is written into a neighbouring column.
    ''' </summary>
    Private Sub grdAddress_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdAddress.CellEndEdit
        Try
            If e.RowIndex < 0 Then Exit Sub
            ' Example with 8 columns: editing column 6 writes to column 5 if column 5's header is
            ' blank, otherwise to column 7.
            If e.ColumnIndex = grdAddress.ColumnCount - 2 Then
                If Not grdAddress.Rows(e.RowIndex).Cells(e.ColumnIndex).Value Is Nothing Then
                    If grdAddress.Columns(grdAddress.ColumnCount - 3).HeaderText = "" Then
                        ' Backslashes are doubled before quotes become \'. In the reverse order,
                        ' the backslash added for each quote would itself be doubled.
                        grdAddress.Rows(e.RowIndex).Cells(e.ColumnIndex - 1).Value = GenTool.JustAValue("Select transCode from AddressGroup where GroupName='" & grdAddress.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString.Replace("\", "\\").Replace("'", "\'") & "'")
                    Else
                        grdAddress.Rows(e.RowIndex).Cells(e.ColumnIndex + 1).Value = GenTool.JustAValue("Select transCode from AddressGroup where GroupName='" & grdAddress.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString.Replace("\", "\\").Replace("'", "\'") & "'")
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Holds the mapping combo clicked last. It starts as a new ComboBox on no form, so grid clicks
    ''' before any combo click change nothing visible.
    ''' </summary>
    Dim MainComboBox As New ComboBox
    ''' <summary>
    ''' Wired to the mapping combos by AddHandler in the Shown handler, and to cboOthernames also by
    ''' Handles.
    ''' </summary>
    Private Sub GeneralCombo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOthernames.Click
        Try
            MainComboBox = sender
        Catch ex As Exception
        End Try
    End Sub

    Private Sub grdAddress_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdAddress.MouseClick
        Try
            ' Writes grdAddress.SelectedColumn plus one into the combo clicked last. A grid click
            ' can then fill that field with a column number in the combos' 1-based form. Errors
            ' are ignored.
            MainComboBox.Text = grdAddress.SelectedColumn + 1
        Catch ex As Exception
        End Try
    End Sub
End Class
