Namespace FST7DL
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShowHaspDlg
	Inherits System.Windows.Forms.Form

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.LinkAboutOffline = New System.Windows.Forms.LinkLabel
		Me.btnClose = New System.Windows.Forms.Button
		Me.LinkTroubleShoot = New System.Windows.Forms.LinkLabel
		Me.Label1 = New System.Windows.Forms.Label
		Me.btnInstHasp = New System.Windows.Forms.Button
		Me.btnActivation = New System.Windows.Forms.Button
		Me.btnOffline = New System.Windows.Forms.Button
		Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.mnuInstKp = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuRemove = New System.Windows.Forms.ToolStripMenuItem
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.ContextMenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(32, 32)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(368, 32)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "この PC で初めてこのプログラムを使用する場合は、以下のボタンによりドライバをインストー" & _
			"ルしてください。"
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(32, 204)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(354, 12)
		Me.Label4.TabIndex = 9
		Me.Label4.Text = "このプログラムを 7 日を超えて継続使用するにはユーザー認証が必要です。"
		'
		'Label5
		'
		Me.Label5.Location = New System.Drawing.Point(32, 224)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(368, 32)
		Me.Label5.TabIndex = 10
		Me.Label5.Text = "プロダクトキーを購入済みの方は以下のボタンによりインターネットを通じた認証を行ってく" & _
			"ださい。"
		'
		'Label6
		'
		Me.Label6.Location = New System.Drawing.Point(60, 104)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(340, 32)
		Me.Label6.TabIndex = 5
		Me.Label6.Text = "Please Wait... と表示されたウィンドウがポップアップし、正常終了するとOperation succ" & _
			"essfully Completed と表示されます。"
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Location = New System.Drawing.Point(32, 104)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(25, 12)
		Me.Label7.TabIndex = 4
		Me.Label7.Text = "注 )"
		'
		'Label9
		'
		Me.Label9.Location = New System.Drawing.Point(32, 320)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(368, 32)
		Me.Label9.TabIndex = 13
		Me.Label9.Text = "何らかの理由でインターネットによる認証が行えない場合は以下のリンクによりオフライン認" & _
			"証を行うことができます。"
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.Location = New System.Drawing.Point(32, 396)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(325, 12)
		Me.Label10.TabIndex = 15
		Me.Label10.Text = "オフライン認証の手順については以下のPDF文書を参照してください。"
		'
		'LinkAboutOffline
		'
		Me.LinkAboutOffline.AutoSize = True
		Me.LinkAboutOffline.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkAboutOffline.LinkColor = System.Drawing.Color.DarkBlue
		Me.LinkAboutOffline.Location = New System.Drawing.Point(32, 416)
		Me.LinkAboutOffline.Name = "LinkAboutOffline"
		Me.LinkAboutOffline.Size = New System.Drawing.Size(143, 12)
		Me.LinkAboutOffline.TabIndex = 16
		Me.LinkAboutOffline.TabStop = True
		Me.LinkAboutOffline.Text = "オフライン認証の手順について"
		'
		'btnClose
		'
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
		Me.btnClose.Location = New System.Drawing.Point(320, 428)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(80, 24)
		Me.btnClose.TabIndex = 0
		Me.btnClose.Text = "閉じる"
		Me.btnClose.UseVisualStyleBackColor = True
		'
		'LinkTroubleShoot
		'
		Me.LinkTroubleShoot.AutoSize = True
		Me.LinkTroubleShoot.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
		Me.LinkTroubleShoot.LinkColor = System.Drawing.Color.DarkBlue
		Me.LinkTroubleShoot.Location = New System.Drawing.Point(60, 156)
		Me.LinkTroubleShoot.Name = "LinkTroubleShoot"
		Me.LinkTroubleShoot.Size = New System.Drawing.Size(243, 12)
		Me.LinkTroubleShoot.TabIndex = 7
		Me.LinkTroubleShoot.TabStop = True
		Me.LinkTroubleShoot.Text = "ドライバのインストールに関するトラブルシューティング"
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(60, 136)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(296, 12)
		Me.Label1.TabIndex = 6
		Me.Label1.Text = "インストールに失敗する場合は以下のリンクを参照してください。"
		'
		'btnInstHasp
		'
		Me.btnInstHasp.Location = New System.Drawing.Point(64, 68)
		Me.btnInstHasp.Name = "btnInstHasp"
		Me.btnInstHasp.Size = New System.Drawing.Size(124, 24)
		Me.btnInstHasp.TabIndex = 3
		Me.btnInstHasp.Text = "実行環境の初期化"
		Me.btnInstHasp.UseVisualStyleBackColor = True
		'
		'btnActivation
		'
		Me.btnActivation.Location = New System.Drawing.Point(64, 260)
		Me.btnActivation.Name = "btnActivation"
		Me.btnActivation.Size = New System.Drawing.Size(124, 24)
		Me.btnActivation.TabIndex = 11
		Me.btnActivation.Text = "ユーザー認証"
		Me.btnActivation.UseVisualStyleBackColor = True
		'
		'btnOffline
		'
		Me.btnOffline.Location = New System.Drawing.Point(64, 360)
		Me.btnOffline.Name = "btnOffline"
		Me.btnOffline.Size = New System.Drawing.Size(124, 24)
		Me.btnOffline.TabIndex = 14
		Me.btnOffline.Text = "オフライン認証"
		Me.btnOffline.UseVisualStyleBackColor = True
		'
		'ContextMenuStrip1
		'
		Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuInstKp, Me.mnuRemove})
		Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
		Me.ContextMenuStrip1.ShowImageMargin = False
		Me.ContextMenuStrip1.Size = New System.Drawing.Size(210, 48)
		'
		'mnuInstKp
		'
		Me.mnuInstKp.Name = "mnuInstKp"
		Me.mnuInstKp.Size = New System.Drawing.Size(209, 22)
		Me.mnuInstKp.Text = "強制的にドライバをインストールする"
		'
		'mnuRemove
		'
		Me.mnuRemove.Name = "mnuRemove"
		Me.mnuRemove.Size = New System.Drawing.Size(209, 22)
		Me.mnuRemove.Text = "ドライバを削除する"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label3.Location = New System.Drawing.Point(12, 12)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(125, 12)
		Me.Label3.TabIndex = 1
		Me.Label3.Text = "● 実行環境の初期化"
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label8.Location = New System.Drawing.Point(12, 184)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(93, 12)
		Me.Label8.TabIndex = 8
		Me.Label8.Text = "● ユーザー認証"
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label11.Location = New System.Drawing.Point(12, 300)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(97, 12)
		Me.Label11.TabIndex = 12
		Me.Label11.Text = "● オフライン認証"
		'
		'ShowHaspDlg
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(416, 463)
		Me.ContextMenuStrip = Me.ContextMenuStrip1
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.btnActivation)
		Me.Controls.Add(Me.btnOffline)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.LinkAboutOffline)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.LinkTroubleShoot)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.btnInstHasp)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label7)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "ShowHaspDlg"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "ユーザー認証"
		Me.ContextMenuStrip1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents LinkAboutOffline As System.Windows.Forms.LinkLabel
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents btnInstHasp As System.Windows.Forms.Button
	Friend WithEvents btnActivation As System.Windows.Forms.Button
	Friend WithEvents btnOffline As System.Windows.Forms.Button
	Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
	Friend WithEvents mnuInstKp As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents LinkTroubleShoot As System.Windows.Forms.LinkLabel
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents mnuRemove As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label

End Class
End Namespace
