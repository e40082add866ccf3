Imports System.Reflection
Imports App.Printing.Layout
Imports App.Printing.Selection
Imports App.Ui.Dialogs

''' <summary>Rules and branches the library's forms rest on.</summary>
Public Class LibraryRuleTests

    <Fact>
    Public Sub PageLayoutChecksEnableTheirInputs()
        ' The Using block keeps SavedPrnStyle in scope for as long as the form is open.
        Using New SavedPrnStyle()
            Dim f As New PageLayoutForm()
            f.Show()
            ' On opening, the page position is enabled, the first indent disabled and the spacing
            ' enabled. Unchecking PageCheck and checking the section and centering boxes flips all
            ' three and enables the other indent.
            Assert.True(f.PagePositionCombo.Enabled)
            Assert.False(f.FirstIndentBox.Enabled)
            Assert.True(f.SpacingBox.Enabled)
            f.PageCheck.Checked = False
            f.SectionCheck.Checked = True
            f.CenteringCheck.Checked = True
            Assert.False(f.PagePositionCombo.Enabled)
            Assert.True(f.FirstIndentBox.Enabled)
            Assert.True(f.OthersIndentBox.Enabled)
            Assert.False(f.SpacingBox.Enabled)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub PreviewOfOnePageKeepsNextDisabled()
        Dim f As New Global.Printing.PrintPreviewForm()
        f.PreviewControl.Document = LibraryJobTests.MakeDoc(1)
        f.Show()
        Assert.False(f.NextButton.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub TitleSelectionFillsItsListOnce()
        Dim f As New TitleSelectionForm() With {.Titles = {"A", "B"}, .ItemCount = 2}
        f.Show()
        ' Activating the form twice must not add the titles again, so the list still holds two
        ' items.
        Activate(f)
        Activate(f)
        Assert.Equal(2, f.TitleList.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub ItemPickerFillsItsListOnce()
        Dim f As New ItemPickerForm() With {.Titles = {"A", "B"}, .Codes = {0, 1}}
        f.Show()
        ' As with TitleSelectionForm, a second activation must leave the two titles in the list
        ' only once.
        Activate(f)
        Activate(f)
        Assert.Equal(2, f.TitleList.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub ParameterDoubleClickSelectsTheShape()
        Dim f As New ShapeForms.ParameterForm()
        f.Show()
        f.ParamList.Items.Add("H形鋼")
        f.ParamList.Items.Add("角形鋼管")
        f.ParamList.Items(1).Selected = True
        ' OnDoubleClick is protected on Control, so the test calls it through reflection to raise
        ' DoubleClick on the list. With the second item selected, the shape index is 1 and the
        ' name is that item's text.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.ParamList, New Object() {EventArgs.Empty})
        Assert.Equal(1, f.SelectedShape)
        Assert.Equal("角形鋼管", f.ShapeName)
        f.Close()
    End Sub
End Class
