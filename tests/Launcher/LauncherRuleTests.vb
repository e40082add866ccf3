''' <summary>The refusals that the launcher's jobs rest on.</summary>
Public Class LauncherRuleTests

    <Fact>
    Public Sub RenameRefusesEmptyOrSlashNamesAndFolders()
        ' Drives the name dialog directly: SetData loads m_Name "a" into it, with no main form
        ' involved.
        Using dlg As New FST7DL.InpNameDlg(), c As New DialogCloser()
            dlg.m_Name = "a"
            dlg.SetData()
            dlg.Show()
            For Each strName In {" ", "x/y", "x\y"}
                LauncherBench.Ctl(Of TextBox)(dlg, "TextName").Text = strName
                LauncherBench.Ctl(Of Button)(dlg, "BtnOk").PerformClick()
            Next
            ' A blank name gets the enter-a-name warning, and a slash or backslash gets the
            ' invalid-name warning. Each refusal leaves the dialog open.
            Assert.Equal({"警告|名前を入力してください", "警告|無効な名前です", "警告|無効な名前です"}, c.Seen)
            Assert.Equal(DialogResult.None, dlg.DialogResult)
            ' Refused names never reach m_Name.
            Assert.Equal("a", dlg.m_Name)
        End Using
        Using b As New LauncherBench()
            Directory.CreateDirectory(b.ProgDir & "work/sub")
            b.Open()
            Using New DialogCloser(b.ChooseFolder(b.ProgDir & "work"))
                b.Click("LinkNewFolder")
            End Using
            Using c As New DialogCloser()
                ' Folder rows cannot be renamed; a warning is shown instead of the name dialog.
                b.SelectRows("sub")
                b.Click("LinkRename")
                Assert.Equal({"警告|フォルダの名前を変更することはできません"}, c.Seen)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CopyOrMoveIntoTheSameFolderIsRefused()
        Using b As New LauncherBench()
            Dim strDir = b.ProgDir & "work"
            Directory.CreateDirectory(strDir)
            File.WriteAllText(strDir & "/a.fst", "")
            b.Open()
            Dim seen As New List(Of String)
            ' One closer answers every folder browser with strDir, so the copy and the move target
            ' the folder they start from.
            Using c As New DialogCloser(b.ChooseFolder(strDir))
                b.Click("LinkNewFolder")
                b.SelectRows("a")
                b.Click("LinkCopy")
                b.SelectRows("a")
                b.Click("LinkMove")
                seen.AddRange(c.Seen)
            End Using
            Assert.Contains("警告|コピー先とコピー元が同じになっています", seen)
            Assert.Contains("警告|移動先と移動元が同じになっています", seen)
            ' After both refusals, the folder still holds only a.fst.
            Assert.Equal({"a.fst"}, Directory.GetFiles(strDir).Select(Function(s) Path.GetFileName(s)))
        End Using
    End Sub

    <Fact>
    Public Sub NewFolderThatExistsIsRefused()
        Using b As New LauncherBench()
            Directory.CreateDirectory(b.ProgDir & "work/sub")
            b.Open()
            Using New DialogCloser(b.ChooseFolder(b.ProgDir & "work"))
                b.Click("LinkNewFolder")
            End Using
            Dim seen As New List(Of String)
            ' Types the existing name "sub" into the name dialog and answers OK to the other
            ' dialogs, including the warning.
            Using c As New DialogCloser(Function(f)
                                            If TypeOf f Is FST7DL.InpNameDlg Then
                                                LauncherBench.Ctl(Of TextBox)(f, "TextName").Text = "sub"
                                                LauncherBench.Ctl(Of Button)(f, "BtnOk").PerformClick()
                                            End If
                                            Return DialogResult.OK
                                        End Function)
                b.Click("LinkMakeDir")
                seen.AddRange(c.Seen)
            End Using
            Assert.Contains("警告|同名のフォルダがすでに存在します", seen)
        End Using
    End Sub

    <Fact>
    Public Sub UpperFolderIsRefusedBelowTheRoot()
        Using b As New LauncherBench()
            b.Open()
            Using New DialogCloser(b.ChooseFolder("/tmp"))
                b.Click("LinkNewFolder")
            End Using
            Using c As New DialogCloser()
                b.Click("LinkUpperFolder")
                Assert.Equal({"警告|上位のフォルダを表示できません"}, c.Seen)
            End Using
            ' The refused step leaves the list on /tmp.
            Assert.Equal("/tmp", b.Ctl(Of TextBox)("txtExDir").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DefaultFolderCheckedButEmptyIsRefused()
        Using dlg As New FST7DL.ViewOptDlg(), c As New DialogCloser()
            ' Starts with the option off and an old folder, to show that a refused OK changes
            ' neither field.
            dlg.m_strDefaultExDir = "/tmp/old"
            dlg.m_bDefaultExDir = False
            dlg.SetData()
            dlg.Show()
            LauncherBench.Ctl(Of CheckBox)(dlg, "ChkDefaultExDir").Checked = True
            LauncherBench.Ctl(Of TextBox)(dlg, "TextDefaultExDir").Text = ""
            LauncherBench.Ctl(Of Button)(dlg, "BtnOk").PerformClick()
            Assert.Equal({"警告|既定のフォルダを選択してください"}, c.Seen)
            Assert.Equal(DialogResult.None, dlg.DialogResult)
            ' Only an accepted OK writes the dialog's fields, so both keep their starting values.
            Assert.False(dlg.m_bDefaultExDir)
            Assert.Equal("/tmp/old", dlg.m_strDefaultExDir)
        End Using
    End Sub
End Class
