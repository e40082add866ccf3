Imports System.Drawing
Imports App.ColumnDesign.Forms

''' <summary>The seven jobs of the column tool, each through ColumnDesignForm's own code.</summary>
Public Class ColumnJobTests

    <Fact>
    Public Sub StartLoadsXmlAndBinaryAndExitsWithoutFile()
        ' The example file holds three records. The first one is put into the boxes on start.
        Dim f As ColumnDesignForm = ColumnStart(ColumnExample())
        Assert.Equal(3, f.CboTitle.Items.Count)
        Assert.Equal("1階 C1 (H形鋼)", f.TxtTitle.Text)
        Assert.Equal("3.5", f.TxtDatf10.Text)
        Dim strBin As String = TempName("column_", ".d206")
        ' DataToFile is private and is reached through CallPrivate. It writes the records as a
        ' binary .d206 file, which is reopened below to check that the records survive the round
        ' trip.
        CallPrivate(f, "DataToFile", strBin)
        ColumnClose(f)

        f = ColumnStart(strBin)
        Assert.Equal("2階 C3 (組立H 弱軸)", f.CboTitle.Items(2))
        ' "1 / 3" means the first of three records is shown after loading the binary file.
        Assert.Equal("1 / 3", f.LblDataNum.Text)
        ColumnClose(f)

        Dim psi As New Diagnostics.ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SCol2.exe") & """") With {.UseShellExecute = False}
        Using p As Diagnostics.Process = Diagnostics.Process.Start(psi)
            ' Started with no file on its command line, the tool must exit on its own within 30
            ' seconds.
            Assert.True(p.WaitForExit(30000))
        End Using
    End Sub

    <Fact>
    Public Sub RecordsSwitchAndKeepEditsAndListsFollowTheBoxes()
        Dim f As ColumnDesignForm = ColumnStart(ColumnExample())
        f.TxtTitle.Text = "変更した柱"
        f.TxtDatf10.Text = "4.2"
        ' Moving to the next record must store the edits made to record 0. The lines below check
        ' them after switching back.
        ColumnClick(f, "BtnNext_Click")
        Assert.Equal("1階 C2 (CFT 角形鋼管)", f.TxtTitle.Text)
        ' The second record is a concrete-filled tube, so the Fc box is enabled and the material
        ' list holds the BC grades.
        Assert.True(f.TxtFc.Enabled)
        Assert.StartsWith("BC", CStr(f.CboSteelMat.SelectedItem))
        f.CboTitle.SelectedIndex = 0
        Assert.Equal("変更した柱", f.TxtTitle.Text)
        Assert.Equal("4.2", f.TxtDatf10.Text)
        ' The title list entry follows the edited title box, not the title read from the file.
        Assert.Equal("変更した柱", f.CboTitle.Items(0))

        f.CboShape.SelectedIndex = 5
        Assert.Equal("□-400x400x16", f.CboMemb.Items(24))
        f.CboShape.SelectedIndex = 3
        ' Shape index 3 leaves a single member entry and enables the TxtDatf23 box.
        Assert.Equal(1, f.CboMemb.Items.Count)
        Assert.True(f.TxtDatf23.Enabled)
        f.ChkCon.Checked = False
        ' Unchecking concrete filling disables the Fc box.
        Assert.False(f.TxtFc.Enabled)
        f.ChkReikan.Checked = True
        ' Checking ChkReikan swaps the material list for three BC grades. Unchecking it puts back
        ' the list that starts with SS400.
        Assert.Equal({"BCP235", "BCP325", "BCR295"}, f.CboSteelMat.Items.Cast(Of String)())
        f.ChkReikan.Checked = False
        Assert.Equal("SS400", f.CboSteelMat.Items(0))
        ColumnClose(f)
    End Sub

    <Fact>
    Public Sub CalculateGivesResultsWithRatiosAboveOneInRed()
        Dim f As ColumnDesignForm = ColumnStart(ColumnExample())
        ColumnClick(f, "BtnCalc_Click")
        Assert.Equal("", f.LblWarning.Text)
        Assert.Equal("0.71", f.LblResf21.Text)
        ' A ratio of 0.71 is not above 1, so the label keeps black text and no warning is shown.
        Assert.Equal(Color.Black, f.LblResf21.ForeColor)
        f.CboTitle.SelectedIndex = 1
        ColumnClick(f, "MnuCalc_Click")
        Assert.Equal("OK", f.LblResf22.Text)
        Assert.Contains("A =", f.LblSection.Text)
        f.CboTitle.SelectedIndex = 2
        ColumnClick(f, "MnuCalc_Click")
        Assert.Equal("NG", f.LblResf22.Text)
        ' The third record fails: its result reads NG and its ratio label turns orange red.
        Assert.Equal(Color.OrangeRed, f.LblResf11.ForeColor)
        ColumnClose(f)
    End Sub

    <Fact>
    Public Sub SaveAndSaveAsAndCloseWithChanges()
        Dim f As ColumnDesignForm = ColumnStart(ColumnExample())
        f.TxtTitle.Text = "保存した柱"
        ' The XML file is not kept as the current file, so Save asks for a name (binary here).
        Dim strBin As String = TempName("column_", ".d206"), strXml As String = TempName("column_", ".xml")
        For Each strPath As String In {strBin, strXml}
            f.SaveFileDialog1.FileName = strPath
            ' ColumnFileAnswer presses the file dialog's own Save button, which keeps the FileName
            ' set just above. It also answers Yes if asked whether to overwrite.
            Using New DialogCloser(AddressOf ColumnFileAnswer)
                ' The binary file goes through MnuSave and the XML file through MnuName, the Save
                ' As item. Each file is then reopened in a second form to check its titles.
                ColumnClick(f, If(strPath = strBin, "MnuSave_Click", "MnuName_Click"))
            End Using
            Dim g As ColumnDesignForm = ColumnStart(strPath)
            Assert.Equal({"保存した柱", "1階 C2 (CFT 角形鋼管)", "2階 C3 (組立H 弱軸)"}, g.CboTitle.Items.Cast(Of String)())
            ColumnClose(g)
        Next

        ' Saved as binary again, the file is written on closing without asking for a name.
        strBin = TempName("column_", ".d206")
        f.SaveFileDialog1.FileName = strBin
        Using New DialogCloser(AddressOf ColumnFileAnswer)
            ColumnClick(f, "MnuName_Click")
        End Using
        ' The three answers to the question about changes are tried in turn on the same file, each
        ' after a fresh title edit.
        For Each answer As DialogResult In {DialogResult.Cancel, DialogResult.No, DialogResult.Yes}
            f.TxtTitle.Text = "閉じる前 " & answer.ToString()
            Using New DialogCloser(Function(d) answer)
                f.Close()
            End Using
            ' Only Cancel keeps the form open.
            Assert.Equal(answer = DialogResult.Cancel, f.Visible)
            If answer = DialogResult.No Then
                ' After No, the file still holds the title saved by Save As, not the edit. The
                ' form is closed by then, so it is restarted on the same file for the next answer.
                Dim g As ColumnDesignForm = ColumnStart(strBin)
                Assert.Equal("保存した柱", g.TxtTitle.Text)
                ColumnClose(g)
                f = ColumnStart(strBin)
            End If
        Next
        ' After Yes the form is already closed. It is disposed and restarted to read back the
        ' title written on closing.
        f.Dispose()
        f = ColumnStart(strBin)
        Assert.Equal("閉じる前 Yes", f.TxtTitle.Text)
        ColumnClose(f)
    End Sub

    <Fact>
    Public Sub DeleteChosenAndSortRecords()
        Dim f As ColumnDesignForm = ColumnStart(ColumnExample())
        Using New DialogCloser(Function(d)
                                   ' The title selection dialog gets record 1 checked and OK. Any
                                   ' other dialog, the confirmation of the delete, gets Yes.
                                   If d.Name = "TitleSelectionForm" Then ColumnChoose(d, 1)
                                   Return If(d.Name = "TitleSelectionForm", DialogResult.OK, DialogResult.Yes)
                               End Function)
            ColumnClick(f, "MnuDeleteData_Click")
        End Using
        ' Only the checked record, C2, is removed.
        Assert.Equal({"1階 C1 (H形鋼)", "2階 C3 (組立H 弱軸)"}, f.CboTitle.Items.Cast(Of String)())

        ' The dialog opens on the record shown, which moves up one place.
        f.CboTitle.SelectedIndex = 1
        Using New DialogCloser(Function(d)
                                   ' Fills the title list before UpButton is pressed, because the
                                   ' list is empty until the dialog's first activation.
                                   ColumnList(d)
                                   CType(d.Controls.Find("UpButton", True)(0), Button).PerformClick()
                                   Return DialogResult.OK
                               End Function)
            ColumnClick(f, "MnuSortData_Click")
        End Using
        Assert.Equal({"2階 C3 (組立H 弱軸)", "1階 C1 (H形鋼)"}, f.CboTitle.Items.Cast(Of String)())
        Assert.Equal("2階 C3 (組立H 弱軸)", f.TxtTitle.Text)
        ColumnClose(f)
    End Sub

    <Fact>
    Public Sub PrintStylePrintAllChosenAndPreviewPrintPages()
        Dim titles() As String = {"1階 C1 (H形鋼)", "1階 C2 (CFT 角形鋼管)", "2階 C3 (組立H 弱軸)"}, results() As String = {"最大の検定比0.71OK", "最大の検定比0.75OK", "最大の検定比1.13NG"}
        ' Passes the three titles, their results and the "-2-" marker to AssertAllPrinted for each
        ' full print checked below.
        Dim checkAll = Sub(strText As String) AssertAllPrinted(strText, titles, results, "-2-")
        ' The example's records twice: six records take two pages.
        Dim x As XDocument = XDocument.Load(ColumnExample()), strFile As String = TempName("columns", ".xml")
        ' ToList copies the three elements first. Appending them while enumerating the live
        ' Elements() sequence would then keep finding the added ones.
        x.Root.Add(x.Root.Elements().ToList())
        x.Save(strFile)
        Dim f As ColumnDesignForm = ColumnStart(strFile)
        Using c As New DialogCloser(Function(d)
                                        If d.Name = "TitleSelectionForm" Then ColumnChoose(d, 2)
                                        ' PreviewPrintAndClose is called with False for the
                                        ' preview opened by MnuPreview inside this block.
                                        If TypeOf d Is Global.Printing.PrintPreviewForm Then Return PreviewPrintAndClose(d, False)
                                        Return DialogResult.OK
                                    End Function)
            f.MnuPrnStyle.PerformClick()
            ' The tool's 印刷 still prints after a preview closed with 閉じる.
            f.MnuPreview.PerformClick()
            checkAll(PrintedText(Sub() f.MnuPrint.PerformClick()))
            ' MnuPrintData prints only the record checked in the selection dialog, index 2.
            Dim strChosen As String = PrintedText(Sub() f.MnuPrintData.PerformClick())
            Assert.Contains("■2階C3(組立H弱軸)", strChosen)
            Assert.DoesNotContain("C1", strChosen)
        End Using
        ' This time the preview is closed through PreviewPrintAndClose's default path, and its
        ' printed text must again hold every record.
        Using New DialogCloser(AddressOf PreviewPrintAndClose)
            checkAll(PrintedText(Sub() f.MnuPreview.PerformClick()))
        End Using
        ColumnClose(f)
        File.Delete(strFile)
    End Sub

    <Fact>
    Public Sub GraphHelpAndAbout()
        Dim f As ColumnDesignForm = ColumnStart(ColumnExample())
        ' Calls the private handler directly, with the link itself as sender and no event
        ' arguments.
        CallPrivate(f, "LinkShowGraph_LinkClicked", f.LinkShowGraph, Nothing)
        ' Single requires exactly one graph window to be open.
        Dim g As ColumnGraphForm = Application.OpenForms.OfType(Of ColumnGraphForm)().Single()
        Assert.Contains("1階 C1", g.Text)
        ' H-300x300x10x15: A = 11700 mm2, Z = 1328850 mm3 (web counted); fc = 182.4, fb = 216.7 N/mm2; short term 1.5 times.
        Dim field = Function(strName As String) CType(GetType(ColumnGraphForm).GetField(strName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(g), Double())
        ' 182.4 × 11700 = 2,134,080 N, which is 2134 kN; 1.5 × 2134 ≈ 3200. Likewise 216.7 ×
        ' 1,328,850 N·mm ≈ 288 kN·m, and 1.5 × 288 = 432.
        Assert.Equal({2134, 3200}, field("m_Na").Select(Function(v) Math.Round(v)))
        Assert.Equal({288, 432}, field("m_Ma").Select(Function(v) Math.Round(v)))
        g.Close()

        Dim strTitle As String = ""
        Using c As New DialogCloser(Function(d)
                                        ' Only the About dialog has a ProductLabel, so its text is
                                        ' captured there. Every dialog is answered OK.
                                        If d.Controls.Find("ProductLabel", True).Length > 0 Then strTitle = d.Controls.Find("ProductLabel", True)(0).Text
                                        Return DialogResult.OK
                                    End Function)
            ColumnClick(f, "MnuHelpFile_Click")
            PlaceSplash()
            ColumnClick(f, "MnuAbout_Click")
            ' The first dialog seen is the message about the missing help file.
            Assert.Contains("ヘルプファイルが見つかりません", c.Seen(0))
        End Using
        Assert.Equal("柱の設計", strTitle)
        ColumnClose(f)
    End Sub

End Class
