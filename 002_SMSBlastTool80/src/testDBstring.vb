Public Class testDBstring

    Private Sub btnCodeTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCodeTest.Click
        If txtPhoneMsg.Text = "" Then
            MessageBox.Show("You have not entered test message coming from yuor phone,please enter message according to your code configuration", "Invalid message", MessageBoxButtons.OK)
            txtPhoneMsg.Focus()
            Exit Sub
        End If
        txtMessages.Text = CLVar.GenTool.CheckPhoneMessages(NorvinixTextBox1.Text,cboCodeType.Text,NorvinixCheckBox1.Checked,txtAutoReplyMsg.Text,NorvinixComboBox2.Text,NorvinixTextBox4.Text,NorvinixCheckBox3.Checked,txtMsgNotFound.Text,txtHlepMsg.Text,txtConnectionString.Text,txtCommandText.Text ,CLVar.GenTool.getdbType(cboDBType.Text),txtF1.Text,chkF1.Checked,txtF2.Text,chkF2.Checked,txtF3.Text,chkF3.Checked,"+15555550100",txtPhoneMsg.Text,0,False,0,"modem")
    End Sub
End Class
