' Stand-in for IWshRuntimeLibrary, the COM library of Windows Script Host, which this machine
' does not have. It holds only what BravoFen's createShortCut uses: Save writes a small text
' file at the shortcut's path that names its target and its icon.
Public Interface IWshShortcut
    Property TargetPath As String
    Property IconLocation As String
    Sub Save()
End Interface

Public Class WshShellClass

    Public Function CreateShortcut(ByVal PathLink As String) As Object
        Return New WshShortcut(PathLink)
    End Function

End Class

Friend Class WshShortcut
    Implements IWshShortcut

    Private ReadOnly FullName As String

    Public Sub New(ByVal PathLink As String)
        FullName = PathLink
    End Sub

    Public Property TargetPath As String Implements IWshShortcut.TargetPath
    Public Property IconLocation As String Implements IWshShortcut.IconLocation

    Public Sub Save() Implements IWshShortcut.Save
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(FullName)))
        IO.File.WriteAllText(FullName, "TargetPath=" & TargetPath & vbCrLf & "IconLocation=" & IconLocation & vbCrLf)
    End Sub

End Class
