''' <summary>
''' Sends recharge cards by SMS: one message per grid row (mobile, amount, unit, e-mail). The text
''' is "Enter amount to recharge, receipt: e-mail unit", the form MessageReport's "Edit Current
''' Message" reads back into these cells for rows saved with ReportLocation 'rechargecard'.
''' </summary>
Public Class Send_Recharge_Card
    Private ReportLocation As String = "rechargecard"

    Private Sub Send_Recharge_Card_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtName.Text = CLVar.SendersName
        If CLVar.FixIt Then txtName.ReadOnly = True
    End Sub

    Private Sub btnAddRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddRow.Click
        grd.Rows.Add()
    End Sub

    Private Sub btnSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMS.Click
        Try
            Dim msgs As New List(Of String()) ' mobile, message
            For Each r As DataGridViewRow In grd.Rows
                Dim mobile As String = Trim(CStr(r.Cells(0).Value))
                If mobile = "" Then Continue For
                msgs.Add(New String() {mobile, "Enter " & Trim(CStr(r.Cells(1).Value)) & " to recharge, receipt: " & Trim(CStr(r.Cells(3).Value)) & " " & Trim(CStr(r.Cells(2).Value))})
            Next
            If msgs.Count = 0 Or txtName.Text = "" Then
                MessageBox.Show("Please enter the sender's name and at least one mobile number", "Mandatory data not entered")
                Exit Sub
            End If
            CLVar.Qty2Send = 0
            For Each m As String() In msgs
                CLVar.TotalCr = CLVar.GenTool.getWholeWord(m(1))
                CLVar.Qty2Send += IIf(CLVar.TotalCr = 0, 1, CLVar.TotalCr)
            Next
            If CLVar.QtyLeft - CLVar.Qty2Send < 0 Then
                If MessageBox.Show("Insufficient credit, please click Balance button to fetch your credit or recharge." & _
                                   "Do you still want to continue", "Choose either Yes or No", MessageBoxButtons.YesNo, _
                                   MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            End If
            If MessageBox.Show("Are you really sure you want to send " & msgs.Count & " recharge card(s)", "Choose either Yes or No", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub
            If Not CLVar.AllowedMaxSmsQuantity Then
                If CLVar.MaxSMS - CLVar.Qty2Send < 0 Then
                    MessageBox.Show("You have exceeded the Privilege given to you.", "SMS exhausted", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                CLVar.MaxSMS -= CLVar.Qty2Send
            End If
            If Not CLVar.SystemConfigRight Then CLVar.GenTool.ExecuteWithValues("Update applicationusers set QtySent=QtySent-@p0 where sysID=@p1", CLVar.Qty2Send, CLVar.UserID)
            Dim TransID As String = CLVar.GenTool.GenerateRNDCode(True, True) & CLVar.GenTool.GenerateUID() & CLVar.GenTool.GenerateUniqueCode()
            For Each m As String() In msgs
                CLVar.GenTool.GoSaveDraftMsg(m(1), m(0), txtName.Text, "pending", CLVar.GenTool.GenerateRNDCode(True, True) & CLVar.GenTool.GenerateUniqueCode() & CLVar.GenTool.GenerateUID(), "", "Text", TransID, ReportLocation)
            Next
            CLVar.GenTool.CreateAuditHistory("Sent " & msgs.Count & " Recharge Card(s)")
            CLVar.GenTool.StartSMSBlast(TransID, True)
            Dispose()
        Catch ex As Exception
            MsgBox("Error occured please try again", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
            CLVar.GrabError(ex.Message, MyBase.Text)
        End Try
    End Sub
End Class
