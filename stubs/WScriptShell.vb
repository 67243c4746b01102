' Stand-in for the Windows Script Host shell (COM ProgId "WScript.Shell"), which has no COM here.
' Mono's CreateObject finds this class by its ProgId. Only what the form calls is here: a shortcut
' saved by it is a plain text file at its path that holds its target path.
<System.Runtime.InteropServices.ProgId("WScript.Shell")>
Public Class WScriptShell
    Public Function CreateShortcut(ByVal PathLink As String) As Object
        Return New WshShortcut(PathLink)
    End Function
End Class

Public Class WshShortcut
    Private ReadOnly 捷徑路徑 As String
    Public Property TargetPath As String

    Public Sub New(ByVal 路徑 As String)
        捷徑路徑 = 路徑
    End Sub

    Public Sub Save()
        System.IO.File.WriteAllText(捷徑路徑, TargetPath)
    End Sub
End Class
