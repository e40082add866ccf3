' A Windows Forms window for the column design tool, built on InitializeComponent's controls,
' whose constructor connects menu items, buttons, combo boxes, check boxes, a link label and
' PrintDocument1 to handler methods. State shared across those handlers lives in fields: a
' position and count, an array of DesignRecord entries, file name, path and mode, and a print
' style, alongside fixed arrays of result labels and input text boxes.
Namespace App.ColumnDesign.Forms
Public Class ColumnDesignForm

    Private idat As Integer
    Private iMax As Integer = 1
    Private iChanged As Integer
    ''' <summary>
    ''' Declared without bounds, so this stays Nothing until the array is sized.
    ''' </summary>
    Private selDat() As DesignRecord
    Private sFileName As String
    Private sFilePath As String
    Private iFileMode As Integer
    Private sPrnStyle As String

    Private Const str_New_Data = "新しいデータ"
    Private Const str_MuDai_Data = "無題"
    Private Const i_LblResf_Max = 22
    Private Const MENU_ITEM_AUTO As String = "自動設定"
    Private Const MENU_ITEM_DIRECT As String = "直接入力による"
    Private Const MENU_ITEM_NONE As String = "指定なし"
    Private Const TOOL_NAME As String = "柱の設計"

    ''' <summary>
    ''' VB bounds are upper indices, so this holds 23 labels (0 to 22), one per LblResf0 to
    ''' LblResf22. LabelTexts and LabelFlags use the same bound.
    ''' </summary>
    Private lblResf(i_LblResf_Max) As Label
    ''' <summary>
    ''' Bounds are upper indices, so this holds 19 boxes and txtDati holds 4.
    ''' </summary>
    Private txtDatf(18) As TextBox
    Private txtDati(3) As TextBox
    ''' <summary>ラベルに入れる文字列</summary>
    Public LabelTexts(i_LblResf_Max) As String

    ''' <summary>
    ''' Parallel to LabelTexts, so one index selects a label's text and its flag.
    ''' </summary>
    Public LabelFlags(i_LblResf_Max) As Integer

    Private iOrder() As Integer

    ''' <summary>
    ''' InitializeComponent must run before the AddHandler calls, because they read controls it
    ''' creates and would fail on Nothing otherwise.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        AddHandler Load, AddressOf ColumnDesignForm_Load
        AddHandler FormClosing, AddressOf ColumnDesignForm_FormClosing
        AddHandler MnuOpen.Click, AddressOf MnuOpen_Click
        AddHandler MnuName.Click, AddressOf MnuName_Click
        AddHandler MnuSave.Click, AddressOf MnuSave_Click
        AddHandler MnuExit.Click, AddressOf MnuExit_Click
        AddHandler MnuBeforeData.Click, AddressOf MnuBeforeData_Click
        AddHandler MnuNextData.Click, AddressOf MnuNextData_Click
        AddHandler MnuDeleteData.Click, AddressOf MnuDeleteData_Click
        AddHandler MnuSortData.Click, AddressOf MnuSortData_Click
        AddHandler MnuCalc.Click, AddressOf MnuCalc_Click
        AddHandler BtnOpen.Click, AddressOf BtnOpen_Click
        AddHandler BtnSave.Click, AddressOf BtnSave_Click
        AddHandler BtnPrint.Click, AddressOf BtnPrint_Click
        AddHandler BtnPreview.Click, AddressOf BtnPreview_Click
        AddHandler CboTitle.SelectedIndexChanged, AddressOf CboTitle_SelectedIndexChanged
        AddHandler BtnBefore.Click, AddressOf BtnBefore_Click
        AddHandler BtnNext.Click, AddressOf BtnNext_Click
        AddHandler BtnCalc.Click, AddressOf BtnCalc_Click
        AddHandler MnuPrnStyle.Click, AddressOf MnuPrnStyle_Click
        AddHandler MnuPrint.Click, AddressOf MnuPrint_Click
        AddHandler PrintDocument1.PrintPage, AddressOf PrintDocument1_PrintPage
        ' PrintDocument raises BeginPrint once before the PrintPage calls for a print job.
        AddHandler PrintDocument1.BeginPrint, AddressOf PrintDocument1_BeginPrint
        AddHandler MnuPreview.Click, AddressOf MnuPreview_Click
        ' MnuPrint and MnuPrintData share one handler and act alike.
        AddHandler MnuPrintData.Click, AddressOf MnuPrint_Click
        AddHandler CboShape.SelectedIndexChanged, AddressOf CboShape_SelectedIndexChanged
        AddHandler ChkCon.CheckedChanged, AddressOf ChkCon_CheckedChanged
        ' Both check boxes share one handler, so it runs when either one changes.
        AddHandler ChkReikan.CheckedChanged, AddressOf ChkCon_CheckedChanged
        AddHandler LinkShowGraph.LinkClicked, AddressOf LinkShowGraph_LinkClicked
        AddHandler BtnHelp.Click, AddressOf BtnHelp_Click
        AddHandler MnuHelpFile.Click, AddressOf MnuHelpFile_Click
        AddHandler MnuAbout.Click, AddressOf MnuAbout_Click
    End Sub

    ''' <summary>
    ''' A Structure copies by value, but its array fields are references, so a copy still shares
    ''' those arrays.
    ''' </summary>
    Private Structure DesignRecord
        Public Name As String
        Public Values() As Double
        Public Moments() As Double
        Public Counts() As Integer
        Public Codes() As Integer
        Public Stresses() As Double
        Public Ratios() As Double
        Public Kind As Integer
    End Structure

End Class
End Namespace
