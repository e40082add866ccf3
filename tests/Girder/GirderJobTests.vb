Imports Microsoft.Win32
Imports SBeam3
Imports App.Printing.Selection
Imports App.Ui.Dialogs

''' <summary>The girder tool's jobs, through frmMain as the program starts it.</summary>
Public Class GirderJobTests

    ''' <summary>Runs act on the dialog once its list is filled; the dialog then closes itself.</summary>
    Private Shared Function Later(f As Form, act As Action) As DialogResult
        ' The list fills on Activated, which the window manager raises.
        Dim list As ListBox = Find(Of ListBox)(f, "TitleList")
        Dim t As New Timer With {.Interval = 100}
        Dim limit As Date = Now.AddSeconds(10)
        AddHandler t.Tick, Sub()
                               If list.Items.Count = 0 AndAlso Now < limit Then Exit Sub
                               t.Dispose()
                               act()
                           End Sub
        t.Start()
        Return DialogResult.None
    End Function

    Private Shared Function Find(Of T As Control)(f As Form, strName As String) As T
        Return CType(f.Controls.Find(strName, True)(0), T)
    End Function

    <Fact>
    Public Sub GirderStartLoadsXmlBinaryAndOldFiles()
        Dim strBin As String = TempName("girder_", ".d205"), strOld As String = TempName("girder_", ".d205")
        Using f As frmMain = StartWith(ExampleFile())
            Assert.Equal(3, f.cboTitle.Items.Count)
            Assert.Equal("G1 2通り 3-4間", f.txtTitle.Text)
            Assert.Equal("1 / 3", f.lblDataNum.Text)
            CallPrivate(f, "DataToFile", strBin)
            CallPrivate(f, "DataToOldFile", strOld)
        End Using
        For Each strPath As String In {strBin, strOld}
            Using f As frmMain = StartWith(strPath)
                Assert.Equal(3, f.cboTitle.Items.Count)
                Assert.Equal("G1 2通り 3-4間", f.cboTitle.Items(0))
                Assert.Equal("B1 2C", f.cboTitle.Items(2))
                Assert.Equal("7.2", f.txtDatf10.Text)
                Assert.Equal("H-600x200x11x17", f.cboMem0.Text)
                Assert.Equal("0.50", Result(f, 0).Text)
                f.cboTitle.SelectedIndex = 1
                Assert.Equal("SN490", f.cboSteelMat0.Text)
                f.cboTitle.SelectedIndex = 2
                Assert.Equal("2C-200x90x8x13.5", f.cboMem0.Text)
                Assert.Equal("0.26", Result(f, 0).Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub GirderStartWithoutGoodFileExits()
        Dim strBad As String = TempName("girder_", ".d205")
        File.WriteAllText(strBad, "not a girder file")
        Using c As New DialogCloser()
            For Each strPath As String In {"", strBad}
                Dim f As frmMain = StartWith(strPath)
                Application.DoEvents()
                Assert.False(f.Visible)
                f.Dispose()
            Next
            Assert.Single(c.Seen)
            Assert.Contains("このツールのデータファイルではありません", c.Seen(0))
        End Using
    End Sub

    <Fact>
    Public Sub GirderRecordsSwitchKeepEditsAndFollowControlRules()
        Using f As frmMain = StartWith(ExampleFile())
            f.txtDatf10.Text = "8.5"
            f.btnNext.PerformClick()
            Assert.Equal("G2 BH 端部", f.txtTitle.Text)
            Assert.Equal("2 / 3", f.lblDataNum.Text)
            f.cboTitle.SelectedIndex = 2
            Assert.Equal("B1 2C", f.txtTitle.Text)
            Assert.False(f.btnNext.Enabled)
            f.btnBefore.PerformClick()
            f.btnBefore.PerformClick()
            Assert.Equal("8.5", f.txtDatf10.Text)
            Assert.False(f.btnBefore.Enabled)

            'the member lists come from the catalogue
            f.cboShape0.SelectedIndex = 2
            Assert.Equal(10, f.cboMem0.Items.Count)
            Assert.Equal("H-100x100x6x8", f.cboMem0.Items(1))
            'a double channel fixes the sections and has no joints
            f.cboShape0.SelectedIndex = 4
            Assert.Equal("2C-75x40x5x7", f.cboMem0.Items(1))
            Assert.False(f.cboShape1.Enabled)
            Assert.False(f.txtDatf11.Enabled)
            Assert.False(f.radShape0.Enabled)
            'a built-up section takes its dimensions
            f.cboShape0.SelectedIndex = 3
            Assert.True(f.radShape0.Enabled)
            Assert.True(f.txtDatf20.Enabled)
            Assert.False(f.cboShape1.Enabled)
            f.radShape1.Checked = True
            Assert.True(f.cboShape1.Enabled)
            Assert.False(f.cboShape2.Enabled)
            Assert.False(f.cboMem1.Enabled)
            f.chkScallop.Checked = False
            Assert.True(f.txtSvf12.Enabled)
            'one shape for all members: the first joint takes the beam's, also when it keeps its own size
            f.cboShape1.SelectedIndex = 2
            f.radShape2.Checked = True
            f.radSize1.Checked = True
            f.btnNext.PerformClick()
            f.btnBefore.PerformClick()
            Assert.Equal(3, f.cboShape1.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub GirderCalculateShowsResultsAndFaults()
        Using f As frmMain = StartWith(ExampleFile())
            f.cboTitle.SelectedIndex = 1
            f.btnCalc.PerformClick()
            Assert.Equal("0.75", Result(f, 0).Text)
            Assert.Equal(Drawing.Color.Black, Result(f, 0).ForeColor)
            Assert.Equal("1.02", Result(f, 20).Text)
            Assert.Equal(Drawing.Color.OrangeRed, Result(f, 20).ForeColor)
            Assert.Equal("FA / FB", Result(f, 22).Text)
            Assert.Equal("", f.lblWarning.Text)

            Dim check = Sub(strWarning As String)
                            f.btnCalc.PerformClick()
                            Assert.Equal(strWarning, f.lblWarning.Text)
                            Assert.Equal("", Result(f, 0).Text)
                        End Sub
            f.txtDatf10.Text = ""
            check("スパン長の値に誤りがある")
            f.txtDatf10.Text = "9"
            f.txtDatf11.Text = "5"
            f.txtDatf12.Text = "5"
            check("スパン長または継ぎ手長の値に誤りがある")
            f.txtDatf11.Text = "1.2"
            f.txtDatf12.Text = "1.2"
            f.txtDatf21.Text = "5"
            check("部材寸法の値に誤りがある")
            f.txtDatf21.Text = "200"
            f.cboShape1.SelectedIndex = 4
            check("部材種別が混用されている")
            f.cboShape1.SelectedIndex = 0
            check("部材が指定されていない")
        End Using
    End Sub

    <Fact>
    Public Sub GirderSaveReopenRecentFileAndCloseAsks()
        Dim strBin As String = TempName("girder_", ".d205"), strXml As String = TempName("girder_", ".xml")
        Using c As New DialogCloser()
            Using f As frmMain = StartWith(ExampleFile())
                f.txtDatf10.Text = "8.1"
                CallPrivate(f, "DataToFile", strXml)
                CallPrivate(f, "DataToFile", strBin)
            End Using
            Using key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Structure\FreeStructure7\Tools\RecentFiles")
                Assert.Equal(strBin, key.GetValue("File1"))
            End Using
            Using f As frmMain = StartWith(strBin)
                f.txtDatf10.Text = "7.7"
                f.btnSave.PerformClick()
            End Using
            For Each strPath As String In {strXml, strBin}
                Using f As frmMain = StartWith(strPath)
                    Assert.Equal(3, f.cboTitle.Items.Count)
                    Assert.Equal("B1 2C", f.cboTitle.Items(2))
                    Assert.Equal(If(strPath = strXml, "8.1", "7.7"), f.txtDatf10.Text)
                    Assert.Equal("H-600x200x11x17", f.cboMem0.Text)
                End Using
            Next
        End Using

        'closing with changes: cancel stays open, yes saves, no discards
        Dim answer As DialogResult
        Using c As New DialogCloser(Function(d) answer)
            Dim f As frmMain = StartWith(strBin)
            For Each answer In {DialogResult.Cancel, DialogResult.Yes, DialogResult.No}
                If f.IsDisposed Then f = StartWith(strBin)
                f.txtDatf10.Text = If(answer = DialogResult.No, "5", "6")
                f.btnNext.PerformClick()
                f.Close()
                Application.DoEvents()
                Assert.Equal(answer <> DialogResult.Cancel, f.IsDisposed)
            Next
            Assert.Equal(3, c.Seen.Count)
        End Using
        Using f As frmMain = StartWith(strBin)
            Assert.Equal("6", f.txtDatf10.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GirderDeleteAndSortRecords()
        Dim strBin As String = TempName("girder_", ".d205")
        Using f0 As frmMain = StartWith(ExampleFile())
            CallPrivate(f0, "DataToFile", strBin)
        End Using
        Dim bAll As Boolean = False
        Using f As frmMain = StartWith(strBin)
            Using c As New DialogCloser(Function(d)
                                            If TypeOf d Is TitleSelectionForm Then
                                                Return Later(d, Sub()
                                                                    If bAll Then
                                                                        LibraryHelpers.ClickLink(Find(Of LinkLabel)(d, "SelectAllLink"))
                                                                    Else
                                                                        Find(Of CheckedListBox)(d, "TitleList").SetItemChecked(1, True)
                                                                    End If
                                                                    Find(Of Button)(d, "OkButton").PerformClick()
                                                                End Sub)
                                            ElseIf TypeOf d Is ItemPickerForm Then
                                                Return Later(d, Sub()
                                                                    LibraryHelpers.TypeKeys(d, "{END}")
                                                                    Find(Of Button)(d, "UpButton").PerformClick()
                                                                    Find(Of Button)(d, "OkButton").PerformClick()
                                                                End Sub)
                                            End If
                                            Return DialogResult.Yes
                                        End Function)
                f.mnuDeleteData.PerformClick()
                Assert.Equal(2, f.cboTitle.Items.Count)
                Assert.Equal("G1 2通り 3-4間", f.cboTitle.Items(0))
                Assert.Equal("B1 2C", f.cboTitle.Items(1))
                f.mnuSortData.PerformClick()
                Assert.Equal("B1 2C", f.cboTitle.Items(0))
                Assert.Equal("B1 2C", f.txtTitle.Text)
                Assert.Equal("4", f.txtDatf10.Text)
                f.mnuSave.PerformClick()
                'deleting every record leaves an empty list
                bAll = True
                f.mnuDeleteData.PerformClick()
                Assert.Equal(0, f.cboTitle.Items.Count)
            End Using
        End Using
        Using f As frmMain = StartWith(strBin)
            Assert.Equal(2, f.cboTitle.Items.Count)
            Assert.Equal("B1 2C", f.cboTitle.Items(0))
            Assert.Equal("4", f.txtDatf10.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GirderPrintStylePrintChosenAndPreviewPrintPages()
        Dim titles() As String = {"G1 2通り 3-4間", "G2 BH 端部", "B1 2C"}, results() As String = {"1/2422", "1/470", "1/2202"}
        Dim checkAll = Sub(strText As String) AssertAllPrinted(strText, titles, results, "-2-")
        Using f As frmMain = StartWith(ExampleFile())
            Using c As New DialogCloser(Function(d)
                                            If TypeOf d Is TitleSelectionForm Then
                                                Return Later(d, Sub()
                                                                    Find(Of CheckedListBox)(d, "TitleList").SetItemChecked(0, True)
                                                                    Find(Of CheckedListBox)(d, "TitleList").SetItemChecked(1, True)
                                                                    Find(Of Button)(d, "OkButton").PerformClick()
                                                                End Sub)
                                            End If
                                            Return DialogResult.OK
                                        End Function)
                f.mnuPrnStyle.PerformClick()
                checkAll(PrintedText(Sub() f.mnuPrint.PerformClick()))
                ' The two chosen records fill page 1, and no empty page follows.
                Dim strChosen As String = PrintedText(Sub() f.mnuPrintData.PerformClick())
                Assert.Contains("■G2BH端部", strChosen)
                Assert.DoesNotContain("B1", strChosen)
                Assert.DoesNotContain("-2-", strChosen)
            End Using
            Using c As New DialogCloser(AddressOf PreviewPrintAndClose)
                checkAll(PrintedText(Sub() f.mnuPreview.PerformClick()))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub GirderHelpWithoutFileAndAboutShowsTitle()
        LibraryHelpers.PlaceSplash()
        Using f As frmMain = StartWith(ExampleFile())
            Dim strProduct As String = ""
            Using c As New DialogCloser(Function(d)
                                            If TypeOf d Is Dialogs.AboutForm Then strProduct = Find(Of Label)(d, "ProductLabel").Text
                                            Return DialogResult.OK
                                        End Function)
                f.mnuHelpFile.PerformClick()
                f.mnuAbout.PerformClick()
                Assert.Contains("ヘルプファイルが見つかりません", c.Seen(0))
            End Using
            Assert.Equal("大梁の設計", strProduct)
        End Using
    End Sub

End Class
