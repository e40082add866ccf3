Imports Microsoft.Win32

''' <summary>The launcher's jobs, each through frmMain's own handlers.</summary>
Public Class LauncherJobTests

    ''' <summary>A work folder under the program folder with one file of each type and a subfolder.</summary>
    Private Shared Function MakeWork(ByVal b As LauncherBench) As String
        Dim strDir = b.ProgDir & "work"
        Directory.CreateDirectory(strDir & "/sub")
        Dim strFiles() = {"a.fst", "b.fs3", "c.fsb", "d.fsp", "x.txt"}
        For i = 0 To strFiles.Length - 1
            File.WriteAllText(strDir & "/" & strFiles(i), "")
            ' Each file is dated one day earlier than the one before, from 5 Jan 2020 for a.fst
            ' down to 1 Jan for x.txt. This gives the date column a known order, in which d.fsp is
            ' the oldest of the listed files.
            File.SetLastWriteTime(strDir & "/" & strFiles(i), New Date(2020, 1, 5 - i))
        Next
        Return strDir
    End Function

    <Fact>
    Public Sub StartMakesKeyShowsVersionsAndAsksOnceForShortcut()
        Dim strDesk = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim strLnk = strDesk & "/FreeStructure7.lnk"
        ' Remembers whether the desktop folder had to be made, so the Finally block removes it
        ' only in that case.
        Dim bMadeDesk = Not Directory.Exists(strDesk)
        ' Keeps the text of any shortcut already on the desktop, so that it can be written back
        ' after the test.
        Dim strOldLnk = If(File.Exists(strLnk), File.ReadAllText(strLnk), Nothing)
        Directory.CreateDirectory(strDesk)
        ' The bench writes ShowActivate 0, and this closer answers Yes to every dialog, so the
        ' shortcut question is accepted.
        Using b As New LauncherBench(0), c As New DialogCloser(Function(f) DialogResult.Yes)
            Try
                ' Deleting the whole key makes the first Open start with no stored settings. This
                ' overload has no False argument, so it throws, and the test fails, if the bench
                ' did not create the key.
                Registry.CurrentUser.DeleteSubKeyTree(LauncherBench.KEY_START)
                Dim frm = b.Open()
                ' Refresh and DoEvents let the painting and the queued messages from Load run
                ' before anything is checked.
                frm.Refresh()
                Application.DoEvents()
                ' The bench's 0 was deleted with the key, so this 1 is a value the launcher wrote
                ' itself.
                Assert.Equal(1, b.Value("ShowActivate"))
                ' Single also proves that the shortcut question was the only dialog shown on this
                ' start.
                Assert.Contains("ショートカット", c.Seen.Single())
                Dim strApp = Path.GetDirectoryName(Application.ExecutablePath) & "\"
                ' The shortcut is a plain three-line text file. Its TargetPath joins the folder
                ' and the file name with a backslash.
                Assert.Equal({"[Shortcut]", "TargetPath=" & strApp & Path.GetFileName(Application.ExecutablePath), "Description=FreeStructure7"}, File.ReadAllLines(strLnk))
                ' With the Path value gone, no program version can be read, so the 2D label shows
                ' "-".
                Assert.Equal("-", b.Ctl(Of Label)("LabelVer2D").Text)
                Assert.EndsWith("FreeStructure7", b.Ctl(Of TextBox)("txtUserPath").Text)
                Assert.Equal("FreeStructure7 体験版", frm.Text)
                Assert.False(b.Ctl(Of LinkLabel)("LinkActivate").Visible)
                frm.Close()

                b.SetValue("Path", b.RegDir)
                File.Delete(b.ProgDir & "FST7_FEM.Exe")
                b.Open().Refresh()
                Application.DoEvents()
                ' The count is still one, so the shortcut question is not asked again on the
                ' second start.
                Assert.Single(c.Seen)
                Assert.Equal("Ver.1.0.0.0", b.Ctl(Of Label)("LabelVer2D").Text)
                Assert.Equal("-", b.Ctl(Of Label)("LabelVerPlate").Text)
            Finally
                ' Puts the desktop back as it was before the test, even when an assertion fails.
                If strOldLnk Is Nothing Then File.Delete(strLnk) Else File.WriteAllText(strLnk, strOldLnk)
                If bMadeDesk Then Directory.Delete(strDesk)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ProgramLinksStartTheirPrograms()
        ' This closer gets no answer function; the test uses it only to record each dialog as
        ' "caption|text".
        Using b As New LauncherBench(), c As New DialogCloser()
            b.Open()
            Dim strLinks() = {"Link2D", "Link3D", "LinkBld", "LinkFem"}
            ' Link i must start ExeNames(i). WaitStarted polls /proc up to 300 times at 10 ms,
            ' about 3 s, for a command line that joins RegDir and the name with a backslash.
            For i = 0 To 3
                b.Click(strLinks(i))
                Assert.NotEqual("", LauncherBench.WaitStarted(b.RegDir & "\" & LauncherBench.ExeNames(i)))
            Next
            ' Ends the running 3D copy and removes its file, so the next click has to report the
            ' program as missing instead of starting it.
            LauncherBench.KillStarted(b.RegDir & "\FST7_3D.Exe")
            File.Delete(b.ProgDir & "FST7_3D.Exe")
            b.Click("Link3D")
            Assert.Equal({"エラー|FST7_3D.Exe が見つかりません"}, c.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub FolderListListsSortsMovesUpAndRuns()
        Using b As New LauncherBench()
            b.Open()
            Dim strDir = MakeWork(b)
            ' ChooseFolder answers the folder browser with strDir. The closer ends right after the
            ' click, so later dialogs are not answered this way.
            Using New DialogCloser(b.ChooseFolder(strDir))
                b.Click("LinkNewFolder")
            End Using
            Assert.Equal(strDir, b.Ctl(Of TextBox)("txtExDir").Text)
            ' x.txt is not listed. Each file row shows its type and its name without the
            ' extension, and the folder row has an empty type.
            Assert.Equal({"平面骨組|a", "立体骨組|b", "建築骨組|c", "平面版|d", "|sub"}, b.Rows())

            Dim lv = b.Ctl(Of ListView)("ListViewEx")
            ' Sorting on the type column brings the folder, whose type is empty, to the top.
            LauncherBench.Invoke(lv, "OnColumnClick", New ColumnClickEventArgs(0))
            Assert.Equal("|sub", b.Rows()(0))
            ' The name column sorts a to d, then sub.
            LauncherBench.Invoke(lv, "OnColumnClick", New ColumnClickEventArgs(1))
            Assert.Equal({"a", "b", "c", "d", "sub"}, b.Rows().Select(Function(s) s.Split("|"c)(1)))
            LauncherBench.Invoke(lv, "OnColumnClick", New ColumnClickEventArgs(2))
            ' Sorting on the date column puts d, the oldest listed file, first.
            Assert.Equal("d", b.Rows()(0).Split("|"c)(1))

            File.WriteAllText(strDir & "/e.fst", "")
            ' The new file appears only after LinkUpdateData reloads the list.
            b.Click("LinkUpdateData")
            Assert.Contains("平面骨組|e", b.Rows())

            b.SelectRows("a")
            LauncherBench.Invoke(lv, "OnDoubleClick", EventArgs.Empty)
            ' Double-clicking a .fst row starts FST7_2D.Exe and passes it the file's path, joined
            ' with a backslash.
            Assert.Contains(strDir & "\a.fst", LauncherBench.WaitStarted(b.RegDir & "\FST7_2D.Exe"))

            b.SelectRows("sub")
            ' LinkRun on a folder row enters that folder instead of starting a program.
            b.Click("LinkRun")
            Assert.Equal(strDir & "\sub", b.Ctl(Of TextBox)("txtExDir").Text)
            b.Click("LinkUpperFolder")
            Assert.Equal(strDir, b.Ctl(Of TextBox)("txtExDir").Text)
        End Using
    End Sub

    <Fact>
    Public Sub FileOperationsWorkOnTheSelection()
        Using b As New LauncherBench()
            b.Open()
            Dim strDir = MakeWork(b)
            Dim strDst = b.ProgDir & "dst"
            Directory.CreateDirectory(strDst)
            Using New DialogCloser(b.ChooseFolder(strDir))
                b.Click("LinkNewFolder")
            End Using
            Using c As New DialogCloser()
                b.Click("LinkCopy")
                Assert.Equal({"警告|項目を選択してください"}, c.Seen)
            End Using
            Using New DialogCloser(b.ChooseFolder(strDst))
                b.SelectRows("a")
                b.Click("LinkCopy")
                b.SelectRows("b")
                b.Click("LinkMove")
            End Using
            Assert.True(File.Exists(strDir & "/a.fst") AndAlso File.Exists(strDst & "/a.fst"))
            Assert.True(Not File.Exists(strDir & "/b.fs3") AndAlso File.Exists(strDst & "/b.fs3"))

            ' AnswerName reads m_strName when the dialog is shown, so the field is set before each
            ' click.
            Using New DialogCloser(AddressOf AnswerName)
                m_strName = "c2"
                b.SelectRows("c")
                b.Click("LinkRename")
                m_strName = "nf"
                b.Click("LinkMakeDir")
            End Using
            ' The rename keeps the extension: typing c2 turns c.fsb into c2.fsb.
            Assert.True(File.Exists(strDir & "/c2.fsb") AndAlso Not File.Exists(strDir & "/c.fsb"))
            Assert.True(Directory.Exists(strDir & "/nf"))

            b.SelectRows("d")
            b.Click("LinkDelete")
            Assert.False(File.Exists(strDir & "/d.fsp"))
            ' Checks the list after all the operations: b moved out, c renamed, nf added and d
            ' deleted. OrderBy is used because the list's order is not under test here.
            Assert.Equal({"a", "c2", "nf", "sub"}, b.Rows().Select(Function(s) s.Split("|"c)(1)).OrderBy(Function(s) s))
        End Using
    End Sub

    Private m_strName As String

    ''' <summary>Types m_strName into the name dialog and presses its OK.</summary>
    Private Function AnswerName(ByVal f As Form) As DialogResult
        ' Returns the DialogResult that OK's handler left. A refused name leaves it at None.
        LauncherBench.Ctl(Of TextBox)(f, "TextName").Text = m_strName
        LauncherBench.Ctl(Of Button)(f, "BtnOk").PerformClick()
        Return f.DialogResult
    End Function

    <Fact>
    Public Sub DefaultFolderIsStoredAndUsedAtNextStart()
        Using b As New LauncherBench()
            ' The work folder is made before Open, so the option dialog can store a folder that
            ' exists.
            Dim strDir = MakeWork(b)
            b.Open()
            Using New DialogCloser(Function(f)
                                       LauncherBench.Ctl(Of CheckBox)(f, "ChkDefaultExDir").Checked = True
                                       LauncherBench.Ctl(Of TextBox)(f, "TextDefaultExDir").Text = strDir
                                       LauncherBench.Ctl(Of Button)(f, "BtnOk").PerformClick()
                                       Return f.DialogResult
                                   End Function)
                b.Click("LinkViewOpt")
            End Using
            Assert.Equal(strDir, b.Value("DefFolder"))
            b.Form.Close()
            b.Open()
            Assert.Equal(strDir, b.Ctl(Of TextBox)("txtExDir").Text)
            ' The five rows are a, b, c, d and sub; x.txt is not listed.
            Assert.Equal(5, b.Rows().Count)
        End Using
    End Sub

    <Fact>
    Public Sub DefaultFolderUncheckedStaysUncheckedAtNextStart()
        Using b As New LauncherBench()
            ' DefFolder is stored before Open, so the first start lists the work folder. The test
            ' then checks that unchecking the option clears it for the next start.
            b.SetValue("DefFolder", MakeWork(b))
            b.Open()
            Using New DialogCloser(Function(f)
                                       LauncherBench.Ctl(Of CheckBox)(f, "ChkDefaultExDir").Checked = False
                                       LauncherBench.Ctl(Of Button)(f, "BtnOk").PerformClick()
                                       Return f.DialogResult
                                   End Function)
                b.Click("LinkViewOpt")
            End Using
            Assert.Equal("", b.Value("DefFolder"))
            b.Form.Close()
            b.Open()
            Assert.Equal("", b.Ctl(Of TextBox)("txtExDir").Text)
            Assert.Empty(b.Rows())
        End Using
    End Sub

    <Fact>
    Public Sub FolderWithADotIsListedAndEnteredByItsWholeName()
        Using b As New LauncherBench()
            Dim strDir = b.ProgDir & "work"
            ' The dot in rev.2 must not make the folder look like a file with an extension.
            Directory.CreateDirectory(strDir & "/rev.2")
            b.Open()
            Using New DialogCloser(b.ChooseFolder(strDir))
                b.Click("LinkNewFolder")
            End Using
            Assert.Equal({"|rev.2"}, b.Rows())
            b.SelectRows("rev.2")
            LauncherBench.Invoke(b.Ctl(Of ListView)("ListViewEx"), "OnDoubleClick", EventArgs.Empty)
            Assert.Equal(strDir & "\rev.2", b.Ctl(Of TextBox)("txtExDir").Text)
        End Using
    End Sub

    <Fact>
    Public Sub UserFolderIsChosenShownAndStored()
        Using b As New LauncherBench()
            Dim strDir = b.ProgDir & "user"
            Directory.CreateDirectory(strDir)
            b.Open()
            Using New DialogCloser(b.ChooseFolder(strDir))
                b.Click("LinkUserPath")
            End Using
            Assert.Equal(strDir, b.Ctl(Of TextBox)("txtUserPath").Text)
            ' The chosen user folder is stored under UserFile and read back on the next start.
            Assert.Equal(strDir, b.Value("UserFile"))
            b.Form.Close()
            b.Open()
            Assert.Equal(strDir, b.Ctl(Of TextBox)("txtUserPath").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DocumentsOpenThroughTheSystemOrSayTheyAreMissing()
        ' The bench sets BROWSER to /bin/true, so xdg-open is started but opens nothing.
        ' WaitStarted finds it by its command line.
        Using b As New LauncherBench(), c As New DialogCloser()
            Directory.CreateDirectory(b.ProgDir & "Docs")
            File.WriteAllText(b.ProgDir & "Docs/history.htm", "<html></html>")
            b.Open()
            b.Click("LinkHistory")
            Assert.NotEqual("", LauncherBench.WaitStarted("xdg-open " & b.ProgDir & "Docs/history.htm"))
            b.Click("LinkManual")
            Assert.NotEqual("", LauncherBench.WaitStarted("xdg-open http://www.vendor.example/manual.html"))
            ' The manual's command line holds no part of RegDir, so Dispose would not end it; it
            ' is ended here.
            LauncherBench.KillStarted("www.vendor.example/manual.html")
            Assert.Empty(c.Seen)

            b.Click("LinkAbout")
            ' No about.htm was written, so LinkAbout reports it as missing.
            Assert.Equal({"エラー|about.htm が見つかりません"}, c.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub TutorialsProgramsAndHelpOpenOnAMouseClick()
        Using b As New LauncherBench(), c As New DialogCloser()
            Directory.CreateDirectory(b.ProgDir & "Docs")
            For Each s In {"2D", "3D", "Bld"}
                File.WriteAllText(b.ProgDir & "Docs/Tutrial_" & s & ".pdf", "")
            Next
            b.Open()
            ' Open leaves TabPage2 selected. The first tab is shown so that MouseClick finds the
            ' tutorial links painted.
            b.Ctl(Of TabControl)("TabControl1").SelectedIndex = 0
            For Each s In {"2D", "3D", "Bld"}
                b.MouseClick("LinkTutrial_" & s)
                Assert.NotEqual("", LauncherBench.WaitStarted("xdg-open " & b.ProgDir & "Docs/Tutrial_" & s & ".pdf"))
            Next
            For i = 0 To 3
                b.MouseClick({"Link2D", "Link3D", "LinkBld", "LinkFem"}(i))
                Assert.NotEqual("", LauncherBench.WaitStarted(b.RegDir & "\" & LauncherBench.ExeNames(i)))
            Next
            ' There is no Tutrial_Fem.pdf, which gives the general missing-file error; FST7.chm
            ' does not exist yet either.
            b.MouseClick("LinkTutrial_Fem")
            b.MouseClick("LinkHelp")
            Assert.Equal({"エラー|ファイルが見つかりません", "エラー|FST7.chm が見つかりません"}, c.Seen)

            ' The help file is made as FST7.CHM, and the form is opened again with it in place.
            File.WriteAllText(b.ProgDir & "FST7.CHM", "")
            b.Form.Close()
            b.Open().Refresh()
            b.MouseClick("LinkHelp")
            Assert.NotEqual("", LauncherBench.WaitStarted("xdg-open " & b.ProgDir & "FST7.CHM"))
        End Using
    End Sub

    <Fact>
    Public Sub AutoUpdateIsStoredAndProgramUpdateIsRefusedInTrial()
        Using b As New LauncherBench(), c As New DialogCloser()
            b.Open()
            b.Ctl(Of CheckBox)("ChkAutoUpdate").Checked = True
            b.Form.Close()
            ' Closing the form stores the check box as Auto = 1.
            Assert.Equal(1, b.Value("Auto"))
            b.Open()
            Assert.True(b.Ctl(Of CheckBox)("ChkAutoUpdate").Checked)
            b.Click("LinkUpdate")
            ' LinkUpdate is refused in the trial with a warning.
            Assert.Equal({"警告|体験版ではこの機能は使えません"}, c.Seen)
        End Using
    End Sub
End Class
