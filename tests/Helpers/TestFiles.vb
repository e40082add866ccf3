Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>What the tests of several parts share: the repository's files, fresh temp names and the forms' own members.</summary>
Public Module TestFiles

    ''' <summary>A file of the repository, found upward from the tests' folder.</summary>
    Public Function RepoFile(ParamArray parts() As String) As String
        Dim strRel As String = Path.Combine(parts)
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(d, strRel))
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        Loop
        Return Path.Combine(d, strRel)
    End Function

    Public Function TempName(strPrefix As String, strExt As String) As String
        Return Path.Combine(Path.GetTempPath(), strPrefix & Guid.NewGuid().ToString("N") & strExt)
    End Function

    ''' <summary>Runs act, which prints, and returns the text (pdftotext, without white space) of the PDF that the PDF printer writes for it.</summary>
    Public Function PrintedText(act As Action) As String
        Dim strDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(strDir)
        ' The jobs printed before end first, so that the new PDF is this one's.
        Dim t As Date = Now.AddSeconds(60)
        Do While Now < t AndAlso Output("lpstat", "-o") <> ""
            Threading.Thread.Sleep(300)
        Loop
        Dim before As New HashSet(Of String)(Directory.GetFiles(strDir, "*.pdf"))
        act()
        t = Now.AddSeconds(60)
        Do While Now < t
            Threading.Thread.Sleep(500)
            For Each strPdf As String In Directory.GetFiles(strDir, "*.pdf").Where(Function(s) Not before.Contains(s))
                Dim strText As String = Output("pdftotext", """" & strPdf & """ -")
                If strText.Trim() = "" Then Continue For
                ' Every page is drawn at page 1's scale: each page's most common word height is page 1's.
                Dim heights As List(Of Double) = Output("pdftotext", "-bbox """ & strPdf & """ -").Split({"<page "}, StringSplitOptions.None).Skip(1) _
                    .Select(Function(strPage) Regex.Matches(strPage, "yMin=""([\d.]+)"" xMax=""[\d.]+"" yMax=""([\d.]+)""").Cast(Of Match)() _
                        .GroupBy(Function(m) Math.Round(Double.Parse(m.Groups(2).Value) - Double.Parse(m.Groups(1).Value), 1)) _
                        .OrderByDescending(Function(gr) gr.Count()).First().Key).ToList()
                Assert.All(heights, Sub(h) Assert.Equal(heights(0), h, 1))
                Return String.Concat(strText.Where(Function(ch) Not Char.IsWhiteSpace(ch)))
            Next
        Loop
        Throw New Xunit.Sdk.XunitException("no PDF was printed")
    End Function

    ''' <summary>What the command writes to standard output, or nothing when it fails.</summary>
    Private Function Output(strCmd As String, strArgs As String) As String
        Using p As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo(strCmd, strArgs) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim strText As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return If(p.ExitCode = 0, strText, "")
        End Using
    End Function

    ''' <summary>Checks that the printed text holds every record's title behind its "■", its result and the last page's number.</summary>
    Public Sub AssertAllPrinted(strText As String, titles() As String, results() As String, strLastPage As String)
        For i As Integer = 0 To titles.Length - 1
            Assert.Contains("■" & titles(i).Replace(" ", ""), strText)
            Assert.Contains(results(i), strText)
        Next
        Assert.Contains(strLastPage, strText)
    End Sub

    ''' <summary>Answers the print preview once it has drawn its pages: presses its 印刷 (unless bPrint is False), then 閉じる.</summary>
    Public Function PreviewPrintAndClose(d As Form, Optional bPrint As Boolean = True) As DialogResult
        Dim p As Global.Printing.PrintPreviewForm = CType(d, Global.Printing.PrintPreviewForm)
        p.BeginInvoke(New MethodInvoker(Sub()
                                            p.Refresh()
                                            If bPrint Then p.PrintButton.PerformClick()
                                            p.CloseButton.PerformClick()
                                        End Sub))
        Return DialogResult.None
    End Function

    ''' <summary>Calls a private method of the object, as its own handlers do.</summary>
    Public Function CallPrivate(obj As Object, strName As String, ParamArray args() As Object) As Object
        Return obj.GetType().GetMethod(strName, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(obj, args)
    End Function
End Module
