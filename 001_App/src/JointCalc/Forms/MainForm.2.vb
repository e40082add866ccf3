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
