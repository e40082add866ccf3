Namespace App.Printing.Layout
Public Class PageLayoutForm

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

End Class
End Namespace
