Partial Class X_Switch_User

    ''' <summary>
    ''' A different user has signed in, so the windows the previous user left open are closed.
    ''' </summary>
    Private Sub CloseOtherForms()
        For Each f As Form In frmGlobalSMSCenter.MdiChildren
            f.Close()
        Next
    End Sub
End Class
