<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NorvinixComboBox
    Inherits System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'Required method for Designer support - do not modify
    'the contents of this method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'NorvinixComboBox
        '
        Me.Name = "NorvinixComboBox"
        Me.ResumeLayout(False)
    End Sub
End Class
