' A dialog that lets the user reorder a list. Before showing it, the caller sets Titles, Codes and
' SelectedIndex. Codes gives the display order as indexes into Titles. On first activation the
' list is filled from Titles in Codes order. The up and down buttons swap neighbouring entries of
' Codes in place and rebuild the list. When the form closes, Codes and SelectedIndex hold the
' final order and position.
Namespace App.Ui.Dialogs
Public Class ItemPickerForm

    Public Titles As String()
    Public Codes As Integer()
    Public SelectedIndex As Integer
#Region "代入式"
    Sub New()

        初期化()

    End Sub
#End Region

    Private Sub 初期化()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus, so this flag makes the list fill only
    ''' once.
    ''' </summary>
    Private m_Filled As Boolean

    Private Sub ItemPickerForm_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        If m_Filled Then Exit Sub
        m_Filled = True
        表示()

    End Sub

    Private Sub 表示()

        ' Codes must have at least as many entries as Titles, and each value must be a valid
        ' Titles index.
        For i As Integer = 0 To Titles.Length - 1
            TitleList.Items.Add(Titles(Codes(i)))
        Next i

        ' At 0 no row is selected and both buttons stay off. Any other value selects that row and
        ' enables both buttons.
        If SelectedIndex = 0 Then
            DownButton.Enabled = False
            UpButton.Enabled = False
        Else
            TitleList.SelectedIndex = SelectedIndex
            DownButton.Enabled = True
            UpButton.Enabled = True

        End If

    End Sub

    Private Sub TitleList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TitleList.SelectedIndexChanged

        ' When nothing is selected this becomes -1. The button guards reject that value.
        SelectedIndex = TitleList.SelectedIndex
        UpButton.Enabled = SelectedIndex > 0
        DownButton.Enabled = SelectedIndex < Titles.Length - 1

    End Sub

    Private Sub UpButton_Click(sender As Object, e As EventArgs) Handles UpButton.Click

        ' Rejects 0, which is the top row, and -1, which means no selection.
        If SelectedIndex < 1 Then
            Return
        End If
        MoveUp()
        If SelectedIndex = 0 Then
            UpButton.Enabled = False
        End If
        DownButton.Enabled = True


    End Sub

    Private Sub DownButton_Click(sender As Object, e As EventArgs) Handles DownButton.Click

        ' Rejects -1 and the last row, because there is no entry below it to swap with.
        If SelectedIndex < 0 OrElse SelectedIndex >= Titles.Length - 1 Then
            Return
        End If
        MoveDown()
        If SelectedIndex = Titles.Length - 1 Then
            DownButton.Enabled = False
        End If
        UpButton.Enabled = True


    End Sub

    ''' <summary>
    ''' Each move has already changed Codes in place, so the new order stands however the form is
    ''' closed.
    ''' </summary>
    Private Sub OkButton_Click(sender As Object, e As EventArgs) Handles OkButton.Click
        Me.Close()


    End Sub

    ''' <summary>
    ''' Swaps Codes(SelectedIndex) with the next entry, rebuilds the list and moves the selection
    ''' with the item. For example, Codes {0,1,2} with SelectedIndex 1 becomes {0,2,1} with
    ''' selection 2.
    ''' </summary>
    Private Sub MoveDown()

        Dim work(SelectedIndex + 1) As Integer
        Dim savedIndex As Integer
        For i As Integer = 0 To SelectedIndex + 1
            work(i) = Codes(i)
        Next i

        Codes(SelectedIndex) = work(SelectedIndex + 1)
        Codes(SelectedIndex + 1) = work(SelectedIndex)


        savedIndex = SelectedIndex
        TitleList.Items.Clear()
        For j As Integer = 0 To Titles.Length - 1
            TitleList.Items.Add(Titles(Codes(j)))
        Next j
        SelectedIndex = savedIndex + 1

        ' Setting the list selection raises SelectedIndexChanged, which sets SelectedIndex again
        ' and updates both buttons.
        TitleList.SelectedIndex = SelectedIndex


    End Sub

    ''' <summary>
    ''' The mirror of MoveDown, swapping with the entry above. For example, Codes {0,1,2} with
    ''' SelectedIndex 2 becomes {0,2,1} with selection 1.
    ''' </summary>
    Private Sub MoveUp()

        Dim work(SelectedIndex) As Integer
        Dim savedIndex As Integer
        For i As Integer = 0 To SelectedIndex
            work(i) = Codes(i)
        Next i

        Codes(SelectedIndex - 1) = work(SelectedIndex)
        Codes(SelectedIndex) = work(SelectedIndex - 1)

        savedIndex = SelectedIndex
        TitleList.Items.Clear()
        For j As Integer = 0 To Titles.Length - 1
            TitleList.Items.Add(Titles(Codes(j)))
        Next j
        SelectedIndex = savedIndex - 1

        TitleList.SelectedIndex = SelectedIndex

    End Sub

End Class
End Namespace
