''' <summary>
''' Loads and edits one client's announcement text and active/dormant status through a remote
''' service object from CLVar.GenTool.MakeSoapLink. Both buttons build SQL keyed on _UniqueCode and
''' send it prefixed with EncryptSQL of the machine name and "|||": Edit reads through getDataSet,
''' Save writes through SetDataLevel. _UniqueCode and Cname are Friend so the caller can set them
''' before the form is shown, and Cname becomes the title on Shown.
''' </summary>
Public Class getsetannoucement
    Friend _UniqueCode As String = "", Cname As String = ""
    Private doc() As String, Result As String
    Private Sub btnEdit_Click(ByVal sender As Object, _
                               ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim dsTmp As DataSet
        Try
            Dim Sqlx As String = "Select smsQty,companyStatus,displayMessage " _
                                 & "from clienthistory" _
                                 & " where uniqueCode=" & CLVar.GenTool.addbackslash(_UniqueCode, NorvinixFunctions.DBType.DBString, False)
            Dim Smsb As xsmsblast.mitatiasmsBlast = CLVar.GenTool.MakeSoapLink()
            dsTmp = Smsb.getDataSet(_UniqueCode, CLVar.GenTool.EncryptSQL(My.Computer.Name) & "|||" & Sqlx, My.Computer.Name)
            ' A missing DataSet and an empty result both show the same network error, and only the
            ' first row is used.
            If Not dsTmp Is Nothing AndAlso dsTmp.Tables(0).Rows.Count > 0 Then
                With dsTmp.Tables(0).Rows(0)
                    txtAnnouce.Text = .Item(2)
                    ' Val turns the stored quantity into a number, so 12500 displays as 12,500.
                    lblsmsbase.Text = Format(Val(.Item(0)), "0,0")
                    Dim SS As Double = Val(.Item(1))
                    ' Only a status of exactly 1 counts as active; any other value, including text
                    ' Val reads as 0, shows dormant.
                    If SS = 1 Then
                        chkStatus.Text = "Company Is Active"
                        chkStatus.Checked = True
                    Else
                        chkStatus.Text = "Company Is Dormant"
                        chkStatus.Checked = False
                    End If
                End With
            Else
                MessageBox.Show("Connection was not successful", "Network Error")
            End If
        Catch Mye As System.Exception
            MessageBox.Show("Connection was not successful", "Network Error")
        End Try
    End Sub
    Private Sub btnSave_Click(ByVal sender As Object, _
                               ByVal e As System.EventArgs) Handles btnSave.Click
        Dim Sqlx As String
        Try
            ' Answering No leaves before anything is sent.
            If MessageBox.Show("Are you sure you want to update this record", "Choose either Yes or No", _
                               MessageBoxButtons.YesNo, _
                               MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            Sqlx = "update clienthistory" _
                 & " set displayMessage=" & CLVar.GenTool.addbackslash(txtAnnouce.Text, NorvinixFunctions.DBType.DBString, False) _
                & ",companyStatus=" & IIf(chkStatus.Checked, "1", "0") _
                & " where uniqueCode=" & CLVar.GenTool.addbackslash(_UniqueCode, NorvinixFunctions.DBType.DBString, False)
            Dim Smsb As xsmsblast.mitatiasmsBlast = CLVar.GenTool.MakeSoapLink()
            Dim ResultC As Boolean
            ResultC = Smsb.SetDataLevel(_UniqueCode, CLVar.GenTool.EncryptSQL(My.Computer.Name) & "|||" & Sqlx, My.Computer.Name)
            ' A False result and any exception both show the same message.
            If ResultC Then
                MessageBox.Show("Data was uploaded successfully", "Success")
            Else
                MessageBox.Show("Connection was not successful", "Network Error")
            End If
        Catch Mye As System.Exception
            MessageBox.Show("Connection was not successful", "Network Error")
        End Try
    End Sub

    Private Sub chkStatus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatus.CheckedChanged
        ' Setting Checked in btnEdit_Click also raises this handler, which sets the same caption
        ' again.
        If chkStatus.Checked Then
            chkStatus.Text = "Company Is Active"
        Else : chkStatus.Text = "Company Is Dormant"
        End If
    End Sub

    Private Sub getsetannoucement_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Text = Cname & " ::: Details"
    End Sub
End Class
