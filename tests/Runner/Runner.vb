''' <summary>
''' Runs the entry point of the program named by RUNNER_TARGET in this process, so that the
''' program's command line is exactly the arguments given here. Each message box or modal dialog
''' it opens is answered with RUNNER_ANSWER (a DialogResult name, OK by default), and its text is
''' written to standard output.
''' </summary>
Module Runner
    Sub Main()
        Dim answer As DialogResult
        If Not [Enum].TryParse(Environment.GetEnvironmentVariable("RUNNER_ANSWER"), answer) Then answer = DialogResult.OK
        Using New DialogCloser(Function(f)
                                   Console.WriteLine(DialogCloser.TextOf(f))
                                   Console.Out.Flush()
                                   Return answer
                               End Function)
            Dim entry As Reflection.MethodInfo = Reflection.Assembly.LoadFrom(Environment.GetEnvironmentVariable("RUNNER_TARGET")).EntryPoint
            Dim args() As Object = Nothing
            If entry.GetParameters().Length > 0 Then args = {Environment.GetCommandLineArgs().Skip(1).ToArray()}
            entry.Invoke(Nothing, args)
        End Using
    End Sub
End Module
