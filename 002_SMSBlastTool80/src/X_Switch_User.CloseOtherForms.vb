Partial Class X_Switch_User

    ''' <summary>
    ''' A different user has signed in, so the windows the previous user left open are closed (disposed: Mono refuses Close while this modal dialog is up).
    ''' </summary>
    Private Sub CloseOtherForms()
        For Each f As Form In frmGlobalSMSCenter.MdiChildren
            f.Dispose()
        Next
    End Sub
End Class
