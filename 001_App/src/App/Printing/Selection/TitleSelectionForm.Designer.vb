Namespace App.Printing.Selection
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TitleSelectionForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TitleList As System.Windows.Forms.CheckedListBox
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents SelectAllLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ClearAllLink As System.Windows.Forms.LinkLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TitleList = New System.Windows.Forms.CheckedListBox()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SelectAllLink = New System.Windows.Forms.LinkLabel()
        Me.ClearAllLink = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'InfoLabel
        '
        Me.InfoLabel.AutoSize = True
        Me.InfoLabel.Location = New System.Drawing.Point(12, 9)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(180, 12)
        Me.InfoLabel.TabIndex = 0
        Me.InfoLabel.Text = "データを選択してください。"
        '
        'TitleList
        '
        Me.TitleList.CheckOnClick = True
        Me.TitleList.FormattingEnabled = True
        Me.TitleList.Location = New System.Drawing.Point(12, 30)
        Me.TitleList.Name = "TitleList"
        Me.TitleList.Size = New System.Drawing.Size(300, 214)
        Me.TitleList.TabIndex = 1
        '
        'SelectAllLink
        '
        Me.SelectAllLink.AutoSize = True
        Me.SelectAllLink.Location = New System.Drawing.Point(12, 254)
        Me.SelectAllLink.Name = "SelectAllLink"
        Me.SelectAllLink.Size = New System.Drawing.Size(53, 12)
        Me.SelectAllLink.TabIndex = 2
        Me.SelectAllLink.TabStop = True
        Me.SelectAllLink.Text = "すべて選択"
        '
        'ClearAllLink
        '
        Me.ClearAllLink.AutoSize = True
        Me.ClearAllLink.Location = New System.Drawing.Point(90, 254)
        Me.ClearAllLink.Name = "ClearAllLink"
        Me.ClearAllLink.Size = New System.Drawing.Size(53, 12)
        Me.ClearAllLink.TabIndex = 3
        Me.ClearAllLink.TabStop = True
        Me.ClearAllLink.Text = "すべて解除"
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(156, 280)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(75, 25)
        Me.OkButton.TabIndex = 4
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(237, 280)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(75, 25)
        Me.CancelButton.TabIndex = 5
        Me.CancelButton.Text = "キャンセル"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'TitleSelectionForm
        '
        MyBase.AcceptButton = Me.OkButton
        MyBase.CancelButton = Me.CancelButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 317)
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.TitleList)
        Me.Controls.Add(Me.SelectAllLink)
        Me.Controls.Add(Me.ClearAllLink)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TitleSelectionForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "データの選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
