Namespace JointCalc.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing a component throws, so the form's
        ' handle and child controls are still released.
        Try
            ' disposing is False when called from a finalizer, and managed components must not be
            ' touched then. components stays Nothing if InitializeComponent added no component to
            ' it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Controls on the form are disposed here through the Controls collection. components
            ' holds only what was registered in it.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LblResf6 = New System.Windows.Forms.Label()
        Me.LblResf5 = New System.Windows.Forms.Label()
        Me.LblResf4 = New System.Windows.Forms.Label()
        Me.LblResf3 = New System.Windows.Forms.Label()
        Me.LblResf2 = New System.Windows.Forms.Label()
        Me.LblResf1 = New System.Windows.Forms.Label()
        Me.LblResf0 = New System.Windows.Forms.Label()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuPrnStyle = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.MnuPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPrintData = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PanelLoad0 = New System.Windows.Forms.Panel()
        Me.LblInp20_0 = New System.Windows.Forms.Label()
        Me.LblInp10_4 = New System.Windows.Forms.Label()
        Me.LblInp10_3 = New System.Windows.Forms.Label()
        Me.LblInp10_2 = New System.Windows.Forms.Label()
        Me.LblInp10_1 = New System.Windows.Forms.Label()
        Me.LblInp10_0 = New System.Windows.Forms.Label()
        Me.PicLoad0 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LblInp20_3 = New System.Windows.Forms.Label()
        Me.LblInp20_4 = New System.Windows.Forms.Label()
        Me.LblInp20_2 = New System.Windows.Forms.Label()
        Me.LblInp20_1 = New System.Windows.Forms.Label()
        Me.LblExp0 = New System.Windows.Forms.Label()
        Me.LinkEdit0 = New System.Windows.Forms.LinkLabel()
        Me.LblName0 = New System.Windows.Forms.Label()
        Me.LblBoth0 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PanelLoad1 = New System.Windows.Forms.Panel()
        Me.LblBoth1 = New System.Windows.Forms.Label()
        Me.LblName1 = New System.Windows.Forms.Label()
        Me.LblExp1 = New System.Windows.Forms.Label()
        Me.LinkEdit1 = New System.Windows.Forms.LinkLabel()
        Me.LblInp21_3 = New System.Windows.Forms.Label()
        Me.LblInp21_4 = New System.Windows.Forms.Label()
        Me.LblInp21_2 = New System.Windows.Forms.Label()
        Me.LblInp21_1 = New System.Windows.Forms.Label()
        Me.LblInp21_0 = New System.Windows.Forms.Label()
        Me.LblInp11_4 = New System.Windows.Forms.Label()
        Me.LblInp11_3 = New System.Windows.Forms.Label()
        Me.LblInp11_2 = New System.Windows.Forms.Label()
        Me.LblInp11_1 = New System.Windows.Forms.Label()
        Me.LblInp11_0 = New System.Windows.Forms.Label()
        Me.PicLoad1 = New System.Windows.Forms.PictureBox()
        Me.PanelLoad2 = New System.Windows.Forms.Panel()
        Me.LblBoth2 = New System.Windows.Forms.Label()
        Me.LblName2 = New System.Windows.Forms.Label()
        Me.LblExp2 = New System.Windows.Forms.Label()
        Me.LinkEdit2 = New System.Windows.Forms.LinkLabel()
        Me.LblInp22_3 = New System.Windows.Forms.Label()
        Me.LblInp22_4 = New System.Windows.Forms.Label()
        Me.LblInp22_2 = New System.Windows.Forms.Label()
        Me.LblInp22_1 = New System.Windows.Forms.Label()
        Me.LblInp22_0 = New System.Windows.Forms.Label()
        Me.LblInp12_4 = New System.Windows.Forms.Label()
        Me.LblInp12_3 = New System.Windows.Forms.Label()
        Me.LblInp12_2 = New System.Windows.Forms.Label()
        Me.LblInp12_1 = New System.Windows.Forms.Label()
        Me.LblInp12_0 = New System.Windows.Forms.Label()
        Me.PicLoad2 = New System.Windows.Forms.PictureBox()
        Me.LblLoad0 = New System.Windows.Forms.Label()
        Me.LinkDelete0 = New System.Windows.Forms.LinkLabel()
        Me.LblLoad1 = New System.Windows.Forms.Label()
        Me.LblLoad2 = New System.Windows.Forms.Label()
        Me.LinkDelete2 = New System.Windows.Forms.LinkLabel()
        Me.LinkDelete1 = New System.Windows.Forms.LinkLabel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TabInp = New System.Windows.Forms.TabControl()
        Me.TabPageInp1 = New System.Windows.Forms.TabPage()
        Me.CboMemb = New System.Windows.Forms.ComboBox()
        Me.LblSection = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtDatf33 = New System.Windows.Forms.TextBox()
        Me.TxtDatf32 = New System.Windows.Forms.TextBox()
        Me.TxtDatf31 = New System.Windows.Forms.TextBox()
        Me.TxtDatf30 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CboShape = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtDatf12 = New System.Windows.Forms.TextBox()
        Me.LabelL = New System.Windows.Forms.Label()
        Me.TxtDatf10 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelLb = New System.Windows.Forms.Label()
        Me.TxtDatf11 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LabelTheta = New System.Windows.Forms.Label()
        Me.LabelM = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TxtDatf15 = New System.Windows.Forms.TextBox()
        Me.TxtDatf14 = New System.Windows.Forms.TextBox()
        Me.TxtDatf13 = New System.Windows.Forms.TextBox()
        Me.LabelN = New System.Windows.Forms.Label()
        Me.LabelQ = New System.Windows.Forms.Label()
        Me.ChkStress = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPageInp2 = New System.Windows.Forms.TabPage()
        Me.ChkJiju = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.LblSvf14 = New System.Windows.Forms.Label()
        Me.TxtSvf14 = New System.Windows.Forms.TextBox()
        Me.TxtSvf13 = New System.Windows.Forms.TextBox()
        Me.LblSvf13 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TxtSvf11 = New System.Windows.Forms.TextBox()
        Me.RadHifuku2 = New System.Windows.Forms.RadioButton()
        Me.RadHifuku1 = New System.Windows.Forms.RadioButton()
        Me.RadHifuku0 = New System.Windows.Forms.RadioButton()
        Me.LblSvf11 = New System.Windows.Forms.Label()
        Me.TabPageInp3 = New System.Windows.Forms.TabPage()
        Me.TxtStad = New System.Windows.Forms.TextBox()
        Me.LabelStad = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TxtFc = New System.Windows.Forms.TextBox()
        Me.LabelFc = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TxtDatf18 = New System.Windows.Forms.TextBox()
        Me.TxtDatf17 = New System.Windows.Forms.TextBox()
        Me.TxtDatf16 = New System.Windows.Forms.TextBox()
        Me.LabelB = New System.Windows.Forms.Label()
        Me.ChkDouble = New System.Windows.Forms.CheckBox()
        Me.LabelHogo19 = New System.Windows.Forms.Label()
        Me.TxtSvf15 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.CboBoltMat = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CboSteelMat = New System.Windows.Forms.ComboBox()
        Me.TabPageInp5 = New System.Windows.Forms.TabPage()
        Me.LabelHogo15 = New System.Windows.Forms.Label()
        Me.TxtHogo6 = New System.Windows.Forms.TextBox()
        Me.LabelHogo14 = New System.Windows.Forms.Label()
        Me.CboHogo4 = New System.Windows.Forms.ComboBox()
        Me.LabelHogo13 = New System.Windows.Forms.Label()
        Me.LabelHogo12 = New System.Windows.Forms.Label()
        Me.TxtHogo5 = New System.Windows.Forms.TextBox()
        Me.LabelHogo11 = New System.Windows.Forms.Label()
        Me.CboHogo2 = New System.Windows.Forms.ComboBox()
        Me.CboHogo1 = New System.Windows.Forms.ComboBox()
        Me.LabelHogo3 = New System.Windows.Forms.Label()
        Me.ChkHogo1 = New System.Windows.Forms.CheckBox()
        Me.TxtTitle = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.CboBolt = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtDati30 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadType2 = New System.Windows.Forms.RadioButton()
        Me.RadType1 = New System.Windows.Forms.RadioButton()
        Me.RadType0 = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadLoad1 = New System.Windows.Forms.RadioButton()
        Me.RadLoad0 = New System.Windows.Forms.RadioButton()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ChkMasatsu = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.LblResf8 = New System.Windows.Forms.Label()
        Me.LblResf7 = New System.Windows.Forms.Label()
        Me.LblResf9 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.LblResf10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.LblResf11 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.LblResf13 = New System.Windows.Forms.Label()
        Me.LblResf12 = New System.Windows.Forms.Label()
        Me.LblResf14 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.LblResf15 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.LblResf16 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.LblResf17 = New System.Windows.Forms.Label()
        Me.LblResf19 = New System.Windows.Forms.Label()
        Me.LblResf18 = New System.Windows.Forms.Label()
        Me.ChkZakutsu2 = New System.Windows.Forms.CheckBox()
        Me.ChkZakutsu1 = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadM1 = New System.Windows.Forms.RadioButton()
        Me.RadM0 = New System.Windows.Forms.RadioButton()
        Me.LabelM0 = New System.Windows.Forms.Label()
        Me.ImgHifuku = New System.Windows.Forms.ImageList(Me.components)
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.LabelT = New System.Windows.Forms.Label()
        Me.LabelTD = New System.Windows.Forms.Label()
        Me.LabelHogo16 = New System.Windows.Forms.Label()
        Me.ChkHogo2 = New System.Windows.Forms.CheckBox()
        Me.CboHogo3 = New System.Windows.Forms.ComboBox()
        Me.LabelHogo10 = New System.Windows.Forms.Label()
        Me.LabelHogo9 = New System.Windows.Forms.Label()
        Me.LabelHogo8 = New System.Windows.Forms.Label()
        Me.LabelHogo7 = New System.Windows.Forms.Label()
        Me.LabelHogo6 = New System.Windows.Forms.Label()
        Me.TxtHogo4 = New System.Windows.Forms.TextBox()
        Me.TxtHogo3 = New System.Windows.Forms.TextBox()
        Me.TxtHogo2 = New System.Windows.Forms.TextBox()
        Me.TxtHogo1 = New System.Windows.Forms.TextBox()
        Me.LabelHogo5 = New System.Windows.Forms.Label()
        Me.LabelHogo17 = New System.Windows.Forms.Label()
        Me.LabelHogo18 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.PanelGosei = New System.Windows.Forms.Panel()
        Me.ChkGosei = New System.Windows.Forms.CheckBox()
        Me.PanelHogo = New System.Windows.Forms.Panel()
        Me.PicGosei = New System.Windows.Forms.PictureBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.LblResf20 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.ChkStad = New System.Windows.Forms.CheckBox()
        Me.ChkGusset = New System.Windows.Forms.CheckBox()
        Me.LabelHogo20 = New System.Windows.Forms.Label()
        Me.TxtHogo7 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.LblResf21 = New System.Windows.Forms.Label()
        Me.BtnHelp = New System.Windows.Forms.ToolStripButton()
        Me.MnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuHelpFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.PanelResult.SuspendLayout()
        Me.PanelLoad0.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.PanelLoad1.SuspendLayout()
        Me.PanelLoad2.SuspendLayout()
        Me.TabInp.SuspendLayout()
        Me.TabPageInp1.SuspendLayout()
        Me.TabPageInp2.SuspendLayout()
        Me.TabPageInp3.SuspendLayout()
        Me.TabPageInp5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelGosei.SuspendLayout()
        Me.PanelHogo.SuspendLayout()
        CType(Me.PicLoad0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLoad1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLoad2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtDati30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGosei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuFile, Me.MnuEdit, Me.MnuRun, Me.MnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(752, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuFile
        '
        Me.MnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuOpen, Me.MnuName, Me.MnuSave, Me.ToolStripSeparator4, Me.MnuPrnStyle, Me.MnuPrint, Me.MnuPreview, Me.MnuPrintData, Me.ToolStripSeparator1, Me.MnuExit})
        Me.MnuFile.Name = "MnuFile"
        Me.MnuFile.Size = New System.Drawing.Size(66, 20)
        Me.MnuFile.Text = "ファイル(&F)"
        '
        'MnuOpen
        '
        Me.MnuOpen.Name = "MnuOpen"
        Me.MnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.MnuOpen.Size = New System.Drawing.Size(219, 22)
        Me.MnuOpen.Text = "開く(&O)..."
        '
        'MnuName
        '
        Me.MnuName.Name = "MnuName"
        Me.MnuName.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.MnuName.Size = New System.Drawing.Size(219, 22)
        Me.MnuName.Text = "名前をつけて保存(&A)..."
        '
        'MnuSave
        '
        Me.MnuSave.Name = "MnuSave"
        Me.MnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.MnuSave.Size = New System.Drawing.Size(219, 22)
        Me.MnuSave.Text = "上書き保存(&S)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(216, 6)
        '
        'MnuPrnStyle
        '
        Me.MnuPrnStyle.Name = "MnuPrnStyle"
        Me.MnuPrnStyle.Size = New System.Drawing.Size(219, 22)
        Me.MnuPrnStyle.Text = "印刷書式の設定(&U)..."
        '
        'MnuPrint
        '
        Me.MnuPrint.Name = "MnuPrint"
        Me.MnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.MnuPrint.Size = New System.Drawing.Size(219, 22)
        Me.MnuPrint.Tag = "0"
        Me.MnuPrint.Text = "印刷(&P)..."
        '
        'MnuPreview
        '
        Me.MnuPreview.Name = "MnuPreview"
        Me.MnuPreview.Size = New System.Drawing.Size(219, 22)
        Me.MnuPreview.Text = "印刷プレビュー(&V)..."
        '
        'MnuPrintData
        '
        Me.MnuPrintData.Name = "MnuPrintData"
        Me.MnuPrintData.Size = New System.Drawing.Size(219, 22)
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
        Me.MnuExit.Size = New System.Drawing.Size(219, 22)
        Me.MnuExit.Text = "終了(&X)"
        '
        'MnuEdit
        '
        Me.MnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuBeforeData, Me.MnuNextData, Me.ToolStripSeparator2, Me.MnuDeleteData, Me.MnuSortData})
        Me.MnuEdit.Name = "MnuEdit"
        Me.MnuEdit.Size = New System.Drawing.Size(66, 20)
        Me.MnuEdit.Text = "編集(&E)"
        '
        'MnuBeforeData
        '
        Me.MnuBeforeData.Name = "MnuBeforeData"
        Me.MnuBeforeData.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.MnuBeforeData.Size = New System.Drawing.Size(219, 22)
        Me.MnuBeforeData.Text = "前のデータを編集(&B)"
        '
        'MnuNextData
        '
        Me.MnuNextData.Name = "MnuNextData"
        Me.MnuNextData.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.MnuNextData.Size = New System.Drawing.Size(219, 22)
        Me.MnuNextData.Text = "次のデータを編集(&N)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(216, 6)
        '
        'MnuDeleteData
        '
        Me.MnuDeleteData.Name = "MnuDeleteData"
        Me.MnuDeleteData.Size = New System.Drawing.Size(219, 22)
        Me.MnuDeleteData.Text = "データを選択して削除(&D)..."
        '
        'MnuSortData
        '
        Me.MnuSortData.Name = "MnuSortData"
        Me.MnuSortData.Size = New System.Drawing.Size(219, 22)
        Me.MnuSortData.Text = "データの並べ替え(&S)..."
        '
        'MnuRun
        '
        Me.MnuRun.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuCalc})
        Me.MnuRun.Name = "MnuRun"
        Me.MnuRun.Size = New System.Drawing.Size(66, 20)
        Me.MnuRun.Text = "実行(&R)"
        '
        'MnuCalc
        '
        Me.MnuCalc.Name = "MnuCalc"
        Me.MnuCalc.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.MnuCalc.Size = New System.Drawing.Size(219, 22)
        Me.MnuCalc.Text = "計算(&C)"
        '
        'MnuHelp
        '
        Me.MnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuHelpFile, Me.ToolStripMenuItem1, Me.MnuAbout})
        Me.MnuHelp.Name = "MnuHelp"
        Me.MnuHelp.Size = New System.Drawing.Size(66, 20)
        Me.MnuHelp.Text = "ヘルプ(&H)"
        '
        'MnuHelpFile
        '
        Me.MnuHelpFile.Name = "MnuHelpFile"
        Me.MnuHelpFile.Size = New System.Drawing.Size(219, 22)
        Me.MnuHelpFile.Text = "ヘルプファイルの表示(&F)..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(216, 6)
        '
        'MnuAbout
        '
        Me.MnuAbout.Name = "MnuAbout"
        Me.MnuAbout.Size = New System.Drawing.Size(219, 22)
        Me.MnuAbout.Text = "バージョン情報(&A)..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnOpen, Me.BtnSave, Me.BtnPrint, Me.BtnPreview, Me.ToolStripSeparator3, Me.LblThisData, Me.CboTitle, Me.LblDataNum, Me.BtnBefore, Me.BtnNext, Me.BtnCalc, Me.BtnHelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(752, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'BtnOpen
        '
        Me.BtnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnOpen.Name = "BtnOpen"
        Me.BtnOpen.Text = "開く"
        Me.BtnOpen.ToolTipText = "開く"
        '
        'BtnSave
        '
        Me.BtnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Text = "保存"
        Me.BtnSave.ToolTipText = "上書き保存"
        '
        'BtnPrint
        '
        Me.BtnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Text = "印刷"
        Me.BtnPrint.ToolTipText = "印刷"
        '
        'BtnPreview
        '
        Me.BtnPreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnPreview.Name = "BtnPreview"
        Me.BtnPreview.Text = "プレビュー"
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
        Me.LblThisData.Name = "LblThisData"
        Me.LblThisData.Size = New System.Drawing.Size(66, 22)
        Me.LblThisData.Text = "このデータ"
        '
        'CboTitle
        '
        Me.CboTitle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTitle.Name = "CboTitle"
        Me.CboTitle.Size = New System.Drawing.Size(220, 25)
        Me.CboTitle.ToolTipText = "現在表示しているデータ"
        '
        'LblDataNum
        '
        Me.LblDataNum.AutoSize = False
        Me.LblDataNum.Name = "LblDataNum"
        Me.LblDataNum.Size = New System.Drawing.Size(72, 22)
        Me.LblDataNum.Text = "1 / 0"
        '
        'BtnBefore
        '
        Me.BtnBefore.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnBefore.Name = "BtnBefore"
        Me.BtnBefore.Text = "前へ"
        Me.BtnBefore.ToolTipText = "前のデータ"
        '
        'BtnNext
        '
        Me.BtnNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Text = "次へ"
        Me.BtnNext.ToolTipText = "次のデータ"
        '
        'BtnCalc
        '
        Me.BtnCalc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnCalc.Name = "BtnCalc"
        Me.BtnCalc.Text = "計算"
        Me.BtnCalc.ToolTipText = "計算"
        '
        'BtnHelp
        '
        Me.BtnHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BtnHelp.Name = "BtnHelp"
        Me.BtnHelp.Text = "ヘルプ"
        Me.BtnHelp.ToolTipText = "ヘルプ"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "データファイル (*.xml)|*.xml|すべてのファイル (*.*)|*.*"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "データファイル (*.xml)|*.xml|すべてのファイル (*.*)|*.*"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'ImgHifuku
        '
        Me.ImgHifuku.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImgHifuku.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImgHifuku.TransparentColor = System.Drawing.Color.Transparent
        '
        'PanelResult
        '
        Me.PanelResult.Controls.Add(Me.Label57)
        Me.PanelResult.Controls.Add(Me.Label48)
        Me.PanelResult.Controls.Add(Me.LblResf0)
        Me.PanelResult.Controls.Add(Me.Label72)
        Me.PanelResult.Controls.Add(Me.Label47)
        Me.PanelResult.Controls.Add(Me.LblResf1)
        Me.PanelResult.Controls.Add(Me.Label75)
        Me.PanelResult.Controls.Add(Me.Label46)
        Me.PanelResult.Controls.Add(Me.LblResf2)
        Me.PanelResult.Controls.Add(Me.Label73)
        Me.PanelResult.Controls.Add(Me.Label45)
        Me.PanelResult.Controls.Add(Me.LblResf3)
        Me.PanelResult.Controls.Add(Me.Label76)
        Me.PanelResult.Controls.Add(Me.Label16)
        Me.PanelResult.Controls.Add(Me.LblResf4)
        Me.PanelResult.Controls.Add(Me.Label84)
        Me.PanelResult.Controls.Add(Me.Label31)
        Me.PanelResult.Controls.Add(Me.LblResf5)
        Me.PanelResult.Controls.Add(Me.Label83)
        Me.PanelResult.Controls.Add(Me.Label29)
        Me.PanelResult.Controls.Add(Me.LblResf6)
        Me.PanelResult.Controls.Add(Me.Label77)
        Me.PanelResult.Controls.Add(Me.Label49)
        Me.PanelResult.Controls.Add(Me.LblResf7)
        Me.PanelResult.Controls.Add(Me.Label79)
        Me.PanelResult.Controls.Add(Me.Label50)
        Me.PanelResult.Controls.Add(Me.LblResf8)
        Me.PanelResult.Controls.Add(Me.Label80)
        Me.PanelResult.Controls.Add(Me.Label55)
        Me.PanelResult.Controls.Add(Me.LblResf9)
        Me.PanelResult.Controls.Add(Me.Label67)
        Me.PanelResult.Controls.Add(Me.Label54)
        Me.PanelResult.Controls.Add(Me.LblResf10)
        Me.PanelResult.Controls.Add(Me.Label53)
        Me.PanelResult.Controls.Add(Me.LblResf11)
        Me.PanelResult.Controls.Add(Me.Label69)
        Me.PanelResult.Controls.Add(Me.Label56)
        Me.PanelResult.Controls.Add(Me.LblResf12)
        Me.PanelResult.Controls.Add(Me.Label43)
        Me.PanelResult.Controls.Add(Me.Label12)
        Me.PanelResult.Controls.Add(Me.LblResf13)
        Me.PanelResult.Controls.Add(Me.Label62)
        Me.PanelResult.Controls.Add(Me.Label32)
        Me.PanelResult.Controls.Add(Me.LblResf14)
        Me.PanelResult.Controls.Add(Me.Label59)
        Me.PanelResult.Controls.Add(Me.Label51)
        Me.PanelResult.Controls.Add(Me.LblResf15)
        Me.PanelResult.Controls.Add(Me.Label64)
        Me.PanelResult.Controls.Add(Me.Label65)
        Me.PanelResult.Controls.Add(Me.LblResf16)
        Me.PanelResult.Controls.Add(Me.Label42)
        Me.PanelResult.Controls.Add(Me.Label66)
        Me.PanelResult.Controls.Add(Me.LblResf17)
        Me.PanelResult.Controls.Add(Me.Label52)
        Me.PanelResult.Controls.Add(Me.Label63)
        Me.PanelResult.Controls.Add(Me.LblResf18)
        Me.PanelResult.Controls.Add(Me.Label60)
        Me.PanelResult.Controls.Add(Me.Label58)
        Me.PanelResult.Controls.Add(Me.LblResf19)
        Me.PanelResult.Controls.Add(Me.Label71)
        Me.PanelResult.Controls.Add(Me.Label68)
        Me.PanelResult.Controls.Add(Me.LblResf20)
        Me.PanelResult.Controls.Add(Me.Label74)
        Me.PanelResult.Controls.Add(Me.Label70)
        Me.PanelResult.Controls.Add(Me.LblResf21)
        Me.PanelResult.Controls.Add(Me.Label78)
        Me.PanelResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelResult.Location = New System.Drawing.Point(8, 56)
        Me.PanelResult.Name = "PanelResult"
        Me.PanelResult.Size = New System.Drawing.Size(344, 300)
        Me.PanelResult.TabIndex = 0
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(8, 8)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(200, 12)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "【計算結果】"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 32)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(80, 12)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "曲げモーメント"
        '
        'LblResf0
        '
        Me.LblResf0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf0.Location = New System.Drawing.Point(86, 30)
        Me.LblResf0.Name = "LblResf0"
        Me.LblResf0.Size = New System.Drawing.Size(44, 16)
        Me.LblResf0.TabIndex = 2
        Me.LblResf0.Text = "0"
        Me.LblResf0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(132, 32)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(40, 12)
        Me.Label72.TabIndex = 3
        Me.Label72.Text = "kN･m"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(6, 56)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(80, 12)
        Me.Label47.TabIndex = 4
        Me.Label47.Text = "せん断力"
        '
        'LblResf1
        '
        Me.LblResf1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf1.Location = New System.Drawing.Point(86, 54)
        Me.LblResf1.Name = "LblResf1"
        Me.LblResf1.Size = New System.Drawing.Size(44, 16)
        Me.LblResf1.TabIndex = 5
        Me.LblResf1.Text = "1"
        Me.LblResf1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(132, 56)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(40, 12)
        Me.Label75.TabIndex = 6
        Me.Label75.Text = "kN"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(6, 80)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(80, 12)
        Me.Label46.TabIndex = 7
        Me.Label46.Text = "曲げ応力度 σb"
        '
        'LblResf2
        '
        Me.LblResf2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf2.Location = New System.Drawing.Point(86, 78)
        Me.LblResf2.Name = "LblResf2"
        Me.LblResf2.Size = New System.Drawing.Size(44, 16)
        Me.LblResf2.TabIndex = 8
        Me.LblResf2.Text = "2"
        Me.LblResf2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(132, 80)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(40, 12)
        Me.Label73.TabIndex = 9
        Me.Label73.Text = "N/mm2"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 104)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 12)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "許容曲げ fb"
        '
        'LblResf3
        '
        Me.LblResf3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf3.Location = New System.Drawing.Point(86, 102)
        Me.LblResf3.Name = "LblResf3"
        Me.LblResf3.Size = New System.Drawing.Size(44, 16)
        Me.LblResf3.TabIndex = 11
        Me.LblResf3.Text = "3"
        Me.LblResf3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(132, 104)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(40, 12)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "N/mm2"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 128)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 12)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "曲げ検定比"
        '
        'LblResf4
        '
        Me.LblResf4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf4.Location = New System.Drawing.Point(86, 126)
        Me.LblResf4.Name = "LblResf4"
        Me.LblResf4.Size = New System.Drawing.Size(44, 16)
        Me.LblResf4.TabIndex = 14
        Me.LblResf4.Text = "4"
        Me.LblResf4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(132, 128)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(40, 12)
        Me.Label84.TabIndex = 15
        Me.Label84.Text = "≦1.0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 152)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(80, 12)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "せん断応力度 τ"
        '
        'LblResf5
        '
        Me.LblResf5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf5.Location = New System.Drawing.Point(86, 150)
        Me.LblResf5.Name = "LblResf5"
        Me.LblResf5.Size = New System.Drawing.Size(44, 16)
        Me.LblResf5.TabIndex = 17
        Me.LblResf5.Text = "5"
        Me.LblResf5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(132, 152)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(40, 12)
        Me.Label83.TabIndex = 18
        Me.Label83.Text = "N/mm2"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 176)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 12)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "許容せん断 fs"
        '
        'LblResf6
        '
        Me.LblResf6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf6.Location = New System.Drawing.Point(86, 174)
        Me.LblResf6.Name = "LblResf6"
        Me.LblResf6.Size = New System.Drawing.Size(44, 16)
        Me.LblResf6.TabIndex = 20
        Me.LblResf6.Text = "6"
        Me.LblResf6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(132, 176)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(40, 12)
        Me.Label77.TabIndex = 21
        Me.Label77.Text = "N/mm2"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(6, 200)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(80, 12)
        Me.Label49.TabIndex = 22
        Me.Label49.Text = "せん断検定比"
        '
        'LblResf7
        '
        Me.LblResf7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf7.Location = New System.Drawing.Point(86, 198)
        Me.LblResf7.Name = "LblResf7"
        Me.LblResf7.Size = New System.Drawing.Size(44, 16)
        Me.LblResf7.TabIndex = 23
        Me.LblResf7.Text = "7"
        Me.LblResf7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(132, 200)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(40, 12)
        Me.Label79.TabIndex = 24
        Me.Label79.Text = "≦1.0"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 224)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(80, 12)
        Me.Label50.TabIndex = 25
        Me.Label50.Text = "たわみ δ"
        '
        'LblResf8
        '
        Me.LblResf8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf8.Location = New System.Drawing.Point(86, 222)
        Me.LblResf8.Name = "LblResf8"
        Me.LblResf8.Size = New System.Drawing.Size(44, 16)
        Me.LblResf8.TabIndex = 26
        Me.LblResf8.Text = "8"
        Me.LblResf8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(132, 224)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(40, 12)
        Me.Label80.TabIndex = 27
        Me.Label80.Text = "mm"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(6, 248)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(80, 12)
        Me.Label55.TabIndex = 28
        Me.Label55.Text = "たわみ比 δ/L"
        '
        'LblResf9
        '
        Me.LblResf9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf9.Location = New System.Drawing.Point(86, 246)
        Me.LblResf9.Name = "LblResf9"
        Me.LblResf9.Size = New System.Drawing.Size(44, 16)
        Me.LblResf9.TabIndex = 29
        Me.LblResf9.Text = "9"
        Me.LblResf9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(132, 248)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(40, 12)
        Me.Label67.TabIndex = 30
        Me.Label67.Text = "1/"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 272)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(80, 12)
        Me.Label54.TabIndex = 31
        Me.Label54.Text = "横座屈 λb"
        '
        'LblResf10
        '
        Me.LblResf10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf10.Location = New System.Drawing.Point(86, 270)
        Me.LblResf10.Name = "LblResf10"
        Me.LblResf10.Size = New System.Drawing.Size(44, 16)
        Me.LblResf10.TabIndex = 32
        Me.LblResf10.Text = "10"
        Me.LblResf10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(178, 32)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(80, 12)
        Me.Label53.TabIndex = 33
        Me.Label53.Text = "ボルト本数"
        '
        'LblResf11
        '
        Me.LblResf11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf11.Location = New System.Drawing.Point(258, 30)
        Me.LblResf11.Name = "LblResf11"
        Me.LblResf11.Size = New System.Drawing.Size(44, 16)
        Me.LblResf11.TabIndex = 34
        Me.LblResf11.Text = "11"
        Me.LblResf11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(304, 32)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(40, 12)
        Me.Label69.TabIndex = 35
        Me.Label69.Text = "本"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(178, 56)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(80, 12)
        Me.Label56.TabIndex = 36
        Me.Label56.Text = "ボルト耐力"
        '
        'LblResf12
        '
        Me.LblResf12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf12.Location = New System.Drawing.Point(258, 54)
        Me.LblResf12.Name = "LblResf12"
        Me.LblResf12.Size = New System.Drawing.Size(44, 16)
        Me.LblResf12.TabIndex = 37
        Me.LblResf12.Text = "12"
        Me.LblResf12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(304, 56)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(40, 12)
        Me.Label43.TabIndex = 38
        Me.Label43.Text = "kN"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(178, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 12)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "ボルト検定比"
        '
        'LblResf13
        '
        Me.LblResf13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf13.Location = New System.Drawing.Point(258, 78)
        Me.LblResf13.Name = "LblResf13"
        Me.LblResf13.Size = New System.Drawing.Size(44, 16)
        Me.LblResf13.TabIndex = 40
        Me.LblResf13.Text = "13"
        Me.LblResf13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(304, 80)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(40, 12)
        Me.Label62.TabIndex = 41
        Me.Label62.Text = "≦1.0"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(178, 104)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 12)
        Me.Label32.TabIndex = 42
        Me.Label32.Text = "ガセット検定比"
        '
        'LblResf14
        '
        Me.LblResf14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf14.Location = New System.Drawing.Point(258, 102)
        Me.LblResf14.Name = "LblResf14"
        Me.LblResf14.Size = New System.Drawing.Size(44, 16)
        Me.LblResf14.TabIndex = 43
        Me.LblResf14.Text = "14"
        Me.LblResf14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(304, 104)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 12)
        Me.Label59.TabIndex = 44
        Me.Label59.Text = "≦1.0"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(178, 128)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(80, 12)
        Me.Label51.TabIndex = 45
        Me.Label51.Text = "スタッド本数"
        '
        'LblResf15
        '
        Me.LblResf15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf15.Location = New System.Drawing.Point(258, 126)
        Me.LblResf15.Name = "LblResf15"
        Me.LblResf15.Size = New System.Drawing.Size(44, 16)
        Me.LblResf15.TabIndex = 46
        Me.LblResf15.Text = "15"
        Me.LblResf15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(304, 128)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(40, 12)
        Me.Label64.TabIndex = 47
        Me.Label64.Text = "本"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(178, 152)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(80, 12)
        Me.Label65.TabIndex = 48
        Me.Label65.Text = "スタッド耐力"
        '
        'LblResf16
        '
        Me.LblResf16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf16.Location = New System.Drawing.Point(258, 150)
        Me.LblResf16.Name = "LblResf16"
        Me.LblResf16.Size = New System.Drawing.Size(44, 16)
        Me.LblResf16.TabIndex = 49
        Me.LblResf16.Text = "16"
        Me.LblResf16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(304, 152)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(40, 12)
        Me.Label42.TabIndex = 50
        Me.Label42.Text = "kN"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(178, 176)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(80, 12)
        Me.Label66.TabIndex = 51
        Me.Label66.Text = "合成梁の M"
        '
        'LblResf17
        '
        Me.LblResf17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf17.Location = New System.Drawing.Point(258, 174)
        Me.LblResf17.Name = "LblResf17"
        Me.LblResf17.Size = New System.Drawing.Size(44, 16)
        Me.LblResf17.TabIndex = 52
        Me.LblResf17.Text = "17"
        Me.LblResf17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(304, 176)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 12)
        Me.Label52.TabIndex = 53
        Me.Label52.Text = "kN･m"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(178, 200)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(80, 12)
        Me.Label63.TabIndex = 54
        Me.Label63.Text = "合成梁検定比"
        '
        'LblResf18
        '
        Me.LblResf18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf18.Location = New System.Drawing.Point(258, 198)
        Me.LblResf18.Name = "LblResf18"
        Me.LblResf18.Size = New System.Drawing.Size(44, 16)
        Me.LblResf18.TabIndex = 55
        Me.LblResf18.Text = "18"
        Me.LblResf18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(304, 200)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(40, 12)
        Me.Label60.TabIndex = 56
        Me.Label60.Text = "≦1.0"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(178, 224)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(80, 12)
        Me.Label58.TabIndex = 57
        Me.Label58.Text = "幅厚比 F / W"
        '
        'LblResf19
        '
        Me.LblResf19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf19.Location = New System.Drawing.Point(258, 222)
        Me.LblResf19.Name = "LblResf19"
        Me.LblResf19.Size = New System.Drawing.Size(44, 16)
        Me.LblResf19.TabIndex = 58
        Me.LblResf19.Text = "19"
        Me.LblResf19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(304, 224)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(40, 12)
        Me.Label71.TabIndex = 59
        Me.Label71.Text = "ランク"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(178, 248)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(80, 12)
        Me.Label68.TabIndex = 60
        Me.Label68.Text = "被覆厚さ"
        '
        'LblResf20
        '
        Me.LblResf20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf20.Location = New System.Drawing.Point(258, 246)
        Me.LblResf20.Name = "LblResf20"
        Me.LblResf20.Size = New System.Drawing.Size(44, 16)
        Me.LblResf20.TabIndex = 61
        Me.LblResf20.Text = "20"
        Me.LblResf20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(304, 248)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(40, 12)
        Me.Label74.TabIndex = 62
        Me.Label74.Text = "mm"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(178, 272)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(80, 12)
        Me.Label70.TabIndex = 63
        Me.Label70.Text = "耐火時間"
        '
        'LblResf21
        '
        Me.LblResf21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResf21.Location = New System.Drawing.Point(258, 270)
        Me.LblResf21.Name = "LblResf21"
        Me.LblResf21.Size = New System.Drawing.Size(44, 16)
        Me.LblResf21.TabIndex = 64
        Me.LblResf21.Text = "21"
        Me.LblResf21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(304, 272)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(40, 12)
        Me.Label78.TabIndex = 65
        Me.Label78.Text = "分"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(8, 364)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(33, 12)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "情報"
        '
        'LblWarning
        '
        Me.LblWarning.ForeColor = System.Drawing.Color.Red
        Me.LblWarning.Location = New System.Drawing.Point(48, 364)
        Me.LblWarning.Name = "LblWarning"
        Me.LblWarning.Size = New System.Drawing.Size(300, 16)
        Me.LblWarning.TabIndex = 2
        Me.LblWarning.Text = "Warning"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 388)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "荷重"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(58, 386)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "種類"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(116, 386)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "P, w"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(174, 386)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "a"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(232, 386)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 16)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "b"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(290, 386)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 16)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "c"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 406)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(300, 12)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "上段: 入力値 (kN, kN/m, m)   下段: 応力 (kN･m, kN)"
        '
        'LblLoad0
        '
        Me.LblLoad0.AutoSize = True
        Me.LblLoad0.Location = New System.Drawing.Point(8, 424)
        Me.LblLoad0.Name = "LblLoad0"
        Me.LblLoad0.Size = New System.Drawing.Size(60, 12)
        Me.LblLoad0.TabIndex = 10
        Me.LblLoad0.Text = "荷重1"
        '
        'LinkDelete0
        '
        Me.LinkDelete0.AutoSize = True
        Me.LinkDelete0.Location = New System.Drawing.Point(316, 424)
        Me.LinkDelete0.Name = "LinkDelete0"
        Me.LinkDelete0.Size = New System.Drawing.Size(29, 12)
        Me.LinkDelete0.TabIndex = 11
        Me.LinkDelete0.TabStop = True
        Me.LinkDelete0.Text = "削除"
        '
        'PanelLoad0
        '
        Me.PanelLoad0.Controls.Add(Me.PicLoad0)
        Me.PanelLoad0.Controls.Add(Me.LblName0)
        Me.PanelLoad0.Controls.Add(Me.LblBoth0)
        Me.PanelLoad0.Controls.Add(Me.LinkEdit0)
        Me.PanelLoad0.Controls.Add(Me.LblExp0)
        Me.PanelLoad0.Controls.Add(Me.LblInp10_0)
        Me.PanelLoad0.Controls.Add(Me.LblInp10_1)
        Me.PanelLoad0.Controls.Add(Me.LblInp10_2)
        Me.PanelLoad0.Controls.Add(Me.LblInp10_3)
        Me.PanelLoad0.Controls.Add(Me.LblInp10_4)
        Me.PanelLoad0.Controls.Add(Me.LblInp20_0)
        Me.PanelLoad0.Controls.Add(Me.LblInp20_1)
        Me.PanelLoad0.Controls.Add(Me.LblInp20_2)
        Me.PanelLoad0.Controls.Add(Me.LblInp20_3)
        Me.PanelLoad0.Controls.Add(Me.LblInp20_4)
        Me.PanelLoad0.Controls.Add(Me.Label5)
        Me.PanelLoad0.Controls.Add(Me.Label13)
        Me.PanelLoad0.Controls.Add(Me.Panel6)
        Me.PanelLoad0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLoad0.Location = New System.Drawing.Point(8, 438)
        Me.PanelLoad0.Name = "PanelLoad0"
        Me.PanelLoad0.Size = New System.Drawing.Size(344, 58)
        Me.PanelLoad0.TabIndex = 12
        '
        'PicLoad0
        '
        Me.PicLoad0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicLoad0.Location = New System.Drawing.Point(4, 4)
        Me.PicLoad0.Name = "PicLoad0"
        Me.PicLoad0.Size = New System.Drawing.Size(42, 26)
        Me.PicLoad0.TabIndex = 0
        Me.PicLoad0.TabStop = False
        '
        'LblName0
        '
        Me.LblName0.AutoSize = True
        Me.LblName0.Location = New System.Drawing.Point(52, 4)
        Me.LblName0.Name = "LblName0"
        Me.LblName0.Size = New System.Drawing.Size(120, 12)
        Me.LblName0.TabIndex = 1
        Me.LblName0.Text = "集中荷重"
        '
        'LblBoth0
        '
        Me.LblBoth0.AutoSize = True
        Me.LblBoth0.Location = New System.Drawing.Point(178, 4)
        Me.LblBoth0.Name = "LblBoth0"
        Me.LblBoth0.Size = New System.Drawing.Size(60, 12)
        Me.LblBoth0.TabIndex = 2
        Me.LblBoth0.Text = "両端"
        '
        'LinkEdit0
        '
        Me.LinkEdit0.AutoSize = True
        Me.LinkEdit0.Location = New System.Drawing.Point(300, 4)
        Me.LinkEdit0.Name = "LinkEdit0"
        Me.LinkEdit0.Size = New System.Drawing.Size(29, 12)
        Me.LinkEdit0.TabIndex = 3
        Me.LinkEdit0.TabStop = True
        Me.LinkEdit0.Text = "編集"
        '
        'LblExp0
        '
        Me.LblExp0.AutoSize = True
        Me.LblExp0.Location = New System.Drawing.Point(52, 18)
        Me.LblExp0.Name = "LblExp0"
        Me.LblExp0.Size = New System.Drawing.Size(240, 12)
        Me.LblExp0.TabIndex = 4
        Me.LblExp0.Text = "荷重の説明"
        '
        'LblInp10_0
        '
        Me.LblInp10_0.Location = New System.Drawing.Point(50, 32)
        Me.LblInp10_0.Name = "LblInp10_0"
        Me.LblInp10_0.Size = New System.Drawing.Size(52, 12)
        Me.LblInp10_0.TabIndex = 5
        Me.LblInp10_0.Text = "0"
        Me.LblInp10_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp10_1
        '
        Me.LblInp10_1.Location = New System.Drawing.Point(108, 32)
        Me.LblInp10_1.Name = "LblInp10_1"
        Me.LblInp10_1.Size = New System.Drawing.Size(52, 12)
        Me.LblInp10_1.TabIndex = 6
        Me.LblInp10_1.Text = "0"
        Me.LblInp10_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp10_2
        '
        Me.LblInp10_2.Location = New System.Drawing.Point(166, 32)
        Me.LblInp10_2.Name = "LblInp10_2"
        Me.LblInp10_2.Size = New System.Drawing.Size(52, 12)
        Me.LblInp10_2.TabIndex = 7
        Me.LblInp10_2.Text = "0"
        Me.LblInp10_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp10_3
        '
        Me.LblInp10_3.Location = New System.Drawing.Point(224, 32)
        Me.LblInp10_3.Name = "LblInp10_3"
        Me.LblInp10_3.Size = New System.Drawing.Size(52, 12)
        Me.LblInp10_3.TabIndex = 8
        Me.LblInp10_3.Text = "0"
        Me.LblInp10_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp10_4
        '
        Me.LblInp10_4.Location = New System.Drawing.Point(282, 32)
        Me.LblInp10_4.Name = "LblInp10_4"
        Me.LblInp10_4.Size = New System.Drawing.Size(52, 12)
        Me.LblInp10_4.TabIndex = 9
        Me.LblInp10_4.Text = "0"
        Me.LblInp10_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp20_0
        '
        Me.LblInp20_0.Location = New System.Drawing.Point(50, 44)
        Me.LblInp20_0.Name = "LblInp20_0"
        Me.LblInp20_0.Size = New System.Drawing.Size(52, 12)
        Me.LblInp20_0.TabIndex = 10
        Me.LblInp20_0.Text = "0"
        Me.LblInp20_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp20_1
        '
        Me.LblInp20_1.Location = New System.Drawing.Point(108, 44)
        Me.LblInp20_1.Name = "LblInp20_1"
        Me.LblInp20_1.Size = New System.Drawing.Size(52, 12)
        Me.LblInp20_1.TabIndex = 11
        Me.LblInp20_1.Text = "0"
        Me.LblInp20_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp20_2
        '
        Me.LblInp20_2.Location = New System.Drawing.Point(166, 44)
        Me.LblInp20_2.Name = "LblInp20_2"
        Me.LblInp20_2.Size = New System.Drawing.Size(52, 12)
        Me.LblInp20_2.TabIndex = 12
        Me.LblInp20_2.Text = "0"
        Me.LblInp20_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp20_3
        '
        Me.LblInp20_3.Location = New System.Drawing.Point(224, 44)
        Me.LblInp20_3.Name = "LblInp20_3"
        Me.LblInp20_3.Size = New System.Drawing.Size(52, 12)
        Me.LblInp20_3.TabIndex = 13
        Me.LblInp20_3.Text = "0"
        Me.LblInp20_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp20_4
        '
        Me.LblInp20_4.Location = New System.Drawing.Point(282, 44)
        Me.LblInp20_4.Name = "LblInp20_4"
        Me.LblInp20_4.Size = New System.Drawing.Size(52, 12)
        Me.LblInp20_4.TabIndex = 14
        Me.LblInp20_4.Text = "0"
        Me.LblInp20_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "入力"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "応力"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel6.Location = New System.Drawing.Point(4, 30)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(336, 1)
        Me.Panel6.TabIndex = 17
        '
        'LblLoad1
        '
        Me.LblLoad1.AutoSize = True
        Me.LblLoad1.Location = New System.Drawing.Point(8, 500)
        Me.LblLoad1.Name = "LblLoad1"
        Me.LblLoad1.Size = New System.Drawing.Size(60, 12)
        Me.LblLoad1.TabIndex = 13
        Me.LblLoad1.Text = "荷重2"
        '
        'LinkDelete1
        '
        Me.LinkDelete1.AutoSize = True
        Me.LinkDelete1.Location = New System.Drawing.Point(316, 500)
        Me.LinkDelete1.Name = "LinkDelete1"
        Me.LinkDelete1.Size = New System.Drawing.Size(29, 12)
        Me.LinkDelete1.TabIndex = 14
        Me.LinkDelete1.TabStop = True
        Me.LinkDelete1.Text = "削除"
        '
        'PanelLoad1
        '
        Me.PanelLoad1.Controls.Add(Me.PicLoad1)
        Me.PanelLoad1.Controls.Add(Me.LblName1)
        Me.PanelLoad1.Controls.Add(Me.LblBoth1)
        Me.PanelLoad1.Controls.Add(Me.LinkEdit1)
        Me.PanelLoad1.Controls.Add(Me.LblExp1)
        Me.PanelLoad1.Controls.Add(Me.LblInp11_0)
        Me.PanelLoad1.Controls.Add(Me.LblInp11_1)
        Me.PanelLoad1.Controls.Add(Me.LblInp11_2)
        Me.PanelLoad1.Controls.Add(Me.LblInp11_3)
        Me.PanelLoad1.Controls.Add(Me.LblInp11_4)
        Me.PanelLoad1.Controls.Add(Me.LblInp21_0)
        Me.PanelLoad1.Controls.Add(Me.LblInp21_1)
        Me.PanelLoad1.Controls.Add(Me.LblInp21_2)
        Me.PanelLoad1.Controls.Add(Me.LblInp21_3)
        Me.PanelLoad1.Controls.Add(Me.LblInp21_4)
        Me.PanelLoad1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLoad1.Location = New System.Drawing.Point(8, 514)
        Me.PanelLoad1.Name = "PanelLoad1"
        Me.PanelLoad1.Size = New System.Drawing.Size(344, 58)
        Me.PanelLoad1.TabIndex = 15
        '
        'PicLoad1
        '
        Me.PicLoad1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicLoad1.Location = New System.Drawing.Point(4, 4)
        Me.PicLoad1.Name = "PicLoad1"
        Me.PicLoad1.Size = New System.Drawing.Size(42, 26)
        Me.PicLoad1.TabIndex = 0
        Me.PicLoad1.TabStop = False
        '
        'LblName1
        '
        Me.LblName1.AutoSize = True
        Me.LblName1.Location = New System.Drawing.Point(52, 4)
        Me.LblName1.Name = "LblName1"
        Me.LblName1.Size = New System.Drawing.Size(120, 12)
        Me.LblName1.TabIndex = 1
        Me.LblName1.Text = "集中荷重"
        '
        'LblBoth1
        '
        Me.LblBoth1.AutoSize = True
        Me.LblBoth1.Location = New System.Drawing.Point(178, 4)
        Me.LblBoth1.Name = "LblBoth1"
        Me.LblBoth1.Size = New System.Drawing.Size(60, 12)
        Me.LblBoth1.TabIndex = 2
        Me.LblBoth1.Text = "両端"
        '
        'LinkEdit1
        '
        Me.LinkEdit1.AutoSize = True
        Me.LinkEdit1.Location = New System.Drawing.Point(300, 4)
        Me.LinkEdit1.Name = "LinkEdit1"
        Me.LinkEdit1.Size = New System.Drawing.Size(29, 12)
        Me.LinkEdit1.TabIndex = 3
        Me.LinkEdit1.TabStop = True
        Me.LinkEdit1.Text = "編集"
        '
        'LblExp1
        '
        Me.LblExp1.AutoSize = True
        Me.LblExp1.Location = New System.Drawing.Point(52, 18)
        Me.LblExp1.Name = "LblExp1"
        Me.LblExp1.Size = New System.Drawing.Size(240, 12)
        Me.LblExp1.TabIndex = 4
        Me.LblExp1.Text = "荷重の説明"
        '
        'LblInp11_0
        '
        Me.LblInp11_0.Location = New System.Drawing.Point(50, 32)
        Me.LblInp11_0.Name = "LblInp11_0"
        Me.LblInp11_0.Size = New System.Drawing.Size(52, 12)
        Me.LblInp11_0.TabIndex = 5
        Me.LblInp11_0.Text = "0"
        Me.LblInp11_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp11_1
        '
        Me.LblInp11_1.Location = New System.Drawing.Point(108, 32)
        Me.LblInp11_1.Name = "LblInp11_1"
        Me.LblInp11_1.Size = New System.Drawing.Size(52, 12)
        Me.LblInp11_1.TabIndex = 6
        Me.LblInp11_1.Text = "0"
        Me.LblInp11_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp11_2
        '
        Me.LblInp11_2.Location = New System.Drawing.Point(166, 32)
        Me.LblInp11_2.Name = "LblInp11_2"
        Me.LblInp11_2.Size = New System.Drawing.Size(52, 12)
        Me.LblInp11_2.TabIndex = 7
        Me.LblInp11_2.Text = "0"
        Me.LblInp11_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp11_3
        '
        Me.LblInp11_3.Location = New System.Drawing.Point(224, 32)
        Me.LblInp11_3.Name = "LblInp11_3"
        Me.LblInp11_3.Size = New System.Drawing.Size(52, 12)
        Me.LblInp11_3.TabIndex = 8
        Me.LblInp11_3.Text = "0"
        Me.LblInp11_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp11_4
        '
        Me.LblInp11_4.Location = New System.Drawing.Point(282, 32)
        Me.LblInp11_4.Name = "LblInp11_4"
        Me.LblInp11_4.Size = New System.Drawing.Size(52, 12)
        Me.LblInp11_4.TabIndex = 9
        Me.LblInp11_4.Text = "0"
        Me.LblInp11_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp21_0
        '
        Me.LblInp21_0.Location = New System.Drawing.Point(50, 44)
        Me.LblInp21_0.Name = "LblInp21_0"
        Me.LblInp21_0.Size = New System.Drawing.Size(52, 12)
        Me.LblInp21_0.TabIndex = 10
        Me.LblInp21_0.Text = "0"
        Me.LblInp21_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp21_1
        '
        Me.LblInp21_1.Location = New System.Drawing.Point(108, 44)
        Me.LblInp21_1.Name = "LblInp21_1"
        Me.LblInp21_1.Size = New System.Drawing.Size(52, 12)
        Me.LblInp21_1.TabIndex = 11
        Me.LblInp21_1.Text = "0"
        Me.LblInp21_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp21_2
        '
        Me.LblInp21_2.Location = New System.Drawing.Point(166, 44)
        Me.LblInp21_2.Name = "LblInp21_2"
        Me.LblInp21_2.Size = New System.Drawing.Size(52, 12)
        Me.LblInp21_2.TabIndex = 12
        Me.LblInp21_2.Text = "0"
        Me.LblInp21_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp21_3
        '
        Me.LblInp21_3.Location = New System.Drawing.Point(224, 44)
        Me.LblInp21_3.Name = "LblInp21_3"
        Me.LblInp21_3.Size = New System.Drawing.Size(52, 12)
        Me.LblInp21_3.TabIndex = 13
        Me.LblInp21_3.Text = "0"
        Me.LblInp21_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp21_4
        '
        Me.LblInp21_4.Location = New System.Drawing.Point(282, 44)
        Me.LblInp21_4.Name = "LblInp21_4"
        Me.LblInp21_4.Size = New System.Drawing.Size(52, 12)
        Me.LblInp21_4.TabIndex = 14
        Me.LblInp21_4.Text = "0"
        Me.LblInp21_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblLoad2
        '
        Me.LblLoad2.AutoSize = True
        Me.LblLoad2.Location = New System.Drawing.Point(8, 576)
        Me.LblLoad2.Name = "LblLoad2"
        Me.LblLoad2.Size = New System.Drawing.Size(60, 12)
        Me.LblLoad2.TabIndex = 16
        Me.LblLoad2.Text = "荷重3"
        '
        'LinkDelete2
        '
        Me.LinkDelete2.AutoSize = True
        Me.LinkDelete2.Location = New System.Drawing.Point(316, 576)
        Me.LinkDelete2.Name = "LinkDelete2"
        Me.LinkDelete2.Size = New System.Drawing.Size(29, 12)
        Me.LinkDelete2.TabIndex = 17
        Me.LinkDelete2.TabStop = True
        Me.LinkDelete2.Text = "削除"
        '
        'PanelLoad2
        '
        Me.PanelLoad2.Controls.Add(Me.PicLoad2)
        Me.PanelLoad2.Controls.Add(Me.LblName2)
        Me.PanelLoad2.Controls.Add(Me.LblBoth2)
        Me.PanelLoad2.Controls.Add(Me.LinkEdit2)
        Me.PanelLoad2.Controls.Add(Me.LblExp2)
        Me.PanelLoad2.Controls.Add(Me.LblInp12_0)
        Me.PanelLoad2.Controls.Add(Me.LblInp12_1)
        Me.PanelLoad2.Controls.Add(Me.LblInp12_2)
        Me.PanelLoad2.Controls.Add(Me.LblInp12_3)
        Me.PanelLoad2.Controls.Add(Me.LblInp12_4)
        Me.PanelLoad2.Controls.Add(Me.LblInp22_0)
        Me.PanelLoad2.Controls.Add(Me.LblInp22_1)
        Me.PanelLoad2.Controls.Add(Me.LblInp22_2)
        Me.PanelLoad2.Controls.Add(Me.LblInp22_3)
        Me.PanelLoad2.Controls.Add(Me.LblInp22_4)
        Me.PanelLoad2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLoad2.Location = New System.Drawing.Point(8, 590)
        Me.PanelLoad2.Name = "PanelLoad2"
        Me.PanelLoad2.Size = New System.Drawing.Size(344, 58)
        Me.PanelLoad2.TabIndex = 18
        '
        'PicLoad2
        '
        Me.PicLoad2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicLoad2.Location = New System.Drawing.Point(4, 4)
        Me.PicLoad2.Name = "PicLoad2"
        Me.PicLoad2.Size = New System.Drawing.Size(42, 26)
        Me.PicLoad2.TabIndex = 0
        Me.PicLoad2.TabStop = False
        '
        'LblName2
        '
        Me.LblName2.AutoSize = True
        Me.LblName2.Location = New System.Drawing.Point(52, 4)
        Me.LblName2.Name = "LblName2"
        Me.LblName2.Size = New System.Drawing.Size(120, 12)
        Me.LblName2.TabIndex = 1
        Me.LblName2.Text = "集中荷重"
        '
        'LblBoth2
        '
        Me.LblBoth2.AutoSize = True
        Me.LblBoth2.Location = New System.Drawing.Point(178, 4)
        Me.LblBoth2.Name = "LblBoth2"
        Me.LblBoth2.Size = New System.Drawing.Size(60, 12)
        Me.LblBoth2.TabIndex = 2
        Me.LblBoth2.Text = "両端"
        '
        'LinkEdit2
        '
        Me.LinkEdit2.AutoSize = True
        Me.LinkEdit2.Location = New System.Drawing.Point(300, 4)
        Me.LinkEdit2.Name = "LinkEdit2"
        Me.LinkEdit2.Size = New System.Drawing.Size(29, 12)
        Me.LinkEdit2.TabIndex = 3
        Me.LinkEdit2.TabStop = True
        Me.LinkEdit2.Text = "編集"
        '
        'LblExp2
        '
        Me.LblExp2.AutoSize = True
        Me.LblExp2.Location = New System.Drawing.Point(52, 18)
        Me.LblExp2.Name = "LblExp2"
        Me.LblExp2.Size = New System.Drawing.Size(240, 12)
        Me.LblExp2.TabIndex = 4
        Me.LblExp2.Text = "荷重の説明"
        '
        'LblInp12_0
        '
        Me.LblInp12_0.Location = New System.Drawing.Point(50, 32)
        Me.LblInp12_0.Name = "LblInp12_0"
        Me.LblInp12_0.Size = New System.Drawing.Size(52, 12)
        Me.LblInp12_0.TabIndex = 5
        Me.LblInp12_0.Text = "0"
        Me.LblInp12_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp12_1
        '
        Me.LblInp12_1.Location = New System.Drawing.Point(108, 32)
        Me.LblInp12_1.Name = "LblInp12_1"
        Me.LblInp12_1.Size = New System.Drawing.Size(52, 12)
        Me.LblInp12_1.TabIndex = 6
        Me.LblInp12_1.Text = "0"
        Me.LblInp12_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp12_2
        '
        Me.LblInp12_2.Location = New System.Drawing.Point(166, 32)
        Me.LblInp12_2.Name = "LblInp12_2"
        Me.LblInp12_2.Size = New System.Drawing.Size(52, 12)
        Me.LblInp12_2.TabIndex = 7
        Me.LblInp12_2.Text = "0"
        Me.LblInp12_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp12_3
        '
        Me.LblInp12_3.Location = New System.Drawing.Point(224, 32)
        Me.LblInp12_3.Name = "LblInp12_3"
        Me.LblInp12_3.Size = New System.Drawing.Size(52, 12)
        Me.LblInp12_3.TabIndex = 8
        Me.LblInp12_3.Text = "0"
        Me.LblInp12_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp12_4
        '
        Me.LblInp12_4.Location = New System.Drawing.Point(282, 32)
        Me.LblInp12_4.Name = "LblInp12_4"
        Me.LblInp12_4.Size = New System.Drawing.Size(52, 12)
        Me.LblInp12_4.TabIndex = 9
        Me.LblInp12_4.Text = "0"
        Me.LblInp12_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp22_0
        '
        Me.LblInp22_0.Location = New System.Drawing.Point(50, 44)
        Me.LblInp22_0.Name = "LblInp22_0"
        Me.LblInp22_0.Size = New System.Drawing.Size(52, 12)
        Me.LblInp22_0.TabIndex = 10
        Me.LblInp22_0.Text = "0"
        Me.LblInp22_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp22_1
        '
        Me.LblInp22_1.Location = New System.Drawing.Point(108, 44)
        Me.LblInp22_1.Name = "LblInp22_1"
        Me.LblInp22_1.Size = New System.Drawing.Size(52, 12)
        Me.LblInp22_1.TabIndex = 11
        Me.LblInp22_1.Text = "0"
        Me.LblInp22_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp22_2
        '
        Me.LblInp22_2.Location = New System.Drawing.Point(166, 44)
        Me.LblInp22_2.Name = "LblInp22_2"
        Me.LblInp22_2.Size = New System.Drawing.Size(52, 12)
        Me.LblInp22_2.TabIndex = 12
        Me.LblInp22_2.Text = "0"
        Me.LblInp22_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp22_3
        '
        Me.LblInp22_3.Location = New System.Drawing.Point(224, 44)
        Me.LblInp22_3.Name = "LblInp22_3"
        Me.LblInp22_3.Size = New System.Drawing.Size(52, 12)
        Me.LblInp22_3.TabIndex = 13
        Me.LblInp22_3.Text = "0"
        Me.LblInp22_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInp22_4
        '
        Me.LblInp22_4.Location = New System.Drawing.Point(282, 44)
        Me.LblInp22_4.Name = "LblInp22_4"
        Me.LblInp22_4.Size = New System.Drawing.Size(52, 12)
        Me.LblInp22_4.TabIndex = 14
        Me.LblInp22_4.Text = "0"
        Me.LblInp22_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabInp
        '
        Me.TabInp.Controls.Add(Me.TabPageInp1)
        Me.TabInp.Controls.Add(Me.TabPageInp2)
        Me.TabInp.Controls.Add(Me.TabPageInp3)
        Me.TabInp.Controls.Add(Me.TabPageInp5)
        Me.TabInp.Location = New System.Drawing.Point(360, 56)
        Me.TabInp.Name = "TabInp"
        Me.TabInp.Size = New System.Drawing.Size(384, 592)
        Me.TabInp.TabIndex = 19
        '
        'TabPageInp1
        '
        Me.TabPageInp1.Controls.Add(Me.Label38)
        Me.TabPageInp1.Controls.Add(Me.TxtTitle)
        Me.TabPageInp1.Controls.Add(Me.Label40)
        Me.TabPageInp1.Controls.Add(Me.Panel2)
        Me.TabPageInp1.Controls.Add(Me.Label1)
        Me.TabPageInp1.Controls.Add(Me.CboShape)
        Me.TabPageInp1.Controls.Add(Me.Label18)
        Me.TabPageInp1.Controls.Add(Me.CboMemb)
        Me.TabPageInp1.Controls.Add(Me.LblSection)
        Me.TabPageInp1.Controls.Add(Me.Label19)
        Me.TabPageInp1.Controls.Add(Me.TxtDatf30)
        Me.TabPageInp1.Controls.Add(Me.Label20)
        Me.TabPageInp1.Controls.Add(Me.TxtDatf31)
        Me.TabPageInp1.Controls.Add(Me.Label21)
        Me.TabPageInp1.Controls.Add(Me.TxtDatf32)
        Me.TabPageInp1.Controls.Add(Me.Label22)
        Me.TabPageInp1.Controls.Add(Me.TxtDatf33)
        Me.TabPageInp1.Controls.Add(Me.Label6)
        Me.TabPageInp1.Controls.Add(Me.LabelL)
        Me.TabPageInp1.Controls.Add(Me.TxtDatf10)
        Me.TabPageInp1.Controls.Add(Me.Label24)
        Me.TabPageInp1.Controls.Add(Me.Label7)
        Me.TabPageInp1.Controls.Add(Me.LabelLb)
        Me.TabPageInp1.Controls.Add(Me.TxtDatf11)
        Me.TabPageInp1.Controls.Add(Me.Label25)
        Me.TabPageInp1.Controls.Add(Me.Label8)
        Me.TabPageInp1.Controls.Add(Me.LabelTheta)
        Me.TabPageInp1.Controls.Add(Me.TxtDatf12)
        Me.TabPageInp1.Controls.Add(Me.Label26)
        Me.TabPageInp1.Controls.Add(Me.ChkStress)
        Me.TabPageInp1.Controls.Add(Me.LabelM)
        Me.TabPageInp1.Controls.Add(Me.TxtDatf13)
        Me.TabPageInp1.Controls.Add(Me.Label27)
        Me.TabPageInp1.Controls.Add(Me.LabelN)
        Me.TabPageInp1.Controls.Add(Me.TxtDatf14)
        Me.TabPageInp1.Controls.Add(Me.Label23)
        Me.TabPageInp1.Controls.Add(Me.LabelQ)
        Me.TabPageInp1.Controls.Add(Me.TxtDatf15)
        Me.TabPageInp1.Controls.Add(Me.Label61)
        Me.TabPageInp1.Controls.Add(Me.Label41)
        Me.TabPageInp1.Controls.Add(Me.Panel3)
        Me.TabPageInp1.Controls.Add(Me.LabelM0)
        Me.TabPageInp1.Controls.Add(Me.Panel4)
        Me.TabPageInp1.Controls.Add(Me.ChkZakutsu1)
        Me.TabPageInp1.Controls.Add(Me.ChkZakutsu2)
        Me.TabPageInp1.Location = New System.Drawing.Point(4, 22)
        Me.TabPageInp1.Name = "TabPageInp1"
        Me.TabPageInp1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageInp1.Size = New System.Drawing.Size(376, 566)
        Me.TabPageInp1.TabIndex = 0
        Me.TabPageInp1.Text = "基本入力"
        Me.TabPageInp1.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(8, 11)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(26, 12)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "表題"
        '
        'TxtTitle
        '
        Me.TxtTitle.Location = New System.Drawing.Point(114, 8)
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Size = New System.Drawing.Size(240, 19)
        Me.TxtTitle.TabIndex = 1
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(8, 38)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(50, 12)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "支持条件"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadType0)
        Me.Panel2.Controls.Add(Me.RadType1)
        Me.Panel2.Controls.Add(Me.RadType2)
        Me.Panel2.Location = New System.Drawing.Point(114, 35)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(280, 28)
        Me.Panel2.TabIndex = 3
        '
        'RadType0
        '
        Me.RadType0.AutoSize = True
        Me.RadType0.Location = New System.Drawing.Point(4, 4)
        Me.RadType0.Name = "RadType0"
        Me.RadType0.Size = New System.Drawing.Size(56, 16)
        Me.RadType0.TabIndex = 0
        Me.RadType0.Text = "単純梁"
        Me.RadType0.UseVisualStyleBackColor = True
        '
        'RadType1
        '
        Me.RadType1.AutoSize = True
        Me.RadType1.Location = New System.Drawing.Point(66, 4)
        Me.RadType1.Name = "RadType1"
        Me.RadType1.Size = New System.Drawing.Size(68, 16)
        Me.RadType1.TabIndex = 1
        Me.RadType1.Text = "片持ち梁"
        Me.RadType1.UseVisualStyleBackColor = True
        '
        'RadType2
        '
        Me.RadType2.AutoSize = True
        Me.RadType2.Location = New System.Drawing.Point(140, 4)
        Me.RadType2.Name = "RadType2"
        Me.RadType2.Size = New System.Drawing.Size(68, 16)
        Me.RadType2.TabIndex = 2
        Me.RadType2.Text = "両端固定"
        Me.RadType2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "断面形状"
        '
        'CboShape
        '
        Me.CboShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboShape.FormattingEnabled = True
        Me.CboShape.Location = New System.Drawing.Point(114, 71)
        Me.CboShape.Name = "CboShape"
        Me.CboShape.Size = New System.Drawing.Size(140, 20)
        Me.CboShape.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 102)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 12)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "部材"
        '
        'CboMemb
        '
        Me.CboMemb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboMemb.FormattingEnabled = True
        Me.CboMemb.Location = New System.Drawing.Point(114, 99)
        Me.CboMemb.Name = "CboMemb"
        Me.CboMemb.Size = New System.Drawing.Size(220, 20)
        Me.CboMemb.TabIndex = 7
        '
        'LblSection
        '
        Me.LblSection.AutoSize = True
        Me.LblSection.Location = New System.Drawing.Point(8, 130)
        Me.LblSection.Name = "LblSection"
        Me.LblSection.Size = New System.Drawing.Size(300, 12)
        Me.LblSection.TabIndex = 8
        Me.LblSection.Text = "H-300×150×6.5×9"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 154)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(8, 12)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "H"
        '
        'TxtDatf30
        '
        Me.TxtDatf30.Location = New System.Drawing.Point(114, 151)
        Me.TxtDatf30.Name = "TxtDatf30"
        Me.TxtDatf30.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf30.TabIndex = 10
        Me.TxtDatf30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(184, 154)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 12)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "B"
        '
        'TxtDatf31
        '
        Me.TxtDatf31.Location = New System.Drawing.Point(198, 151)
        Me.TxtDatf31.Name = "TxtDatf31"
        Me.TxtDatf31.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf31.TabIndex = 12
        Me.TxtDatf31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 181)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 12)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "tw"
        '
        'TxtDatf32
        '
        Me.TxtDatf32.Location = New System.Drawing.Point(114, 178)
        Me.TxtDatf32.Name = "TxtDatf32"
        Me.TxtDatf32.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf32.TabIndex = 14
        Me.TxtDatf32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(184, 181)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 12)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "tf"
        '
        'TxtDatf33
        '
        Me.TxtDatf33.Location = New System.Drawing.Point(204, 178)
        Me.TxtDatf33.Name = "TxtDatf33"
        Me.TxtDatf33.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf33.TabIndex = 16
        Me.TxtDatf33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 12)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "スパン"
        '
        'LabelL
        '
        Me.LabelL.AutoSize = True
        Me.LabelL.Location = New System.Drawing.Point(114, 208)
        Me.LabelL.Name = "LabelL"
        Me.LabelL.Size = New System.Drawing.Size(8, 12)
        Me.LabelL.TabIndex = 18
        Me.LabelL.Text = "L"
        '
        'TxtDatf10
        '
        Me.TxtDatf10.Location = New System.Drawing.Point(128, 205)
        Me.TxtDatf10.Name = "TxtDatf10"
        Me.TxtDatf10.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf10.TabIndex = 19
        Me.TxtDatf10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(198, 208)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(8, 12)
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "m"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 235)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 12)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "横補剛間隔"
        '
        'LabelLb
        '
        Me.LabelLb.AutoSize = True
        Me.LabelLb.Location = New System.Drawing.Point(114, 235)
        Me.LabelLb.Name = "LabelLb"
        Me.LabelLb.Size = New System.Drawing.Size(14, 12)
        Me.LabelLb.TabIndex = 22
        Me.LabelLb.Text = "Lb"
        '
        'TxtDatf11
        '
        Me.TxtDatf11.Location = New System.Drawing.Point(134, 232)
        Me.TxtDatf11.Name = "TxtDatf11"
        Me.TxtDatf11.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf11.TabIndex = 23
        Me.TxtDatf11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(204, 235)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(8, 12)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "m"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 262)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 12)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "勾配"
        '
        'LabelTheta
        '
        Me.LabelTheta.AutoSize = True
        Me.LabelTheta.Location = New System.Drawing.Point(114, 262)
        Me.LabelTheta.Name = "LabelTheta"
        Me.LabelTheta.Size = New System.Drawing.Size(8, 12)
        Me.LabelTheta.TabIndex = 26
        Me.LabelTheta.Text = "θ"
        '
        'TxtDatf12
        '
        Me.TxtDatf12.Location = New System.Drawing.Point(128, 259)
        Me.TxtDatf12.Name = "TxtDatf12"
        Me.TxtDatf12.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf12.TabIndex = 27
        Me.TxtDatf12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(198, 262)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 12)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "度"
        '
        'ChkStress
        '
        Me.ChkStress.AutoSize = True
        Me.ChkStress.Location = New System.Drawing.Point(8, 286)
        Me.ChkStress.Name = "ChkStress"
        Me.ChkStress.Size = New System.Drawing.Size(152, 16)
        Me.ChkStress.TabIndex = 29
        Me.ChkStress.Text = "設計応力を直接入力する"
        Me.ChkStress.UseVisualStyleBackColor = True
        '
        'LabelM
        '
        Me.LabelM.AutoSize = True
        Me.LabelM.Location = New System.Drawing.Point(8, 313)
        Me.LabelM.Name = "LabelM"
        Me.LabelM.Size = New System.Drawing.Size(8, 12)
        Me.LabelM.TabIndex = 30
        Me.LabelM.Text = "M"
        '
        'TxtDatf13
        '
        Me.TxtDatf13.Location = New System.Drawing.Point(114, 310)
        Me.TxtDatf13.Name = "TxtDatf13"
        Me.TxtDatf13.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf13.TabIndex = 31
        Me.TxtDatf13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(184, 313)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(26, 12)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "kN･m"
        '
        'LabelN
        '
        Me.LabelN.AutoSize = True
        Me.LabelN.Location = New System.Drawing.Point(8, 340)
        Me.LabelN.Name = "LabelN"
        Me.LabelN.Size = New System.Drawing.Size(8, 12)
        Me.LabelN.TabIndex = 33
        Me.LabelN.Text = "N"
        '
        'TxtDatf14
        '
        Me.TxtDatf14.Location = New System.Drawing.Point(114, 337)
        Me.TxtDatf14.Name = "TxtDatf14"
        Me.TxtDatf14.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf14.TabIndex = 34
        Me.TxtDatf14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(184, 340)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 12)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "kN"
        '
        'LabelQ
        '
        Me.LabelQ.AutoSize = True
        Me.LabelQ.Location = New System.Drawing.Point(8, 367)
        Me.LabelQ.Name = "LabelQ"
        Me.LabelQ.Size = New System.Drawing.Size(8, 12)
        Me.LabelQ.TabIndex = 36
        Me.LabelQ.Text = "Q"
        '
        'TxtDatf15
        '
        Me.TxtDatf15.Location = New System.Drawing.Point(114, 364)
        Me.TxtDatf15.Name = "TxtDatf15"
        Me.TxtDatf15.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf15.TabIndex = 37
        Me.TxtDatf15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(184, 367)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(14, 12)
        Me.Label61.TabIndex = 38
        Me.Label61.Text = "kN"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(8, 394)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(26, 12)
        Me.Label41.TabIndex = 39
        Me.Label41.Text = "荷重"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadLoad0)
        Me.Panel3.Controls.Add(Me.RadLoad1)
        Me.Panel3.Location = New System.Drawing.Point(114, 391)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(220, 28)
        Me.Panel3.TabIndex = 40
        '
        'RadLoad0
        '
        Me.RadLoad0.AutoSize = True
        Me.RadLoad0.Location = New System.Drawing.Point(4, 4)
        Me.RadLoad0.Name = "RadLoad0"
        Me.RadLoad0.Size = New System.Drawing.Size(44, 16)
        Me.RadLoad0.TabIndex = 0
        Me.RadLoad0.Text = "長期"
        Me.RadLoad0.UseVisualStyleBackColor = True
        '
        'RadLoad1
        '
        Me.RadLoad1.AutoSize = True
        Me.RadLoad1.Location = New System.Drawing.Point(54, 4)
        Me.RadLoad1.Name = "RadLoad1"
        Me.RadLoad1.Size = New System.Drawing.Size(80, 16)
        Me.RadLoad1.TabIndex = 1
        Me.RadLoad1.Text = "長期＋短期"
        Me.RadLoad1.UseVisualStyleBackColor = True
        '
        'LabelM0
        '
        Me.LabelM0.AutoSize = True
        Me.LabelM0.Location = New System.Drawing.Point(8, 430)
        Me.LabelM0.Name = "LabelM0"
        Me.LabelM0.Size = New System.Drawing.Size(62, 12)
        Me.LabelM0.TabIndex = 41
        Me.LabelM0.Text = "曲げの向き"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RadM0)
        Me.Panel4.Controls.Add(Me.RadM1)
        Me.Panel4.Location = New System.Drawing.Point(114, 427)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(220, 28)
        Me.Panel4.TabIndex = 42
        '
        'RadM0
        '
        Me.RadM0.AutoSize = True
        Me.RadM0.Location = New System.Drawing.Point(4, 4)
        Me.RadM0.Name = "RadM0"
        Me.RadM0.Size = New System.Drawing.Size(56, 16)
        Me.RadM0.TabIndex = 0
        Me.RadM0.Text = "正曲げ"
        Me.RadM0.UseVisualStyleBackColor = True
        '
        'RadM1
        '
        Me.RadM1.AutoSize = True
        Me.RadM1.Location = New System.Drawing.Point(66, 4)
        Me.RadM1.Name = "RadM1"
        Me.RadM1.Size = New System.Drawing.Size(56, 16)
        Me.RadM1.TabIndex = 1
        Me.RadM1.Text = "負曲げ"
        Me.RadM1.UseVisualStyleBackColor = True
        '
        'ChkZakutsu1
        '
        Me.ChkZakutsu1.AutoSize = True
        Me.ChkZakutsu1.Location = New System.Drawing.Point(8, 463)
        Me.ChkZakutsu1.Name = "ChkZakutsu1"
        Me.ChkZakutsu1.Size = New System.Drawing.Size(116, 16)
        Me.ChkZakutsu1.TabIndex = 43
        Me.ChkZakutsu1.Text = "横座屈を考慮する"
        Me.ChkZakutsu1.UseVisualStyleBackColor = True
        '
        'ChkZakutsu2
        '
        Me.ChkZakutsu2.AutoSize = True
        Me.ChkZakutsu2.Location = New System.Drawing.Point(8, 487)
        Me.ChkZakutsu2.Name = "ChkZakutsu2"
        Me.ChkZakutsu2.Size = New System.Drawing.Size(128, 16)
        Me.ChkZakutsu2.TabIndex = 44
        Me.ChkZakutsu2.Text = "局部座屈を考慮する"
        Me.ChkZakutsu2.UseVisualStyleBackColor = True
        '
        'TabPageInp2
        '
        Me.TabPageInp2.Controls.Add(Me.ChkJiju)
        Me.TabPageInp2.Controls.Add(Me.Label33)
        Me.TabPageInp2.Controls.Add(Me.LblSvf11)
        Me.TabPageInp2.Controls.Add(Me.TxtSvf11)
        Me.TabPageInp2.Controls.Add(Me.Label28)
        Me.TabPageInp2.Controls.Add(Me.RadHifuku0)
        Me.TabPageInp2.Controls.Add(Me.RadHifuku1)
        Me.TabPageInp2.Controls.Add(Me.RadHifuku2)
        Me.TabPageInp2.Controls.Add(Me.LblSvf13)
        Me.TabPageInp2.Controls.Add(Me.TxtSvf13)
        Me.TabPageInp2.Controls.Add(Me.LabelHogo17)
        Me.TabPageInp2.Controls.Add(Me.LblSvf14)
        Me.TabPageInp2.Controls.Add(Me.TxtSvf14)
        Me.TabPageInp2.Controls.Add(Me.LabelHogo18)
        Me.TabPageInp2.Controls.Add(Me.ChkGosei)
        Me.TabPageInp2.Controls.Add(Me.PanelGosei)
        Me.TabPageInp2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageInp2.Name = "TabPageInp2"
        Me.TabPageInp2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageInp2.Size = New System.Drawing.Size(376, 566)
        Me.TabPageInp2.TabIndex = 1
        Me.TabPageInp2.Text = "荷重・合成梁"
        Me.TabPageInp2.UseVisualStyleBackColor = True
        '
        'ChkJiju
        '
        Me.ChkJiju.AutoSize = True
        Me.ChkJiju.Location = New System.Drawing.Point(8, 8)
        Me.ChkJiju.Name = "ChkJiju"
        Me.ChkJiju.Size = New System.Drawing.Size(104, 16)
        Me.ChkJiju.TabIndex = 0
        Me.ChkJiju.Text = "自重を考慮する"
        Me.ChkJiju.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(118, 11)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(146, 12)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "(鋼材の単位重量 77kN/m3)"
        '
        'LblSvf11
        '
        Me.LblSvf11.AutoSize = True
        Me.LblSvf11.Location = New System.Drawing.Point(8, 35)
        Me.LblSvf11.Name = "LblSvf11"
        Me.LblSvf11.Size = New System.Drawing.Size(62, 12)
        Me.LblSvf11.TabIndex = 2
        Me.LblSvf11.Text = "仕上げ荷重"
        '
        'TxtSvf11
        '
        Me.TxtSvf11.Location = New System.Drawing.Point(114, 32)
        Me.TxtSvf11.Name = "TxtSvf11"
        Me.TxtSvf11.Size = New System.Drawing.Size(64, 19)
        Me.TxtSvf11.TabIndex = 3
        Me.TxtSvf11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(184, 35)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 12)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "kN/m2"
        '
        'RadHifuku0
        '
        Me.RadHifuku0.AutoSize = True
        Me.RadHifuku0.Location = New System.Drawing.Point(8, 59)
        Me.RadHifuku0.Name = "RadHifuku0"
        Me.RadHifuku0.Size = New System.Drawing.Size(68, 16)
        Me.RadHifuku0.TabIndex = 5
        Me.RadHifuku0.Text = "被覆なし"
        Me.RadHifuku0.UseVisualStyleBackColor = True
        '
        'RadHifuku1
        '
        Me.RadHifuku1.AutoSize = True
        Me.RadHifuku1.Location = New System.Drawing.Point(82, 59)
        Me.RadHifuku1.Name = "RadHifuku1"
        Me.RadHifuku1.Size = New System.Drawing.Size(56, 16)
        Me.RadHifuku1.TabIndex = 6
        Me.RadHifuku1.Text = "吹付け"
        Me.RadHifuku1.UseVisualStyleBackColor = True
        '
        'RadHifuku2
        '
        Me.RadHifuku2.AutoSize = True
        Me.RadHifuku2.Location = New System.Drawing.Point(144, 59)
        Me.RadHifuku2.Name = "RadHifuku2"
        Me.RadHifuku2.Size = New System.Drawing.Size(56, 16)
        Me.RadHifuku2.TabIndex = 7
        Me.RadHifuku2.Text = "巻付け"
        Me.RadHifuku2.UseVisualStyleBackColor = True
        '
        'LblSvf13
        '
        Me.LblSvf13.AutoSize = True
        Me.LblSvf13.Location = New System.Drawing.Point(8, 86)
        Me.LblSvf13.Name = "LblSvf13"
        Me.LblSvf13.Size = New System.Drawing.Size(38, 12)
        Me.LblSvf13.TabIndex = 8
        Me.LblSvf13.Text = "負担幅"
        '
        'TxtSvf13
        '
        Me.TxtSvf13.Location = New System.Drawing.Point(114, 83)
        Me.TxtSvf13.Name = "TxtSvf13"
        Me.TxtSvf13.Size = New System.Drawing.Size(64, 19)
        Me.TxtSvf13.TabIndex = 9
        Me.TxtSvf13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelHogo17
        '
        Me.LabelHogo17.AutoSize = True
        Me.LabelHogo17.Location = New System.Drawing.Point(184, 86)
        Me.LabelHogo17.Name = "LabelHogo17"
        Me.LabelHogo17.Size = New System.Drawing.Size(8, 12)
        Me.LabelHogo17.TabIndex = 10
        Me.LabelHogo17.Text = "m"
        '
        'LblSvf14
        '
        Me.LblSvf14.AutoSize = True
        Me.LblSvf14.Location = New System.Drawing.Point(8, 113)
        Me.LblSvf14.Name = "LblSvf14"
        Me.LblSvf14.Size = New System.Drawing.Size(50, 12)
        Me.LblSvf14.TabIndex = 11
        Me.LblSvf14.Text = "積載荷重"
        '
        'TxtSvf14
        '
        Me.TxtSvf14.Location = New System.Drawing.Point(114, 110)
        Me.TxtSvf14.Name = "TxtSvf14"
        Me.TxtSvf14.Size = New System.Drawing.Size(64, 19)
        Me.TxtSvf14.TabIndex = 12
        Me.TxtSvf14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelHogo18
        '
        Me.LabelHogo18.AutoSize = True
        Me.LabelHogo18.Location = New System.Drawing.Point(184, 113)
        Me.LabelHogo18.Name = "LabelHogo18"
        Me.LabelHogo18.Size = New System.Drawing.Size(32, 12)
        Me.LabelHogo18.TabIndex = 13
        Me.LabelHogo18.Text = "kN/m2"
        '
        'ChkGosei
        '
        Me.ChkGosei.AutoSize = True
        Me.ChkGosei.Location = New System.Drawing.Point(8, 137)
        Me.ChkGosei.Name = "ChkGosei"
        Me.ChkGosei.Size = New System.Drawing.Size(140, 16)
        Me.ChkGosei.TabIndex = 14
        Me.ChkGosei.Text = "合成梁として検定する"
        Me.ChkGosei.UseVisualStyleBackColor = True
        '
        'PanelGosei
        '
        Me.PanelGosei.Controls.Add(Me.PicGosei)
        Me.PanelGosei.Controls.Add(Me.LabelB)
        Me.PanelGosei.Controls.Add(Me.TxtDatf16)
        Me.PanelGosei.Controls.Add(Me.Label30)
        Me.PanelGosei.Controls.Add(Me.LabelT)
        Me.PanelGosei.Controls.Add(Me.TxtDatf17)
        Me.PanelGosei.Controls.Add(Me.Label35)
        Me.PanelGosei.Controls.Add(Me.LabelTD)
        Me.PanelGosei.Controls.Add(Me.TxtDatf18)
        Me.PanelGosei.Controls.Add(Me.LabelHogo20)
        Me.PanelGosei.Controls.Add(Me.LabelFc)
        Me.PanelGosei.Controls.Add(Me.TxtFc)
        Me.PanelGosei.Controls.Add(Me.Label37)
        Me.PanelGosei.Controls.Add(Me.LabelStad)
        Me.PanelGosei.Controls.Add(Me.TxtStad)
        Me.PanelGosei.Controls.Add(Me.Label39)
        Me.PanelGosei.Controls.Add(Me.ChkStad)
        Me.PanelGosei.Location = New System.Drawing.Point(8, 161)
        Me.PanelGosei.Name = "PanelGosei"
        Me.PanelGosei.Size = New System.Drawing.Size(340, 231)
        Me.PanelGosei.TabIndex = 15
        '
        'PicGosei
        '
        Me.PicGosei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicGosei.Location = New System.Drawing.Point(4, 4)
        Me.PicGosei.Name = "PicGosei"
        Me.PicGosei.Size = New System.Drawing.Size(120, 60)
        Me.PicGosei.TabIndex = 0
        Me.PicGosei.TabStop = False
        '
        'LabelB
        '
        Me.LabelB.AutoSize = True
        Me.LabelB.Location = New System.Drawing.Point(4, 75)
        Me.LabelB.Name = "LabelB"
        Me.LabelB.Size = New System.Drawing.Size(86, 12)
        Me.LabelB.TabIndex = 1
        Me.LabelB.Text = "スラブ有効幅 B"
        '
        'TxtDatf16
        '
        Me.TxtDatf16.Location = New System.Drawing.Point(110, 72)
        Me.TxtDatf16.Name = "TxtDatf16"
        Me.TxtDatf16.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf16.TabIndex = 2
        Me.TxtDatf16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(180, 75)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 12)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "mm"
        '
        'LabelT
        '
        Me.LabelT.AutoSize = True
        Me.LabelT.Location = New System.Drawing.Point(4, 102)
        Me.LabelT.Name = "LabelT"
        Me.LabelT.Size = New System.Drawing.Size(62, 12)
        Me.LabelT.TabIndex = 4
        Me.LabelT.Text = "スラブ厚 t"
        '
        'TxtDatf17
        '
        Me.TxtDatf17.Location = New System.Drawing.Point(110, 99)
        Me.TxtDatf17.Name = "TxtDatf17"
        Me.TxtDatf17.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf17.TabIndex = 5
        Me.TxtDatf17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(180, 102)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(14, 12)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "mm"
        '
        'LabelTD
        '
        Me.LabelTD.AutoSize = True
        Me.LabelTD.Location = New System.Drawing.Point(4, 129)
        Me.LabelTD.Name = "LabelTD"
        Me.LabelTD.Size = New System.Drawing.Size(80, 12)
        Me.LabelTD.TabIndex = 7
        Me.LabelTD.Text = "デッキ高さ td"
        '
        'TxtDatf18
        '
        Me.TxtDatf18.Location = New System.Drawing.Point(110, 126)
        Me.TxtDatf18.Name = "TxtDatf18"
        Me.TxtDatf18.Size = New System.Drawing.Size(64, 19)
        Me.TxtDatf18.TabIndex = 8
        Me.TxtDatf18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelHogo20
        '
        Me.LabelHogo20.AutoSize = True
        Me.LabelHogo20.Location = New System.Drawing.Point(180, 129)
        Me.LabelHogo20.Name = "LabelHogo20"
        Me.LabelHogo20.Size = New System.Drawing.Size(14, 12)
        Me.LabelHogo20.TabIndex = 9
        Me.LabelHogo20.Text = "mm"
        '
        'LabelFc
        '
        Me.LabelFc.AutoSize = True
        Me.LabelFc.Location = New System.Drawing.Point(4, 156)
        Me.LabelFc.Name = "LabelFc"
        Me.LabelFc.Size = New System.Drawing.Size(92, 12)
        Me.LabelFc.TabIndex = 10
        Me.LabelFc.Text = "コンクリート Fc"
        '
        'TxtFc
        '
        Me.TxtFc.Location = New System.Drawing.Point(110, 153)
        Me.TxtFc.Name = "TxtFc"
        Me.TxtFc.Size = New System.Drawing.Size(64, 19)
        Me.TxtFc.TabIndex = 11
        Me.TxtFc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(180, 156)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(32, 12)
        Me.Label37.TabIndex = 12
        Me.Label37.Text = "N/mm2"
        '
        'LabelStad
        '
        Me.LabelStad.AutoSize = True
        Me.LabelStad.Location = New System.Drawing.Point(4, 183)
        Me.LabelStad.Name = "LabelStad"
        Me.LabelStad.Size = New System.Drawing.Size(62, 12)
        Me.LabelStad.TabIndex = 13
        Me.LabelStad.Text = "スタッド径"
        '
        'TxtStad
        '
        Me.TxtStad.Location = New System.Drawing.Point(110, 180)
        Me.TxtStad.Name = "TxtStad"
        Me.TxtStad.Size = New System.Drawing.Size(64, 19)
        Me.TxtStad.TabIndex = 14
        Me.TxtStad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(180, 183)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(14, 12)
        Me.Label39.TabIndex = 15
        Me.Label39.Text = "mm"
        '
        'ChkStad
        '
        Me.ChkStad.AutoSize = True
        Me.ChkStad.Location = New System.Drawing.Point(4, 207)
        Me.ChkStad.Name = "ChkStad"
        Me.ChkStad.Size = New System.Drawing.Size(128, 16)
        Me.ChkStad.TabIndex = 16
        Me.ChkStad.Text = "スタッドを検定する"
        Me.ChkStad.UseVisualStyleBackColor = True
        '
        'TabPageInp3
        '
        Me.TabPageInp3.Controls.Add(Me.Label34)
        Me.TabPageInp3.Controls.Add(Me.CboSteelMat)
        Me.TabPageInp3.Controls.Add(Me.Label44)
        Me.TabPageInp3.Controls.Add(Me.CboBoltMat)
        Me.TabPageInp3.Controls.Add(Me.Label17)
        Me.TabPageInp3.Controls.Add(Me.CboBolt)
        Me.TabPageInp3.Controls.Add(Me.Label15)
        Me.TabPageInp3.Controls.Add(Me.TxtDati30)
        Me.TabPageInp3.Controls.Add(Me.LabelHogo19)
        Me.TabPageInp3.Controls.Add(Me.ChkMasatsu)
        Me.TabPageInp3.Controls.Add(Me.ChkDouble)
        Me.TabPageInp3.Controls.Add(Me.ChkGusset)
        Me.TabPageInp3.Controls.Add(Me.LabelHogo16)
        Me.TabPageInp3.Controls.Add(Me.TxtSvf15)
        Me.TabPageInp3.Controls.Add(Me.TxtHogo7)
        Me.TabPageInp3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageInp3.Name = "TabPageInp3"
        Me.TabPageInp3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageInp3.Size = New System.Drawing.Size(376, 566)
        Me.TabPageInp3.TabIndex = 2
        Me.TabPageInp3.Text = "接合部"
        Me.TabPageInp3.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 11)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(62, 12)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "鋼材の材質"
        '
        'CboSteelMat
        '
        Me.CboSteelMat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSteelMat.FormattingEnabled = True
        Me.CboSteelMat.Location = New System.Drawing.Point(114, 8)
        Me.CboSteelMat.Name = "CboSteelMat"
        Me.CboSteelMat.Size = New System.Drawing.Size(100, 20)
        Me.CboSteelMat.TabIndex = 1
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(8, 39)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(74, 12)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "ボルトの材質"
        '
        'CboBoltMat
        '
        Me.CboBoltMat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboBoltMat.FormattingEnabled = True
        Me.CboBoltMat.Location = New System.Drawing.Point(114, 36)
        Me.CboBoltMat.Name = "CboBoltMat"
        Me.CboBoltMat.Size = New System.Drawing.Size(100, 20)
        Me.CboBoltMat.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 67)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 12)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "ボルト径"
        '
        'CboBolt
        '
        Me.CboBolt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboBolt.FormattingEnabled = True
        Me.CboBolt.Location = New System.Drawing.Point(114, 64)
        Me.CboBolt.Name = "CboBolt"
        Me.CboBolt.Size = New System.Drawing.Size(100, 20)
        Me.CboBolt.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 95)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 12)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "ボルト本数"
        '
        'TxtDati30
        '
        Me.TxtDati30.Location = New System.Drawing.Point(114, 92)
        Me.TxtDati30.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TxtDati30.Name = "TxtDati30"
        Me.TxtDati30.Size = New System.Drawing.Size(56, 19)
        Me.TxtDati30.TabIndex = 7
        '
        'LabelHogo19
        '
        Me.LabelHogo19.AutoSize = True
        Me.LabelHogo19.Location = New System.Drawing.Point(176, 95)
        Me.LabelHogo19.Name = "LabelHogo19"
        Me.LabelHogo19.Size = New System.Drawing.Size(14, 12)
        Me.LabelHogo19.TabIndex = 8
        Me.LabelHogo19.Text = "本"
        '
        'ChkMasatsu
        '
        Me.ChkMasatsu.AutoSize = True
        Me.ChkMasatsu.Location = New System.Drawing.Point(8, 119)
        Me.ChkMasatsu.Name = "ChkMasatsu"
        Me.ChkMasatsu.Size = New System.Drawing.Size(104, 16)
        Me.ChkMasatsu.TabIndex = 9
        Me.ChkMasatsu.Text = "摩擦接合とする"
        Me.ChkMasatsu.UseVisualStyleBackColor = True
        '
        'ChkDouble
        '
        Me.ChkDouble.AutoSize = True
        Me.ChkDouble.Location = New System.Drawing.Point(8, 143)
        Me.ChkDouble.Name = "ChkDouble"
        Me.ChkDouble.Size = New System.Drawing.Size(116, 16)
        Me.ChkDouble.TabIndex = 10
        Me.ChkDouble.Text = "2 面せん断とする"
        Me.ChkDouble.UseVisualStyleBackColor = True
        '
        'ChkGusset
        '
        Me.ChkGusset.AutoSize = True
        Me.ChkGusset.Location = New System.Drawing.Point(8, 167)
        Me.ChkGusset.Name = "ChkGusset"
        Me.ChkGusset.Size = New System.Drawing.Size(176, 16)
        Me.ChkGusset.TabIndex = 11
        Me.ChkGusset.Text = "ガセットプレートを検定する"
        Me.ChkGusset.UseVisualStyleBackColor = True
        '
        'LabelHogo16
        '
        Me.LabelHogo16.AutoSize = True
        Me.LabelHogo16.Location = New System.Drawing.Point(8, 194)
        Me.LabelHogo16.Name = "LabelHogo16"
        Me.LabelHogo16.Size = New System.Drawing.Size(122, 12)
        Me.LabelHogo16.TabIndex = 12
        Me.LabelHogo16.Text = "ガセット厚 / 幅 (mm)"
        '
        'TxtSvf15
        '
        Me.TxtSvf15.Location = New System.Drawing.Point(142, 191)
        Me.TxtSvf15.Name = "TxtSvf15"
        Me.TxtSvf15.Size = New System.Drawing.Size(64, 19)
        Me.TxtSvf15.TabIndex = 13
        Me.TxtSvf15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtHogo7
        '
        Me.TxtHogo7.Location = New System.Drawing.Point(212, 191)
        Me.TxtHogo7.Name = "TxtHogo7"
        Me.TxtHogo7.Size = New System.Drawing.Size(64, 19)
        Me.TxtHogo7.TabIndex = 14
        Me.TxtHogo7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageInp5
        '
        Me.TabPageInp5.Controls.Add(Me.ChkHogo1)
        Me.TabPageInp5.Controls.Add(Me.PanelHogo)
        Me.TabPageInp5.Location = New System.Drawing.Point(4, 22)
        Me.TabPageInp5.Name = "TabPageInp5"
        Me.TabPageInp5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageInp5.Size = New System.Drawing.Size(376, 566)
        Me.TabPageInp5.TabIndex = 3
        Me.TabPageInp5.Text = "耐火被覆"
        Me.TabPageInp5.UseVisualStyleBackColor = True
        '
        'ChkHogo1
        '
        Me.ChkHogo1.AutoSize = True
        Me.ChkHogo1.Location = New System.Drawing.Point(8, 8)
        Me.ChkHogo1.Name = "ChkHogo1"
        Me.ChkHogo1.Size = New System.Drawing.Size(128, 16)
        Me.ChkHogo1.TabIndex = 0
        Me.ChkHogo1.Text = "耐火被覆を検討する"
        Me.ChkHogo1.UseVisualStyleBackColor = True
        '
        'PanelHogo
        '
        Me.PanelHogo.Controls.Add(Me.LabelHogo3)
        Me.PanelHogo.Controls.Add(Me.CboHogo1)
        Me.PanelHogo.Controls.Add(Me.LabelHogo5)
        Me.PanelHogo.Controls.Add(Me.TxtHogo1)
        Me.PanelHogo.Controls.Add(Me.LabelHogo6)
        Me.PanelHogo.Controls.Add(Me.LabelHogo7)
        Me.PanelHogo.Controls.Add(Me.TxtHogo2)
        Me.PanelHogo.Controls.Add(Me.LabelHogo8)
        Me.PanelHogo.Controls.Add(Me.LabelHogo9)
        Me.PanelHogo.Controls.Add(Me.TxtHogo3)
        Me.PanelHogo.Controls.Add(Me.LabelHogo10)
        Me.PanelHogo.Controls.Add(Me.LabelHogo11)
        Me.PanelHogo.Controls.Add(Me.CboHogo2)
        Me.PanelHogo.Controls.Add(Me.LabelHogo12)
        Me.PanelHogo.Controls.Add(Me.TxtHogo4)
        Me.PanelHogo.Controls.Add(Me.LabelHogo13)
        Me.PanelHogo.Controls.Add(Me.TxtHogo5)
        Me.PanelHogo.Controls.Add(Me.LabelHogo14)
        Me.PanelHogo.Controls.Add(Me.CboHogo4)
        Me.PanelHogo.Controls.Add(Me.LabelHogo15)
        Me.PanelHogo.Controls.Add(Me.TxtHogo6)
        Me.PanelHogo.Controls.Add(Me.ChkHogo2)
        Me.PanelHogo.Controls.Add(Me.CboHogo3)
        Me.PanelHogo.Location = New System.Drawing.Point(8, 32)
        Me.PanelHogo.Name = "PanelHogo"
        Me.PanelHogo.Size = New System.Drawing.Size(350, 302)
        Me.PanelHogo.TabIndex = 1
        '
        'LabelHogo3
        '
        Me.LabelHogo3.AutoSize = True
        Me.LabelHogo3.Location = New System.Drawing.Point(4, 7)
        Me.LabelHogo3.Name = "LabelHogo3"
        Me.LabelHogo3.Size = New System.Drawing.Size(50, 12)
        Me.LabelHogo3.TabIndex = 0
        Me.LabelHogo3.Text = "耐火時間"
        '
        'CboHogo1
        '
        Me.CboHogo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboHogo1.FormattingEnabled = True
        Me.CboHogo1.Location = New System.Drawing.Point(110, 4)
        Me.CboHogo1.Name = "CboHogo1"
        Me.CboHogo1.Size = New System.Drawing.Size(140, 20)
        Me.CboHogo1.TabIndex = 1
        '
        'LabelHogo5
        '
        Me.LabelHogo5.AutoSize = True
        Me.LabelHogo5.Location = New System.Drawing.Point(4, 35)
        Me.LabelHogo5.Name = "LabelHogo5"
        Me.LabelHogo5.Size = New System.Drawing.Size(50, 12)
        Me.LabelHogo5.TabIndex = 2
        Me.LabelHogo5.Text = "被覆厚さ"
        '
        'TxtHogo1
        '
        Me.TxtHogo1.Location = New System.Drawing.Point(110, 32)
        Me.TxtHogo1.Name = "TxtHogo1"
        Me.TxtHogo1.Size = New System.Drawing.Size(64, 19)
        Me.TxtHogo1.TabIndex = 3
        Me.TxtHogo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelHogo6
        '
        Me.LabelHogo6.AutoSize = True
        Me.LabelHogo6.Location = New System.Drawing.Point(180, 35)
        Me.LabelHogo6.Name = "LabelHogo6"
        Me.LabelHogo6.Size = New System.Drawing.Size(14, 12)
        Me.LabelHogo6.TabIndex = 4
        Me.LabelHogo6.Text = "mm"
        '
        'LabelHogo7
        '
        Me.LabelHogo7.AutoSize = True
        Me.LabelHogo7.Location = New System.Drawing.Point(4, 62)
        Me.LabelHogo7.Name = "LabelHogo7"
        Me.LabelHogo7.Size = New System.Drawing.Size(74, 12)
        Me.LabelHogo7.TabIndex = 5
        Me.LabelHogo7.Text = "被覆材の比重"
        '
        'TxtHogo2
        '
        Me.TxtHogo2.Location = New System.Drawing.Point(110, 59)
        Me.TxtHogo2.Name = "TxtHogo2"
        Me.TxtHogo2.Size = New System.Drawing.Size(64, 19)
        Me.TxtHogo2.TabIndex = 6
        Me.TxtHogo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelHogo8
        '
        Me.LabelHogo8.AutoSize = True
        Me.LabelHogo8.Location = New System.Drawing.Point(180, 62)
        Me.LabelHogo8.Name = "LabelHogo8"
        Me.LabelHogo8.Size = New System.Drawing.Size(32, 12)
        Me.LabelHogo8.TabIndex = 7
        Me.LabelHogo8.Text = "kN/m3"
        '
        'LabelHogo9
        '
        Me.LabelHogo9.AutoSize = True
        Me.LabelHogo9.Location = New System.Drawing.Point(4, 89)
        Me.LabelHogo9.Name = "LabelHogo9"
        Me.LabelHogo9.Size = New System.Drawing.Size(26, 12)
        Me.LabelHogo9.TabIndex = 8
        Me.LabelHogo9.Text = "周長"
        '
        'TxtHogo3
        '
        Me.TxtHogo3.Location = New System.Drawing.Point(110, 86)
        Me.TxtHogo3.Name = "TxtHogo3"
        Me.TxtHogo3.Size = New System.Drawing.Size(64, 19)
        Me.TxtHogo3.TabIndex = 9
        Me.TxtHogo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelHogo10
        '
        Me.LabelHogo10.AutoSize = True
        Me.LabelHogo10.Location = New System.Drawing.Point(180, 89)
        Me.LabelHogo10.Name = "LabelHogo10"
        Me.LabelHogo10.Size = New System.Drawing.Size(14, 12)
        Me.LabelHogo10.TabIndex = 10
        Me.LabelHogo10.Text = "mm"
        '
        'LabelHogo11
        '
        Me.LabelHogo11.AutoSize = True
        Me.LabelHogo11.Location = New System.Drawing.Point(4, 116)
        Me.LabelHogo11.Name = "LabelHogo11"
        Me.LabelHogo11.Size = New System.Drawing.Size(38, 12)
        Me.LabelHogo11.TabIndex = 11
        Me.LabelHogo11.Text = "被覆材"
        '
        'CboHogo2
        '
        Me.CboHogo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboHogo2.FormattingEnabled = True
        Me.CboHogo2.Location = New System.Drawing.Point(110, 113)
        Me.CboHogo2.Name = "CboHogo2"
        Me.CboHogo2.Size = New System.Drawing.Size(140, 20)
        Me.CboHogo2.TabIndex = 12
        '
        'LabelHogo12
        '
        Me.LabelHogo12.AutoSize = True
        Me.LabelHogo12.Location = New System.Drawing.Point(4, 144)
        Me.LabelHogo12.Name = "LabelHogo12"
        Me.LabelHogo12.Size = New System.Drawing.Size(74, 12)
        Me.LabelHogo12.TabIndex = 13
        Me.LabelHogo12.Text = "断面積 (mm2)"
        '
        'TxtHogo4
        '
        Me.TxtHogo4.Location = New System.Drawing.Point(110, 141)
        Me.TxtHogo4.Name = "TxtHogo4"
        Me.TxtHogo4.Size = New System.Drawing.Size(64, 19)
        Me.TxtHogo4.TabIndex = 14
        Me.TxtHogo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelHogo13
        '
        Me.LabelHogo13.AutoSize = True
        Me.LabelHogo13.Location = New System.Drawing.Point(4, 171)
        Me.LabelHogo13.Name = "LabelHogo13"
        Me.LabelHogo13.Size = New System.Drawing.Size(80, 12)
        Me.LabelHogo13.TabIndex = 15
        Me.LabelHogo13.Text = "加熱周長 (mm)"
        '
        'TxtHogo5
        '
        Me.TxtHogo5.Location = New System.Drawing.Point(110, 168)
        Me.TxtHogo5.Name = "TxtHogo5"
        Me.TxtHogo5.Size = New System.Drawing.Size(64, 19)
        Me.TxtHogo5.TabIndex = 16
        Me.TxtHogo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelHogo14
        '
        Me.LabelHogo14.AutoSize = True
        Me.LabelHogo14.Location = New System.Drawing.Point(4, 198)
        Me.LabelHogo14.Name = "LabelHogo14"
        Me.LabelHogo14.Size = New System.Drawing.Size(62, 12)
        Me.LabelHogo14.TabIndex = 17
        Me.LabelHogo14.Text = "被覆の方法"
        '
        'CboHogo4
        '
        Me.CboHogo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboHogo4.FormattingEnabled = True
        Me.CboHogo4.Location = New System.Drawing.Point(110, 195)
        Me.CboHogo4.Name = "CboHogo4"
        Me.CboHogo4.Size = New System.Drawing.Size(140, 20)
        Me.CboHogo4.TabIndex = 18
        '
        'LabelHogo15
        '
        Me.LabelHogo15.AutoSize = True
        Me.LabelHogo15.Location = New System.Drawing.Point(4, 226)
        Me.LabelHogo15.Name = "LabelHogo15"
        Me.LabelHogo15.Size = New System.Drawing.Size(50, 12)
        Me.LabelHogo15.TabIndex = 19
        Me.LabelHogo15.Text = "認定番号"
        '
        'TxtHogo6
        '
        Me.TxtHogo6.Location = New System.Drawing.Point(110, 223)
        Me.TxtHogo6.Name = "TxtHogo6"
        Me.TxtHogo6.Size = New System.Drawing.Size(64, 19)
        Me.TxtHogo6.TabIndex = 20
        Me.TxtHogo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChkHogo2
        '
        Me.ChkHogo2.AutoSize = True
        Me.ChkHogo2.Location = New System.Drawing.Point(4, 250)
        Me.ChkHogo2.Name = "ChkHogo2"
        Me.ChkHogo2.Size = New System.Drawing.Size(140, 16)
        Me.ChkHogo2.TabIndex = 21
        Me.ChkHogo2.Text = "被覆材を一覧から選ぶ"
        Me.ChkHogo2.UseVisualStyleBackColor = True
        '
        'CboHogo3
        '
        Me.CboHogo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboHogo3.FormattingEnabled = True
        Me.CboHogo3.Location = New System.Drawing.Point(4, 274)
        Me.CboHogo3.Name = "CboHogo3"
        Me.CboHogo3.Size = New System.Drawing.Size(200, 20)
        Me.CboHogo3.TabIndex = 22
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 656)
        Me.Controls.Add(Me.TabInp)
        Me.Controls.Add(Me.PanelLoad2)
        Me.Controls.Add(Me.LinkDelete2)
        Me.Controls.Add(Me.LblLoad2)
        Me.Controls.Add(Me.PanelLoad1)
        Me.Controls.Add(Me.LinkDelete1)
        Me.Controls.Add(Me.LblLoad1)
        Me.Controls.Add(Me.PanelLoad0)
        Me.Controls.Add(Me.LinkDelete0)
        Me.Controls.Add(Me.LblLoad0)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LblWarning)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.PanelResult)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "小梁の設計"
        CType(Me.PicLoad0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLoad1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLoad2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtDati30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGosei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.PanelResult.ResumeLayout(False)
        Me.PanelResult.PerformLayout()
        Me.PanelLoad0.ResumeLayout(False)
        Me.PanelLoad0.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.PanelLoad1.ResumeLayout(False)
        Me.PanelLoad1.PerformLayout()
        Me.PanelLoad2.ResumeLayout(False)
        Me.PanelLoad2.PerformLayout()
        Me.TabInp.ResumeLayout(False)
        Me.TabInp.PerformLayout()
        Me.TabPageInp1.ResumeLayout(False)
        Me.TabPageInp1.PerformLayout()
        Me.TabPageInp2.ResumeLayout(False)
        Me.TabPageInp2.PerformLayout()
        Me.TabPageInp3.ResumeLayout(False)
        Me.TabPageInp3.PerformLayout()
        Me.TabPageInp5.ResumeLayout(False)
        Me.TabPageInp5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.PanelGosei.ResumeLayout(False)
        Me.PanelGosei.PerformLayout()
        Me.PanelHogo.ResumeLayout(False)
        Me.PanelHogo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' The Windows Forms designer rewrites these declarations and InitializeComponent, so hand
    ''' edits here are lost the next time the form is saved in the designer. WithEvents lets Handles
    ''' clauses attach. Assigning a new object to one of these fields moves its handlers to the new
    ''' object and detaches them from the old one.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Menu items and toolbar buttons for the same command (Open, Save, Print, Preview, Calc, Help)
    ''' are separate objects, and each needs its own Handles or AddHandler entry.
    ''' </summary>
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
    ''' <summary>
    ''' ToolStrip items are components, not controls, so they never appear when looping over a
    ''' Controls collection.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LblThisData As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' This is a ToolStripComboBox, not a ComboBox. The inner ComboBox is reached through its
    ''' ComboBox property, and SelectedIndex is -1 while nothing is chosen.
    ''' </summary>
    Friend WithEvents CboTitle As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents LblDataNum As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BtnBefore As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnCalc As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' One ToolTip serves every control through SetToolTip. ToolStrip items show their own
    ''' ToolTipText instead.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when a file was chosen, and FileName is meaningful
    ''' only then.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' CheckFileExists defaults to True here, so after OK the FileName names an existing file.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LblWarning As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PanelResult As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' LblResf0 to LblResf21 are 22 labels, matching the 22 slots of lbl_resf(21). They are
    ''' separate fields, so indexed access only works after the array has been filled with them.
    ''' </summary>
    Friend WithEvents LblResf6 As System.Windows.Forms.Label
    Friend WithEvents LblResf5 As System.Windows.Forms.Label
    Friend WithEvents LblResf4 As System.Windows.Forms.Label
    Friend WithEvents LblResf3 As System.Windows.Forms.Label
    Friend WithEvents LblResf2 As System.Windows.Forms.Label
    Friend WithEvents LblResf1 As System.Windows.Forms.Label
    Friend WithEvents LblResf0 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuPrnStyle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuPrint As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' PrintPage is raised once per page, and the handler must set HasMorePages to True to get
    ''' another page.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' ShowDialog only picks the printer and returns DialogResult.OK. Nothing prints until Print is
    ''' called on the document.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents MnuPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuPrintData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' There are three load panels, numbered 0 to 2 like pic_load, lk_edit, iLoadKind and
    ''' sLoadName, which all have an upper bound of 2.
    ''' </summary>
    Friend WithEvents PanelLoad0 As System.Windows.Forms.Panel
    ''' <summary>
    ''' LblInp1n_m and LblInp2n_m each form a 3 by 5 grid (n from 0 to 2, m from 0 to 4), the same
    ''' shape as lbl_inp(2, 4) and lbl_res(2, 4).
    ''' </summary>
    Friend WithEvents LblInp20_0 As System.Windows.Forms.Label
    Friend WithEvents LblInp10_4 As System.Windows.Forms.Label
    Friend WithEvents LblInp10_3 As System.Windows.Forms.Label
    Friend WithEvents LblInp10_2 As System.Windows.Forms.Label
    Friend WithEvents LblInp10_1 As System.Windows.Forms.Label
    Friend WithEvents LblInp10_0 As System.Windows.Forms.Label
    Friend WithEvents PicLoad0 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LblInp20_3 As System.Windows.Forms.Label
    Friend WithEvents LblInp20_4 As System.Windows.Forms.Label
    Friend WithEvents LblInp20_2 As System.Windows.Forms.Label
    Friend WithEvents LblInp20_1 As System.Windows.Forms.Label
    Friend WithEvents LblExp0 As System.Windows.Forms.Label
    Friend WithEvents LinkEdit0 As System.Windows.Forms.LinkLabel
    Friend WithEvents LblName0 As System.Windows.Forms.Label
    Friend WithEvents LblBoth0 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PanelLoad1 As System.Windows.Forms.Panel
    Friend WithEvents LblBoth1 As System.Windows.Forms.Label
    Friend WithEvents LblName1 As System.Windows.Forms.Label
    Friend WithEvents LblExp1 As System.Windows.Forms.Label
    Friend WithEvents LinkEdit1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LblInp21_3 As System.Windows.Forms.Label
    Friend WithEvents LblInp21_4 As System.Windows.Forms.Label
    Friend WithEvents LblInp21_2 As System.Windows.Forms.Label
    Friend WithEvents LblInp21_1 As System.Windows.Forms.Label
    Friend WithEvents LblInp21_0 As System.Windows.Forms.Label
    Friend WithEvents LblInp11_4 As System.Windows.Forms.Label
    Friend WithEvents LblInp11_3 As System.Windows.Forms.Label
    Friend WithEvents LblInp11_2 As System.Windows.Forms.Label
    Friend WithEvents LblInp11_1 As System.Windows.Forms.Label
    Friend WithEvents LblInp11_0 As System.Windows.Forms.Label
    Friend WithEvents PicLoad1 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelLoad2 As System.Windows.Forms.Panel
    Friend WithEvents LblBoth2 As System.Windows.Forms.Label
    Friend WithEvents LblName2 As System.Windows.Forms.Label
    Friend WithEvents LblExp2 As System.Windows.Forms.Label
    Friend WithEvents LinkEdit2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LblInp22_3 As System.Windows.Forms.Label
    Friend WithEvents LblInp22_4 As System.Windows.Forms.Label
    Friend WithEvents LblInp22_2 As System.Windows.Forms.Label
    Friend WithEvents LblInp22_1 As System.Windows.Forms.Label
    Friend WithEvents LblInp22_0 As System.Windows.Forms.Label
    Friend WithEvents LblInp12_4 As System.Windows.Forms.Label
    Friend WithEvents LblInp12_3 As System.Windows.Forms.Label
    Friend WithEvents LblInp12_2 As System.Windows.Forms.Label
    Friend WithEvents LblInp12_1 As System.Windows.Forms.Label
    Friend WithEvents LblInp12_0 As System.Windows.Forms.Label
    Friend WithEvents PicLoad2 As System.Windows.Forms.PictureBox
    Friend WithEvents LblLoad0 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order here carries no meaning. The delete link's index is only in its name.
    ''' </summary>
    Friend WithEvents LinkDelete0 As System.Windows.Forms.LinkLabel
    Friend WithEvents LblLoad1 As System.Windows.Forms.Label
    Friend WithEvents LblLoad2 As System.Windows.Forms.Label
    Friend WithEvents LinkDelete2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkDelete1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls on a TabPage keep their values while another page is selected, so inputs on hidden
    ''' tabs still count.
    ''' </summary>
    Friend WithEvents TabInp As System.Windows.Forms.TabControl
    Friend WithEvents TabPageInp1 As System.Windows.Forms.TabPage
    Friend WithEvents CboMemb As System.Windows.Forms.ComboBox
    Friend WithEvents LblSection As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is always a string and is empty when untouched. Parsing it to a number must
    ''' handle empty and non-numeric text.
    ''' </summary>
    Friend WithEvents TxtDatf33 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf32 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf31 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf30 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CboShape As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtDatf12 As System.Windows.Forms.TextBox
    Friend WithEvents LabelL As System.Windows.Forms.Label
    Friend WithEvents TxtDatf10 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelLb As System.Windows.Forms.Label
    Friend WithEvents TxtDatf11 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LabelTheta As System.Windows.Forms.Label
    Friend WithEvents LabelM As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TxtDatf15 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf14 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf13 As System.Windows.Forms.TextBox
    Friend WithEvents LabelN As System.Windows.Forms.Label
    Friend WithEvents LabelQ As System.Windows.Forms.Label
    Friend WithEvents ChkStress As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TabPageInp2 As System.Windows.Forms.TabPage
    Friend WithEvents ChkJiju As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents LblSvf14 As System.Windows.Forms.Label
    Friend WithEvents TxtSvf14 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSvf13 As System.Windows.Forms.TextBox
    Friend WithEvents LblSvf13 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TxtSvf11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Only one RadioButton per parent container can be checked, so the parent set in
    ''' InitializeComponent decides which of these sets are mutually exclusive.
    ''' </summary>
    Friend WithEvents RadHifuku2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadHifuku1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadHifuku0 As System.Windows.Forms.RadioButton
    Friend WithEvents LblSvf11 As System.Windows.Forms.Label
    Friend WithEvents TabPageInp3 As System.Windows.Forms.TabPage
    Friend WithEvents TxtStad As System.Windows.Forms.TextBox
    Friend WithEvents LabelStad As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TxtFc As System.Windows.Forms.TextBox
    Friend WithEvents LabelFc As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TxtDatf18 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf17 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDatf16 As System.Windows.Forms.TextBox
    Friend WithEvents LabelB As System.Windows.Forms.Label
    Friend WithEvents ChkDouble As System.Windows.Forms.CheckBox
    Friend WithEvents LabelHogo19 As System.Windows.Forms.Label
    Friend WithEvents TxtSvf15 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents CboBoltMat As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents CboSteelMat As System.Windows.Forms.ComboBox
    Friend WithEvents TabPageInp5 As System.Windows.Forms.TabPage
    Friend WithEvents LabelHogo15 As System.Windows.Forms.Label
    Friend WithEvents TxtHogo6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelHogo14 As System.Windows.Forms.Label
    Friend WithEvents CboHogo4 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelHogo13 As System.Windows.Forms.Label
    Friend WithEvents LabelHogo12 As System.Windows.Forms.Label
    Friend WithEvents TxtHogo5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelHogo11 As System.Windows.Forms.Label
    Friend WithEvents CboHogo2 As System.Windows.Forms.ComboBox
    Friend WithEvents CboHogo1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelHogo3 As System.Windows.Forms.Label
    Friend WithEvents ChkHogo1 As System.Windows.Forms.CheckBox
    Friend WithEvents TxtTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents CboBolt As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite the Txt prefix this is a NumericUpDown. Its Value is a Decimal kept between Minimum
    ''' and Maximum, not a string.
    ''' </summary>
    Friend WithEvents TxtDati30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadType2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadType1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadType0 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadLoad1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadLoad0 As System.Windows.Forms.RadioButton
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ChkMasatsu As System.Windows.Forms.CheckBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents LblResf8 As System.Windows.Forms.Label
    Friend WithEvents LblResf7 As System.Windows.Forms.Label
    Friend WithEvents LblResf9 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents LblResf10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents LblResf11 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents LblResf13 As System.Windows.Forms.Label
    Friend WithEvents LblResf12 As System.Windows.Forms.Label
    Friend WithEvents LblResf14 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents LblResf15 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents LblResf16 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents LblResf17 As System.Windows.Forms.Label
    Friend WithEvents LblResf19 As System.Windows.Forms.Label
    Friend WithEvents LblResf18 As System.Windows.Forms.Label
    Friend WithEvents ChkZakutsu2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkZakutsu1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RadM1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadM0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelM0 As System.Windows.Forms.Label
    ''' <summary>
    ''' ImageList images are addressed by index or key, so reordering the list changes what an index
    ''' selects.
    ''' </summary>
    Friend WithEvents ImgHifuku As System.Windows.Forms.ImageList
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents LabelT As System.Windows.Forms.Label
    Friend WithEvents LabelTD As System.Windows.Forms.Label
    Friend WithEvents LabelHogo16 As System.Windows.Forms.Label
    Friend WithEvents ChkHogo2 As System.Windows.Forms.CheckBox
    Friend WithEvents CboHogo3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelHogo10 As System.Windows.Forms.Label
    Friend WithEvents LabelHogo9 As System.Windows.Forms.Label
    Friend WithEvents LabelHogo8 As System.Windows.Forms.Label
    Friend WithEvents LabelHogo7 As System.Windows.Forms.Label
    Friend WithEvents LabelHogo6 As System.Windows.Forms.Label
    Friend WithEvents TxtHogo4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtHogo3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtHogo2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtHogo1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelHogo5 As System.Windows.Forms.Label
    Friend WithEvents LabelHogo17 As System.Windows.Forms.Label
    Friend WithEvents LabelHogo18 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' Disabling or hiding a panel also disables or hides every control on it.
    ''' </summary>
    Friend WithEvents PanelGosei As System.Windows.Forms.Panel
    Friend WithEvents ChkGosei As System.Windows.Forms.CheckBox
    Friend WithEvents PanelHogo As System.Windows.Forms.Panel
    Friend WithEvents PicGosei As System.Windows.Forms.PictureBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents LblResf20 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents ChkStad As System.Windows.Forms.CheckBox
    Friend WithEvents ChkGusset As System.Windows.Forms.CheckBox
    Friend WithEvents LabelHogo20 As System.Windows.Forms.Label
    Friend WithEvents TxtHogo7 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents LblResf21 As System.Windows.Forms.Label
    Friend WithEvents BtnHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents MnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuHelpFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuAbout As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
