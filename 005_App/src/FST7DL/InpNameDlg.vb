' Caller sets the three fields, calls SetData before showing the dialog, and reads m_Name after an
' OK result.
Namespace FST7DL
Public Class InpNameDlg

    Public m_Info1 As String
    Public m_Info2 As String
    Public m_Name As String

    Public Sub SetData()
        LabelInfo1.Text = m_Info1
        LabelInfo2.Text = m_Info2
        TextName.Text = m_Name
    End Sub

    Private Sub BtnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOk.Click
        Dim s As String
        ' The trimmed text is what gets checked and stored, so a name of only spaces counts as
        ' empty.
        s = Trim(TextName.Text)
        If (s = "") Then
            MsgBox("名前を入力してください", MsgBoxStyle.Exclamation, "警告")
            Exit Sub
        End If
        ' Any slash or backslash is rejected, so the name cannot hold a path separator.
        If (s.IndexOf("/") <> -1) Or (s.IndexOf("\") <> -1) Then
            MsgBox("無効な名前です", MsgBoxStyle.Exclamation, "警告")
            Exit Sub
        End If
        ' m_Name is written only here, so closing without OK leaves the caller's value unchanged.
        m_Name = s
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
End Namespace
