' Stands in for Microsoft Outlook driven through its interop types (Microsoft.Office.Interop.Outlook).
' Outlook is a host program that is not here: its Contacts folder is the plain text file
' Outlook/contacts.txt in the user's application data folder (SpecialFolder.ApplicationData; under
' Mono ~/.config/Outlook/contacts.txt). One contact a line, fields separated by tabs, in this order:
' CompanyName, MobileTelephoneNumber, OtherTelephoneNumber, Email1Address (missing fields are "").

Public Enum OlDefaultFolders
    olFolderContacts = 10
End Enum

Public Class Application
    Public Function GetNamespace(Type As String) As [NameSpace]
        Return New [NameSpace]
    End Function
End Class

Public Class [NameSpace]
    ' Only the Contacts folder exists here.
    Public Function GetDefaultFolder(FolderType As OlDefaultFolders) As MAPIFolder
        Dim file = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Outlook", "contacts.txt")
        Dim folder As New MAPIFolder
        For Each line In IO.File.ReadAllLines(file)
            Dim f = (line & vbTab & vbTab & vbTab).Split(vbTab)
            folder.Items.List.Add(New ContactItem With {.CompanyName = f(0), .MobileTelephoneNumber = f(1), .OtherTelephoneNumber = f(2), .Email1Address = f(3)})
        Next
        Return folder
    End Function
End Class

Public Class MAPIFolder
    Public ReadOnly Property Items As New _Items
End Class

Public Class _Items
    Friend List As New List(Of ContactItem)

    Public ReadOnly Property Count As Integer
        Get
            Return List.Count
        End Get
    End Property

    ' Index is 1-based, as in Outlook.
    Public Function Item(Index As Integer) As ContactItem
        Return List(Index - 1)
    End Function

    Public Sub Sort([Property] As String)
        List = List.OrderBy(Function(c) CStr(CallByName(c, [Property], CallType.Get))).ToList()
    End Sub

    ' Takes a filter of the form [Property]="value" (case-insensitive, as Outlook compares).
    Public Function Restrict(Filter As String) As _Items
        Dim m = Text.RegularExpressions.Regex.Match(Filter, "^\[(\w+)\]\s*=\s*""(.*)""$")
        Return New _Items With {.List = List.Where(Function(c) String.Equals(CStr(CallByName(c, m.Groups(1).Value, CallType.Get)), m.Groups(2).Value, StringComparison.OrdinalIgnoreCase)).ToList()}
    End Function
End Class

Public Class ContactItem
    Public Property CompanyName As String
    Public Property MobileTelephoneNumber As String
    Public Property OtherTelephoneNumber As String
    Public Property Email1Address As String
End Class
