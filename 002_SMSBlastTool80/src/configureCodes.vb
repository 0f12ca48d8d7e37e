Public Class configureCodes

   Private Sub configureCodes_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        AfterTransactions()
        grd.FillGrid()
    End Sub

    ''' <summary>
    ''' btnSave and btnDelete call this by its name after insert, update and delete, so renaming it
    ''' stops the group list from refreshing.
    ''' </summary>
    Sub AfterTransactions()
        cboCodeGroup.Refresh_SQL(False, "")
    End Sub

    ''' <summary>
    ''' These indexes follow the item order set in the designer: 2, 5 and 6 enable the database
    ''' panel, 1 the registration panel and 3 the help message. Reordering the items changes this
    ''' mapping.
    ''' </summary>
    Private Sub cboCodeType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCodeType.SelectedIndexChanged
        If cboCodeType.SelectedIndex = 0 Then
            'in case of opinion poll
            chkNoDoubleVote.Visible = True

        ElseIf cboCodeType.SelectedIndex = 1 Then
            'in case of registration
            GroupBox1.Enabled = True
            txtHlepMsg.Enabled = False
            txtHlepMsg.Clear()
            GroupBox2.Enabled = False
            chkNoDoubleVote.Visible = False

        ElseIf cboCodeType.SelectedIndex = 3 Then
            'in case of aiding system
            txtHlepMsg.Enabled = True
            GroupBox2.Enabled = False
            GroupBox1.Enabled = False
            chkNoDoubleVote.Visible = False

        ElseIf cboCodeType.SelectedIndex = 2 OrElse cboCodeType.SelectedIndex = 5 OrElse cboCodeType.SelectedIndex = 6 Then
            'in case of Two way Messaging from database
            GroupBox2.Enabled = True
            txtHlepMsg.Clear()
            GroupBox1.Enabled = False
            chkNoDoubleVote.Visible = False

        Else
            chkNoDoubleVote.Visible = False
            GroupBox2.Enabled = False
            GroupBox1.Enabled = False
            txtHlepMsg.Enabled = False
            txtHlepMsg.Clear()
        End If
    End Sub

    Private Sub cmdTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTest.Click
        Dim frm As New testDBstring

        'check if there is not validation
        If CLVar.GenTool.ValidateControls(GroupBox3) = False Then Exit Sub

        filTestForm(GroupBox3, frm.GroupBox3)

        frm.Text = "Test Code Variable ::: " & NorvinixTextBox1.Text
        frm.Show(Me)
    End Sub

    ''' <summary>
    ''' Each source container is walked, but the whole target is searched every time, so controls
    ''' are paired by Name wherever they sit. Any exception ends the copy quietly and leaves later
    ''' controls unfilled.
    ''' </summary>
    Private Sub filTestForm(ByVal fromfrm As Control, ByVal tfrm As Control)
        Try
            Dim cto, cto1 As New Control
            For Each cto In fromfrm.Controls
                'loop through the gbox.controls collections
                If TypeOf cto IsNot Label Then
                    test4child(tfrm, cto, cto1)
                End If

                'we have to check if this control has other COntainers that need to be checked for Input
                If cto.HasChildren Then filTestForm(cto, tfrm)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub test4child(ByVal tfrm As Control, ByVal cto As Control, ByVal cto1 As Control)
        For Each cto1 In tfrm.Controls

            If cto.Name = cto1.Name Then

                ' Both sides are cast to NorvinixCheckBox, so a CheckBox of another type on either
                ' form throws here.
                If TypeOf cto Is CheckBox Then
                    Dim chk As NorvinixCheckBox = CType(cto, NorvinixCheckBox)
                    Dim chk1 As NorvinixCheckBox = CType(cto1, NorvinixCheckBox)
                    chk1.Checked = chk.Checked
                Else
                    cto1.Text = cto.Text

                End If

                GoTo j

            End If

            If cto1.HasChildren Then test4child(cto1, cto, cto1)

        Next
j:
    End Sub
End Class
