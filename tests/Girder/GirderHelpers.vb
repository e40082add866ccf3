Imports System.Reflection
Imports SBeam3

''' <summary>
''' Starts the girder tool's frmMain as the program does (a file on its command line) and reaches
''' its own members.
''' </summary>
Friend Module GirderHelpers

    Friend Function StartWith(strPath As String) As frmMain
        RCS8.CmdLineArgs = {"SBeam3.exe", strPath}
        Dim f As New frmMain
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Friend Function CallPrivate(f As frmMain, strName As String, ParamArray args() As Object) As Object
        Return GetType(frmMain).GetMethod(strName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, args)
    End Function

    ''' <summary>The example file that ships with the tool.</summary>
    Friend Function ExampleFile() As String
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(d, "002_SBeam3", "example", "sample.xml"))
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        Loop
        Return Path.Combine(d, "002_SBeam3", "example", "sample.xml")
    End Function

    Friend Function Result(f As frmMain, n As Integer) As Label
        Return CType(f.PanelResult.Controls("lblResf" & n), Label)
    End Function

    Friend Function TempName(strExt As String) As String
        Return Path.Combine(Path.GetTempPath(), "girder_" & Guid.NewGuid().ToString("N") & strExt)
    End Function

End Module
