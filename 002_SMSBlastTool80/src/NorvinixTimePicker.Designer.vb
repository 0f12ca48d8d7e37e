<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NorvinixTimePicker
    Inherits System.Windows.Forms.DateTimePicker

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        'NorvinixTimePicker
        '
        Me.SuspendLayout()
        Me.Name = "NorvinixTimePicker"
        If Me.Initialize2CurrentDate Then
            Me.Text = ""
        End If
        Me.ResumeLayout(False)

    End Sub

End Class
