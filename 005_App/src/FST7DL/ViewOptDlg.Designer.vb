Namespace FST7DL
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewOptDlg
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ChkDefaultExDir As System.Windows.Forms.CheckBox
    Friend WithEvents LinkBrowseDir As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkCurDir As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextDefaultExDir As System.Windows.Forms.TextBox
    Friend WithEvents BtnOk As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ChkDefaultExDir = New System.Windows.Forms.CheckBox
        Me.LinkBrowseDir = New System.Windows.Forms.LinkLabel
        Me.LinkCurDir = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextDefaultExDir = New System.Windows.Forms.TextBox
        Me.BtnOk = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.SuspendLayout()
        '
        'ChkDefaultExDir
        '
        Me.ChkDefaultExDir.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChkDefaultExDir.Location = New System.Drawing.Point(12, 12)
        Me.ChkDefaultExDir.Name = "ChkDefaultExDir"
        Me.ChkDefaultExDir.Size = New System.Drawing.Size(276, 20)
        Me.ChkDefaultExDir.TabIndex = 3
        Me.ChkDefaultExDir.Text = "プログラム起動時につねに既定のフォルダを表示する"
        '
        'LinkBrowseDir
        '
        Me.LinkBrowseDir.AutoSize = True
        Me.LinkBrowseDir.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkBrowseDir.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkBrowseDir.Location = New System.Drawing.Point(28, 44)
        Me.LinkBrowseDir.Name = "LinkBrowseDir"
        Me.LinkBrowseDir.Size = New System.Drawing.Size(126, 12)
        Me.LinkBrowseDir.TabIndex = 4
        Me.LinkBrowseDir.TabStop = True
        Me.LinkBrowseDir.Text = "既定のフォルダを指定する"
        '
        'LinkCurDir
        '
        Me.LinkCurDir.AutoSize = True
        Me.LinkCurDir.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkCurDir.LinkColor = System.Drawing.Color.DarkBlue
        Me.LinkCurDir.Location = New System.Drawing.Point(28, 68)
        Me.LinkCurDir.Name = "LinkCurDir"
        Me.LinkCurDir.Size = New System.Drawing.Size(231, 12)
        Me.LinkCurDir.TabIndex = 5
        Me.LinkCurDir.TabStop = True
        Me.LinkCurDir.Text = "現在表示しているフォルダを既定のフォルダにする"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(169, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "現在指定されている既定のフォルダ"
        '
        'TextDefaultExDir
        '
        Me.TextDefaultExDir.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDefaultExDir.Location = New System.Drawing.Point(28, 112)
        Me.TextDefaultExDir.Name = "TextDefaultExDir"
        Me.TextDefaultExDir.ReadOnly = True
        Me.TextDefaultExDir.Size = New System.Drawing.Size(352, 21)
        Me.TextDefaultExDir.TabIndex = 7
        '
        'BtnOk
        '
        Me.BtnOk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnOk.Location = New System.Drawing.Point(124, 148)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(76, 24)
        Me.BtnOk.TabIndex = 0
        Me.BtnOk.Text = "完了"
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCancel.Location = New System.Drawing.Point(208, 148)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(72, 24)
        Me.BtnCancel.TabIndex = 1
        Me.BtnCancel.Text = "中止"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'ViewOptDlg
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(402, 186)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.TextDefaultExDir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkCurDir)
        Me.Controls.Add(Me.LinkBrowseDir)
        Me.Controls.Add(Me.ChkDefaultExDir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ViewOptDlg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "既定のフォルダの指定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
