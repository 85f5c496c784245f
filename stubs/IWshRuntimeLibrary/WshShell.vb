' Stand-in for Windows Script Host's shortcut maker (the COM library IWshRuntimeLibrary), which
' this machine lacks. It holds only what PanelGeneral calls: the shortcut file it saves is a text
' file that holds the target's path.

Public Class WshShell
    Public Function CreateShortcut(ByVal PathLink As String) As IWshShortcut
        Return New IWshShortcut With {.FullName = PathLink}
    End Function
End Class

Public Class IWshShortcut
    Public Property FullName As String
    Public Property TargetPath As String

    Public Sub Save()
        System.IO.File.WriteAllText(FullName, TargetPath)
    End Sub
End Class
