' Stands in for the Windows Script Host object model (IWshRuntimeLibrary, wshom.ocx). There are no
' Windows shell links here: IWshShortcut.Save writes the shortcut as a freedesktop .desktop-style text
' file at the very path it was created for (name and .lnk ending kept).

Public Class WshShellClass
    Public Function CreateShortcut(PathLink As String) As IWshShortcut
        Return New IWshShortcut With {.FullName = PathLink}
    End Function
End Class

Public Class IWshShortcut
    Friend Property FullName As String
    Public Property TargetPath As String
    Public Property WindowStyle As Integer
    Public Property Description As String
    Public Property WorkingDirectory As String
    ' "file, index"; the .desktop file takes the file part.
    Public Property IconLocation As String

    Public Sub Save()
        File.WriteAllText(FullName, "[Desktop Entry]" & vbLf & "Type=Application" & vbLf & "Name=" & Description & vbLf &
            "Exec=""" & TargetPath & """" & vbLf & "Path=" & WorkingDirectory & vbLf & "Icon=" & IconLocation.Split(","c)(0) & vbLf)
    End Sub
End Class
