<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivate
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
    Me.components = New System.ComponentModel.Container()
    Me.btnActivate = New System.Windows.Forms.Button()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.txtProductKey = New System.Windows.Forms.TextBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.btnClose = New System.Windows.Forms.Button()
    Me.chkProxy = New System.Windows.Forms.CheckBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.mnuOldUI = New System.Windows.Forms.ToolStripMenuItem()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.ContextMenuStrip1.SuspendLayout()
    Me.SuspendLayout()
    '
    'btnActivate
    '
    Me.btnActivate.Location = New System.Drawing.Point(96, 212)
    Me.btnActivate.Name = "btnActivate"
    Me.btnActivate.Size = New System.Drawing.Size(72, 28)
    Me.btnActivate.TabIndex = 2
    Me.btnActivate.Text = "次へ"
    Me.btnActivate.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label1.Location = New System.Drawing.Point(16, 92)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(247, 12)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = "・ インターネットによるオンライン認証を行う場合"
    '
    'txtProductKey
    '
    Me.txtProductKey.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtProductKey.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txtProductKey.Location = New System.Drawing.Point(16, 56)
    Me.txtProductKey.Name = "txtProductKey"
    Me.txtProductKey.Size = New System.Drawing.Size(308, 22)
    Me.txtProductKey.TabIndex = 0
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(16, 36)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(297, 12)
    Me.Label2.TabIndex = 3
    Me.Label2.Text = "( 途中に空白を入れることができますが、空白は無視されます )"
    '
    'btnClose
    '
    Me.btnClose.Location = New System.Drawing.Point(180, 212)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(72, 28)
    Me.btnClose.TabIndex = 3
    Me.btnClose.Text = "閉じる"
    Me.btnClose.UseVisualStyleBackColor = True
    '
    'chkProxy
    '
    Me.chkProxy.AutoSize = True
    Me.chkProxy.Location = New System.Drawing.Point(40, 180)
    Me.chkProxy.Name = "chkProxy"
    Me.chkProxy.Size = New System.Drawing.Size(223, 16)
    Me.chkProxy.TabIndex = 1
    Me.chkProxy.Text = "インターネット回線を使用せずに認証を行う"
    Me.chkProxy.UseVisualStyleBackColor = True
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(16, 12)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(231, 14)
    Me.Label3.TabIndex = 1
    Me.Label3.Text = "以下に 19 桁のプロダクトキーを入力してください"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label4.Location = New System.Drawing.Point(12, 136)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(284, 12)
    Me.Label4.TabIndex = 1
    Me.Label4.Text = "・ インターネットを使用しないオフライン認証を行う場合"
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(36, 156)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(203, 14)
    Me.Label5.TabIndex = 1
    Me.Label5.Text = "以下をチェックして 「次へ」 を押してください"
    '
    'ContextMenuStrip1
    '
    Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOldUI})
    Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
    Me.ContextMenuStrip1.Size = New System.Drawing.Size(189, 26)
    '
    'mnuOldUI
    '
    Me.mnuOldUI.Name = "mnuOldUI"
    Me.mnuOldUI.Size = New System.Drawing.Size(188, 22)
    Me.mnuOldUI.Text = "旧タイプのUIを使用する"
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.Location = New System.Drawing.Point(32, 112)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(121, 14)
    Me.Label6.TabIndex = 1
    Me.Label6.Text = " 「次へ」 を押してください"
    '
    'frmActivate
    '
    Me.AcceptButton = Me.btnActivate
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(338, 251)
    Me.ContextMenuStrip = Me.ContextMenuStrip1
    Me.Controls.Add(Me.chkProxy)
    Me.Controls.Add(Me.btnClose)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.btnActivate)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.txtProductKey)
    Me.Controls.Add(Me.Label3)
    Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.ImeMode = System.Windows.Forms.ImeMode.Alpha
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmActivate"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "ユーザー認証"
    Me.ContextMenuStrip1.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents btnActivate As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents txtProductKey As System.Windows.Forms.TextBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents btnClose As System.Windows.Forms.Button
  Friend WithEvents chkProxy As System.Windows.Forms.CheckBox
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents mnuOldUI As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
