Namespace ShapeForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParameterForm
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

    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents ParamList As System.Windows.Forms.ListView
    Friend WithEvents ParamPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ParamLabel0 As System.Windows.Forms.Label
    Friend WithEvents ParamLabel1 As System.Windows.Forms.Label
    Friend WithEvents ParamLabel2 As System.Windows.Forms.Label
    Friend WithEvents ParamLabel3 As System.Windows.Forms.Label
    Friend WithEvents ParamLabel4 As System.Windows.Forms.Label
    Friend WithEvents ParamBox0 As System.Windows.Forms.TextBox
    Friend WithEvents ParamBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ParamBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ParamBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ParamBox4 As System.Windows.Forms.TextBox
    Friend WithEvents UnitLabel0 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel1 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel2 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel3 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel4 As System.Windows.Forms.Label
    Friend WithEvents BothCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ShapePicture As System.Windows.Forms.PictureBox
    Friend WithEvents AreaLabel As System.Windows.Forms.Label
    Friend WithEvents AreaValueLabel As System.Windows.Forms.Label
    Friend WithEvents AreaUnitLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents ShowAllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents EditLink As System.Windows.Forms.LinkLabel
    Friend WithEvents DrawLink As System.Windows.Forms.LinkLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ParamList = New System.Windows.Forms.ListView()
        Me.ParamPicture = New System.Windows.Forms.PictureBox()
        Me.ShapePicture = New System.Windows.Forms.PictureBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.ParamLabel0 = New System.Windows.Forms.Label()
        Me.ParamBox0 = New System.Windows.Forms.TextBox()
        Me.UnitLabel0 = New System.Windows.Forms.Label()
        Me.ParamLabel1 = New System.Windows.Forms.Label()
        Me.ParamBox1 = New System.Windows.Forms.TextBox()
        Me.UnitLabel1 = New System.Windows.Forms.Label()
        Me.ParamLabel2 = New System.Windows.Forms.Label()
        Me.ParamBox2 = New System.Windows.Forms.TextBox()
        Me.UnitLabel2 = New System.Windows.Forms.Label()
        Me.ParamLabel3 = New System.Windows.Forms.Label()
        Me.ParamBox3 = New System.Windows.Forms.TextBox()
        Me.UnitLabel3 = New System.Windows.Forms.Label()
        Me.ParamLabel4 = New System.Windows.Forms.Label()
        Me.ParamBox4 = New System.Windows.Forms.TextBox()
        Me.UnitLabel4 = New System.Windows.Forms.Label()
        Me.AreaLabel = New System.Windows.Forms.Label()
        Me.AreaValueLabel = New System.Windows.Forms.Label()
        Me.AreaUnitLabel = New System.Windows.Forms.Label()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.BothCheck = New System.Windows.Forms.CheckBox()
        Me.ShowAllCheck = New System.Windows.Forms.CheckBox()
        Me.EditLink = New System.Windows.Forms.LinkLabel()
        Me.DrawLink = New System.Windows.Forms.LinkLabel()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        CType(Me.ParamPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShapePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(12, 12)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(41, 12)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "形状名"
        '
        'NameBox
        '
        Me.NameBox.Location = New System.Drawing.Point(70, 9)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Size = New System.Drawing.Size(200, 19)
        Me.NameBox.TabIndex = 1
        '
        'ParamList
        '
        Me.ParamList.HideSelection = False
        Me.ParamList.LargeImageList = Me.ImageList
        Me.ParamList.Location = New System.Drawing.Point(12, 36)
        Me.ParamList.MultiSelect = False
        Me.ParamList.Name = "ParamList"
        Me.ParamList.Size = New System.Drawing.Size(258, 140)
        Me.ParamList.TabIndex = 2
        Me.ParamList.UseCompatibleStateImageBehavior = False
        '
        'ShowAllCheck
        '
        Me.ShowAllCheck.AutoSize = True
        Me.ShowAllCheck.Location = New System.Drawing.Point(282, 12)
        Me.ShowAllCheck.Name = "ShowAllCheck"
        Me.ShowAllCheck.Size = New System.Drawing.Size(108, 16)
        Me.ShowAllCheck.TabIndex = 3
        Me.ShowAllCheck.Text = "すべての形状を表示"
        Me.ShowAllCheck.UseVisualStyleBackColor = True
        '
        'ShapePicture
        '
        Me.ShapePicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShapePicture.Location = New System.Drawing.Point(282, 36)
        Me.ShapePicture.Name = "ShapePicture"
        Me.ShapePicture.Size = New System.Drawing.Size(140, 140)
        Me.ShapePicture.TabIndex = 4
        Me.ShapePicture.TabStop = False
        '
        'ParamPicture
        '
        Me.ParamPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ParamPicture.Location = New System.Drawing.Point(282, 190)
        Me.ParamPicture.Name = "ParamPicture"
        Me.ParamPicture.Size = New System.Drawing.Size(140, 130)
        Me.ParamPicture.TabIndex = 5
        Me.ParamPicture.TabStop = False
        '
        'ParamLabel0
        '
        Me.ParamLabel0.AutoSize = True
        Me.ParamLabel0.Location = New System.Drawing.Point(12, 193)
        Me.ParamLabel0.Name = "ParamLabel0"
        Me.ParamLabel0.Size = New System.Drawing.Size(110, 12)
        Me.ParamLabel0.TabIndex = 6
        Me.ParamLabel0.Text = "寸法1"
        '
        'ParamBox0
        '
        Me.ParamBox0.Location = New System.Drawing.Point(128, 190)
        Me.ParamBox0.Name = "ParamBox0"
        Me.ParamBox0.Size = New System.Drawing.Size(80, 19)
        Me.ParamBox0.TabIndex = 7
        Me.ParamBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitLabel0
        '
        Me.UnitLabel0.AutoSize = True
        Me.UnitLabel0.Location = New System.Drawing.Point(214, 193)
        Me.UnitLabel0.Name = "UnitLabel0"
        Me.UnitLabel0.Size = New System.Drawing.Size(23, 12)
        Me.UnitLabel0.TabIndex = 8
        Me.UnitLabel0.Text = "mm"
        '
        'ParamLabel1
        '
        Me.ParamLabel1.AutoSize = True
        Me.ParamLabel1.Location = New System.Drawing.Point(12, 220)
        Me.ParamLabel1.Name = "ParamLabel1"
        Me.ParamLabel1.Size = New System.Drawing.Size(110, 12)
        Me.ParamLabel1.TabIndex = 9
        Me.ParamLabel1.Text = "寸法2"
        '
        'ParamBox1
        '
        Me.ParamBox1.Location = New System.Drawing.Point(128, 217)
        Me.ParamBox1.Name = "ParamBox1"
        Me.ParamBox1.Size = New System.Drawing.Size(80, 19)
        Me.ParamBox1.TabIndex = 10
        Me.ParamBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitLabel1
        '
        Me.UnitLabel1.AutoSize = True
        Me.UnitLabel1.Location = New System.Drawing.Point(214, 220)
        Me.UnitLabel1.Name = "UnitLabel1"
        Me.UnitLabel1.Size = New System.Drawing.Size(23, 12)
        Me.UnitLabel1.TabIndex = 11
        Me.UnitLabel1.Text = "mm"
        '
        'ParamLabel2
        '
        Me.ParamLabel2.AutoSize = True
        Me.ParamLabel2.Location = New System.Drawing.Point(12, 247)
        Me.ParamLabel2.Name = "ParamLabel2"
        Me.ParamLabel2.Size = New System.Drawing.Size(110, 12)
        Me.ParamLabel2.TabIndex = 12
        Me.ParamLabel2.Text = "寸法3"
        '
        'ParamBox2
        '
        Me.ParamBox2.Location = New System.Drawing.Point(128, 244)
        Me.ParamBox2.Name = "ParamBox2"
        Me.ParamBox2.Size = New System.Drawing.Size(80, 19)
        Me.ParamBox2.TabIndex = 13
        Me.ParamBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitLabel2
        '
        Me.UnitLabel2.AutoSize = True
        Me.UnitLabel2.Location = New System.Drawing.Point(214, 247)
        Me.UnitLabel2.Name = "UnitLabel2"
        Me.UnitLabel2.Size = New System.Drawing.Size(23, 12)
        Me.UnitLabel2.TabIndex = 14
        Me.UnitLabel2.Text = "mm"
        '
        'ParamLabel3
        '
        Me.ParamLabel3.AutoSize = True
        Me.ParamLabel3.Location = New System.Drawing.Point(12, 274)
        Me.ParamLabel3.Name = "ParamLabel3"
        Me.ParamLabel3.Size = New System.Drawing.Size(110, 12)
        Me.ParamLabel3.TabIndex = 15
        Me.ParamLabel3.Text = "寸法4"
        '
        'ParamBox3
        '
        Me.ParamBox3.Location = New System.Drawing.Point(128, 271)
        Me.ParamBox3.Name = "ParamBox3"
        Me.ParamBox3.Size = New System.Drawing.Size(80, 19)
        Me.ParamBox3.TabIndex = 16
        Me.ParamBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitLabel3
        '
        Me.UnitLabel3.AutoSize = True
        Me.UnitLabel3.Location = New System.Drawing.Point(214, 274)
        Me.UnitLabel3.Name = "UnitLabel3"
        Me.UnitLabel3.Size = New System.Drawing.Size(23, 12)
        Me.UnitLabel3.TabIndex = 17
        Me.UnitLabel3.Text = "mm"
        '
        'ParamLabel4
        '
        Me.ParamLabel4.AutoSize = True
        Me.ParamLabel4.Location = New System.Drawing.Point(12, 301)
        Me.ParamLabel4.Name = "ParamLabel4"
        Me.ParamLabel4.Size = New System.Drawing.Size(110, 12)
        Me.ParamLabel4.TabIndex = 18
        Me.ParamLabel4.Text = "寸法5"
        '
        'ParamBox4
        '
        Me.ParamBox4.Location = New System.Drawing.Point(128, 298)
        Me.ParamBox4.Name = "ParamBox4"
        Me.ParamBox4.Size = New System.Drawing.Size(80, 19)
        Me.ParamBox4.TabIndex = 19
        Me.ParamBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UnitLabel4
        '
        Me.UnitLabel4.AutoSize = True
        Me.UnitLabel4.Location = New System.Drawing.Point(214, 301)
        Me.UnitLabel4.Name = "UnitLabel4"
        Me.UnitLabel4.Size = New System.Drawing.Size(23, 12)
        Me.UnitLabel4.TabIndex = 20
        Me.UnitLabel4.Text = "mm"
        '
        'AreaLabel
        '
        Me.AreaLabel.AutoSize = True
        Me.AreaLabel.Location = New System.Drawing.Point(12, 330)
        Me.AreaLabel.Name = "AreaLabel"
        Me.AreaLabel.Size = New System.Drawing.Size(53, 12)
        Me.AreaLabel.TabIndex = 21
        Me.AreaLabel.Text = "断面積"
        '
        'AreaValueLabel
        '
        Me.AreaValueLabel.AutoSize = True
        Me.AreaValueLabel.Location = New System.Drawing.Point(128, 330)
        Me.AreaValueLabel.Name = "AreaValueLabel"
        Me.AreaValueLabel.Size = New System.Drawing.Size(11, 12)
        Me.AreaValueLabel.TabIndex = 22
        Me.AreaValueLabel.Text = "0"
        '
        'AreaUnitLabel
        '
        Me.AreaUnitLabel.AutoSize = True
        Me.AreaUnitLabel.Location = New System.Drawing.Point(214, 330)
        Me.AreaUnitLabel.Name = "AreaUnitLabel"
        Me.AreaUnitLabel.Size = New System.Drawing.Size(29, 12)
        Me.AreaUnitLabel.TabIndex = 23
        Me.AreaUnitLabel.Text = "mm2"
        '
        'HintLabel
        '
        Me.HintLabel.AutoSize = True
        Me.HintLabel.Location = New System.Drawing.Point(12, 352)
        Me.HintLabel.Name = "HintLabel"
        Me.HintLabel.Size = New System.Drawing.Size(200, 12)
        Me.HintLabel.TabIndex = 24
        Me.HintLabel.Text = "形状をダブルクリックして選択してください。"
        '
        'BothCheck
        '
        Me.BothCheck.AutoSize = True
        Me.BothCheck.Location = New System.Drawing.Point(282, 330)
        Me.BothCheck.Name = "BothCheck"
        Me.BothCheck.Size = New System.Drawing.Size(72, 16)
        Me.BothCheck.TabIndex = 25
        Me.BothCheck.Text = "両側に配置"
        Me.BothCheck.UseVisualStyleBackColor = True
        '
        'EditLink
        '
        Me.EditLink.AutoSize = True
        Me.EditLink.Location = New System.Drawing.Point(12, 380)
        Me.EditLink.Name = "EditLink"
        Me.EditLink.Size = New System.Drawing.Size(53, 12)
        Me.EditLink.TabIndex = 26
        Me.EditLink.TabStop = True
        Me.EditLink.Text = "寸法の編集"
        '
        'DrawLink
        '
        Me.DrawLink.AutoSize = True
        Me.DrawLink.Location = New System.Drawing.Point(90, 380)
        Me.DrawLink.Name = "DrawLink"
        Me.DrawLink.Size = New System.Drawing.Size(53, 12)
        Me.DrawLink.TabIndex = 27
        Me.DrawLink.TabStop = True
        Me.DrawLink.Text = "形状の描画"
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(266, 374)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(75, 25)
        Me.OkButton.TabIndex = 28
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(347, 374)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(75, 25)
        Me.CancelButton.TabIndex = 29
        Me.CancelButton.Text = "キャンセル"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'ParameterForm
        '
        MyBase.AcceptButton = Me.OkButton
        MyBase.CancelButton = Me.CancelButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 411)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.NameBox)
        Me.Controls.Add(Me.ParamList)
        Me.Controls.Add(Me.ShowAllCheck)
        Me.Controls.Add(Me.ShapePicture)
        Me.Controls.Add(Me.ParamPicture)
        Me.Controls.Add(Me.ParamLabel0)
        Me.Controls.Add(Me.ParamBox0)
        Me.Controls.Add(Me.UnitLabel0)
        Me.Controls.Add(Me.ParamLabel1)
        Me.Controls.Add(Me.ParamBox1)
        Me.Controls.Add(Me.UnitLabel1)
        Me.Controls.Add(Me.ParamLabel2)
        Me.Controls.Add(Me.ParamBox2)
        Me.Controls.Add(Me.UnitLabel2)
        Me.Controls.Add(Me.ParamLabel3)
        Me.Controls.Add(Me.ParamBox3)
        Me.Controls.Add(Me.UnitLabel3)
        Me.Controls.Add(Me.ParamLabel4)
        Me.Controls.Add(Me.ParamBox4)
        Me.Controls.Add(Me.UnitLabel4)
        Me.Controls.Add(Me.AreaLabel)
        Me.Controls.Add(Me.AreaValueLabel)
        Me.Controls.Add(Me.AreaUnitLabel)
        Me.Controls.Add(Me.HintLabel)
        Me.Controls.Add(Me.BothCheck)
        Me.Controls.Add(Me.EditLink)
        Me.Controls.Add(Me.DrawLink)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ParameterForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "形状の寸法"
        CType(Me.ParamPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShapePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
