''' <summary>
''' Asks the user to confirm cancelling and stores the Yes/No answer in the assembly-visible
''' StopProcess flag.
''' </summary>
Public Class UPload_Signal_Window
    Friend StopProcess As Boolean
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dim ANS As DialogResult
        ANS = MessageBox.Show("Are you sure you want to cancel this process", "Choose either Yes or No", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Any answer other than No sets the stop flag.
        If ANS = Windows.Forms.DialogResult.No Then
            Me.StopProcess = False
        Else
            Me.StopProcess = True
        End If
    End Sub
End Class
