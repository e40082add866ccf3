Namespace App.Printing.Layout
Public Class PageLayoutForm

    ''' <summary>
    ''' Integer copies of each saved style value: Load fills them from the stored style, and OK
    ''' overwrites them from the controls just before copying them into the style that is written,
    ''' so between those two points they hold the last saved values, not what the controls show.
    ''' </summary>
    Private setFont0Name As Integer, setFont1Name As Integer
    Private setFont0Pitch As Integer, setFont1Pitch As Integer
    Private setFont0Height As Integer, setFont1Height As Integer
    Private setPages As Integer, setPagePos As Integer
    Private setSpacing As Integer, setCentering As Integer
    Private setSection As Integer, setFirstIndent As Integer
    Private setOthersIndent As Integer, setFromCmdQ As Integer
    Private setCapStyle As Integer, setLineSpac As Integer
    Private setLineWidth As Integer
    Public SelectedIndex As Integer = -1

    ''' <summary>
    ''' Handlers are attached only after InitializeComponent, because the controls are created
    ''' there; wiring them earlier would reach controls that are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Load runs once, before the form is first shown.
        AddHandler Me.Load, AddressOf PageLayoutForm_Load
        AddHandler PageCheck.CheckedChanged, AddressOf PageCheck_CheckedChanged
        AddHandler SectionCheck.CheckedChanged, AddressOf SectionCheck_CheckedChanged
        AddHandler CenteringCheck.CheckedChanged, AddressOf CenteringCheck_CheckedChanged
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler ResetLink.LinkClicked, AddressOf ResetLink_LinkClicked
        AddHandler SampleLink.LinkClicked, AddressOf SampleLink_LinkClicked
        AddHandler CloseLink.LinkClicked, AddressOf CloseLink_LinkClicked
    End Sub

    '印刷書式を読み込んで表示する
    Private Sub PageLayoutForm_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The style is read before the combos are filled but applied only by ShowStyle afterwards,
        ' because ShowStyle selects fonts by index into these lists.
        Dim s As RCS8.PrnStyle = RCS8.ReadPrnStyle()
        ' All three font combos get the same list in the same order, so a stored font number is
        ' the same index in each; for example, font number 2 selects the third entry.
        For i As Integer = 0 To RCS8.PrnFontCount() - 1
            Font0Combo.Items.Add(RCS8.PrnFontName(i))
            Font1Combo.Items.Add(RCS8.PrnFontName(i))
            FontNameCombo.Items.Add(RCS8.PrnFontName(i))
        Next
        ' Setting index 0 needs at least one font in the list; on an empty ComboBox this
        ' assignment throws.
        FontNameCombo.SelectedIndex = 0
        setFont0Name = s.Font0Name : setFont1Name = s.Font1Name
        setFont0Pitch = s.Font0Pitch : setFont1Pitch = s.Font1Pitch
        setFont0Height = s.Font0Height : setFont1Height = s.Font1Height
        setPages = s.Pages : setPagePos = s.PagePos
        setSpacing = s.Spacing : setCentering = s.Centering
        setSection = s.Section : setFirstIndent = s.FirstIndent
        setOthersIndent = s.OthersIndent : setFromCmdQ = s.FromCmdQ
        setCapStyle = s.CapStyle : setLineSpac = s.LineSpac
        setLineWidth = s.LineWidth
        ShowStyle(s)
    End Sub

    '書式をコントロールに表示する
    Private Sub ShowStyle(ByVal s As RCS8.PrnStyle)
        ' Stored numbers go straight into the controls, so a combo index past its item count, or a
        ' number outside a NumericUpDown's Minimum and Maximum, throws ArgumentOutOfRangeException
        ' instead of being clamped.
        Font0Combo.SelectedIndex = s.Font0Name
        Font1Combo.SelectedIndex = s.Font1Name
        Font0HeightBox.Value = s.Font0Height
        Font0PitchBox.Value = s.Font0Pitch
        Font1HeightBox.Value = s.Font1Height
        Font1PitchBox.Value = s.Font1Pitch
        ' Flags show as checked only when they are exactly 1, so a stored 2 shows unchecked and is
        ' written back as 0 on OK.
        PageCheck.Checked = (s.Pages = 1)
        PagePositionCombo.SelectedIndex = s.PagePos
        SpacingBox.Value = s.Spacing
        CenteringCheck.Checked = (s.Centering = 1)
        SectionCheck.Checked = (s.Section = 1)
        FirstIndentBox.Value = s.FirstIndent
        OthersIndentBox.Value = s.OthersIndent
        CmqFormCombo.SelectedIndex = s.FromCmdQ
        CapStyleCheck.Checked = (s.CapStyle = 1)
        LineSpaceCombo.SelectedIndex = s.LineSpac
        LineWidthCombo.SelectedIndex = s.LineWidth
        CaptionBox.Text = s.Caption
        ' Setting Checked raises CheckedChanged only when the value changes, so the handlers are
        ' called directly to bring the Enabled states in line even when a checkbox already had the
        ' shown value.
        PageCheck_CheckedChanged(PageCheck, EventArgs.Empty)
        SectionCheck_CheckedChanged(SectionCheck, EventArgs.Empty)
        CenteringCheck_CheckedChanged(CenteringCheck, EventArgs.Empty)
    End Sub

    'ページ番号を印刷するときだけ位置を選べる
    Private Sub PageCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PagePositionCombo.Enabled = PageCheck.Checked
    End Sub

    '字下げするときだけ字下げ量を入力できる
    Private Sub SectionCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        FirstIndentBox.Enabled = SectionCheck.Checked
        OthersIndentBox.Enabled = SectionCheck.Checked
    End Sub

    '中央に配置するときは左余白を使わない
    Private Sub CenteringCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SpacingBox.Enabled = Not CenteringCheck.Checked
    End Sub

    'コントロールの書式を保存して閉じる
    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim s As RCS8.PrnStyle
        ' Controls disabled by the checkboxes are still read, so page position, spacing and both
        ' indents are saved even when their option is off.
        setFont0Name = Font0Combo.SelectedIndex : setFont1Name = Font1Combo.SelectedIndex
        ' CInt rounds the Decimal values to the nearest whole number, with halves going to even,
        ' so 2.5 is saved as 2 and 3.5 as 4.
        setFont0Height = CInt(Font0HeightBox.Value) : setFont0Pitch = CInt(Font0PitchBox.Value)
        setFont1Height = CInt(Font1HeightBox.Value) : setFont1Pitch = CInt(Font1PitchBox.Value)
        setPages = If(PageCheck.Checked, 1, 0) : setPagePos = PagePositionCombo.SelectedIndex
        setSpacing = CInt(SpacingBox.Value) : setCentering = If(CenteringCheck.Checked, 1, 0)
        setSection = If(SectionCheck.Checked, 1, 0) : setFirstIndent = CInt(FirstIndentBox.Value)
        setOthersIndent = CInt(OthersIndentBox.Value) : setFromCmdQ = CmqFormCombo.SelectedIndex
        setCapStyle = If(CapStyleCheck.Checked, 1, 0) : setLineSpac = LineSpaceCombo.SelectedIndex
        setLineWidth = LineWidthCombo.SelectedIndex
        s.Font0Name = setFont0Name : s.Font1Name = setFont1Name
        s.Font0Pitch = setFont0Pitch : s.Font1Pitch = setFont1Pitch
        s.Font0Height = setFont0Height : s.Font1Height = setFont1Height
        s.Pages = setPages : s.PagePos = setPagePos
        s.Spacing = setSpacing : s.Centering = setCentering
        s.Section = setSection : s.FirstIndent = setFirstIndent
        s.OthersIndent = setOthersIndent : s.FromCmdQ = setFromCmdQ
        s.CapStyle = setCapStyle : s.LineSpac = setLineSpac
        s.LineWidth = setLineWidth
        s.Caption = CaptionBox.Text
        ' The style is written before the form closes; closing the form any other way leaves the
        ' stored style unchanged.
        RCS8.WritePrnStyle(s)
        Me.Close()
    End Sub

    '既定値に戻す(保存は OK のとき)
    Private Sub ResetLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Only the controls change here; the set fields and the stored style keep their values
        ' until OK.
        ShowStyle(RCS8.DefaultPrnStyle())
    End Sub

    ''' <summary>
    ''' This handler and the next only toggle the sample panel; neither reads nor changes any
    ''' setting.
    ''' </summary>
    Private Sub SampleLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        SamplePanel.Visible = True
    End Sub

    Private Sub CloseLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        SamplePanel.Visible = False
    End Sub

End Class
End Namespace
