Imports System.Timers
Public Class GlobalBulkEmailCenter
    Inherits BaseForm
    ''' <summary>
    ''' The hand and hub images are read from the application's startup folder as the form is
    ''' constructed.
    ''' </summary>
    Friend MinuteP As New Bitmap(Application.StartupPath & "/minute.gif")
    Friend SecondP As New Bitmap(Application.StartupPath & "/second.bmp")
    Friend HourP As New Bitmap(Application.StartupPath & "/hour.gif")
    Friend CenterP As New Bitmap(Application.StartupPath & "/center.bmp")
    ''' <summary>
    ''' The 376 by 376 off-screen canvas centres the clock at (188, 188), where each hand pivots.
    ''' </summary>
    Friend TMPIMG As New Bitmap(376, 376)
    Friend Graph As Graphics = Graphics.FromImage(TMPIMG)

    Dim frw As SendSMSProcess

    ''' <summary>
    ''' Each tick redraws the whole clock onto the canvas, and any error just skips that frame.
    ''' </summary>
    Private Sub Timer1_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        Try
            Graph.DrawImage(ClockI.BackgroundImage, 0, 0, 376, 376)
            Graph.TranslateTransform(188, 188)
            ' The hour hand turns 30 degrees per hour plus 0.5 per minute, minus 90 to start from
            ' twelve; at 3:30 that is -90 + 90 + 15 = 15 degrees.
            Graph.RotateTransform(-90 + ((Now.Hour * 30) + (Now.Minute * 0.5)))
            ' Drawing at -8, -8 puts the pivot 8 pixels into the hand image.
            Graph.DrawImage(HourP, -8, -8)
            ' Resetting before the next hand keeps rotations from adding up.
            Graph.ResetTransform()
            Graph.TranslateTransform(188, 188)
            ' The minute hand turns 0.1 degree per second of the hour, so 15:00 past gives -90 +
            ' 90 = 0 degrees.
            Graph.RotateTransform(-90 + (((Now.Minute * 60) + Now.Second) * 0.1))
            Graph.DrawImage(MinuteP, -8, -8)
            Graph.ResetTransform()
            Graph.TranslateTransform(188, 188)
            ' The second hand turns 6 degrees per second.
            Graph.RotateTransform(-90 + (Now.Second * 6))
            Graph.DrawImage(SecondP, -13, -13)
            Graph.ResetTransform()
            Graph.TranslateTransform(188, 188)
            Graph.DrawImage(CenterP, -18, -18)
            Graph.ResetTransform()
            ClockI.Image = TMPIMG
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ToolClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolClose.Click
        ' Disposing the form fires the Disposed handler below.
        Dispose()
    End Sub
    Private Sub GlobalBulkEmailCenter_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Graph.Dispose()
        TMPIMG.Dispose()
        MinuteP.Dispose()
        SecondP.Dispose()
        HourP.Dispose()
        CenterP.Dispose()
    End Sub
    ''' <summary>
    ''' Compose mail opens as an MDI child of frmGlobalSMSCenter and shows any error in a message
    ''' box, while outbox and inbox ignore errors.
    ''' </summary>
    Private Sub ToolComposeMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolComposeMail.Click
        Try
            Dim Frm As New SendBulkMail
            Frm.MdiParent = frmGlobalSMSCenter
            Frm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub ToolMessageHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolMessageHistory.Click
        Try
            Dim frm As New MailOubox
            frm.MdiParent = frmGlobalSMSCenter
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub
   
    Private Sub ToolInbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolInbox.Click
        Try
            Dim frm As New MailInbox
            frm.MdiParent = frmGlobalSMSCenter
            frm.Show()
        Catch ex As Exception

        End Try
    End Sub

End Class
