Namespace App.Printing.Selection
Public Class TitleSelectionForm

    Public Titles() As String
    Public SelectedIndices() As Integer
    Public ItemCount As Integer
    Public Result As Integer

    Public Sub New()
        InitializeComponent()
        ' Activated fires every time the form regains focus, not only on first show, so its
        ' handler can run repeatedly.
        AddHandler Me.Activated, AddressOf TitleSelectionForm_Activated
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler SelectAllLink.LinkClicked, AddressOf SelectAllLink_LinkClicked
        AddHandler ClearAllLink.LinkClicked, AddressOf ClearAllLink_LinkClicked
    End Sub

End Class
End Namespace
