' Handlers for this dialog's links, buttons and menu items, each of which opens a file from the
' folder in strPath. Every handler except the web link first checks that its file exists, shows an
' error box and stops if it does not. strPath must be set before any control is used.
' haspdinst.exe is started with different switches: -i from the button, -i -kp from the menu, and
' -r only after the user confirms.
Imports System.IO

Namespace FST7DL
Public Class ShowHaspDlg
	''' <summary>
	''' Folder prefix for every opened file, joined by plain concatenation. "C:\Tools\" gives
	''' "C:\Tools\Offline.pdf", but "C:\Tools" gives "C:\ToolsOffline.pdf".
	''' </summary>
	Public strPath As String
	''' <summary>
	''' Passed to Activation.exe with a dash in front, so the default 712 becomes the argument
	''' "-712".
	''' </summary>
	Public nFeature As Integer = 712

	Private Sub LinkAboutOffline_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkAboutOffline.LinkClicked
		Dim strFile As String

		strFile = strPath & "Offline.pdf"

		If (System.IO.File.Exists(strFile) = False) Then
			MsgBox("ファイル Offline.pdf が見つかりません", MsgBoxStyle.Critical, "エラー")
			Return
		End If

		Process.Start(strFile)
	End Sub

	Private Sub btnInstHasp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstHasp.Click
		Dim strFile As String

		strFile = strPath & "haspdinst.exe"

		If (System.IO.File.Exists(strFile) = False) Then
			MsgBox("ファイル haspdinst.exe が見つかりません", MsgBoxStyle.Critical, "エラー")
			Return
		End If

		Try
			Process.Start(strFile, "-i")
		Catch
			MsgBox("プログラムの起動に失敗しました", MsgBoxStyle.Critical, "エラー")
		End Try
	End Sub

	Private Sub btnActivation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivation.Click
		Dim strFile As String
		Dim strParam As String

		strFile = strPath & "Activation.exe"

		If (System.IO.File.Exists(strFile) = False) Then
			MsgBox("ファイル Activation.exe が見つかりません", MsgBoxStyle.Critical, "エラー")
			Return
		End If

		strParam = "-" & nFeature

		Try
			Process.Start(strFile, strParam)
		Catch
			MsgBox("プログラムの起動に失敗しました", MsgBoxStyle.Critical, "エラー")
		End Try
	End Sub

	Private Sub btnOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffline.Click
		Dim strFile As String

		strFile = strPath & "hasprus.exe"

		If (System.IO.File.Exists(strFile) = False) Then
			MsgBox("ファイル hasprus.exe が見つかりません", MsgBoxStyle.Critical, "エラー")
			Return
		End If

		Process.Start(strFile)
	End Sub

	Private Sub mnuInstKp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInstKp.Click
		Dim strFile As String

		strFile = strPath & "haspdinst.exe"

		If (System.IO.File.Exists(strFile) = False) Then
			MsgBox("ファイル haspdinst.exe が見つかりません", MsgBoxStyle.Critical, "エラー")
			Return
		End If

		Try
			Process.Start(strFile, "-i -kp")
		Catch
			MsgBox("プログラムの起動に失敗しました", MsgBoxStyle.Critical, "エラー")
		End Try
	End Sub

	Private Sub LinkTroubleShoot_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkTroubleShoot.LinkClicked
		Try
			' Any failure to open the page is silently ignored.
			Process.Start("http://www.vendor.example/hasp_trouble.html")
		Catch
		End Try
	End Sub

	Private Sub mnuRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemove.Click
		Dim strFile As String

		strFile = strPath & "haspdinst.exe"

		If (System.IO.File.Exists(strFile) = False) Then
			MsgBox("ファイル haspdinst.exe が見つかりません", MsgBoxStyle.Critical, "エラー")
			Return
		End If

		' Only an explicit Yes continues. No, or closing the box, returns without starting the
		' removal.
		If (MsgBox("ドライバを削除してもよろしいですか？", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "確認") <> MsgBoxResult.Yes) Then
			Return
		End If

		Try
			Process.Start(strFile, "-r")
		Catch
			MsgBox("プログラムの起動に失敗しました", MsgBoxStyle.Critical, "エラー")
		End Try
	End Sub
End Class
End Namespace
