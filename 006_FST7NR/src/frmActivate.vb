Imports Newtone.NR

''' <summary>
''' Gates startup on license activation. On load it resets every setting of the shared
''' `ActivationHelper.myActivate` object. If the machine is already activated, it sets a
''' date-derived exit code and closes at once. Otherwise the user enters a 19-digit product key,
''' which is validated and stored as the serial number. Activation then runs through `frmRegister`
''' or `frmProxy`, and the status is checked again. The exit code is only set on a successful check,
''' so closing with `btnClose` leaves the default code instead. A menu item launches the older UI
''' executable from this program's own folder.
''' </summary>
Public Class frmActivate
  Private Const PRODUCT_NAME As String = "FreeStructure7"
  Private Const NR_REGISTRY As String = "Software\Structure\FST7"
  Private Const NR_PRODUCT As String = "FST7-1000"
  Private Const OLD_UI As String = "FST7NR_Old.exe"

  Private strCommand As String
  Private nSuccess As Integer

  Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' All settings are assigned before any status check, because both the load check and the
    ' button handler read this one shared object.
    With ActivationHelper.myActivate
      .APIEncryptionPassword = "ENCRYPTION_PASSWORD_PLACEHOLDER"
      .APIEncryptionSaltString = "ENCRYPTION_SALT_PLACEHOLDER"
      .APIErrorStatus = APIErrorType.Success
      .APILicenseKey = ""
      .APIOverwriteModeOfExpirationDateUpdate = True
      .APIProductID = NR_PRODUCT
      .APIProxyDataPath = ""
      .APIUseProxyServer = False
      .APIProxyServerAddress = ""
      .APIProxyServerPort = ""
      .APIProxyServerUserName = ""
      .APIProxyServerPassword = ""
      .APIReleaseKey = ""
      .APIReleaseStatus = ""
      .APIRentalPeriod = 0
      .APISerialNo = ""
      .APITrialPeriod = 0
      .APIUseCpuInfo = True
      .APIUseMacAddress = True
      .APIVendorsProductStartRegistryKeyPath = NR_REGISTRY
      .APIWebServiceUseBasicAuthentication = False
      .APIWebServiceBasicAuthenticationUserName = ""
      .APIWebServiceBasicAuthenticationPassword = ""
      .APIWebServiceCheckPassword = "CHECK_PASSWORD_PLACEHOLDER"
      .APIWebServiceTimeout = 60
      .APIWebServiceURL = "http://203.0.113.10/NR2WebService/Service.asmx"
    End With

    Me.Text = PRODUCT_NAME & " のユーザー認証"

    ' The success exit code is 13 times the days since 1900-01-01; for example, 45000 days gives
    ' 585000.
    nSuccess = (90 - 77) * DateDiff(DateInterval.Day, #1/1/1900#, Now())
    '-- コマンドライン取得
    strCommand = Trim(Command)
    '-- 認証済みなら終了
    If (ActivationHelper.myActivate.APIActivateStatusCheck() = APIStatusType.Success) Then
      ' The "-a" switch only adds the message box; the exit path is the same without it.
      If (strCommand = "-a") Then
        MsgBox("プロテクトは解除されています", MsgBoxStyle.Information, "情報")
      End If
      ' `ExitCode` is set before `Close` so that the process ends with this value.
      System.Environment.ExitCode = nSuccess
      Me.Close()
    End If

  End Sub

  Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click

    Dim strKey As String
    Dim nReturn As Integer
    strKey = GetProductKey()
    ' `GetProductKey` has already shown its error when it returns empty, so nothing more is done
    ' here.
    If (strKey = "") Then
      Exit Sub
    End If
    '-- シリアル設定
    ActivationHelper.myActivate.APISerialNo = strKey
    ' Without a proxy, a certification ID is generated first; if that fails, the error code and
    ' its text are shown and the form stays open.
    If (chkProxy.Checked = False) Then
      If (Not ActivationHelper.myActivate.APIGenerationOfNewCertificationID()) Then
        MessageBox.Show(ActivationHelper.myActivate.APIErrorStatus.ToString() & ":" & ActivationHelper.GetAPIErrorMessage(ActivationHelper.myActivate.APIErrorStatus), "エラー", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Exit Sub
      End If
      Dim frm As New frmRegister
      frm.ShowDialog()
      frm.Dispose()
    Else
      Dim frm As New frmProxy
      frm.ShowDialog()
      frm.Dispose()
    End If
    '-- ライセンスチェック
    nReturn = ActivationHelper.myActivate.APIActivateStatusCheck()
    If (nReturn = APIStatusType.Success) Then
      System.Environment.ExitCode = nSuccess
      Me.Close()
    End If

  End Sub

  Private Function GetProductKey() As String

    Dim strKey As String
    Dim strChar As String
    Dim nFlag As Integer

    GetProductKey = ""
    strKey = Trim(txtProductKey.Text)
    ' Inner spaces are removed, so "1234 5678 9012 3456 789" becomes 19 digits and passes.
    strKey = strKey.Replace(" ", "")
    nFlag = 0
    If (strKey.Length <> 19) Then
      nFlag = 1
    Else
      ' Each character is tested on its own, so every one of the 19 must be a digit.
      For i As Integer = 0 To 18
        strChar = strKey.Substring(i, 1)
        If (IsNumeric(strChar) = False) Then
          nFlag = 1
          Exit For
        End If
      Next i
    End If
    If (nFlag > 0) Then
      MsgBox("プロダクトキーが19桁の数字になっていません", MsgBoxStyle.Critical, "エラー")
    Else
      GetProductKey = strKey
    End If

  End Function

  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

    Me.Close()

  End Sub

  Private Sub mnuOldUI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOldUI.Click

    Dim strProgram As String
    Dim strPath As String

    '-- 旧式のUIを起動する
    strProgram = Application.ExecutablePath
    strProgram = IO.Path.GetDirectoryName(strProgram)
    ' The backslash is only added when missing; for an executable in a drive root, the directory
    ' already ends with one, as in "C:\".
    If (Microsoft.VisualBasic.Right(strProgram, 1) <> "\") Then
      strProgram = strProgram & "\"
    End If
    strPath = strProgram & OLD_UI
    '-- ファイルが存在しない場合は終了
    If (IO.File.Exists(strPath) = False) Then
      MsgBox(OLD_UI & " が見つかりません", MsgBoxStyle.Critical, "エラー")
      Exit Sub
    End If

    Try
      ' `Shell` does not wait, so this form closes while the old UI keeps running; a launch error
      ' keeps the form open.
      Shell(strPath, AppWinStyle.NormalFocus, False)
      '-- フォームを閉じる
      Me.Close()
    Catch ex As Exception
      MsgBox("プログラムの起動に失敗しました", MsgBoxStyle.Critical, "エラー")
      Exit Sub
    End Try

  End Sub
End Class
