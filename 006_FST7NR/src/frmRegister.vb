''' <summary>
''' On load, the form shows the serial number and certification ID held by
''' ActivationHelper.myActivate. Register sends the certification ID for online registration and, on
''' failure, shows the status code with its message. The form closes after either outcome or on
''' Cancel.
''' </summary>
Public Class frmRegister

  Private Sub frmRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    txtSerialNo.Text = ActivationHelper.myActivate.APISerialNo
    txtCertificationID.Text = ActivationHelper.myActivate.APICertificationID

  End Sub

  Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click

    '-- 認証IDをオンラインで登録する
    If (Not ActivationHelper.myActivate.APIRegistrationOfCertificationID()) Then
      MessageBox.Show(ActivationHelper.myActivate.APIErrorStatus.ToString() & ":" & ActivationHelper.GetAPIErrorMessage(ActivationHelper.myActivate.APIErrorStatus), "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
    End If
    Me.Close()

  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

    Me.Close()

  End Sub
End Class
