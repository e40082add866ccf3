Namespace App.Printing.Layout
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PageLayoutForm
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

    Friend WithEvents LineWidthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LineWidthLabel As System.Windows.Forms.Label
    Friend WithEvents CapStyleCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CapStyleLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PagePositionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PagePositionLabel As System.Windows.Forms.Label
    Friend WithEvents Page1Label As System.Windows.Forms.Label
    Friend WithEvents Page1HintLabel As System.Windows.Forms.Label
    Friend WithEvents Page0Label As System.Windows.Forms.Label
    Friend WithEvents PageCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PageCheckLabel As System.Windows.Forms.Label
    Friend WithEvents OthersIndentBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents FirstIndentUnitLabel As System.Windows.Forms.Label
    Friend WithEvents OthersIndentLabel As System.Windows.Forms.Label
    Friend WithEvents SectionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LineSpaceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents CenteringCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FirstIndentBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Font1Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Font1PitchUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Font1HeightUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Font0PitchUnitLabel As System.Windows.Forms.Label
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents Font0HeightUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Font0Combo As System.Windows.Forms.ComboBox
    Friend WithEvents Font0HeightBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Font0PitchBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Font1HeightBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Font1PitchBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents FontNameCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SpacingBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ResetLink As System.Windows.Forms.LinkLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CmqFormCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PicturePreview1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicturePreview2 As System.Windows.Forms.PictureBox
    Friend WithEvents SamplePanel As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents SampleLink As System.Windows.Forms.LinkLabel
    Friend WithEvents CloseLink As System.Windows.Forms.LinkLabel
    Friend WithEvents OptionLabel As System.Windows.Forms.Label
    Friend WithEvents OptionCheck As System.Windows.Forms.CheckBox


    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Font0Combo = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Font0HeightBox = New System.Windows.Forms.NumericUpDown()
        Me.Font0HeightUnitLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Font0PitchBox = New System.Windows.Forms.NumericUpDown()
        Me.Font0PitchUnitLabel = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Font1Combo = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Font1HeightBox = New System.Windows.Forms.NumericUpDown()
        Me.Font1HeightUnitLabel = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Font1PitchBox = New System.Windows.Forms.NumericUpDown()
        Me.Font1PitchUnitLabel = New System.Windows.Forms.Label()
        Me.CapStyleLabel = New System.Windows.Forms.Label()
        Me.CapStyleCheck = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LineSpaceCombo = New System.Windows.Forms.ComboBox()
        Me.LineWidthLabel = New System.Windows.Forms.Label()
        Me.LineWidthCombo = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CmqFormCombo = New System.Windows.Forms.ComboBox()
        Me.PageCheckLabel = New System.Windows.Forms.Label()
        Me.PageCheck = New System.Windows.Forms.CheckBox()
        Me.PagePositionLabel = New System.Windows.Forms.Label()
        Me.PagePositionCombo = New System.Windows.Forms.ComboBox()
        Me.Page0Label = New System.Windows.Forms.Label()
        Me.Page1Label = New System.Windows.Forms.Label()
        Me.Page1HintLabel = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SectionCheck = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.FirstIndentBox = New System.Windows.Forms.NumericUpDown()
        Me.FirstIndentUnitLabel = New System.Windows.Forms.Label()
        Me.OthersIndentLabel = New System.Windows.Forms.Label()
        Me.OthersIndentBox = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CenteringCheck = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.SpacingBox = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.CaptionBox = New System.Windows.Forms.TextBox()
        Me.OptionLabel = New System.Windows.Forms.Label()
        Me.OptionCheck = New System.Windows.Forms.CheckBox()
        Me.ResetLink = New System.Windows.Forms.LinkLabel()
        Me.SampleLink = New System.Windows.Forms.LinkLabel()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SamplePanel = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.FontNameCombo = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PicturePreview1 = New System.Windows.Forms.PictureBox()
        Me.PicturePreview2 = New System.Windows.Forms.PictureBox()
        Me.CloseLink = New System.Windows.Forms.LinkLabel()
        Me.SamplePanel.SuspendLayout()
        CType(Me.Font0HeightBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Font0PitchBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Font1HeightBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Font1PitchBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirstIndentBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OthersIndentBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpacingBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePreview1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePreview2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 12)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 12)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "【本文】"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "書体"
        '
        'Font0Combo
        '
        Me.Font0Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Font0Combo.FormattingEnabled = True
        Me.Font0Combo.Location = New System.Drawing.Point(110, 33)
        Me.Font0Combo.Name = "Font0Combo"
        Me.Font0Combo.Size = New System.Drawing.Size(130, 20)
        Me.Font0Combo.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "大きさ"
        '
        'Font0HeightBox
        '
        Me.Font0HeightBox.Maximum = New Decimal(New Integer() {72, 0, 0, 0})
        Me.Font0HeightBox.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.Font0HeightBox.Location = New System.Drawing.Point(110, 60)
        Me.Font0HeightBox.Name = "Font0HeightBox"
        Me.Font0HeightBox.Size = New System.Drawing.Size(60, 19)
        Me.Font0HeightBox.TabIndex = 4
        '
        'Font0HeightUnitLabel
        '
        Me.Font0HeightUnitLabel.AutoSize = True
        Me.Font0HeightUnitLabel.Location = New System.Drawing.Point(176, 62)
        Me.Font0HeightUnitLabel.Name = "Font0HeightUnitLabel"
        Me.Font0HeightUnitLabel.Size = New System.Drawing.Size(17, 12)
        Me.Font0HeightUnitLabel.TabIndex = 5
        Me.Font0HeightUnitLabel.Text = "pt"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "文字間隔"
        '
        'Font0PitchBox
        '
        Me.Font0PitchBox.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Font0PitchBox.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Font0PitchBox.Location = New System.Drawing.Point(110, 86)
        Me.Font0PitchBox.Name = "Font0PitchBox"
        Me.Font0PitchBox.Size = New System.Drawing.Size(60, 19)
        Me.Font0PitchBox.TabIndex = 7
        '
        'Font0PitchUnitLabel
        '
        Me.Font0PitchUnitLabel.AutoSize = True
        Me.Font0PitchUnitLabel.Location = New System.Drawing.Point(176, 88)
        Me.Font0PitchUnitLabel.Name = "Font0PitchUnitLabel"
        Me.Font0PitchUnitLabel.Size = New System.Drawing.Size(41, 12)
        Me.Font0PitchUnitLabel.TabIndex = 8
        Me.Font0PitchUnitLabel.Text = "0.1mm"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 118)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 12)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "【見出し】"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "書体"
        '
        'Font1Combo
        '
        Me.Font1Combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Font1Combo.FormattingEnabled = True
        Me.Font1Combo.Location = New System.Drawing.Point(110, 139)
        Me.Font1Combo.Name = "Font1Combo"
        Me.Font1Combo.Size = New System.Drawing.Size(130, 20)
        Me.Font1Combo.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "大きさ"
        '
        'Font1HeightBox
        '
        Me.Font1HeightBox.Maximum = New Decimal(New Integer() {72, 0, 0, 0})
        Me.Font1HeightBox.Minimum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.Font1HeightBox.Location = New System.Drawing.Point(110, 166)
        Me.Font1HeightBox.Name = "Font1HeightBox"
        Me.Font1HeightBox.Size = New System.Drawing.Size(60, 19)
        Me.Font1HeightBox.TabIndex = 13
        '
        'Font1HeightUnitLabel
        '
        Me.Font1HeightUnitLabel.AutoSize = True
        Me.Font1HeightUnitLabel.Location = New System.Drawing.Point(176, 168)
        Me.Font1HeightUnitLabel.Name = "Font1HeightUnitLabel"
        Me.Font1HeightUnitLabel.Size = New System.Drawing.Size(17, 12)
        Me.Font1HeightUnitLabel.TabIndex = 14
        Me.Font1HeightUnitLabel.Text = "pt"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 194)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "文字間隔"
        '
        'Font1PitchBox
        '
        Me.Font1PitchBox.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Font1PitchBox.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Font1PitchBox.Location = New System.Drawing.Point(110, 192)
        Me.Font1PitchBox.Name = "Font1PitchBox"
        Me.Font1PitchBox.Size = New System.Drawing.Size(60, 19)
        Me.Font1PitchBox.TabIndex = 16
        '
        'Font1PitchUnitLabel
        '
        Me.Font1PitchUnitLabel.AutoSize = True
        Me.Font1PitchUnitLabel.Location = New System.Drawing.Point(176, 194)
        Me.Font1PitchUnitLabel.Name = "Font1PitchUnitLabel"
        Me.Font1PitchUnitLabel.Size = New System.Drawing.Size(41, 12)
        Me.Font1PitchUnitLabel.TabIndex = 17
        Me.Font1PitchUnitLabel.Text = "0.1mm"
        '
        'CapStyleLabel
        '
        Me.CapStyleLabel.AutoSize = True
        Me.CapStyleLabel.Location = New System.Drawing.Point(24, 220)
        Me.CapStyleLabel.Name = "CapStyleLabel"
        Me.CapStyleLabel.Size = New System.Drawing.Size(53, 12)
        Me.CapStyleLabel.TabIndex = 18
        Me.CapStyleLabel.Text = "書式"
        '
        'CapStyleCheck
        '
        Me.CapStyleCheck.AutoSize = True
        Me.CapStyleCheck.Location = New System.Drawing.Point(110, 218)
        Me.CapStyleCheck.Name = "CapStyleCheck"
        Me.CapStyleCheck.Size = New System.Drawing.Size(84, 16)
        Me.CapStyleCheck.TabIndex = 19
        Me.CapStyleCheck.Text = "枠で囲む"
        Me.CapStyleCheck.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 250)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "【行】"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(24, 274)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "行間"
        '
        'LineSpaceCombo
        '
        Me.LineSpaceCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LineSpaceCombo.FormattingEnabled = True
        Me.LineSpaceCombo.Items.AddRange(New Object() {"狭い", "標準", "広い"})
        Me.LineSpaceCombo.Location = New System.Drawing.Point(110, 271)
        Me.LineSpaceCombo.Name = "LineSpaceCombo"
        Me.LineSpaceCombo.Size = New System.Drawing.Size(100, 20)
        Me.LineSpaceCombo.TabIndex = 22
        '
        'LineWidthLabel
        '
        Me.LineWidthLabel.AutoSize = True
        Me.LineWidthLabel.Location = New System.Drawing.Point(24, 300)
        Me.LineWidthLabel.Name = "LineWidthLabel"
        Me.LineWidthLabel.Size = New System.Drawing.Size(65, 12)
        Me.LineWidthLabel.TabIndex = 23
        Me.LineWidthLabel.Text = "罫線の太さ"
        '
        'LineWidthCombo
        '
        Me.LineWidthCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LineWidthCombo.FormattingEnabled = True
        Me.LineWidthCombo.Items.AddRange(New Object() {"0.1mm", "0.2mm", "0.3mm"})
        Me.LineWidthCombo.Location = New System.Drawing.Point(110, 297)
        Me.LineWidthCombo.Name = "LineWidthCombo"
        Me.LineWidthCombo.Size = New System.Drawing.Size(100, 20)
        Me.LineWidthCombo.TabIndex = 24
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(24, 326)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 12)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "CMQ の形式"
        '
        'CmqFormCombo
        '
        Me.CmqFormCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmqFormCombo.FormattingEnabled = True
        Me.CmqFormCombo.Items.AddRange(New Object() {"表形式", "一覧形式"})
        Me.CmqFormCombo.Location = New System.Drawing.Point(110, 323)
        Me.CmqFormCombo.Name = "CmqFormCombo"
        Me.CmqFormCombo.Size = New System.Drawing.Size(100, 20)
        Me.CmqFormCombo.TabIndex = 26
        '
        'PageCheckLabel
        '
        Me.PageCheckLabel.AutoSize = True
        Me.PageCheckLabel.Location = New System.Drawing.Point(262, 12)
        Me.PageCheckLabel.Name = "PageCheckLabel"
        Me.PageCheckLabel.Size = New System.Drawing.Size(65, 12)
        Me.PageCheckLabel.TabIndex = 27
        Me.PageCheckLabel.Text = "【ページ番号】"
        '
        'PageCheck
        '
        Me.PageCheck.AutoSize = True
        Me.PageCheck.Location = New System.Drawing.Point(274, 34)
        Me.PageCheck.Name = "PageCheck"
        Me.PageCheck.Size = New System.Drawing.Size(72, 16)
        Me.PageCheck.TabIndex = 28
        Me.PageCheck.Text = "印刷する"
        Me.PageCheck.UseVisualStyleBackColor = True
        '
        'PagePositionLabel
        '
        Me.PagePositionLabel.AutoSize = True
        Me.PagePositionLabel.Location = New System.Drawing.Point(274, 60)
        Me.PagePositionLabel.Name = "PagePositionLabel"
        Me.PagePositionLabel.Size = New System.Drawing.Size(29, 12)
        Me.PagePositionLabel.TabIndex = 29
        Me.PagePositionLabel.Text = "位置"
        '
        'PagePositionCombo
        '
        Me.PagePositionCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PagePositionCombo.FormattingEnabled = True
        Me.PagePositionCombo.Items.AddRange(New Object() {"下中央", "下右", "上右"})
        Me.PagePositionCombo.Location = New System.Drawing.Point(340, 57)
        Me.PagePositionCombo.Name = "PagePositionCombo"
        Me.PagePositionCombo.Size = New System.Drawing.Size(100, 20)
        Me.PagePositionCombo.TabIndex = 30
        '
        'Page0Label
        '
        Me.Page0Label.AutoSize = True
        Me.Page0Label.Location = New System.Drawing.Point(274, 84)
        Me.Page0Label.Name = "Page0Label"
        Me.Page0Label.Size = New System.Drawing.Size(53, 12)
        Me.Page0Label.TabIndex = 31
        Me.Page0Label.Text = "印刷例"
        '
        'Page1Label
        '
        Me.Page1Label.AutoSize = True
        Me.Page1Label.Location = New System.Drawing.Point(340, 84)
        Me.Page1Label.Name = "Page1Label"
        Me.Page1Label.Size = New System.Drawing.Size(29, 12)
        Me.Page1Label.TabIndex = 32
        Me.Page1Label.Text = "- 1 -"
        '
        'Page1HintLabel
        '
        Me.Page1HintLabel.AutoSize = True
        Me.Page1HintLabel.Location = New System.Drawing.Point(274, 102)
        Me.Page1HintLabel.Name = "Page1HintLabel"
        Me.Page1HintLabel.Size = New System.Drawing.Size(180, 12)
        Me.Page1HintLabel.TabIndex = 33
        Me.Page1HintLabel.Text = "(1 ページ目から通し番号)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(262, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "【字下げ】"
        '
        'SectionCheck
        '
        Me.SectionCheck.AutoSize = True
        Me.SectionCheck.Location = New System.Drawing.Point(274, 150)
        Me.SectionCheck.Name = "SectionCheck"
        Me.SectionCheck.Size = New System.Drawing.Size(150, 16)
        Me.SectionCheck.TabIndex = 35
        Me.SectionCheck.Text = "見出しごとに字下げする"
        Me.SectionCheck.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(274, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "見出し"
        '
        'FirstIndentBox
        '
        Me.FirstIndentBox.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.FirstIndentBox.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FirstIndentBox.Location = New System.Drawing.Point(340, 174)
        Me.FirstIndentBox.Name = "FirstIndentBox"
        Me.FirstIndentBox.Size = New System.Drawing.Size(60, 19)
        Me.FirstIndentBox.TabIndex = 37
        '
        'FirstIndentUnitLabel
        '
        Me.FirstIndentUnitLabel.AutoSize = True
        Me.FirstIndentUnitLabel.Location = New System.Drawing.Point(406, 176)
        Me.FirstIndentUnitLabel.Name = "FirstIndentUnitLabel"
        Me.FirstIndentUnitLabel.Size = New System.Drawing.Size(29, 12)
        Me.FirstIndentUnitLabel.TabIndex = 38
        Me.FirstIndentUnitLabel.Text = "文字"
        '
        'OthersIndentLabel
        '
        Me.OthersIndentLabel.AutoSize = True
        Me.OthersIndentLabel.Location = New System.Drawing.Point(274, 202)
        Me.OthersIndentLabel.Name = "OthersIndentLabel"
        Me.OthersIndentLabel.Size = New System.Drawing.Size(29, 12)
        Me.OthersIndentLabel.TabIndex = 39
        Me.OthersIndentLabel.Text = "本文"
        '
        'OthersIndentBox
        '
        Me.OthersIndentBox.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.OthersIndentBox.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OthersIndentBox.Location = New System.Drawing.Point(340, 200)
        Me.OthersIndentBox.Name = "OthersIndentBox"
        Me.OthersIndentBox.Size = New System.Drawing.Size(60, 19)
        Me.OthersIndentBox.TabIndex = 40
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(406, 202)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "文字"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(262, 232)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 12)
        Me.Label19.TabIndex = 42
        Me.Label19.Text = "【配置】"
        '
        'CenteringCheck
        '
        Me.CenteringCheck.AutoSize = True
        Me.CenteringCheck.Location = New System.Drawing.Point(274, 254)
        Me.CenteringCheck.Name = "CenteringCheck"
        Me.CenteringCheck.Size = New System.Drawing.Size(150, 16)
        Me.CenteringCheck.TabIndex = 43
        Me.CenteringCheck.Text = "用紙の左右中央に配置する"
        Me.CenteringCheck.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(274, 280)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 12)
        Me.Label26.TabIndex = 44
        Me.Label26.Text = "左余白"
        '
        'SpacingBox
        '
        Me.SpacingBox.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpacingBox.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpacingBox.Location = New System.Drawing.Point(340, 278)
        Me.SpacingBox.Name = "SpacingBox"
        Me.SpacingBox.Size = New System.Drawing.Size(60, 19)
        Me.SpacingBox.TabIndex = 45
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(406, 280)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 12)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "mm"
        '
        'CaptionLabel
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Location = New System.Drawing.Point(12, 356)
        Me.CaptionLabel.Name = "CaptionLabel"
        Me.CaptionLabel.Size = New System.Drawing.Size(29, 12)
        Me.CaptionLabel.TabIndex = 47
        Me.CaptionLabel.Text = "表題"
        '
        'CaptionBox
        '
        Me.CaptionBox.Location = New System.Drawing.Point(110, 353)
        Me.CaptionBox.Name = "CaptionBox"
        Me.CaptionBox.Size = New System.Drawing.Size(340, 19)
        Me.CaptionBox.TabIndex = 48
        '
        'OptionLabel
        '
        Me.OptionLabel.AutoSize = True
        Me.OptionLabel.Location = New System.Drawing.Point(12, 382)
        Me.OptionLabel.Name = "OptionLabel"
        Me.OptionLabel.Size = New System.Drawing.Size(53, 12)
        Me.OptionLabel.TabIndex = 49
        Me.OptionLabel.Text = "その他"
        '
        'OptionCheck
        '
        Me.OptionCheck.AutoSize = True
        Me.OptionCheck.Location = New System.Drawing.Point(110, 380)
        Me.OptionCheck.Name = "OptionCheck"
        Me.OptionCheck.Size = New System.Drawing.Size(150, 16)
        Me.OptionCheck.TabIndex = 50
        Me.OptionCheck.Text = "日付を印刷する"
        Me.OptionCheck.UseVisualStyleBackColor = True
        '
        'ResetLink
        '
        Me.ResetLink.AutoSize = True
        Me.ResetLink.Location = New System.Drawing.Point(12, 418)
        Me.ResetLink.Name = "ResetLink"
        Me.ResetLink.Size = New System.Drawing.Size(65, 12)
        Me.ResetLink.TabIndex = 51
        Me.ResetLink.TabStop = True
        Me.ResetLink.Text = "既定値に戻す"
        '
        'SampleLink
        '
        Me.SampleLink.AutoSize = True
        Me.SampleLink.Location = New System.Drawing.Point(100, 418)
        Me.SampleLink.Name = "SampleLink"
        Me.SampleLink.Size = New System.Drawing.Size(53, 12)
        Me.SampleLink.TabIndex = 52
        Me.SampleLink.TabStop = True
        Me.SampleLink.Text = "見本を表示"
        '
        'OkButton
        '
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Location = New System.Drawing.Point(294, 412)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(75, 25)
        Me.OkButton.TabIndex = 53
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(375, 412)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(75, 25)
        Me.CancelButton.TabIndex = 54
        Me.CancelButton.Text = "キャンセル"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'SamplePanel
        '
        Me.SamplePanel.Controls.Add(Me.Label23)
        Me.SamplePanel.Controls.Add(Me.Label24)
        Me.SamplePanel.Controls.Add(Me.FontNameCombo)
        Me.SamplePanel.Controls.Add(Me.Label25)
        Me.SamplePanel.Controls.Add(Me.PicturePreview1)
        Me.SamplePanel.Controls.Add(Me.PicturePreview2)
        Me.SamplePanel.Controls.Add(Me.CloseLink)
        Me.SamplePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SamplePanel.Visible = False
        Me.SamplePanel.Location = New System.Drawing.Point(12, 12)
        Me.SamplePanel.Name = "SamplePanel"
        Me.SamplePanel.Size = New System.Drawing.Size(438, 390)
        Me.SamplePanel.TabIndex = 55
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 12)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "【見本】"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 38)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 12)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "書体"
        '
        'FontNameCombo
        '
        Me.FontNameCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FontNameCombo.FormattingEnabled = True
        Me.FontNameCombo.Location = New System.Drawing.Point(60, 35)
        Me.FontNameCombo.Name = "FontNameCombo"
        Me.FontNameCombo.Size = New System.Drawing.Size(130, 20)
        Me.FontNameCombo.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(12, 70)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 12)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "本文"
        '
        'PicturePreview1
        '
        Me.PicturePreview1.BackColor = System.Drawing.Color.White
        Me.PicturePreview1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview1.Location = New System.Drawing.Point(12, 88)
        Me.PicturePreview1.Name = "PicturePreview1"
        Me.PicturePreview1.Size = New System.Drawing.Size(410, 120)
        Me.PicturePreview1.TabIndex = 4
        Me.PicturePreview1.TabStop = False
        '
        'PicturePreview2
        '
        Me.PicturePreview2.BackColor = System.Drawing.Color.White
        Me.PicturePreview2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview2.Location = New System.Drawing.Point(12, 240)
        Me.PicturePreview2.Name = "PicturePreview2"
        Me.PicturePreview2.Size = New System.Drawing.Size(410, 110)
        Me.PicturePreview2.TabIndex = 5
        Me.PicturePreview2.TabStop = False
        '
        'CloseLink
        '
        Me.CloseLink.AutoSize = True
        Me.CloseLink.Location = New System.Drawing.Point(382, 360)
        Me.CloseLink.Name = "CloseLink"
        Me.CloseLink.Size = New System.Drawing.Size(41, 12)
        Me.CloseLink.TabIndex = 6
        Me.CloseLink.TabStop = True
        Me.CloseLink.Text = "閉じる"
        '
        'PageLayoutForm
        '
        MyBase.AcceptButton = Me.OkButton
        MyBase.CancelButton = Me.CancelButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 449)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Font0Combo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Font0HeightBox)
        Me.Controls.Add(Me.Font0HeightUnitLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Font0PitchBox)
        Me.Controls.Add(Me.Font0PitchUnitLabel)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Font1Combo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Font1HeightBox)
        Me.Controls.Add(Me.Font1HeightUnitLabel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Font1PitchBox)
        Me.Controls.Add(Me.Font1PitchUnitLabel)
        Me.Controls.Add(Me.CapStyleLabel)
        Me.Controls.Add(Me.CapStyleCheck)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LineSpaceCombo)
        Me.Controls.Add(Me.LineWidthLabel)
        Me.Controls.Add(Me.LineWidthCombo)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.CmqFormCombo)
        Me.Controls.Add(Me.PageCheckLabel)
        Me.Controls.Add(Me.PageCheck)
        Me.Controls.Add(Me.PagePositionLabel)
        Me.Controls.Add(Me.PagePositionCombo)
        Me.Controls.Add(Me.Page0Label)
        Me.Controls.Add(Me.Page1Label)
        Me.Controls.Add(Me.Page1HintLabel)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.SectionCheck)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.FirstIndentBox)
        Me.Controls.Add(Me.FirstIndentUnitLabel)
        Me.Controls.Add(Me.OthersIndentLabel)
        Me.Controls.Add(Me.OthersIndentBox)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CenteringCheck)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.SpacingBox)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.CaptionLabel)
        Me.Controls.Add(Me.CaptionBox)
        Me.Controls.Add(Me.OptionLabel)
        Me.Controls.Add(Me.OptionCheck)
        Me.Controls.Add(Me.ResetLink)
        Me.Controls.Add(Me.SampleLink)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SamplePanel)
        Me.Name = "PageLayoutForm"
        Me.Text = "印刷書式の設定"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.SamplePanel.BringToFront()
        CType(Me.Font0HeightBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Font0PitchBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Font1HeightBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Font1PitchBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirstIndentBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OthersIndentBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpacingBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePreview1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePreview2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SamplePanel.ResumeLayout(False)
        Me.SamplePanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
