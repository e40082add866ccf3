Namespace App.ColumnDesign.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColumnDesignForm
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ColumnDesignForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuName = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuBeforeData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuNextData = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuDeleteData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSortData = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuRun = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BtnOpen = New System.Windows.Forms.ToolStripButton()
        Me.BtnSave = New System.Windows.Forms.ToolStripButton()
        Me.BtnPrint = New System.Windows.Forms.ToolStripButton()
        Me.BtnPreview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LblThisData = New System.Windows.Forms.ToolStripLabel()
        Me.CboTitle = New System.Windows.Forms.ToolStripComboBox()
        Me.LblDataNum = New System.Windows.Forms.ToolStripLabel()
        Me.BtnBefore = New System.Windows.Forms.ToolStripButton()
        Me.BtnNext = New System.Windows.Forms.ToolStripButton()
        Me.BtnCalc = New System.Windows.Forms.ToolStripButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LblWarning = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PanelResult = New System.Windows.Forms.Panel()
        Me.MnuPrnStyle = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.MnuPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPrintData = New System.Windows.Forms.ToolStripMenuItem()
        Me.TxtTitle = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LblResf22 = New System.Windows.Forms.Label()
        Me.LblResf18 = New System.Windows.Forms.Label()
        Me.LblResf16 = New System.Windows.Forms.Label()
        Me.LblResf19 = New System.Windows.Forms.Label()
        Me.LblResf17 = New System.Windows.Forms.Label()
        Me.LblResf15 = New System.Windows.Forms.Label()
        Me.LblResf14 = New System.Windows.Forms.Label()
        Me.LblResf13 = New System.Windows.Forms.Label()
        Me.LblResf10 = New System.Windows.Forms.Label()
        Me.LblResf12 = New System.Windows.Forms.Label()
        Me.LblResf6 = New System.Windows.Forms.Label()
        Me.LblResf8 = New System.Windows.Forms.Label()
        Me.LblResf11 = New System.Windows.Forms.Label()
        Me.LblResf9 = New System.Windows.Forms.Label()
        Me.LblResf7 = New System.Windows.Forms.Label()
        Me.LblResf5 = New System.Windows.Forms.Label()
        Me.LblResf3 = New System.Windows.Forms.Label()
        Me.LabelPos1 = New System.Windows.Forms.Label()
        Me.LblResf4 = New System.Windows.Forms.Label()
        Me.LblResf2 = New System.Windows.Forms.Label()
        Me.LblResf1 = New System.Windows.Forms.Label()
        Me.LblResf0 = New System.Windows.Forms.Label()
        Me.LabelPos4 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LblResf20 = New System.Windows.Forms.Label()
        Me.LblResf21 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LblSection = New System.Windows.Forms.Label()
        Me.CboMemb = New System.Windows.Forms.ComboBox()
        Me.LabelMM0 = New System.Windows.Forms.Label()
        Me.LabelX03 = New System.Windows.Forms.Label()
        Me.LabelX02 = New System.Windows.Forms.Label()
        Me.LabelX01 = New System.Windows.Forms.Label()
        Me.TxtDatf23 = New System.Windows.Forms.TextBox()
        Me.TxtDatf22 = New System.Windows.Forms.TextBox()
        Me.TxtDatf21 = New System.Windows.Forms.TextBox()
        Me.TxtDatf20 = New System.Windows.Forms.TextBox()
        Me.LabelSize = New System.Windows.Forms.Label()
        Me.CboShape = New System.Windows.Forms.ComboBox()
        Me.LabelShape = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CboAxis = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.LabelAxis = New System.Windows.Forms.Label()
        Me.LabelLb = New System.Windows.Forms.Label()
        Me.TxtDatf12 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ChkCon = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelT = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtDati0 = New System.Windows.Forms.TextBox()
        Me.TxtDati1 = New System.Windows.Forms.TextBox()
        Me.LabelL1 = New System.Windows.Forms.Label()
        Me.LabelLkx = New System.Windows.Forms.Label()
        Me.TxtDatf10 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelLky = New System.Windows.Forms.Label()
        Me.TxtDatf11 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelQE = New System.Windows.Forms.Label()
        Me.LabelMED = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtDatf112 = New System.Windows.Forms.TextBox()
        Me.TxtDatf111 = New System.Windows.Forms.TextBox()
        Me.TxtDatf110 = New System.Windows.Forms.TextBox()
        Me.TxtDatf15 = New System.Windows.Forms.TextBox()
        Me.TxtDatf16 = New System.Windows.Forms.TextBox()
        Me.TxtDatf17 = New System.Windows.Forms.TextBox()
        Me.TxtDatf18 = New System.Windows.Forms.TextBox()
        Me.TxtDatf19 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelMLU = New System.Windows.Forms.Label()
        Me.LabelQL = New System.Windows.Forms.Label()
        Me.LabelMEU = New System.Windows.Forms.Label()
        Me.TxtDatf13 = New System.Windows.Forms.TextBox()
        Me.TxtDatf14 = New System.Windows.Forms.TextBox()
        Me.TxtDatf113 = New System.Windows.Forms.TextBox()
        Me.TxtDatf114 = New System.Windows.Forms.TextBox()
        Me.TxtDatf115 = New System.Windows.Forms.TextBox()
        Me.TxtDatf116 = New System.Windows.Forms.TextBox()
        Me.TxtDatf117 = New System.Windows.Forms.TextBox()
        Me.TxtDatf118 = New System.Windows.Forms.TextBox()
        Me.LabelNL = New System.Windows.Forms.Label()
        Me.LabelNE = New System.Windows.Forms.Label()
        Me.LabelMLD = New System.Windows.Forms.Label()
        Me.LabelFc = New System.Windows.Forms.Label()
        Me.TxtFc = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CboSteelMat = New System.Windows.Forms.ComboBox()
        Me.LabelSteelMat = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ChkKyokuritsu = New System.Windows.Forms.CheckBox()
        Me.LabelSvf12 = New System.Windows.Forms.Label()
        Me.ChkReikan = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LabelSvf11 = New System.Windows.Forms.Label()
        Me.TxtSvf12 = New System.Windows.Forms.TextBox()
        Me.ChkWeb = New System.Windows.Forms.CheckBox()
        Me.TxtSvf11 = New System.Windows.Forms.TextBox()
        Me.Chk2jiku = New System.Windows.Forms.CheckBox()
        Me.ChkSnow = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.LinkShowGraph = New System.Windows.Forms.LinkLabel()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.BtnHelp = New System.Windows.Forms.ToolStripButton()
        Me.MnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuHelpFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.PanelResult.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuFile, Me.MnuEdit, Me.MnuRun, Me.MnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(732, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuFile
        '
        Me.MnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuOpen, Me.MnuName, Me.MnuSave, Me.ToolStripMenuItem1, Me.MnuPrnStyle, Me.MnuPrint, Me.MnuPreview, Me.MnuPrintData, Me.ToolStripSeparator1, Me.MnuExit})
        Me.MnuFile.Name = "MnuFile"
        Me.MnuFile.Size = New System.Drawing.Size(66, 20)
        Me.MnuFile.Text = "ファイル(&F)"
        '
        'MnuOpen
        '
        Me.MnuOpen.Image = CType(resources.GetObject("MnuOpen.Image"), System.Drawing.Image)
        Me.MnuOpen.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MnuOpen.Name = "MnuOpen"
        Me.MnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.MnuOpen.Size = New System.Drawing.Size(219, 26)
        Me.MnuOpen.Text = "開く(&O)..."
        '
        'MnuName
        '
        Me.MnuName.Name = "MnuName"
        Me.MnuName.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.MnuName.Size = New System.Drawing.Size(219, 26)
        Me.MnuName.Text = "名前をつけて保存(&A)..."
        '
        'MnuSave
        '
        Me.MnuSave.Image = CType(resources.GetObject("MnuSave.Image"), System.Drawing.Image)
        Me.MnuSave.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MnuSave.Name = "MnuSave"
        Me.MnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.MnuSave.Size = New System.Drawing.Size(219, 26)
        Me.MnuSave.Text = "上書き保存(&S)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(216, 6)
        '
        'MnuPrnStyle
        '
        Me.MnuPrnStyle.Name = "MnuPrnStyle"
        Me.MnuPrnStyle.Size = New System.Drawing.Size(219, 26)
        Me.MnuPrnStyle.Text = "印刷書式の設定(&U)..."
        '
        'MnuPrint
        '
        Me.MnuPrint.Image = CType(resources.GetObject("MnuPrint.Image"), System.Drawing.Image)
        Me.MnuPrint.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MnuPrint.Name = "MnuPrint"
        Me.MnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.MnuPrint.Size = New System.Drawing.Size(219, 26)
        Me.MnuPrint.Tag = "0"
        Me.MnuPrint.Text = "印刷(&P)..."
        '
        'MnuPreview
        '
        Me.MnuPreview.Image = CType(resources.GetObject("MnuPreview.Image"), System.Drawing.Image)
        Me.MnuPreview.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MnuPreview.Name = "MnuPreview"
        Me.MnuPreview.Size = New System.Drawing.Size(219, 26)
        Me.MnuPreview.Text = "印刷プレビュー(&V)..."
        '
        'MnuPrintData
        '
        Me.MnuPrintData.Name = "MnuPrintData"
        Me.MnuPrintData.Size = New System.Drawing.Size(219, 26)
        Me.MnuPrintData.Tag = "1"
        Me.MnuPrintData.Text = "データを選択して印刷(&D)..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(216, 6)
        '
        'MnuExit
        '
        Me.MnuExit.Name = "MnuExit"
        Me.MnuExit.Size = New System.Drawing.Size(219, 26)
        Me.MnuExit.Text = "終了(&X)"
        '
        'MnuEdit
        '
        Me.MnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuBeforeData, Me.MnuNextData, Me.ToolStripSeparator2, Me.MnuDeleteData, Me.MnuSortData})
        Me.MnuEdit.Name = "MnuEdit"
        Me.MnuEdit.Size = New System.Drawing.Size(56, 20)
        Me.MnuEdit.Text = "編集(&E)"
        '
        'MnuBeforeData
        '
        Me.MnuBeforeData.Image = CType(resources.GetObject("MnuBeforeData.Image"), System.Drawing.Image)
        Me.MnuBeforeData.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MnuBeforeData.Name = "MnuBeforeData"
        Me.MnuBeforeData.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.MnuBeforeData.Size = New System.Drawing.Size(199, 26)
        Me.MnuBeforeData.Text = "前のデータを編集(&B)"
        '
        'MnuNextData
        '
        Me.MnuNextData.Image = CType(resources.GetObject("MnuNextData.Image"), System.Drawing.Image)
        Me.MnuNextData.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MnuNextData.Name = "MnuNextData"
        Me.MnuNextData.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.MnuNextData.Size = New System.Drawing.Size(199, 26)
        Me.MnuNextData.Text = "次のデータを編集(&N)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(196, 6)
        '
        'MnuDeleteData
        '
        Me.MnuDeleteData.Name = "MnuDeleteData"
        Me.MnuDeleteData.Size = New System.Drawing.Size(199, 26)
        Me.MnuDeleteData.Text = "データを選択して削除(&D)..."
        '
        'MnuSortData
        '
        Me.MnuSortData.Name = "MnuSortData"
        Me.MnuSortData.Size = New System.Drawing.Size(199, 26)
        Me.MnuSortData.Text = "データの並べ替え(&S)..."
        '
        'MnuRun
        '
        Me.MnuRun.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuCalc})
        Me.MnuRun.Name = "MnuRun"
        Me.MnuRun.Size = New System.Drawing.Size(57, 20)
        Me.MnuRun.Text = "実行(&R)"
        '
        'MnuCalc
        '
        Me.MnuCalc.Image = CType(resources.GetObject("MnuCalc.Image"), System.Drawing.Image)
        Me.MnuCalc.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MnuCalc.Name = "MnuCalc"
        Me.MnuCalc.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.MnuCalc.Size = New System.Drawing.Size(132, 26)
        Me.MnuCalc.Text = "計算(&C)"
        '
        'MnuHelp
        '
        Me.MnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuHelpFile, Me.ToolStripMenuItem2, Me.MnuAbout})
        Me.MnuHelp.Name = "MnuHelp"
        Me.MnuHelp.Size = New System.Drawing.Size(62, 20)
        Me.MnuHelp.Text = "ヘルプ(&H)"
        '
        'MnuHelpFile
        '
        Me.MnuHelpFile.Image = CType(resources.GetObject("MnuHelpFile.Image"), System.Drawing.Image)
        Me.MnuHelpFile.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.MnuHelpFile.Name = "MnuHelpFile"
        Me.MnuHelpFile.Size = New System.Drawing.Size(192, 26)
        Me.MnuHelpFile.Text = "ヘルプファイルの表示(&F)..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(189, 6)
        '
        'MnuAbout
        '
        Me.MnuAbout.Name = "MnuAbout"
        Me.MnuAbout.Size = New System.Drawing.Size(192, 26)
        Me.MnuAbout.Text = "バージョン情報(&A)..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnOpen, Me.BtnSave, Me.BtnPrint, Me.BtnPreview, Me.ToolStripSeparator3, Me.LblThisData, Me.CboTitle, Me.LblDataNum, Me.BtnBefore, Me.BtnNext, Me.BtnCalc, Me.BtnHelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(732, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'BtnOpen
        '
        Me.BtnOpen.AutoSize = False
        Me.BtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnOpen.Image = CType(resources.GetObject("BtnOpen.Image"), System.Drawing.Image)
        Me.BtnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnOpen.Name = "BtnOpen"
        Me.BtnOpen.Size = New System.Drawing.Size(30, 24)
        Me.BtnOpen.ToolTipText = "開く"
        '
        'BtnSave
        '
        Me.BtnSave.AutoSize = False
        Me.BtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnSave.Image = CType(resources.GetObject("BtnSave.Image"), System.Drawing.Image)
        Me.BtnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(30, 24)
        Me.BtnSave.ToolTipText = "上書き保存"
        '
        'BtnPrint
        '
        Me.BtnPrint.AutoSize = False
        Me.BtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnPrint.Image = CType(resources.GetObject("BtnPrint.Image"), System.Drawing.Image)
        Me.BtnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(30, 24)
        Me.BtnPrint.ToolTipText = "印刷"
        '
        'BtnPreview
        '
        Me.BtnPreview.AutoSize = False
        Me.BtnPreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnPreview.Image = CType(resources.GetObject("BtnPreview.Image"), System.Drawing.Image)
        Me.BtnPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnPreview.Name = "BtnPreview"
        Me.BtnPreview.Size = New System.Drawing.Size(30, 24)
        Me.BtnPreview.ToolTipText = "印刷プレビュー"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'LblThisData
        '
        Me.LblThisData.AutoSize = False
        Me.LblThisData.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LblThisData.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LblThisData.Name = "LblThisData"
        Me.LblThisData.Size = New System.Drawing.Size(66, 24)
        Me.LblThisData.Text = "このデータ"
        '
        'CboTitle
        '
        Me.CboTitle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTitle.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.CboTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboTitle.Name = "CboTitle"
        Me.CboTitle.Size = New System.Drawing.Size(220, 25)
        Me.CboTitle.ToolTipText = "現在表示しているデータ"
        '
        'LblDataNum
        '
        Me.LblDataNum.AutoSize = False
        Me.LblDataNum.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LblDataNum.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDataNum.Name = "LblDataNum"
        Me.LblDataNum.Size = New System.Drawing.Size(72, 24)
        Me.LblDataNum.Text = "1 / 0"
        '
        'BtnBefore
        '
        Me.BtnBefore.AutoSize = False
        Me.BtnBefore.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnBefore.Image = CType(resources.GetObject("BtnBefore.Image"), System.Drawing.Image)
        Me.BtnBefore.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnBefore.Name = "BtnBefore"
        Me.BtnBefore.Size = New System.Drawing.Size(30, 24)
        Me.BtnBefore.ToolTipText = "前のデータ"
        '
        'BtnNext
        '
        Me.BtnNext.AutoSize = False
        Me.BtnNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnNext.Image = CType(resources.GetObject("BtnNext.Image"), System.Drawing.Image)
        Me.BtnNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(30, 24)
        Me.BtnNext.ToolTipText = "次のデータ"
        '
        'BtnCalc
        '
        Me.BtnCalc.AutoSize = False
        Me.BtnCalc.Image = CType(resources.GetObject("BtnCalc.Image"), System.Drawing.Image)
        Me.BtnCalc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCalc.Name = "BtnCalc"
        Me.BtnCalc.Size = New System.Drawing.Size(64, 24)
        Me.BtnCalc.Text = "計算"
        '
        'BtnHelp
        '
        Me.BtnHelp.AutoSize = False
        Me.BtnHelp.Image = CType(resources.GetObject("BtnHelp.Image"), System.Drawing.Image)
        Me.BtnHelp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnHelp.Name = "BtnHelp"
        Me.BtnHelp.Size = New System.Drawing.Size(64, 24)
        Me.BtnHelp.Text = "ヘルプ"
        Me.BtnHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SaveFileDialog1
        '
        '
        'OpenFileDialog1
        '
        '
        '
        'PanelResult
        '
        Me.PanelResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelResult.Controls.Add(Me.Label4)
        Me.PanelResult.Controls.Add(Me.LblResf0)
        Me.PanelResult.Controls.Add(Me.Label6)
        Me.PanelResult.Controls.Add(Me.LblResf1)
        Me.PanelResult.Controls.Add(Me.Label8)
        Me.PanelResult.Controls.Add(Me.LblResf2)
        Me.PanelResult.Controls.Add(Me.Label19)
        Me.PanelResult.Controls.Add(Me.Label25)
        Me.PanelResult.Controls.Add(Me.LblResf3)
        Me.PanelResult.Controls.Add(Me.Label26)
        Me.PanelResult.Controls.Add(Me.LblResf4)
        Me.PanelResult.Controls.Add(Me.Label28)
        Me.PanelResult.Controls.Add(Me.LblResf5)
        Me.PanelResult.Controls.Add(Me.Label10)
        Me.PanelResult.Controls.Add(Me.Label31)
        Me.PanelResult.Controls.Add(Me.Label32)
        Me.PanelResult.Controls.Add(Me.Label29)
        Me.PanelResult.Controls.Add(Me.LblResf6)
        Me.PanelResult.Controls.Add(Me.LblResf7)
        Me.PanelResult.Controls.Add(Me.Label33)
        Me.PanelResult.Controls.Add(Me.LblResf8)
        Me.PanelResult.Controls.Add(Me.LblResf9)
        Me.PanelResult.Controls.Add(Me.LabelPos1)
        Me.PanelResult.Controls.Add(Me.LblResf10)
        Me.PanelResult.Controls.Add(Me.LblResf11)
        Me.PanelResult.Controls.Add(Me.LabelPos4)
        Me.PanelResult.Controls.Add(Me.LblResf12)
        Me.PanelResult.Controls.Add(Me.LblResf13)
        Me.PanelResult.Controls.Add(Me.Label35)
        Me.PanelResult.Controls.Add(Me.LblResf14)
        Me.PanelResult.Controls.Add(Me.LblResf15)
        Me.PanelResult.Controls.Add(Me.Label39)
        Me.PanelResult.Controls.Add(Me.LblResf16)
        Me.PanelResult.Controls.Add(Me.LblResf17)
        Me.PanelResult.Controls.Add(Me.Label40)
        Me.PanelResult.Controls.Add(Me.LblResf18)
        Me.PanelResult.Controls.Add(Me.LblResf19)
        Me.PanelResult.Controls.Add(Me.Label34)
        Me.PanelResult.Controls.Add(Me.LblResf20)
        Me.PanelResult.Controls.Add(Me.Label42)
        Me.PanelResult.Controls.Add(Me.LblResf21)
        Me.PanelResult.Controls.Add(Me.Label43)
        Me.PanelResult.Controls.Add(Me.LblResf22)
        Me.PanelResult.Location = New System.Drawing.Point(8, 84)
        Me.PanelResult.Name = "PanelResult"
        Me.PanelResult.Size = New System.Drawing.Size(344, 272)
        Me.PanelResult.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "λx"
        '
        'LblResf0
        '
        Me.LblResf0.BackColor = System.Drawing.Color.White
        Me.LblResf0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf0.Location = New System.Drawing.Point(36, 6)
        Me.LblResf0.Name = "LblResf0"
        Me.LblResf0.Size = New System.Drawing.Size(44, 16)
        Me.LblResf0.TabIndex = 1
        Me.LblResf0.Text = "0"
        Me.LblResf0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(92, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "λy"
        '
        'LblResf1
        '
        Me.LblResf1.BackColor = System.Drawing.Color.White
        Me.LblResf1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf1.Location = New System.Drawing.Point(120, 6)
        Me.LblResf1.Name = "LblResf1"
        Me.LblResf1.Size = New System.Drawing.Size(44, 16)
        Me.LblResf1.TabIndex = 3
        Me.LblResf1.Text = "1"
        Me.LblResf1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(176, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 12)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "限界細長比Λ"
        '
        'LblResf2
        '
        Me.LblResf2.BackColor = System.Drawing.Color.White
        Me.LblResf2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf2.Location = New System.Drawing.Point(256, 6)
        Me.LblResf2.Name = "LblResf2"
        Me.LblResf2.Size = New System.Drawing.Size(44, 16)
        Me.LblResf2.TabIndex = 5
        Me.LblResf2.Text = "2"
        Me.LblResf2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 32)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 12)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "長期許容応力度"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 54)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 12)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "fc"
        '
        'LblResf3
        '
        Me.LblResf3.BackColor = System.Drawing.Color.White
        Me.LblResf3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf3.Location = New System.Drawing.Point(28, 52)
        Me.LblResf3.Name = "LblResf3"
        Me.LblResf3.Size = New System.Drawing.Size(52, 16)
        Me.LblResf3.TabIndex = 8
        Me.LblResf3.Text = "3"
        Me.LblResf3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(92, 54)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 12)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "fb"
        '
        'LblResf4
        '
        Me.LblResf4.BackColor = System.Drawing.Color.White
        Me.LblResf4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf4.Location = New System.Drawing.Point(112, 52)
        Me.LblResf4.Name = "LblResf4"
        Me.LblResf4.Size = New System.Drawing.Size(52, 16)
        Me.LblResf4.TabIndex = 10
        Me.LblResf4.Text = "4"
        Me.LblResf4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(176, 54)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 12)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "fs"
        '
        'LblResf5
        '
        Me.LblResf5.BackColor = System.Drawing.Color.White
        Me.LblResf5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf5.Location = New System.Drawing.Point(196, 52)
        Me.LblResf5.Name = "LblResf5"
        Me.LblResf5.Size = New System.Drawing.Size(52, 16)
        Me.LblResf5.TabIndex = 12
        Me.LblResf5.Text = "5"
        Me.LblResf5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(256, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 12)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "N/mm2"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(200, 76)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 12)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "長期"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(268, 76)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 12)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "短期"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(150, 12)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "設計軸力 N  kN"
        '
        'LblResf6
        '
        Me.LblResf6.BackColor = System.Drawing.Color.White
        Me.LblResf6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf6.Location = New System.Drawing.Point(184, 94)
        Me.LblResf6.Name = "LblResf6"
        Me.LblResf6.Size = New System.Drawing.Size(60, 16)
        Me.LblResf6.TabIndex = 17
        Me.LblResf6.Text = "6"
        Me.LblResf6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblResf7
        '
        Me.LblResf7.BackColor = System.Drawing.Color.White
        Me.LblResf7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf7.Location = New System.Drawing.Point(252, 94)
        Me.LblResf7.Name = "LblResf7"
        Me.LblResf7.Size = New System.Drawing.Size(60, 16)
        Me.LblResf7.TabIndex = 18
        Me.LblResf7.Text = "7"
        Me.LblResf7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(8, 116)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(150, 12)
        Me.Label33.TabIndex = 19
        Me.Label33.Text = "軸力の検定比"
        '
        'LblResf8
        '
        Me.LblResf8.BackColor = System.Drawing.Color.White
        Me.LblResf8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf8.Location = New System.Drawing.Point(184, 114)
        Me.LblResf8.Name = "LblResf8"
        Me.LblResf8.Size = New System.Drawing.Size(60, 16)
        Me.LblResf8.TabIndex = 20
        Me.LblResf8.Text = "8"
        Me.LblResf8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblResf9
        '
        Me.LblResf9.BackColor = System.Drawing.Color.White
        Me.LblResf9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf9.Location = New System.Drawing.Point(252, 114)
        Me.LblResf9.Name = "LblResf9"
        Me.LblResf9.Size = New System.Drawing.Size(60, 16)
        Me.LblResf9.TabIndex = 21
        Me.LblResf9.Text = "9"
        Me.LblResf9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPos1
        '
        Me.LabelPos1.AutoSize = True
        Me.LabelPos1.Location = New System.Drawing.Point(8, 136)
        Me.LabelPos1.Name = "LabelPos1"
        Me.LabelPos1.Size = New System.Drawing.Size(150, 12)
        Me.LabelPos1.TabIndex = 22
        Me.LabelPos1.Text = "柱頭 (曲げと軸力)"
        '
        'LblResf10
        '
        Me.LblResf10.BackColor = System.Drawing.Color.White
        Me.LblResf10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf10.Location = New System.Drawing.Point(184, 134)
        Me.LblResf10.Name = "LblResf10"
        Me.LblResf10.Size = New System.Drawing.Size(60, 16)
        Me.LblResf10.TabIndex = 23
        Me.LblResf10.Text = "10"
        Me.LblResf10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblResf11
        '
        Me.LblResf11.BackColor = System.Drawing.Color.White
        Me.LblResf11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf11.Location = New System.Drawing.Point(252, 134)
        Me.LblResf11.Name = "LblResf11"
        Me.LblResf11.Size = New System.Drawing.Size(60, 16)
        Me.LblResf11.TabIndex = 24
        Me.LblResf11.Text = "11"
        Me.LblResf11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPos4
        '
        Me.LabelPos4.AutoSize = True
        Me.LabelPos4.Location = New System.Drawing.Point(8, 156)
        Me.LabelPos4.Name = "LabelPos4"
        Me.LabelPos4.Size = New System.Drawing.Size(150, 12)
        Me.LabelPos4.TabIndex = 25
        Me.LabelPos4.Text = "柱脚 (曲げと軸力)"
        '
        'LblResf12
        '
        Me.LblResf12.BackColor = System.Drawing.Color.White
        Me.LblResf12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf12.Location = New System.Drawing.Point(184, 154)
        Me.LblResf12.Name = "LblResf12"
        Me.LblResf12.Size = New System.Drawing.Size(60, 16)
        Me.LblResf12.TabIndex = 26
        Me.LblResf12.Text = "12"
        Me.LblResf12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblResf13
        '
        Me.LblResf13.BackColor = System.Drawing.Color.White
        Me.LblResf13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf13.Location = New System.Drawing.Point(252, 154)
        Me.LblResf13.Name = "LblResf13"
        Me.LblResf13.Size = New System.Drawing.Size(60, 16)
        Me.LblResf13.TabIndex = 27
        Me.LblResf13.Text = "13"
        Me.LblResf13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(8, 176)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(150, 12)
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "せん断の検定比"
        '
        'LblResf14
        '
        Me.LblResf14.BackColor = System.Drawing.Color.White
        Me.LblResf14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf14.Location = New System.Drawing.Point(184, 174)
        Me.LblResf14.Name = "LblResf14"
        Me.LblResf14.Size = New System.Drawing.Size(60, 16)
        Me.LblResf14.TabIndex = 29
        Me.LblResf14.Text = "14"
        Me.LblResf14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblResf15
        '
        Me.LblResf15.BackColor = System.Drawing.Color.White
        Me.LblResf15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf15.Location = New System.Drawing.Point(252, 174)
        Me.LblResf15.Name = "LblResf15"
        Me.LblResf15.Size = New System.Drawing.Size(60, 16)
        Me.LblResf15.TabIndex = 30
        Me.LblResf15.Text = "15"
        Me.LblResf15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(8, 196)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(150, 12)
        Me.Label39.TabIndex = 31
        Me.Label39.Text = "許容軸力 Na  kN"
        '
        'LblResf16
        '
        Me.LblResf16.BackColor = System.Drawing.Color.White
        Me.LblResf16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf16.Location = New System.Drawing.Point(184, 194)
        Me.LblResf16.Name = "LblResf16"
        Me.LblResf16.Size = New System.Drawing.Size(60, 16)
        Me.LblResf16.TabIndex = 32
        Me.LblResf16.Text = "16"
        Me.LblResf16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblResf17
        '
        Me.LblResf17.BackColor = System.Drawing.Color.White
        Me.LblResf17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf17.Location = New System.Drawing.Point(252, 194)
        Me.LblResf17.Name = "LblResf17"
        Me.LblResf17.Size = New System.Drawing.Size(60, 16)
        Me.LblResf17.TabIndex = 33
        Me.LblResf17.Text = "17"
        Me.LblResf17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(8, 216)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(150, 12)
        Me.Label40.TabIndex = 34
        Me.Label40.Text = "許容曲げ Ma  kN・m"
        '
        'LblResf18
        '
        Me.LblResf18.BackColor = System.Drawing.Color.White
        Me.LblResf18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf18.Location = New System.Drawing.Point(184, 214)
        Me.LblResf18.Name = "LblResf18"
        Me.LblResf18.Size = New System.Drawing.Size(60, 16)
        Me.LblResf18.TabIndex = 35
        Me.LblResf18.Text = "18"
        Me.LblResf18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblResf19
        '
        Me.LblResf19.BackColor = System.Drawing.Color.White
        Me.LblResf19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf19.Location = New System.Drawing.Point(252, 214)
        Me.LblResf19.Name = "LblResf19"
        Me.LblResf19.Size = New System.Drawing.Size(60, 16)
        Me.LblResf19.TabIndex = 36
        Me.LblResf19.Text = "19"
        Me.LblResf19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 236)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(170, 12)
        Me.Label34.TabIndex = 37
        Me.Label34.Text = "幅厚比  フランジ / ウェブ"
        '
        'LblResf20
        '
        Me.LblResf20.BackColor = System.Drawing.Color.White
        Me.LblResf20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf20.Location = New System.Drawing.Point(184, 234)
        Me.LblResf20.Name = "LblResf20"
        Me.LblResf20.Size = New System.Drawing.Size(128, 16)
        Me.LblResf20.TabIndex = 38
        Me.LblResf20.Text = "20"
        Me.LblResf20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(8, 256)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(80, 12)
        Me.Label42.TabIndex = 39
        Me.Label42.Text = "最大検定比"
        '
        'LblResf21
        '
        Me.LblResf21.BackColor = System.Drawing.Color.White
        Me.LblResf21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf21.Location = New System.Drawing.Point(100, 254)
        Me.LblResf21.Name = "LblResf21"
        Me.LblResf21.Size = New System.Drawing.Size(60, 16)
        Me.LblResf21.TabIndex = 40
        Me.LblResf21.Text = "21"
        Me.LblResf21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(184, 256)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(36, 12)
        Me.Label43.TabIndex = 41
        Me.Label43.Text = "判定"
        '
        'LblResf22
        '
        Me.LblResf22.BackColor = System.Drawing.Color.White
        Me.LblResf22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResf22.Location = New System.Drawing.Point(228, 254)
        Me.LblResf22.Name = "LblResf22"
        Me.LblResf22.Size = New System.Drawing.Size(84, 16)
        Me.LblResf22.TabIndex = 42
        Me.LblResf22.Text = "22"
        Me.LblResf22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        '
        'OpenFileDialog2
        '
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(356, 56)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(368, 508)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.TxtTitle)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.LabelShape)
        Me.TabPage1.Controls.Add(Me.CboShape)
        Me.TabPage1.Controls.Add(Me.LabelSize)
        Me.TabPage1.Controls.Add(Me.TxtDatf20)
        Me.TabPage1.Controls.Add(Me.LabelX01)
        Me.TabPage1.Controls.Add(Me.TxtDatf21)
        Me.TabPage1.Controls.Add(Me.LabelX02)
        Me.TabPage1.Controls.Add(Me.TxtDatf22)
        Me.TabPage1.Controls.Add(Me.LabelX03)
        Me.TabPage1.Controls.Add(Me.TxtDatf23)
        Me.TabPage1.Controls.Add(Me.LabelMM0)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.CboMemb)
        Me.TabPage1.Controls.Add(Me.LabelAxis)
        Me.TabPage1.Controls.Add(Me.CboAxis)
        Me.TabPage1.Controls.Add(Me.LabelSteelMat)
        Me.TabPage1.Controls.Add(Me.CboSteelMat)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.LabelL1)
        Me.TabPage1.Controls.Add(Me.TxtDatf10)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.LabelLb)
        Me.TabPage1.Controls.Add(Me.LabelLkx)
        Me.TabPage1.Controls.Add(Me.TxtDatf11)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.LabelLky)
        Me.TabPage1.Controls.Add(Me.TxtDatf12)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.LabelMLU)
        Me.TabPage1.Controls.Add(Me.TxtDatf13)
        Me.TabPage1.Controls.Add(Me.TxtDatf111)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.LabelMLD)
        Me.TabPage1.Controls.Add(Me.TxtDatf14)
        Me.TabPage1.Controls.Add(Me.TxtDatf112)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.LabelMEU)
        Me.TabPage1.Controls.Add(Me.TxtDatf15)
        Me.TabPage1.Controls.Add(Me.TxtDatf113)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.LabelMED)
        Me.TabPage1.Controls.Add(Me.TxtDatf16)
        Me.TabPage1.Controls.Add(Me.TxtDatf114)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.LabelQL)
        Me.TabPage1.Controls.Add(Me.TxtDatf17)
        Me.TabPage1.Controls.Add(Me.TxtDatf115)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.LabelQE)
        Me.TabPage1.Controls.Add(Me.TxtDatf18)
        Me.TabPage1.Controls.Add(Me.TxtDatf116)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.LabelNL)
        Me.TabPage1.Controls.Add(Me.TxtDatf19)
        Me.TabPage1.Controls.Add(Me.TxtDatf117)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.LabelNE)
        Me.TabPage1.Controls.Add(Me.TxtDatf110)
        Me.TabPage1.Controls.Add(Me.TxtDatf118)
        Me.TabPage1.Controls.Add(Me.Label50)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(360, 483)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基本入力"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(8, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(29, 12)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "表題"
        '
        'TxtTitle
        '
        Me.TxtTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitle.Location = New System.Drawing.Point(44, 8)
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Size = New System.Drawing.Size(288, 22)
        Me.TxtTitle.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "断面"
        '
        'LabelShape
        '
        Me.LabelShape.AutoSize = True
        Me.LabelShape.Location = New System.Drawing.Point(16, 64)
        Me.LabelShape.Name = "LabelShape"
        Me.LabelShape.Size = New System.Drawing.Size(53, 12)
        Me.LabelShape.TabIndex = 3
        Me.LabelShape.Text = "断面形状"
        '
        'CboShape
        '
        Me.CboShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboShape.Items.AddRange(New Object() {"H-細幅", "H-中幅", "H-広幅", "BH", "□", "□-定形"})
        Me.CboShape.Location = New System.Drawing.Point(96, 60)
        Me.CboShape.Name = "CboShape"
        Me.CboShape.Size = New System.Drawing.Size(120, 20)
        Me.CboShape.TabIndex = 4
        '
        'LabelSize
        '
        Me.LabelSize.AutoSize = True
        Me.LabelSize.Location = New System.Drawing.Point(16, 92)
        Me.LabelSize.Name = "LabelSize"
        Me.LabelSize.Size = New System.Drawing.Size(36, 12)
        Me.LabelSize.TabIndex = 5
        Me.LabelSize.Text = "BH -"
        '
        'TxtDatf20
        '
        Me.TxtDatf20.Location = New System.Drawing.Point(56, 88)
        Me.TxtDatf20.Name = "TxtDatf20"
        Me.TxtDatf20.Size = New System.Drawing.Size(48, 22)
        Me.TxtDatf20.TabIndex = 6
        Me.TxtDatf20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX01
        '
        Me.LabelX01.AutoSize = True
        Me.LabelX01.Location = New System.Drawing.Point(106, 92)
        Me.LabelX01.Name = "LabelX01"
        Me.LabelX01.Size = New System.Drawing.Size(10, 12)
        Me.LabelX01.TabIndex = 7
        Me.LabelX01.Text = "x"
        '
        'TxtDatf21
        '
        Me.TxtDatf21.Location = New System.Drawing.Point(116, 88)
        Me.TxtDatf21.Name = "TxtDatf21"
        Me.TxtDatf21.Size = New System.Drawing.Size(48, 22)
        Me.TxtDatf21.TabIndex = 8
        Me.TxtDatf21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX02
        '
        Me.LabelX02.AutoSize = True
        Me.LabelX02.Location = New System.Drawing.Point(166, 92)
        Me.LabelX02.Name = "LabelX02"
        Me.LabelX02.Size = New System.Drawing.Size(10, 12)
        Me.LabelX02.TabIndex = 9
        Me.LabelX02.Text = "x"
        '
        'TxtDatf22
        '
        Me.TxtDatf22.Location = New System.Drawing.Point(176, 88)
        Me.TxtDatf22.Name = "TxtDatf22"
        Me.TxtDatf22.Size = New System.Drawing.Size(48, 22)
        Me.TxtDatf22.TabIndex = 10
        Me.TxtDatf22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX03
        '
        Me.LabelX03.AutoSize = True
        Me.LabelX03.Location = New System.Drawing.Point(226, 92)
        Me.LabelX03.Name = "LabelX03"
        Me.LabelX03.Size = New System.Drawing.Size(10, 12)
        Me.LabelX03.TabIndex = 11
        Me.LabelX03.Text = "x"
        '
        'TxtDatf23
        '
        Me.TxtDatf23.Location = New System.Drawing.Point(236, 88)
        Me.TxtDatf23.Name = "TxtDatf23"
        Me.TxtDatf23.Size = New System.Drawing.Size(48, 22)
        Me.TxtDatf23.TabIndex = 12
        Me.TxtDatf23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelMM0
        '
        Me.LabelMM0.AutoSize = True
        Me.LabelMM0.Location = New System.Drawing.Point(290, 92)
        Me.LabelMM0.Name = "LabelMM0"
        Me.LabelMM0.Size = New System.Drawing.Size(23, 12)
        Me.LabelMM0.TabIndex = 13
        Me.LabelMM0.Text = "mm"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "部材"
        '
        'CboMemb
        '
        Me.CboMemb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboMemb.Location = New System.Drawing.Point(96, 116)
        Me.CboMemb.Name = "CboMemb"
        Me.CboMemb.Size = New System.Drawing.Size(236, 20)
        Me.CboMemb.TabIndex = 15
        '
        'LabelAxis
        '
        Me.LabelAxis.AutoSize = True
        Me.LabelAxis.Location = New System.Drawing.Point(16, 148)
        Me.LabelAxis.Name = "LabelAxis"
        Me.LabelAxis.Size = New System.Drawing.Size(53, 12)
        Me.LabelAxis.TabIndex = 16
        Me.LabelAxis.Text = "曲げの軸"
        '
        'CboAxis
        '
        Me.CboAxis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboAxis.Items.AddRange(New Object() {"強軸", "弱軸"})
        Me.CboAxis.Location = New System.Drawing.Point(96, 144)
        Me.CboAxis.Name = "CboAxis"
        Me.CboAxis.Size = New System.Drawing.Size(72, 20)
        Me.CboAxis.TabIndex = 17
        '
        'LabelSteelMat
        '
        Me.LabelSteelMat.AutoSize = True
        Me.LabelSteelMat.Location = New System.Drawing.Point(180, 148)
        Me.LabelSteelMat.Name = "LabelSteelMat"
        Me.LabelSteelMat.Size = New System.Drawing.Size(29, 12)
        Me.LabelSteelMat.TabIndex = 18
        Me.LabelSteelMat.Text = "鋼材"
        '
        'CboSteelMat
        '
        Me.CboSteelMat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSteelMat.Location = New System.Drawing.Point(216, 144)
        Me.CboSteelMat.Name = "CboSteelMat"
        Me.CboSteelMat.Size = New System.Drawing.Size(116, 20)
        Me.CboSteelMat.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 12)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "長さ"
        '
        'LabelL1
        '
        Me.LabelL1.AutoSize = True
        Me.LabelL1.Location = New System.Drawing.Point(16, 200)
        Me.LabelL1.Name = "LabelL1"
        Me.LabelL1.Size = New System.Drawing.Size(17, 12)
        Me.LabelL1.TabIndex = 21
        Me.LabelL1.Text = "L1"
        '
        'TxtDatf10
        '
        Me.TxtDatf10.Location = New System.Drawing.Point(44, 196)
        Me.TxtDatf10.Name = "TxtDatf10"
        Me.TxtDatf10.Size = New System.Drawing.Size(56, 22)
        Me.TxtDatf10.TabIndex = 22
        Me.TxtDatf10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(104, 200)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 12)
        Me.Label30.TabIndex = 23
        Me.Label30.Text = "m"
        '
        'LabelLb
        '
        Me.LabelLb.AutoSize = True
        Me.LabelLb.Location = New System.Drawing.Point(128, 200)
        Me.LabelLb.Name = "LabelLb"
        Me.LabelLb.Size = New System.Drawing.Size(190, 12)
        Me.LabelLb.TabIndex = 24
        Me.LabelLb.Text = "柱の長さ (横座屈の補剛間隔 lb)"
        '
        'LabelLkx
        '
        Me.LabelLkx.AutoSize = True
        Me.LabelLkx.Location = New System.Drawing.Point(16, 228)
        Me.LabelLkx.Name = "LabelLkx"
        Me.LabelLkx.Size = New System.Drawing.Size(24, 12)
        Me.LabelLkx.TabIndex = 25
        Me.LabelLkx.Text = "Lkx"
        '
        'TxtDatf11
        '
        Me.TxtDatf11.Location = New System.Drawing.Point(44, 224)
        Me.TxtDatf11.Name = "TxtDatf11"
        Me.TxtDatf11.Size = New System.Drawing.Size(56, 22)
        Me.TxtDatf11.TabIndex = 26
        Me.TxtDatf11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(104, 228)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 12)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "m"
        '
        'LabelLky
        '
        Me.LabelLky.AutoSize = True
        Me.LabelLky.Location = New System.Drawing.Point(128, 228)
        Me.LabelLky.Name = "LabelLky"
        Me.LabelLky.Size = New System.Drawing.Size(24, 12)
        Me.LabelLky.TabIndex = 28
        Me.LabelLky.Text = "Lky"
        '
        'TxtDatf12
        '
        Me.TxtDatf12.Location = New System.Drawing.Point(156, 224)
        Me.TxtDatf12.Name = "TxtDatf12"
        Me.TxtDatf12.Size = New System.Drawing.Size(56, 22)
        Me.TxtDatf12.TabIndex = 29
        Me.TxtDatf12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(216, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 12)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "m"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(240, 228)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 12)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "省略時は L1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 256)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 12)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "設計応力"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(72, 276)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 12)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "X方向"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(148, 276)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 12)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Y方向"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(224, 276)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 12)
        Me.Label37.TabIndex = 35
        Me.Label37.Text = "単位"
        '
        'LabelMLU
        '
        Me.LabelMLU.AutoSize = True
        Me.LabelMLU.Location = New System.Drawing.Point(16, 296)
        Me.LabelMLU.Name = "LabelMLU"
        Me.LabelMLU.Size = New System.Drawing.Size(40, 12)
        Me.LabelMLU.TabIndex = 36
        Me.LabelMLU.Text = "MLU"
        '
        'TxtDatf13
        '
        Me.TxtDatf13.Location = New System.Drawing.Point(64, 292)
        Me.TxtDatf13.Name = "TxtDatf13"
        Me.TxtDatf13.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf13.TabIndex = 37
        Me.TxtDatf13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtDatf111
        '
        Me.TxtDatf111.Location = New System.Drawing.Point(140, 292)
        Me.TxtDatf111.Name = "TxtDatf111"
        Me.TxtDatf111.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf111.TabIndex = 38
        Me.TxtDatf111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(224, 296)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 12)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "kN・m"
        '
        'LabelMLD
        '
        Me.LabelMLD.AutoSize = True
        Me.LabelMLD.Location = New System.Drawing.Point(16, 318)
        Me.LabelMLD.Name = "LabelMLD"
        Me.LabelMLD.Size = New System.Drawing.Size(40, 12)
        Me.LabelMLD.TabIndex = 40
        Me.LabelMLD.Text = "MLD"
        '
        'TxtDatf14
        '
        Me.TxtDatf14.Location = New System.Drawing.Point(64, 314)
        Me.TxtDatf14.Name = "TxtDatf14"
        Me.TxtDatf14.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf14.TabIndex = 41
        Me.TxtDatf14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtDatf112
        '
        Me.TxtDatf112.Location = New System.Drawing.Point(140, 314)
        Me.TxtDatf112.Name = "TxtDatf112"
        Me.TxtDatf112.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf112.TabIndex = 42
        Me.TxtDatf112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(224, 318)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 12)
        Me.Label44.TabIndex = 43
        Me.Label44.Text = "kN・m"
        '
        'LabelMEU
        '
        Me.LabelMEU.AutoSize = True
        Me.LabelMEU.Location = New System.Drawing.Point(16, 340)
        Me.LabelMEU.Name = "LabelMEU"
        Me.LabelMEU.Size = New System.Drawing.Size(40, 12)
        Me.LabelMEU.TabIndex = 44
        Me.LabelMEU.Text = "MEU"
        '
        'TxtDatf15
        '
        Me.TxtDatf15.Location = New System.Drawing.Point(64, 336)
        Me.TxtDatf15.Name = "TxtDatf15"
        Me.TxtDatf15.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf15.TabIndex = 45
        Me.TxtDatf15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtDatf113
        '
        Me.TxtDatf113.Location = New System.Drawing.Point(140, 336)
        Me.TxtDatf113.Name = "TxtDatf113"
        Me.TxtDatf113.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf113.TabIndex = 46
        Me.TxtDatf113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(224, 340)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(40, 12)
        Me.Label45.TabIndex = 47
        Me.Label45.Text = "kN・m"
        '
        'LabelMED
        '
        Me.LabelMED.AutoSize = True
        Me.LabelMED.Location = New System.Drawing.Point(16, 362)
        Me.LabelMED.Name = "LabelMED"
        Me.LabelMED.Size = New System.Drawing.Size(40, 12)
        Me.LabelMED.TabIndex = 48
        Me.LabelMED.Text = "MED"
        '
        'TxtDatf16
        '
        Me.TxtDatf16.Location = New System.Drawing.Point(64, 358)
        Me.TxtDatf16.Name = "TxtDatf16"
        Me.TxtDatf16.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf16.TabIndex = 49
        Me.TxtDatf16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtDatf114
        '
        Me.TxtDatf114.Location = New System.Drawing.Point(140, 358)
        Me.TxtDatf114.Name = "TxtDatf114"
        Me.TxtDatf114.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf114.TabIndex = 50
        Me.TxtDatf114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(224, 362)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(40, 12)
        Me.Label46.TabIndex = 51
        Me.Label46.Text = "kN・m"
        '
        'LabelQL
        '
        Me.LabelQL.AutoSize = True
        Me.LabelQL.Location = New System.Drawing.Point(16, 384)
        Me.LabelQL.Name = "LabelQL"
        Me.LabelQL.Size = New System.Drawing.Size(40, 12)
        Me.LabelQL.TabIndex = 52
        Me.LabelQL.Text = "QL"
        '
        'TxtDatf17
        '
        Me.TxtDatf17.Location = New System.Drawing.Point(64, 380)
        Me.TxtDatf17.Name = "TxtDatf17"
        Me.TxtDatf17.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf17.TabIndex = 53
        Me.TxtDatf17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtDatf115
        '
        Me.TxtDatf115.Location = New System.Drawing.Point(140, 380)
        Me.TxtDatf115.Name = "TxtDatf115"
        Me.TxtDatf115.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf115.TabIndex = 54
        Me.TxtDatf115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(224, 384)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 12)
        Me.Label47.TabIndex = 55
        Me.Label47.Text = "kN"
        '
        'LabelQE
        '
        Me.LabelQE.AutoSize = True
        Me.LabelQE.Location = New System.Drawing.Point(16, 406)
        Me.LabelQE.Name = "LabelQE"
        Me.LabelQE.Size = New System.Drawing.Size(40, 12)
        Me.LabelQE.TabIndex = 56
        Me.LabelQE.Text = "QE"
        '
        'TxtDatf18
        '
        Me.TxtDatf18.Location = New System.Drawing.Point(64, 402)
        Me.TxtDatf18.Name = "TxtDatf18"
        Me.TxtDatf18.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf18.TabIndex = 57
        Me.TxtDatf18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtDatf116
        '
        Me.TxtDatf116.Location = New System.Drawing.Point(140, 402)
        Me.TxtDatf116.Name = "TxtDatf116"
        Me.TxtDatf116.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf116.TabIndex = 58
        Me.TxtDatf116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(224, 406)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(40, 12)
        Me.Label48.TabIndex = 59
        Me.Label48.Text = "kN"
        '
        'LabelNL
        '
        Me.LabelNL.AutoSize = True
        Me.LabelNL.Location = New System.Drawing.Point(16, 428)
        Me.LabelNL.Name = "LabelNL"
        Me.LabelNL.Size = New System.Drawing.Size(40, 12)
        Me.LabelNL.TabIndex = 60
        Me.LabelNL.Text = "NL"
        '
        'TxtDatf19
        '
        Me.TxtDatf19.Location = New System.Drawing.Point(64, 424)
        Me.TxtDatf19.Name = "TxtDatf19"
        Me.TxtDatf19.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf19.TabIndex = 61
        Me.TxtDatf19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtDatf117
        '
        Me.TxtDatf117.Location = New System.Drawing.Point(140, 424)
        Me.TxtDatf117.Name = "TxtDatf117"
        Me.TxtDatf117.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf117.TabIndex = 62
        Me.TxtDatf117.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(224, 428)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(40, 12)
        Me.Label49.TabIndex = 63
        Me.Label49.Text = "kN"
        '
        'LabelNE
        '
        Me.LabelNE.AutoSize = True
        Me.LabelNE.Location = New System.Drawing.Point(16, 450)
        Me.LabelNE.Name = "LabelNE"
        Me.LabelNE.Size = New System.Drawing.Size(40, 12)
        Me.LabelNE.TabIndex = 64
        Me.LabelNE.Text = "NE"
        '
        'TxtDatf110
        '
        Me.TxtDatf110.Location = New System.Drawing.Point(64, 446)
        Me.TxtDatf110.Name = "TxtDatf110"
        Me.TxtDatf110.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf110.TabIndex = 65
        Me.TxtDatf110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtDatf118
        '
        Me.TxtDatf118.Location = New System.Drawing.Point(140, 446)
        Me.TxtDatf118.Name = "TxtDatf118"
        Me.TxtDatf118.Size = New System.Drawing.Size(64, 22)
        Me.TxtDatf118.TabIndex = 66
        Me.TxtDatf118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(224, 450)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(40, 12)
        Me.Label50.TabIndex = 67
        Me.Label50.Text = "kN"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(16, 474)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(320, 12)
        Me.Label27.TabIndex = 68
        Me.Label27.Text = "Y方向は 2軸曲げとして検定する時に使う"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.ChkCon)
        Me.TabPage2.Controls.Add(Me.LabelFc)
        Me.TabPage2.Controls.Add(Me.TxtFc)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.ChkReikan)
        Me.TabPage2.Controls.Add(Me.ChkKyokuritsu)
        Me.TabPage2.Controls.Add(Me.ChkWeb)
        Me.TabPage2.Controls.Add(Me.LabelSvf11)
        Me.TabPage2.Controls.Add(Me.TxtSvf11)
        Me.TabPage2.Controls.Add(Me.LabelSvf12)
        Me.TabPage2.Controls.Add(Me.TxtSvf12)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Chk2jiku)
        Me.TabPage2.Controls.Add(Me.ChkSnow)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.LabelT)
        Me.TabPage2.Controls.Add(Me.TxtDati0)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.TxtDati1)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(360, 483)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "その他の設定"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 12)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "計算オプション"
        '
        'ChkCon
        '
        Me.ChkCon.AutoSize = True
        Me.ChkCon.Location = New System.Drawing.Point(16, 36)
        Me.ChkCon.Name = "ChkCon"
        Me.ChkCon.Size = New System.Drawing.Size(260, 16)
        Me.ChkCon.TabIndex = 1
        Me.ChkCon.Text = "コンクリート充填鋼管 (CFT) として検定する"
        '
        'LabelFc
        '
        Me.LabelFc.AutoSize = True
        Me.LabelFc.Location = New System.Drawing.Point(36, 64)
        Me.LabelFc.Name = "LabelFc"
        Me.LabelFc.Size = New System.Drawing.Size(17, 12)
        Me.LabelFc.TabIndex = 2
        Me.LabelFc.Text = "Fc"
        '
        'TxtFc
        '
        Me.TxtFc.Location = New System.Drawing.Point(64, 60)
        Me.TxtFc.Name = "TxtFc"
        Me.TxtFc.Size = New System.Drawing.Size(56, 22)
        Me.TxtFc.TabIndex = 3
        Me.TxtFc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(124, 64)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 12)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "N/mm2"
        '
        'ChkReikan
        '
        Me.ChkReikan.AutoSize = True
        Me.ChkReikan.Location = New System.Drawing.Point(16, 92)
        Me.ChkReikan.Name = "ChkReikan"
        Me.ChkReikan.Size = New System.Drawing.Size(260, 16)
        Me.ChkReikan.TabIndex = 5
        Me.ChkReikan.Text = "冷間成形角形鋼管 (BCR, BCP) とする"
        '
        'ChkKyokuritsu
        '
        Me.ChkKyokuritsu.AutoSize = True
        Me.ChkKyokuritsu.Location = New System.Drawing.Point(16, 120)
        Me.ChkKyokuritsu.Name = "ChkKyokuritsu"
        Me.ChkKyokuritsu.Size = New System.Drawing.Size(280, 16)
        Me.ChkKyokuritsu.TabIndex = 6
        Me.ChkKyokuritsu.Text = "曲げモーメントの勾配を考慮する (fb の補正係数 C)"
        '
        'ChkWeb
        '
        Me.ChkWeb.AutoSize = True
        Me.ChkWeb.Location = New System.Drawing.Point(16, 148)
        Me.ChkWeb.Name = "ChkWeb"
        Me.ChkWeb.Size = New System.Drawing.Size(200, 16)
        Me.ChkWeb.TabIndex = 7
        Me.ChkWeb.Text = "ウェブの曲げ耐力を考慮する"
        '
        'LabelSvf11
        '
        Me.LabelSvf11.AutoSize = True
        Me.LabelSvf11.Location = New System.Drawing.Point(36, 176)
        Me.LabelSvf11.Name = "LabelSvf11"
        Me.LabelSvf11.Size = New System.Drawing.Size(80, 12)
        Me.LabelSvf11.TabIndex = 8
        Me.LabelSvf11.Text = "ウェブの有効率"
        '
        'TxtSvf11
        '
        Me.TxtSvf11.Location = New System.Drawing.Point(156, 172)
        Me.TxtSvf11.Name = "TxtSvf11"
        Me.TxtSvf11.Size = New System.Drawing.Size(56, 22)
        Me.TxtSvf11.TabIndex = 9
        Me.TxtSvf11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelSvf12
        '
        Me.LabelSvf12.AutoSize = True
        Me.LabelSvf12.Location = New System.Drawing.Point(16, 204)
        Me.LabelSvf12.Name = "LabelSvf12"
        Me.LabelSvf12.Size = New System.Drawing.Size(130, 12)
        Me.LabelSvf12.TabIndex = 10
        Me.LabelSvf12.Text = "地震時応力の割増係数"
        '
        'TxtSvf12
        '
        Me.TxtSvf12.Location = New System.Drawing.Point(156, 200)
        Me.TxtSvf12.Name = "TxtSvf12"
        Me.TxtSvf12.Size = New System.Drawing.Size(56, 22)
        Me.TxtSvf12.TabIndex = 11
        Me.TxtSvf12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(216, 204)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 12)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "MEU, MED, QE に乗じる"
        '
        'Chk2jiku
        '
        Me.Chk2jiku.AutoSize = True
        Me.Chk2jiku.Location = New System.Drawing.Point(16, 232)
        Me.Chk2jiku.Name = "Chk2jiku"
        Me.Chk2jiku.Size = New System.Drawing.Size(200, 16)
        Me.Chk2jiku.TabIndex = 13
        Me.Chk2jiku.Text = "2軸曲げとして検定する"
        '
        'ChkSnow
        '
        Me.ChkSnow.AutoSize = True
        Me.ChkSnow.Location = New System.Drawing.Point(16, 260)
        Me.ChkSnow.Name = "ChkSnow"
        Me.ChkSnow.Size = New System.Drawing.Size(200, 16)
        Me.ChkSnow.TabIndex = 14
        Me.ChkSnow.Text = "全応力を短期扱いにする"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 296)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 12)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "その他"
        '
        'LabelT
        '
        Me.LabelT.AutoSize = True
        Me.LabelT.Location = New System.Drawing.Point(16, 320)
        Me.LabelT.Name = "LabelT"
        Me.LabelT.Size = New System.Drawing.Size(53, 12)
        Me.LabelT.TabIndex = 16
        Me.LabelT.Text = "柱の位置"
        '
        'TxtDati0
        '
        Me.TxtDati0.Location = New System.Drawing.Point(80, 316)
        Me.TxtDati0.Name = "TxtDati0"
        Me.TxtDati0.Size = New System.Drawing.Size(40, 22)
        Me.TxtDati0.TabIndex = 17
        Me.TxtDati0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(124, 320)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 12)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "階"
        '
        'TxtDati1
        '
        Me.TxtDati1.Location = New System.Drawing.Point(148, 316)
        Me.TxtDati1.Name = "TxtDati1"
        Me.TxtDati1.Size = New System.Drawing.Size(40, 22)
        Me.TxtDati1.TabIndex = 19
        Me.TxtDati1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(192, 320)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "通り"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(8, 380)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(340, 12)
        Me.Label41.TabIndex = 21
        Me.Label41.Text = "CFT の充填コンクリートは 長期 Fc/3、短期 2Fc/3 とする"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 360)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(340, 12)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "許容応力度は 鋼構造設計規準 (長期 F/1.5) による"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(16, 64)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 12)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "計算結果"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(16, 364)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(33, 14)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "情報"
        '
        'LblWarning
        '
        Me.LblWarning.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWarning.ForeColor = System.Drawing.Color.OrangeRed
        Me.LblWarning.Location = New System.Drawing.Point(52, 364)
        Me.LblWarning.Name = "LblWarning"
        Me.LblWarning.Size = New System.Drawing.Size(296, 20)
        Me.LblWarning.TabIndex = 3
        Me.LblWarning.Text = "Warning"
        '
        'LinkShowGraph
        '
        Me.LinkShowGraph.AutoSize = True
        Me.LinkShowGraph.Location = New System.Drawing.Point(16, 392)
        Me.LinkShowGraph.Name = "LinkShowGraph"
        Me.LinkShowGraph.Size = New System.Drawing.Size(160, 16)
        Me.LinkShowGraph.TabIndex = 4
        Me.LinkShowGraph.Text = "N-M 相関図を表示する"
        '
        'LblSection
        '
        Me.LblSection.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSection.Location = New System.Drawing.Point(16, 416)
        Me.LblSection.Name = "LblSection"
        Me.LblSection.Size = New System.Drawing.Size(336, 60)
        Me.LblSection.TabIndex = 5
        Me.LblSection.Text = ""
        '
        'ColumnDesignForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(732, 569)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.LblWarning)
        Me.Controls.Add(Me.LinkShowGraph)
        Me.Controls.Add(Me.LblSection)
        Me.Controls.Add(Me.PanelResult)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "ColumnDesignForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = TOOL_NAME
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.PanelResult.ResumeLayout(False)
        Me.PanelResult.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuBeforeData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuNextData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuDeleteData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSortData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LblThisData As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CboTitle As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents LblDataNum As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnBefore As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnCalc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LblWarning As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PanelResult As System.Windows.Forms.Panel
    Friend WithEvents MnuPrnStyle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents MnuPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuPrintData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TxtTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents LblResf22 As System.Windows.Forms.Label
    Friend WithEvents LblResf18 As System.Windows.Forms.Label
    Friend WithEvents LblResf16 As System.Windows.Forms.Label
    Friend WithEvents LblResf19 As System.Windows.Forms.Label
    Friend WithEvents LblResf17 As System.Windows.Forms.Label
    Friend WithEvents LblResf15 As System.Windows.Forms.Label
    Friend WithEvents LblResf14 As System.Windows.Forms.Label
    Friend WithEvents LblResf13 As System.Windows.Forms.Label
    Friend WithEvents LblResf10 As System.Windows.Forms.Label
    Friend WithEvents LblResf12 As System.Windows.Forms.Label
    Friend WithEvents LblResf6 As System.Windows.Forms.Label
    Friend WithEvents LblResf8 As System.Windows.Forms.Label
    Friend WithEvents LblResf11 As System.Windows.Forms.Label
    Friend WithEvents LblResf9 As System.Windows.Forms.Label
    Friend WithEvents LblResf7 As System.Windows.Forms.Label
    Friend WithEvents LblResf5 As System.Windows.Forms.Label
    Friend WithEvents LblResf3 As System.Windows.Forms.Label
    Friend WithEvents LabelPos1 As System.Windows.Forms.Label
    Friend WithEvents LblResf4 As System.Windows.Forms.Label
    Friend WithEvents LblResf2 As System.Windows.Forms.Label
    Friend WithEvents LblResf1 As System.Windows.Forms.Label
    Friend WithEvents LblResf0 As System.Windows.Forms.Label
    Friend WithEvents LabelPos4 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents LblResf20 As System.Windows.Forms.Label
    Friend WithEvents LblResf21 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LblSection As System.Windows.Forms.Label
    Friend WithEvents CboMemb As System.Windows.Forms.ComboBox
    Friend WithEvents LabelMM0 As System.Windows.Forms.Label
    Friend WithEvents LabelX03 As System.Windows.Forms.Label
    Friend WithEvents LabelX02 As System.Windows.Forms.Label
    Friend WithEvents LabelX01 As System.Windows.Forms.Label
    Friend WithEvents TxtDatf23 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf22 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf21 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf20 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSize As System.Windows.Forms.Label
    Friend WithEvents CboShape As System.Windows.Forms.ComboBox
    Friend WithEvents LabelShape As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CboAxis As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents LabelAxis As System.Windows.Forms.Label
    Friend WithEvents LabelLb As System.Windows.Forms.Label
    Friend WithEvents TxtDatf12 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ChkCon As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelT As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtDati0 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDati1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelL1 As System.Windows.Forms.Label
    Friend WithEvents LabelLkx As System.Windows.Forms.Label
    Friend WithEvents TxtDatf10 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelLky As System.Windows.Forms.Label
    Friend WithEvents TxtDatf11 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelQE As System.Windows.Forms.Label
    Friend WithEvents LabelMED As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtDatf112 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf111 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf110 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf15 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf16 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf17 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf18 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf19 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelMLU As System.Windows.Forms.Label
    Friend WithEvents LabelQL As System.Windows.Forms.Label
    Friend WithEvents LabelMEU As System.Windows.Forms.Label
    Friend WithEvents TxtDatf13 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf14 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf113 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf114 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf115 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf116 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf117 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf118 As System.Windows.Forms.TextBox
    Friend WithEvents LabelNL As System.Windows.Forms.Label
    Friend WithEvents LabelNE As System.Windows.Forms.Label
    Friend WithEvents LabelMLD As System.Windows.Forms.Label
    Friend WithEvents LabelFc As System.Windows.Forms.Label
    Friend WithEvents TxtFc As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CboSteelMat As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSteelMat As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ChkKyokuritsu As System.Windows.Forms.CheckBox
    Friend WithEvents LabelSvf12 As System.Windows.Forms.Label
    Friend WithEvents ChkReikan As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LabelSvf11 As System.Windows.Forms.Label
    Friend WithEvents TxtSvf12 As System.Windows.Forms.TextBox
    Friend WithEvents ChkWeb As System.Windows.Forms.CheckBox
    Friend WithEvents TxtSvf11 As System.Windows.Forms.TextBox
    Friend WithEvents Chk2jiku As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSnow As System.Windows.Forms.CheckBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents LinkShowGraph As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BtnHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents MnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuHelpFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuAbout As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
