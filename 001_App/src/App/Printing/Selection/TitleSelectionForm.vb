Namespace App.Printing.Selection
Public Class TitleSelectionForm

    ''' <summary>
    ''' The caller sets these before showing the form: Titles must hold at least ItemCount entries,
    ''' and CheckedFlags must already be allocated with at least as many, because OK writes into it
    ''' by index without resizing it.
    ''' </summary>
    Public Titles() As String
    Public CheckedFlags() As Integer
    Public ItemCount As Integer
    Public Mode As Integer

    Public Sub New()
        InitializeComponent()
        ' Activated fires every time the form regains focus, not only on first show, so its
        ' handler can run repeatedly.
        AddHandler Me.Activated, AddressOf TitleSelectionForm_Activated
        AddHandler OkButton.Click, AddressOf OkButton_Click
        AddHandler SelectAllLink.LinkClicked, AddressOf SelectAllLink_LinkClicked
        AddHandler ClearAllLink.LinkClicked, AddressOf ClearAllLink_LinkClicked
    End Sub

    Private m_Filled As Boolean

    '初回だけ一覧を作る
    Private Sub TitleSelectionForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The flag keeps repeated activations from adding the titles again.
        If m_Filled Then Exit Sub
        m_Filled = True
        ' A Mode other than 1 or 2 leaves the label text as the designer set it.
        Select Case Mode
            Case 1
                InfoLabel.Text = "削除するデータを選択してください。"
            Case 2
                InfoLabel.Text = "印刷するデータを選択してください。"
        End Select
        For i As Integer = 0 To ItemCount - 1
            TitleList.Items.Add(Titles(i))
        Next
    End Sub

    'チェックしたデータを 1、それ以外を 0 にする
    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        For i As Integer = 0 To TitleList.Items.Count - 1
            ' Flag i matches Titles(i) because the items were added in the same order; for
            ' example, checking the second title sets CheckedFlags(1) to 1.
            CheckedFlags(i) = If(TitleList.GetItemChecked(i), 1, 0)
        Next
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub SelectAllLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        For i As Integer = 0 To TitleList.Items.Count - 1
            TitleList.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub ClearAllLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        For i As Integer = 0 To TitleList.Items.Count - 1
            TitleList.SetItemChecked(i, False)
        Next
    End Sub

End Class
End Namespace
