' Declares the main form's controls, its fixed texts and its working state, all as fields with no
' executable code. Each control is a separate Friend WithEvents field, so handlers can attach to
' it with Handles clauses. The private arrays below can hold the same control types for access by
' index. The constants give title texts, a label count, member-choice texts and the XML root
' element name. The variables hold a OneData array, path and file-name strings, and integer flags.
' The Drawing2D import lets its types be named without qualification.
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' txtDatf20 to txtDatf24 and txtDatf10 to txtDatf12 share their TextBox type with the one- and
    ''' two-dimensional txtDatf arrays below. A field and an array element refer to the same control
    ''' only once the array has been filled with these references.
    ''' </summary>
    Friend WithEvents txtDatf24 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSize1 As System.Windows.Forms.Label
    Friend WithEvents cboShape1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelShape1 As System.Windows.Forms.Label
    Friend WithEvents cboMem0 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelMM0 As System.Windows.Forms.Label
    Friend WithEvents LabelX03 As System.Windows.Forms.Label
    Friend WithEvents LabelX02 As System.Windows.Forms.Label
    Friend WithEvents LabelX01 As System.Windows.Forms.Label
    Friend WithEvents txtDatf23 As System.Windows.Forms.TextBox
    Friend WithEvents txtDatf22 As System.Windows.Forms.TextBox
    Friend WithEvents txtDatf21 As System.Windows.Forms.TextBox
    Friend WithEvents txtDatf20 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSize0 As System.Windows.Forms.Label
    Friend WithEvents cboShape0 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelShape0 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtDatf10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelLj2 As System.Windows.Forms.Label
    Friend WithEvents txtDatf12 As System.Windows.Forms.TextBox
    Friend WithEvents LabelL As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDatf11 As System.Windows.Forms.TextBox
    Friend WithEvents LabelLj1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Being WithEvents, reassigning one of these radio button fields detaches handlers from the
    ''' old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents radShape2 As System.Windows.Forms.RadioButton
    Friend WithEvents radShape1 As System.Windows.Forms.RadioButton
    Friend WithEvents radShape0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelSteelMat1 As System.Windows.Forms.Label
    Friend WithEvents cboSteelMat1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSteelMat0 As System.Windows.Forms.Label
    Friend WithEvents cboSteelMat0 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents radSize2 As System.Windows.Forms.RadioButton
    Friend WithEvents radSize1 As System.Windows.Forms.RadioButton
    Friend WithEvents radSize0 As System.Windows.Forms.RadioButton
    Friend WithEvents chkSnow As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LabelMcr As System.Windows.Forms.Label
    Friend WithEvents LabelFb As System.Windows.Forms.Label
    Friend WithEvents LabelQSR As System.Windows.Forms.Label
    Friend WithEvents lblResf24 As System.Windows.Forms.Label
    Friend WithEvents lblResf23 As System.Windows.Forms.Label
    Friend WithEvents lblResf22 As System.Windows.Forms.Label
    Friend WithEvents lblResf18 As System.Windows.Forms.Label
    Friend WithEvents lblResf16 As System.Windows.Forms.Label
    Friend WithEvents lblResf19 As System.Windows.Forms.Label
    Friend WithEvents lblResf17 As System.Windows.Forms.Label
    Friend WithEvents lblResf15 As System.Windows.Forms.Label
    Friend WithEvents lblResf14 As System.Windows.Forms.Label
    Friend WithEvents lblResf13 As System.Windows.Forms.Label
    Friend WithEvents lblResf10 As System.Windows.Forms.Label
    Friend WithEvents lblResf12 As System.Windows.Forms.Label
    Friend WithEvents lblResf6 As System.Windows.Forms.Label
    Friend WithEvents lblResf8 As System.Windows.Forms.Label
    Friend WithEvents lblResf11 As System.Windows.Forms.Label
    Friend WithEvents lblResf9 As System.Windows.Forms.Label
    Friend WithEvents lblResf7 As System.Windows.Forms.Label
    Friend WithEvents lblResf5 As System.Windows.Forms.Label
    Friend WithEvents lblResf3 As System.Windows.Forms.Label
    Friend WithEvents LabelQLR As System.Windows.Forms.Label
    Friend WithEvents LabelMSR1 As System.Windows.Forms.Label
    Friend WithEvents LabelMLR As System.Windows.Forms.Label
    Friend WithEvents LabelKentei As System.Windows.Forms.Label
    Friend WithEvents LabelPos3 As System.Windows.Forms.Label
    Friend WithEvents LabelPos2 As System.Windows.Forms.Label
    Friend WithEvents LabelPos1 As System.Windows.Forms.Label
    Friend WithEvents lblResf4 As System.Windows.Forms.Label
    Friend WithEvents lblResf2 As System.Windows.Forms.Label
    Friend WithEvents lblResf1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Result labels run from lblResf0 to lblResf27, twenty-eight in all, and the highest suffix
    ''' equals A_LBL_RESF.
    ''' </summary>
    Friend WithEvents lblResf0 As System.Windows.Forms.Label
    Friend WithEvents LabelPos4 As System.Windows.Forms.Label
    Friend WithEvents LabelPos5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblResf27 As System.Windows.Forms.Label
    Friend WithEvents lblResf26 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LabelGosei As System.Windows.Forms.Label
    Friend WithEvents LabelLoad1 As System.Windows.Forms.Label
    Friend WithEvents lblResf20 As System.Windows.Forms.Label
    Friend WithEvents LabelLoad2 As System.Windows.Forms.Label
    Friend WithEvents lblResf21 As System.Windows.Forms.Label
    Friend WithEvents LabelX As System.Windows.Forms.Label
    Friend WithEvents lblResf25 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LabelBolt As System.Windows.Forms.Label
    Friend WithEvents cboBoltNum As System.Windows.Forms.ComboBox
    Friend WithEvents chkJoint As System.Windows.Forms.CheckBox
    Friend WithEvents LabelBoltNum As System.Windows.Forms.Label
    Friend WithEvents cboBolt As System.Windows.Forms.ComboBox
    Friend WithEvents chkScallop As System.Windows.Forms.CheckBox
    Friend WithEvents LabelSvf12 As System.Windows.Forms.Label
    Friend WithEvents txtSvf12 As System.Windows.Forms.TextBox
    Friend WithEvents chkWeb As System.Windows.Forms.CheckBox
    Friend WithEvents txtSvf13 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSvf13 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LabelComment As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LabelSvf16 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LabelNE As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LabelNL As System.Windows.Forms.Label
    Friend WithEvents txtSvf14 As System.Windows.Forms.TextBox
    Friend WithEvents txtSvf15 As System.Windows.Forms.TextBox
    Friend WithEvents txtSvf16 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its name, this is declared as a ToolStripSeparator, so it draws a divider line in
    ''' its strip rather than acting as a menu entry; ToolStripMenuItem2 is the same.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem

#Region "定数"
    Private Const TITLE_NEW As String = "新しいデータ"
    Private Const TITLE_NONE As String = "無題"
    ''' <summary>
    ''' Used as a Visual Basic upper bound, 27 gives an array of 28 elements, indices 0 to 27, one
    ''' for each lblResf field declared above.
    ''' </summary>
    Private Const A_LBL_RESF As Integer = 27

    ''' <summary>
    ''' These three Const strings cannot change at run time, so any text comparison against them
    ''' depends on exactly these characters.
    ''' </summary>
    Private Const MEMB_AUTO As String = "自動設定"
    Private Const MEMB_INPUT As String = "直接入力による"
    Private Const MEMB_SELECT As String = "指定なし"

    'ルートノード
    Private Const XML_ROOT As String = "大梁の設計"

#End Region

#Region "変数"
    ''' <summary>
    ''' Integer fields start at zero, so Counter, CurData, CurMode and DataChanged all read 0 until
    ''' something assigns them.
    ''' </summary>
    Private Counter As Integer
    Private CurData As Integer
    Private CurMode As Integer

    ''' <summary>
    ''' Declared without bounds, Data is Nothing until ReDim or an assignment gives it elements, and
    ''' indexing it before then throws NullReferenceException.
    ''' </summary>
    Private Data() As OneData

    ''' <summary>
    ''' Both strings start as Nothing rather than empty, so a check with String.IsNullOrEmpty covers
    ''' the unset and the blank state alike.
    ''' </summary>
    Private CurPath As String, CurName As String
    ''' <summary>
    ''' This flag is an Integer rather than a Boolean, so it can hold more than two states; it reads
    ''' 0 at start.
    ''' </summary>
    Private DataChanged As Integer
    ''' <summary>
    ''' Like CurPath, this starts as Nothing until assigned.
    ''' </summary>
    Private RecentFile As String

    ''' <summary>
    ''' If it is dimensioned with A_LBL_RESF as its upper bound, it holds 28 slots. Each slot is
    ''' Nothing until filled with one of the lblResf labels.
    ''' </summary>
    Private lblResf() As Label
    Private txtDatf1() As TextBox
    ''' <summary>
    ''' Two-dimensional, so each element needs a pair of indexes; it has no bounds until ReDim sets
    ''' both dimensions.
    ''' </summary>
    Private txtDatf2(,) As TextBox
    ''' <summary>
    ''' cboShape0 and cboShape1 are the shape combo boxes declared above; this array starts as
    ''' Nothing like the others here.
    ''' </summary>
    Private cboShape() As ComboBox
    ''' <summary>
    ''' cboMem0 is the only member combo box field declared above.
    ''' </summary>
    Private cboMemb() As ComboBox
    ''' <summary>
    ''' Public, unlike the neighbouring arrays, so code outside this form can read it or replace it
    ''' outright. Replacing it changes what every reader of this field sees.
    ''' </summary>
    Public m_dsp() As String
    ''' <summary>
    ''' Public like m_dsp, and an integer array that is Nothing until sized.
    ''' </summary>
    Public dsp_flag() As Integer
    ''' <summary>
    ''' Private, unlike dsp_flag, so only code inside frmMain can reach it.
    ''' </summary>
    Private pr_flag() As Integer

#End Region

End Class
