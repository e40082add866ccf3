' Edits whether a default folder is used and which folder it is. The caller sets the public
' fields, calls SetData, then shows the form; only an accepted OK writes the edited values back
' into those fields.
Namespace FST7DL
Public Class ViewOptDlg
    Inherits System.Windows.Forms.Form

    Public m_strDefaultExDir As String
    Public m_strExDir As String
    Public m_bShowFolder As Boolean
    Public m_bDefaultExDir As Boolean

    ''' <summary>
    ''' Enables the links directly, since CheckedChanged does not fire if the checkbox keeps its
    ''' value.
    ''' </summary>
    Public Sub SetData()
        ChkDefaultExDir.Checked = m_bDefaultExDir
        TextDefaultExDir.Text = m_strDefaultExDir
        LinkBrowseDir.Enabled = ChkDefaultExDir.Checked
        LinkCurDir.Enabled = ChkDefaultExDir.Checked
    End Sub

    Private Sub LinkCurDir_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkCurDir.LinkClicked
        TextDefaultExDir.Text = m_strExDir
    End Sub

    Private Sub ChkDefaultExDir_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkDefaultExDir.CheckedChanged
        LinkBrowseDir.Enabled = ChkDefaultExDir.Checked
        LinkCurDir.Enabled = ChkDefaultExDir.Checked
    End Sub

    Private Sub LinkBrowseDir_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkBrowseDir.LinkClicked
        FolderBrowserDialog1.Description = "表示するフォルダを選択してください"
        ' The browser opens at the stored default rather than at the text box's current contents.
        FolderBrowserDialog1.SelectedPath = m_strDefaultExDir
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextDefaultExDir.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        ' A checked box with an empty path leaves DialogResult unset, so the dialog stays open.
        If ChkDefaultExDir.Checked And TextDefaultExDir.Text = "" Then
            MsgBox("既定のフォルダを選択してください", MsgBoxStyle.Exclamation, "警告")
        Else
            m_bDefaultExDir = ChkDefaultExDir.Checked
            m_strDefaultExDir = TextDefaultExDir.Text
            ' Setting DialogResult closes the modal form.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
End Class
End Namespace
