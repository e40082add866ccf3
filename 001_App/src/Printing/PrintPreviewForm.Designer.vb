Namespace Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintPreviewForm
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

    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents PrintButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PreviousButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NextButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZoomInButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZoomOutButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StyleLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents StyleComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents PageStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents PreviewControl As System.Windows.Forms.PrintPreviewControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.PrintButton = New System.Windows.Forms.ToolStripButton()
        Me.PreviousButton = New System.Windows.Forms.ToolStripButton()
        Me.NextButton = New System.Windows.Forms.ToolStripButton()
        Me.ZoomInButton = New System.Windows.Forms.ToolStripButton()
        Me.ZoomOutButton = New System.Windows.Forms.ToolStripButton()
        Me.Separator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.StyleLabel = New System.Windows.Forms.ToolStripLabel()
        Me.StyleComboBox = New System.Windows.Forms.ToolStripComboBox()
        Me.Separator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseButton = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.PageStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PreviewControl = New System.Windows.Forms.PrintPreviewControl()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintButton, Me.PreviousButton, Me.NextButton, Me.ZoomInButton, Me.ZoomOutButton, Me.Separator1, Me.StyleLabel, Me.StyleComboBox, Me.Separator2, Me.CloseButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip.TabIndex = 0
        '
        'PrintButton
        '
        Me.PrintButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Text = "印刷(&P)"
        Me.PrintButton.ToolTipText = "印刷"
        '
        'PreviousButton
        '
        Me.PreviousButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PreviousButton.Name = "PreviousButton"
        Me.PreviousButton.Text = "前頁(&B)"
        Me.PreviousButton.ToolTipText = "前のページ"
        '
        'NextButton
        '
        Me.NextButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Text = "次頁(&N)"
        Me.NextButton.ToolTipText = "次のページ"
        '
        'ZoomInButton
        '
        Me.ZoomInButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ZoomInButton.Name = "ZoomInButton"
        Me.ZoomInButton.Text = "拡大(&I)"
        Me.ZoomInButton.ToolTipText = "拡大"
        '
        'ZoomOutButton
        '
        Me.ZoomOutButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ZoomOutButton.Name = "ZoomOutButton"
        Me.ZoomOutButton.Text = "縮小(&O)"
        Me.ZoomOutButton.ToolTipText = "縮小"
        '
        'Separator1
        '
        Me.Separator1.Name = "Separator1"
        '
        'StyleLabel
        '
        Me.StyleLabel.Name = "StyleLabel"
        Me.StyleLabel.Text = "倍率"
        '
        'StyleComboBox
        '
        Me.StyleComboBox.Name = "StyleComboBox"
        Me.StyleComboBox.Size = New System.Drawing.Size(80, 25)
        '
        'Separator2
        '
        Me.Separator2.Name = "Separator2"
        '
        'CloseButton
        '
        Me.CloseButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Text = "閉じる(&C)"
        Me.CloseButton.ToolTipText = "閉じる"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PageStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 539)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip.TabIndex = 2
        '
        'PageStatusLabel
        '
        Me.PageStatusLabel.Name = "PageStatusLabel"
        Me.PageStatusLabel.Text = ""
        '
        'PreviewControl
        '
        Me.PreviewControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewControl.Location = New System.Drawing.Point(0, 25)
        Me.PreviewControl.Name = "PreviewControl"
        Me.PreviewControl.Size = New System.Drawing.Size(784, 514)
        Me.PreviewControl.TabIndex = 1
        '
        'PrintPreviewForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.PreviewControl)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ToolStrip)
        Me.Name = "PrintPreviewForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "印刷プレビュー"
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
