''' <summary>
''' Activates the product with a proxy data file. The trimmed path from the text box is set on
''' ActivationHelper.myActivate before proxy registration runs. A failure shows the status code and
''' its message, and the window closes in every case.
''' </summary>
Public Class frmProxy

  Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click

    '-- 代理認証データで認証する
    ActivationHelper.myActivate.APIProxyDataPath = Trim(txtProxyDataPath.Text)
    If (Not ActivationHelper.myActivate.APIRegistrationByProxyData()) Then
      MessageBox.Show(ActivationHelper.myActivate.APIErrorStatus.ToString() & ":" & ActivationHelper.GetAPIErrorMessage(ActivationHelper.myActivate.APIErrorStatus), "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
    End If
    Me.Close()

  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

    Me.Close()

  End Sub
End Class
