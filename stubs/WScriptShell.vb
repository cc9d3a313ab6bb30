' Stand-in for the Windows shell object "WScript.Shell", which this machine lacks: CreateObject
' finds it by its ProgId. Its shortcut is a text file of four lines (TargetPath, WindowStyle,
' IconLocation, WorkingDirectory) instead of a shell link.

<System.Runtime.InteropServices.ProgId("WScript.Shell")> _
Public Class WScriptShell

    Public Function CreateShortcut(ByVal path As String) As WScriptShortcut
        Return New WScriptShortcut(path)
    End Function
End Class

Public Class WScriptShortcut

    Private ReadOnly _path As String
    Public Property TargetPath As String
    Public Property WindowStyle As Integer
    Public Property IconLocation As String
    Public Property WorkingDirectory As String

    Public Sub New(ByVal path As String)
        _path = path
    End Sub

    Public Sub Save()
        IO.File.WriteAllLines(_path, {TargetPath, CStr(WindowStyle), IconLocation, WorkingDirectory})
    End Sub
End Class
