<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NorvinixDatePicker
    Inherits SMS_Blast_Tool_8._0.NorvinixTextBox
    'UserControl1 overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'NorvinixDatePicker
        '
        Me.ResumeLayout(False)
        If Initialize2CurrentDate = True Then
            If dbHandleState = True Then
                Me.Text = ""
            End If

        End If
    End Sub


End Class
