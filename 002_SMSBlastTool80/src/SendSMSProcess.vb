''' <summary>
''' Form holding a cancel-request flag: the cancel button sets it, while showing and closing the
''' form clear it, so each showing starts uncancelled.
''' </summary>
Public Class SendSMSProcess

    Public Property CancelStartedProcess() As Boolean
        Get
            Return _CancelStartedProcess
        End Get
        Set(ByVal value As Boolean)
            _CancelStartedProcess = value
        End Set
    End Property
    Private _CancelStartedProcess As Boolean

    Private Sub btnCalcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcel.Click
        ' Only records the request; this handler stops nothing itself, so work must read
        ' CancelStartedProcess to react.
        _CancelStartedProcess = True
    End Sub
    Private Sub SendSMSProcess_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        _CancelStartedProcess = False
    End Sub
    Private Sub SendSMSProcess_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        _CancelStartedProcess = False
    End Sub
End Class
