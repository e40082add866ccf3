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

    ''' <summary>The example file that ships with the tool.</summary>
    Friend Function ExampleFile() As String
        Return RepoFile("002_SBeam3", "example", "sample.xml")
    End Function

    Friend Function Result(f As frmMain, n As Integer) As Label
        Return CType(f.PanelResult.Controls("lblResf" & n), Label)
    End Function

End Module
