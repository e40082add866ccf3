<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProxy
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
    Me.Label1 = New System.Windows.Forms.Label()
    Me.txtProxyDataPath = New System.Windows.Forms.TextBox()
    Me.btnActivate = New System.Windows.Forms.Button()
    Me.btnCancel = New System.Windows.Forms.Button()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(16, 12)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(227, 12)
    Me.Label1.TabIndex = 3
    Me.Label1.Text = "代理認証データファイルのパスを入力してください"
    '
    'txtProxyDataPath
    '
    Me.txtProxyDataPath.Location = New System.Drawing.Point(16, 32)
    Me.txtProxyDataPath.Name = "txtProxyDataPath"
    Me.txtProxyDataPath.Size = New System.Drawing.Size(308, 19)
    Me.txtProxyDataPath.TabIndex = 0
    '
    'btnActivate
    '
    Me.btnActivate.Location = New System.Drawing.Point(96, 68)
    Me.btnActivate.Name = "btnActivate"
    Me.btnActivate.Size = New System.Drawing.Size(72, 28)
    Me.btnActivate.TabIndex = 1
    Me.btnActivate.Text = "認証"
    Me.btnActivate.UseVisualStyleBackColor = True
    '
    'btnCancel
    '
    Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCancel.Location = New System.Drawing.Point(180, 68)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(72, 28)
    Me.btnCancel.TabIndex = 2
    Me.btnCancel.Text = "キャンセル"
    Me.btnCancel.UseVisualStyleBackColor = True
    '
    'frmProxy
    '
    Me.AcceptButton = Me.btnActivate
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.btnCancel
    Me.ClientSize = New System.Drawing.Size(338, 109)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.btnActivate)
    Me.Controls.Add(Me.txtProxyDataPath)
    Me.Controls.Add(Me.Label1)
    Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmProxy"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "オフライン認証"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents txtProxyDataPath As System.Windows.Forms.TextBox
  Friend WithEvents btnActivate As System.Windows.Forms.Button
  Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
