''' <summary>
''' Each button handler here builds a new instance of a reseller-related form and shows it as an MDI
''' child of frmGlobalSMSCenter, so repeated clicks open separate windows instead of reusing one.
''' The handlers share no fields and need no call order; only the new-reseller and credit handlers
''' report a failure, in a message box titled after the action.
''' </summary>
Public Class ResellerTunner
    Private Sub btnNewReseller_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewReseller.Click
        Try


            Dim NwCl As New NewReseller
            ' MdiParent is set before Show so the window opens inside frmGlobalSMSCenter. Windows
            ' Forms throws if that form is not an MDI container, and the Catch shows the error
            ' to the user in a message box.
            NwCl.MdiParent = frmGlobalSMSCenter
            NwCl.Show()
        Catch ex As Exception
            ' The caption names the action, so the user can tell which button's form failed to
            ' open.
            MessageBox.Show(ex.Message, "New Reseller", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnUpdateReseller_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateReseller.Click
        Try


            Dim Upr As New EditReseller
            Upr.MdiParent = frmGlobalSMSCenter
            Upr.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try

            ' Despite the button's name, this opens NewClient4Reseller rather than an edit form.
            Dim NwCl As New NewClient4Reseller
            NwCl.MdiParent = frmGlobalSMSCenter
            NwCl.Show()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnCreditMgt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreditMgt.Click
        Try

            Dim cwMgt As New ResellerRecharge
            cwMgt.MdiParent = frmGlobalSMSCenter
            cwMgt.Show()
        Catch ex As Exception
            ' Shown with the same layout as the new-reseller error, titled for credit management.
            MessageBox.Show(ex.Message, "Credit Management", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnClientMgt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientMgt.Click
        Try

            Dim clMgt As New Reseller_Clients
            clMgt.MdiParent = frmGlobalSMSCenter
            clMgt.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnAnnounceMent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnounceMent.Click
        Try


            ' Like the other handlers, this makes a new form per click; nothing tracks or closes
            ' earlier announcement windows.
            Dim MakeAnnouc As New MakeAnnoucement
            MakeAnnouc.MdiParent = frmGlobalSMSCenter
            MakeAnnouc.Show()
        Catch ex As Exception
        End Try
    End Sub
End Class
