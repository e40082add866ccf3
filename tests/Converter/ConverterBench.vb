Imports Microsoft.Win32

''' <summary>
''' Runs the import converter as its host does: the registry key made first, the input file as
''' the whole command line, and Result, Node and Member read back with the two output files.
''' </summary>
Public Class ConverterBench
    Implements IDisposable

    Public Const REG_KEY As String = "Software\Structure\FreeStructure7\Import"
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "conv" & Guid.NewGuid().ToString("N"))
    ''' <summary>What the run wrote to standard output (the runner writes each message box there).</summary>
    Public Output As String

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Registry.CurrentUser.DeleteSubKeyTree(REG_KEY, False)
        Registry.CurrentUser.CreateSubKey(REG_KEY).Close()
    End Sub

    ''' <summary>Starts Project.exe on the argument; through the test runner where a message box is expected.</summary>
    Public Sub Run(argument As String, Optional throughRunner As Boolean = False)
        Dim strExe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Project.exe")
        Dim info As New ProcessStartInfo("mono") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        If throughRunner Then
            info.EnvironmentVariables("RUNNER_TARGET") = strExe
            strExe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Runner.exe")
        End If
        info.Arguments = """" & strExe & """ " & argument
        info.EnvironmentVariables("TMPDIR") = Folder
        Using proc As Process = Process.Start(info)
            Output = proc.StandardOutput.ReadToEnd()
            Assert.True(proc.WaitForExit(60000))
        End Using
    End Sub

    ''' <summary>A value that the converter stored under the key.</summary>
    Public Function Value(name As String) As Integer
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(REG_KEY)
            Return CInt(key.GetValue(name, -1))
        End Using
    End Function

    Public Function Lines(fileName As String) As String()
        Return File.ReadAllLines(Path.Combine(Folder, fileName), Text.Encoding.Default)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Folder, True)
    End Sub
End Class
