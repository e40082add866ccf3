' Binds five rows of parameter label, text box and unit label by control name on load, and records
' which list item the user double-clicks as the selected shape. Its public fields carry the choice
' and the values back to the caller.
Option Explicit On
Namespace ShapeForms
Public Class ParameterForm

    Public SelectedShape As Integer
    Public ShapeIndex As Integer

    Public ParamCount As Integer
    Private ParamLabels(4) As Label
    Private ParamBoxes(4) As TextBox
    Private UnitLabels(4) As Label

    Public ParamValues(4) As Double
    Public ShapeName As String
    Public ResultValue As Double

    Private WorkWidth As Single
    Private WorkHeight As Single

    Private WorkIndex As Integer
    Private WorkCount As Integer

    Public Sub New()
        InitializeComponent()
        ' The double-click handler is attached here with AddHandler rather than through a Handles
        ' clause.
        AddHandler ParamList.DoubleClick, AddressOf ParamList_DoubleClick
    End Sub

    Private Sub FormEditPl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' i runs from 2 to 6, so i - 2 looks up ParamLabel0 to ParamLabel4 and their boxes.
        ' Find(...)(0) throws IndexOutOfRangeException if a named control is absent.
        For i = 2 To 6
            ParamLabels(i - 2) = CType(Me.Controls.Find("ParamLabel" + (i - 2).ToString, True)(0), Label)
            ParamBoxes(i - 2) = CType(Me.Controls.Find("ParamBox" + (i - 2).ToString, True)(0), TextBox)
            UnitLabels(i - 2) = CType(Me.Controls.Find("UnitLabel" + (i - 2).ToString, True)(0), Label)
        Next
    End Sub

    Private Sub FormEditPl_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
    End Sub

    Private Sub LinkDraw_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles DrawLink.LinkClicked
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
    End Sub

    Private Sub LinkEdit_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles EditLink.LinkClicked
    End Sub

    Private Sub chkShowAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllCheck.CheckedChanged
    End Sub

    'ダブルクリックした形状を選択する
    Private Sub ParamList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        If ParamList.SelectedItems.Count = 0 Then Exit Sub
        ' Index is the item's position in the list, so it changes if the list is re-ordered or
        ' refilled.
        SelectedShape = ParamList.SelectedItems(0).Index
        ShapeName = ParamList.SelectedItems(0).Text
    End Sub

End Class
End Namespace
