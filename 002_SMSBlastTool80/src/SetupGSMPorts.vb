' Lets the user choose a serial port for the GSM modem. Showing the form lists the computer's port
' names and fills grd. Picking a port probes it through GenTool.OpenModem, closes whatever that
' returns, and reports the result in the caption.
Imports System.IO.Ports
Public Class SetupGSMPorts

    Private Sub cboPortname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPortname.SelectedIndexChanged
        Try
            ' The probe runs only when SerialPort1 is closed; when it is already open, the form
            ' just shows its speed.
            If Not (SerialPort1.IsOpen) Then
                SerialPort1.PortName = cboPortname.Text
                ' GenTool.OpenModem also opens a pseudo-terminal, which Mono's SerialPort.Open cannot.
                Array.ForEach(GenTool.OpenModem(cboPortname.Text, SerialPort1.BaudRate), Sub(s) s.Close())
            End If
            txtPortSpeed.Text = SerialPort1.BaudRate
            SerialPort1.Close()
            SerialPort1.Dispose()
            Me.Text = cboPortname.Text & " is found"
        Catch ex As Exception
            ' Any failure, whether setting the name or opening the modem, clears the speed box and
            ' marks the port as missing.
            txtPortSpeed.Clear()
            Me.Text = cboPortname.Text & " is not existing"
        End Try
    End Sub


    Private Sub SetupGSMPorts_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        cboPortname.Items.Clear()
        Try
            For J As Integer = 0 To My.Computer.Ports.SerialPortNames.Count - 1

                cboPortname.Items.Add(My.Computer.Ports.SerialPortNames(J))

            Next
            grd.FillGrid()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub
End Class
