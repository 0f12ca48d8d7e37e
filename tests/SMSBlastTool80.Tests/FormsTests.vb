Imports SMS_Blast_Tool_8._0

Public Class FormsTests
    ' Every menu item and toolbar button of the main window opens its form; a form whose resources are
    ' missing throws in InitializeComponent. Items that end the program or the session are left out, and
    ' Help, which opens the help file (a document that is not shipped) with the desktop's viewer.
    <Fact>
    Public Sub EveryMenuItemAndToolbarButtonOpensItsForm()
        FreshDatabase()
        RegisteredPremium()
        Assert.True(LoginAsAdmin())
        Dim main As GlobalSMSCenter = MoreVariables.frmGlobalSMSCenter
        Dim skip As String() = {"mnuHomeExit", "mnubarQuick", "mnuHomeLogOut", "mnuHelpHelp", "mnuBarHelp"}
        Dim items As New List(Of ToolStripItem)
        For Each strip As ToolStrip In main.Controls.OfType(Of ToolStrip)()
            Collect(strip.Items, items)
        Next
        Dim failed As New List(Of String)
        CloseDialogs = True
        Try
            For Each item As ToolStripItem In items
                If skip.Contains(item.Name) OrElse Not item.Available Then Continue For
                Try
                    Dim before As Integer = Seen.Count, open As Integer = Application.OpenForms.Count
                    item.PerformClick()
                    Application.DoEvents()
                    If Application.OpenForms.Count = open AndAlso Seen.Count = before Then failed.Add(item.Name & ": nothing opened")
                Catch ex As Exception
                    failed.Add(item.Name & ": " & ex.GetType().Name & " " & ex.Message)
                End Try
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f IsNot main AndAlso Not TypeOf f Is Login Then f.Close()
                Next
            Next
        Finally
            CloseDialogs = False
        End Try
        Assert.True(items.Count > 50, "menu items found: " & items.Count)
        Assert.Empty(failed)
        Assert.DoesNotContain(Seen, Function(s) s.Contains("resources"))
        main.Hide()
    End Sub

    Private Sub Collect(ByVal list As ToolStripItemCollection, ByVal into As List(Of ToolStripItem))
        For Each item As ToolStripItem In list
            Dim menu = TryCast(item, ToolStripMenuItem)
            If menu IsNot Nothing AndAlso menu.DropDownItems.Count > 0 Then
                Collect(menu.DropDownItems, into)
            ElseIf TypeOf item Is ToolStripMenuItem OrElse TypeOf item Is ToolStripButton Then
                into.Add(item)
            End If
        Next
    End Sub
End Class
