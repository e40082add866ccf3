' Stand-in for the analysis program (the host) that starts the import converter. The host is not
' rebuilt: this program creates the registry key, starts Project.exe (beside it) with the given
' file as its whole command line, waits, and prints the values and files that the host reads.
Imports Microsoft.Win32

Module HostProgram
    Const REG_KEY As String = "Software\Structure\FreeStructure7\Import"

    Sub Main()
        Dim strInput As String = Command()
        Registry.CurrentUser.CreateSubKey(REG_KEY).Close()
        Dim strExe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Project.exe")
        Using proc As Process = Process.Start(New ProcessStartInfo(strExe, """" & strInput & """") With {.UseShellExecute = False})
            proc.WaitForExit()
        End Using
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(REG_KEY)
            For Each strName As String In {"Result", "Node", "Member"}
                Console.WriteLine(strName & "=" & CStr(key.GetValue(strName, "")))
            Next
        End Using
        For Each strFile As String In {"xmltmp1.txt", "xmltmp2.txt"}
            Dim strPath As String = IO.Path.Combine(IO.Path.GetTempPath(), strFile)
            If IO.File.Exists(strPath) Then
                Console.WriteLine("--- " & strFile)
                Console.Write(IO.File.ReadAllText(strPath, Text.Encoding.Default))
            End If
        Next
    End Sub
End Module
