' Stand-in for the host programs that the tools start (the analysis programs FST7_2D.Exe,
' FST7_3D.Exe, FST7_BLD.Exe, FST7_FEM.Exe and the old activation UI FST7NR_Old.exe). The real
' programs are not rebuilt: this one is copied under each of their names, opens a window that
' shows its own name and the argument it was given, and writes both to standard output.
Module HostProgram
    Sub Main()
        Dim strName As String = IO.Path.GetFileName(Environment.GetCommandLineArgs()(0))
        Dim strArg As String = Command()
        Console.WriteLine(strName)
        Console.WriteLine(strArg)
        Console.Out.Flush()
        Dim frm As New Form With {.Text = strName, .Width = 480, .Height = 120}
        frm.Controls.Add(New Label With {.Text = strName & " " & strArg, .Dock = DockStyle.Fill})
        Application.Run(frm)
    End Sub
End Module
