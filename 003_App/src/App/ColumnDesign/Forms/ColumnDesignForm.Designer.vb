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
