Imports FST7NR

''' <summary>The activation tool's jobs, through frmActivate as the program opens it.</summary>
Public Class ActivationJobTests
    ''' <summary>
    ''' Nineteen digits in groups of four with spaces. The key check lets it through, so the jobs
    ''' below reach the registration dialogs. A 12-digit key, and a 19-character key ending in a
    ''' letter, are both refused with the same message.
    ''' </summary>
    Private Const VALID_KEY As String = "1234 5678 9012 3456 789"

    ''' <summary>The exit code frmActivate sets when the licence check passes.</summary>
    Friend Shared Function SuccessCode() As Integer
        ' Thirteen times the number of whole days from the fixed start date to now, so the
        ' expected value changes from day to day. The tests only assert that the exit code differs
        ' from it, because APIActivateStatusCheck never answers Success.
        Return CInt((90 - 77) * DateDiff(DateInterval.Day, #1/1/1900#, Now()))
    End Function

    Friend Shared Function OpenActivate() As frmActivate
        Dim frm As New frmActivate
        ' Show, rather than ShowDialog, returns at once. DoEvents then lets the form's load and
        ' first paint messages run before a test touches its controls.
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Clicks a button of the dialog once its modal loop runs; the dialog then closes itself.</summary>
    Friend Shared Function Press(f As Form, strButton As String) As DialogResult
        Dim btn As Button = CType(f.Controls(strButton), Button)
        ' BeginInvoke queues the click behind the modal loop of ShowDialog, so it runs once the
        ' dialog is actually open. A direct PerformClick here would fire before the dialog existed
        ' as a modal window.
        f.BeginInvoke(New MethodInvoker(AddressOf btn.PerformClick))
        ' None gives no result of its own. The dialog's result and closing come from the clicked
        ' button.
        Return DialogResult.None
    End Function

    Friend Shared Sub ClickNext(frm As frmActivate, strKey As String)
        frm.Controls("txtProductKey").Text = strKey
        ' PerformClick runs the Click handler synchronously. Every dialog it opens is therefore
        ' shown and answered before this call returns, and the test can inspect what was seen
        ' right after.
        CType(frm.Controls("btnActivate"), Button).PerformClick()
    End Sub

    ''' <summary>The display's windows with their titles, as xwininfo lists them.</summary>
    Private Shared Function WindowList() As String
        ' `-root -tree` lists every window on the display, each title in double quotes. The output
        ' encoding is UTF-8 so the Japanese window title can be matched.
        Dim psi As New Diagnostics.ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        ' The C.UTF-8 locale makes xwininfo print non-ASCII titles as UTF-8, matching the encoding
        ' set just above.
        psi.EnvironmentVariables("LANG") = "C.UTF-8"
        Using p As Diagnostics.Process = Diagnostics.Process.Start(psi)
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub ActivationStartIsRefusedAndWindowStays()
        ' Runs the built program under mono as its own process with `-a`, so the real command-line
        ' start path is exercised, not only the form.
        Dim psi As New Diagnostics.ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FST7NR.exe") & """ -a") With {.UseShellExecute = False}
        Using p As Diagnostics.Process = Diagnostics.Process.Start(psi)
            Try
                ' False means the process was still running after 3 seconds. A refused check
                ' leaves the window open instead of ending the program.
                Assert.False(p.WaitForExit(3000))
                Assert.Contains("""FreeStructure7 のユーザー認証""", WindowList())
            Finally
                ' Kills the process in Finally so that a failed assertion does not leave the
                ' program running for the later tests.
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
        Using frm As frmActivate = OpenActivate()
            Assert.False(frm.IsDisposed)
            Assert.True(frm.Visible)
            Assert.Equal("FreeStructure7 のユーザー認証", frm.Text)
            Assert.NotEqual(SuccessCode(), Environment.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub ActivationOnlineChecksKeyAndRegistrationIsRefused()
        Using frm As frmActivate = OpenActivate()
            ' frmRegister is answered through its own btnRegister. Every other dialog, the message
            ' boxes, simply gets OK.
            Using c As New DialogCloser(Function(f) If(TypeOf f Is frmRegister, Press(f, "btnRegister"), DialogResult.OK))
                ClickNext(frm, "1234 5678 9012")
                ClickNext(frm, VALID_KEY)
                ' Three dialogs in this order: the length message from the short key, the
                ' registration dialog titled オンライン認証, and the error shown as "code:text". Code 110
                ' is what APIRegistrationOfCertificationID sets.
                Assert.Equal(3, c.Seen.Count)
                Assert.Contains("プロダクトキーが19桁の数字になっていません", c.Seen(0))
                Assert.Equal("オンライン認証", c.Seen(1))
                Assert.Contains("110:何らかの原因で登録できませんでした。", c.Seen(2))
            End Using
            Assert.True(frm.Visible)
            Assert.NotEqual(SuccessCode(), Environment.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub ActivationWithoutInternetIsRefused()
        Dim strPath As String = Path.Combine(Path.GetTempPath(), "ActivationNoProxyData.dat")
        ' With the file deleted and the path not blank, APIRegistrationByProxyData takes its
        ' missing-file branch (136). It takes neither the blank-path branch (148) nor the
        ' bad-content branch (138).
        File.Delete(strPath)
        Using frm As frmActivate = OpenActivate()
            Using c As New DialogCloser(Function(f)
                                            ' Only frmProxy is given the path and answered through
                                            ' btnActivate. Message boxes get OK.
                                            If Not TypeOf f Is frmProxy Then Return DialogResult.OK
                                            f.Controls("txtProxyDataPath").Text = strPath
                                            Return Press(f, "btnActivate")
                                        End Function)
                ' Checking chkProxy sends the next click down the offline route, frmProxy titled
                ' オフライン認証, instead of frmRegister.
                CType(frm.Controls("chkProxy"), CheckBox).Checked = True
                ClickNext(frm, VALID_KEY)
                ' Only two dialogs appear this time, because the valid key raises no length
                ' message.
                Assert.Equal(2, c.Seen.Count)
                Assert.Equal("オフライン認証", c.Seen(0))
                Assert.Contains("136:代理認証データファイルが存在しません。", c.Seen(1))
            End Using
            Assert.True(frm.Visible)
            Assert.NotEqual(SuccessCode(), Environment.ExitCode)
        End Using
    End Sub

    ''' <summary>Ids of the running processes whose command line names the old UI.</summary>
    Private Shared Function OldUiProcesses() As HashSet(Of Integer)
        Dim ids As New HashSet(Of Integer)
        ' Each numeric entry under /proc is a running process. Its cmdline file holds the
        ' command-line arguments, so the old UI is found by the executable name in it.
        For Each strDir As String In Directory.GetDirectories("/proc")
            Dim nId As Integer
            If Not Integer.TryParse(Path.GetFileName(strDir), nId) Then Continue For
            Try
                If File.ReadAllText(Path.Combine(strDir, "cmdline")).Contains("FST7NR_Old.exe") Then ids.Add(nId)
            Catch ex As IOException
            End Try
        Next
        Return ids
    End Function

    <Fact>
    Public Sub ActivationOldUiStartsAndWindowCloses()
        Dim strDir As String = Path.GetDirectoryName(Application.ExecutablePath)
        Dim strOld As String = Path.Combine(strDir, "FST7NR_Old.exe")
        Dim strStandIn As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HostStandIn.exe")
        ' Puts a program under the name FST7NR_Old.exe beside the application executable. mnuOldUI
        ' starts the old UI from there; the second half of the test shows the message it gives
        ' when the file is absent.
        File.Copy(strStandIn, strOld, True)
        ' Snapshot taken before the click, so processes from earlier runs are neither counted as
        ' started nor killed below.
        Dim before As HashSet(Of Integer) = OldUiProcesses()
        Dim started As New HashSet(Of Integer)
        Try
            Using frm As frmActivate = OpenActivate()
                frm.ContextMenuStrip.Items("mnuOldUI").PerformClick()
                Dim t As Date = Now
                ' Polls every 100 ms for at most 10 seconds until a process not in the snapshot
                ' appears.
                Do While started.Count = 0 AndAlso (Now - t).TotalSeconds < 10
                    Threading.Thread.Sleep(100)
                    started = OldUiProcesses()
                    started.ExceptWith(before)
                Loop
                Assert.NotEmpty(started)
                ' After starting the old UI, the form must be either disposed or hidden.
                Assert.True(frm.IsDisposed OrElse Not frm.Visible)
            End Using
        Finally
            For Each nId As Integer In started
                Try
                    ' GetProcessById throws ArgumentException when the process has already ended;
                    ' that case is ignored.
                    Diagnostics.Process.GetProcessById(nId).Kill()
                Catch ex As ArgumentException
                End Try
            Next
            ' Deleting the copy lets the second half below meet the missing-file case.
            File.Delete(strOld)
        End Try

        Using frm As frmActivate = OpenActivate()
            Using c As New DialogCloser()
                frm.ContextMenuStrip.Items("mnuOldUI").PerformClick()
                ' With the file gone, the menu shows exactly one message naming the missing file,
                ' and the window stays open.
                Assert.Equal(1, c.Seen.Count)
                Assert.Contains("FST7NR_Old.exe が見つかりません", c.Seen(0))
            End Using
            Assert.True(frm.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ActivationDialogsAreDisposedWhenCancelled()
        Dim shown As New List(Of Form)
        Using frm As frmActivate = OpenActivate()
            Using c As New DialogCloser(Function(f)
                                            shown.Add(f)
                                            ' Every dialog is cancelled and recorded, so the test
                                            ' can check afterwards that the form's code disposed
                                            ' each one.
                                            Return Press(f, "btnCancel")
                                        End Function)
                ClickNext(frm, VALID_KEY)
                CType(frm.Controls("chkProxy"), CheckBox).Checked = True
                ClickNext(frm, VALID_KEY)
            End Using
        End Using
        ' The online dialog comes first and the offline one second, because chkProxy is checked
        ' only between the two clicks.
        Assert.Equal({"オンライン認証", "オフライン認証"}, shown.Select(Function(f) f.Text))
        Assert.All(shown, Sub(f) Assert.True(f.IsDisposed))
    End Sub

    <Fact>
    Public Sub ActivationCloseClosesWindow()
        ' No Using here. IsDisposed can only be true if btnClose's own handler closes the form.
        Dim frm As frmActivate = OpenActivate()
        CType(frm.Controls("btnClose"), Button).PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.NotEqual(SuccessCode(), Environment.ExitCode)
    End Sub
End Class
