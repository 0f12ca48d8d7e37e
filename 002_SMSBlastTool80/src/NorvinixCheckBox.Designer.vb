<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NorvinixCheckBox
    Inherits System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        ' 
        ' NorvinixCheckBox
        ' 
        Me.Name = "NorvinixCheckBox"
        Me.ResumeLayout(False)

    End Sub

End Class
