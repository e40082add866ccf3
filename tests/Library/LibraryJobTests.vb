Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Reflection
Imports App.Printing.Layout
Imports App.Printing.Selection
Imports App.Ui.Dialogs

''' <summary>The jobs of the shared library's forms, each through the forms' own handlers.</summary>
Public Class LibraryJobTests

    ''' <summary>A document of n pages, each with its number on it.</summary>
    Public Shared Function MakeDoc(ByVal n As Integer) As PrintDocument
        ' Each call builds a new document, and both handlers share the page counter held in the
        ' closure. BeginPrint sets the counter back to zero, so each print or preview run starts
        ' again at page 1.
        Dim doc As New PrintDocument()
        Dim page As Integer
        ' The random eight-hex-digit suffix gives each document built here a name distinct from
        ' the others.
        doc.DocumentName = "libtest-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        AddHandler doc.BeginPrint, Sub(s, e) page = 0
        AddHandler doc.PrintPage, Sub(s, e)
                                      page += 1
                                      e.Graphics.DrawString("page " & page, SystemFonts.DefaultFont, Brushes.Black, 100, 100)
                                      ' HasMorePages stays true until the counter reaches n. For n
                                      ' = 3 the handler runs three times and draws "page 1", "page
                                      ' 2" and "page 3". When n is zero or less, one page is still
                                      ' drawn, because the check comes after the drawing.
                                      e.HasMorePages = page < n
                                  End Sub
        Return doc
    End Function

    <Fact>
    Public Sub EachFormOpensWithAllDeclaredControls()
        ' The preview gets a one-page document, and the selection forms get their arrays through
        ' initialisers. TitleSelectionForm gets empty arrays, and ItemPickerForm gets a single
        ' title with code 0.
        Dim preview As New Global.Printing.PrintPreviewForm()
        preview.PreviewControl.Document = MakeDoc(1)
        Dim forms() As Form = {New JointCalc.Forms.MainForm(), New ShapeForms.ParameterForm(), preview, New Global.Dialogs.AboutForm(),
            New TitleSelectionForm() With {.Titles = {}, .CheckedFlags = {}},
            New PageLayoutForm(), New ItemPickerForm() With {.Titles = {"A"}, .Codes = {0}}}
        PlaceSplash()
        Using New SavedPrnStyle()
            For Each f In forms
                f.Show()
                Activate(f)
                Dim n = 0
                ' DeclaredOnly limits the check to properties declared on each form's own class,
                ' public or not, so inherited Form members are not counted. Properties whose type
                ' is not a Component are skipped.
                For Each p In f.GetType().GetProperties(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                    If Not GetType(System.ComponentModel.Component).IsAssignableFrom(p.PropertyType) Then Continue For
                    Dim v = p.GetValue(f)
                    Assert.True(v IsNot Nothing, f.Name & "." & p.Name & " is not created")
                    ' A control must have a parent and a tool strip item must have an owner;
                    ' otherwise the test reports it as not placed.
                    If TypeOf v Is Control Then Assert.True(CType(v, Control).Parent IsNot Nothing, f.Name & "." & p.Name & " is not placed")
                    If TypeOf v Is ToolStripItem Then Assert.True(CType(v, ToolStripItem).Owner IsNot Nothing, f.Name & "." & p.Name & " is not placed")
                    n += 1
                Next
                ' Each form must declare at least one component property, so a form with none
                ' fails here.
                Assert.True(n > 0)
                f.Close()
                f.Dispose()
            Next
        End Using
        ' Only MainForm's non-public declared component properties count toward the 306; public
        ' ones are not included.
        Assert.Equal(306, GetType(JointCalc.Forms.MainForm).GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly) _
            .Count(Function(p) GetType(System.ComponentModel.Component).IsAssignableFrom(p.PropertyType)))
    End Sub

    <Fact>
    Public Sub PreviewZoomsPagesPrintsAndCloses()
        Dim f As New Global.Printing.PrintPreviewForm()
        f.PreviewControl.Document = MakeDoc(3)
        f.Show()
        Application.DoEvents()
        ' The style list holds five entries and opens on the last one, with AutoZoom off.
        Assert.Equal(5, f.StyleComboBox.Items.Count)
        Assert.Equal(4, f.StyleComboBox.SelectedIndex)
        Assert.False(f.PreviewControl.AutoZoom)
        ' Zooming in at index 4 leaves the index at 4, because the last entry is the upper end.
        f.ZoomInButton.PerformClick()
        Assert.Equal(4, f.StyleComboBox.SelectedIndex)
        ' Five zoom-out clicks from index 4 reach index 0, whose zoom is 0.1. The precision
        ' argument 3 compares the zoom to three decimal places.
        For i = 1 To 5
            f.ZoomOutButton.PerformClick()
        Next
        Assert.Equal(0, f.StyleComboBox.SelectedIndex)
        Assert.Equal(0.1, f.PreviewControl.Zoom, 3)
        ' One zoom-in step from index 2 lands on the entry showing 50%, and it also sets Zoom to
        ' 0.5.
        f.StyleComboBox.SelectedIndex = 2
        f.ZoomInButton.PerformClick()
        ' Each step applies the percentage that the list shows.
        Assert.Equal("50%", f.StyleComboBox.Text)
        Assert.Equal(0.5, f.PreviewControl.Zoom, 3)

        ' With three pages, StartPage runs from 0 to 2. Next is disabled on page index 2 and
        ' enabled again after Previous.
        Assert.True(f.NextButton.Enabled)
        f.NextButton.PerformClick()
        Assert.Equal(1, f.PreviewControl.StartPage)
        Assert.True(f.NextButton.Enabled)
        f.NextButton.PerformClick()
        Assert.Equal(2, f.PreviewControl.StartPage)
        Assert.False(f.NextButton.Enabled)
        f.PreviousButton.PerformClick()
        Assert.Equal(1, f.PreviewControl.StartPage)
        Assert.True(f.NextButton.Enabled)

        ' The document's three pages, as 印刷 prints them.
        Assert.Equal("page1page2page3", PrintedText(Sub() f.PrintButton.PerformClick()))

        ' The close button disposes a preview that was shown without being modal.
        f.CloseButton.PerformClick()
        Assert.True(f.IsDisposed)
        ' Shown modally, as the tools show it, 閉じる ends the dialog.
        Dim g As New Global.Printing.PrintPreviewForm()
        g.PreviewControl.Document = MakeDoc(1)
        ' When the dialog is shown modally, the close button's result is Cancel.
        Assert.Equal(DialogResult.Cancel, RunModal(g, Sub() g.CloseButton.PerformClick()))
    End Sub

    <Fact>
    Public Sub AboutShowsProductNameAndVersion()
        PlaceSplash()
        ' The project name is set on RCS8 before the form is built, and the label must show it
        ' unchanged.
        RCS8.g_strProjectName = "大梁の設計"
        Dim f As New Global.Dialogs.AboutForm()
        f.Show()
        Assert.Equal("大梁の設計", f.ProductLabel.Text)
        ' The version label must read "Version : " followed by exactly four dot-separated numbers.
        Assert.Matches("^Version : \d+\.\d+\.\d+\.\d+$", f.VersionLabel.Text)
        Assert.NotNull(f.LogoBox.Image)
        f.Close()
    End Sub

    <Fact>
    Public Sub TitleSelectionSelectsAllClearsAllAndAnswers()
        ' Mode 2 puts 印刷 in the info label, and mode 1 puts 削除 there. ReDim to index 3 gives four
        ' flag slots for three items, and only the first three slots are compared.
        Dim f As New TitleSelectionForm() With {.Titles = {"A", "B", "C"}, .ItemCount = 3, .Mode = 2}
        ReDim f.CheckedFlags(3)
        Dim r = RunModal(f, Sub()
                                Assert.Equal(3, f.TitleList.Items.Count)
                                Assert.Contains("印刷", f.InfoLabel.Text)
                                ClickLink(f.SelectAllLink)
                                Assert.Equal(3, f.TitleList.CheckedItems.Count)
                                ClickLink(f.ClearAllLink)
                                Assert.Equal(0, f.TitleList.CheckedItems.Count)
                                f.TitleList.SetItemChecked(0, True)
                                f.TitleList.SetItemChecked(2, True)
                                f.OkButton.PerformClick()
                            End Sub)
        Assert.Equal(DialogResult.OK, r)
        ' Checking items 0 and 2 and pressing OK returns the flags 1, 0, 1 in list order.
        Assert.Equal({1, 0, 1}, f.CheckedFlags.Take(3).ToArray())

        Dim g As New TitleSelectionForm() With {.Titles = {"A"}, .ItemCount = 1, .Mode = 1}
        ReDim g.CheckedFlags(1)
        r = RunModal(g, Sub()
                            Assert.Contains("削除", g.InfoLabel.Text)
                            g.TitleList.SetItemChecked(0, True)
                            g.CancelButton.PerformClick()
                        End Sub)
        Assert.Equal(DialogResult.Cancel, r)
        ' Cancel leaves the flags untouched: item 0 was checked on screen, but its flag stays 0.
        Assert.Equal(0, g.CheckedFlags(0))
    End Sub

    <Fact>
    Public Sub PageLayoutStoresOnOkResetsAndCancelKeeps()
        Using New SavedPrnStyle()
            Dim f As New PageLayoutForm()
            f.Show()
            ' These values are stored only by OK, and the second form then opens with them.
            f.Font0HeightBox.Value = 12
            f.Font0Combo.SelectedIndex = 2
            f.PageCheck.Checked = False
            f.CaptionBox.Text = "表題A"
            f.OkButton.PerformClick()
            Assert.True(f.IsDisposed)

            Dim g As New PageLayoutForm()
            g.Show()
            Assert.Equal(12D, g.Font0HeightBox.Value)
            Assert.Equal(2, g.Font0Combo.SelectedIndex)
            Assert.False(g.PageCheck.Checked)
            Assert.Equal("表題A", g.CaptionBox.Text)
            ' The reset link puts back height 10, font index 0, the page check on and an empty
            ' caption, but only on screen.
            ClickLink(g.ResetLink)
            Assert.Equal(10D, g.Font0HeightBox.Value)
            Assert.Equal(0, g.Font0Combo.SelectedIndex)
            Assert.True(g.PageCheck.Checked)
            Assert.Equal("", g.CaptionBox.Text)
            g.CancelButton.PerformClick()
            g.Close()

            ' Cancel after the reset keeps what OK stored. The unchecked PageCheck is stored as
            ' Pages = 0.
            Dim s = RCS8.ReadPrnStyle()
            Assert.Equal(12, s.Font0Height)
            Assert.Equal(2, s.Font0Name)
            Assert.Equal(0, s.Pages)
            Assert.Equal("表題A", s.Caption)
        End Using
    End Sub

    <Fact>
    Public Sub ItemPickerReordersAndStopsAtTheEnds()
        ' The assertions read codes itself, so each move must be written into the array passed to
        ' the form.
        Dim codes = New Integer() {0, 1, 2}
        Dim f As New ItemPickerForm() With {.Titles = {"A", "B", "C"}, .Codes = codes}
        Dim r = RunModal(f, Sub()
                                ' HOME selects the first item; at the top, Up is disabled and Down
                                ' is enabled.
                                TypeKeys(f, "{HOME}")
                                Assert.Equal("A", f.TitleList.SelectedItem)
                                Assert.False(f.UpButton.Enabled)
                                Assert.True(f.DownButton.Enabled)
                                ' Each Down click swaps the selected item with the next one. "A"
                                ' (code 0) moves the codes from 0,1,2 to 1,0,2 and then to 1,2,0,
                                ' and it stays selected. At the bottom, Down is disabled.
                                f.DownButton.PerformClick()
                                Assert.Equal({1, 0, 2}, codes)
                                Assert.Equal("A", f.TitleList.Items(1))
                                f.DownButton.PerformClick()
                                Assert.Equal({1, 2, 0}, codes)
                                Assert.False(f.DownButton.Enabled)
                                Assert.Equal("A", f.TitleList.SelectedItem)
                                ' Two Up clicks move "A" back to the top, which restores 0,1,2.
                                f.UpButton.PerformClick()
                                f.UpButton.PerformClick()
                                Assert.Equal({0, 1, 2}, codes)
                                Assert.False(f.UpButton.Enabled)
                                Assert.True(f.DownButton.Enabled)
                                f.OkButton.PerformClick()
                            End Sub)
        Assert.Equal(DialogResult.OK, r)
        ' The list opens in the order that Codes gives.
        Dim g As New ItemPickerForm() With {.Titles = {"A", "B", "C"}, .Codes = {2, 0, 1}}
        ' Codes {2, 0, 1} lists the titles by index, giving C, A, B.
        RunModal(g, Sub()
                        Assert.Equal({"C", "A", "B"}, g.TitleList.Items.Cast(Of String)())
                        g.OkButton.PerformClick()
                    End Sub)
    End Sub
End Class
