' Stand-in for the Windows Script Host shell object (ProgId "WScript.Shell") that the launcher
' makes with CreateObject to put a program shortcut on the desktop. Only the members the launcher
' calls are here: CreateShortcut, and on the shortcut TargetPath, Description and Save. Save writes
' a plain text file at the shortcut's path holding the target and the description.
' CreateObject finds this class by its ProgId in WScriptShell.dll beside the calling program.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class Shell
    Public Function CreateShortcut(ByVal strPath As String) As Shortcut
        Return New Shortcut(strPath)
    End Function
End Class

Public Class Shortcut
    Private ReadOnly m_strPath As String
    Public Property TargetPath As String = ""
    Public Property Description As String = ""

    Public Sub New(ByVal strPath As String)
        m_strPath = strPath
    End Sub

    Public Sub Save()
        Directory.CreateDirectory(Path.GetDirectoryName(m_strPath))
        File.WriteAllLines(m_strPath, {"[Shortcut]", "TargetPath=" & TargetPath, "Description=" & Description})
    End Sub
End Class
