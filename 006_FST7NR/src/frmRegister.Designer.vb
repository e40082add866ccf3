<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegister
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
    Me.txtSerialNo = New System.Windows.Forms.TextBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.txtCertificationID = New System.Windows.Forms.TextBox()
    Me.btnRegister = New System.Windows.Forms.Button()
    Me.btnCancel = New System.Windows.Forms.Button()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(16, 12)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(65, 12)
    Me.Label1.TabIndex = 4
    Me.Label1.Text = "プロダクトキー"
    '
    'txtSerialNo
    '
    Me.txtSerialNo.Location = New System.Drawing.Point(16, 32)
    Me.txtSerialNo.Name = "txtSerialNo"
    Me.txtSerialNo.ReadOnly = True
    Me.txtSerialNo.Size = New System.Drawing.Size(308, 19)
    Me.txtSerialNo.TabIndex = 2
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(16, 64)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(239, 12)
    Me.Label2.TabIndex = 5
    Me.Label2.Text = "このPCの認証ID をインターネットで登録します"
    '
    'txtCertificationID
    '
    Me.txtCertificationID.Location = New System.Drawing.Point(16, 84)
    Me.txtCertificationID.Name = "txtCertificationID"
    Me.txtCertificationID.ReadOnly = True
    Me.txtCertificationID.Size = New System.Drawing.Size(308, 19)
    Me.txtCertificationID.TabIndex = 3
    '
    'btnRegister
    '
    Me.btnRegister.Location = New System.Drawing.Point(96, 120)
    Me.btnRegister.Name = "btnRegister"
    Me.btnRegister.Size = New System.Drawing.Size(72, 28)
    Me.btnRegister.TabIndex = 0
    Me.btnRegister.Text = "登録"
    Me.btnRegister.UseVisualStyleBackColor = True
    '
    'btnCancel
    '
    Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCancel.Location = New System.Drawing.Point(180, 120)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(72, 28)
    Me.btnCancel.TabIndex = 1
    Me.btnCancel.Text = "キャンセル"
    Me.btnCancel.UseVisualStyleBackColor = True
    '
    'frmRegister
    '
    Me.AcceptButton = Me.btnRegister
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.btnCancel
    Me.ClientSize = New System.Drawing.Size(338, 161)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.btnRegister)
    Me.Controls.Add(Me.txtCertificationID)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.txtSerialNo)
    Me.Controls.Add(Me.Label1)
    Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmRegister"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "オンライン認証"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents txtSerialNo As System.Windows.Forms.TextBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents txtCertificationID As System.Windows.Forms.TextBox
  Friend WithEvents btnRegister As System.Windows.Forms.Button
  Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
