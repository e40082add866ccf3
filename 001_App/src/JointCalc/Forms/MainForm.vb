Namespace JointCalc.Forms
Partial Public Class MainForm

    ' user-defined structure
    Private Structure CalcData
        ''' <summary>
        ''' CalcData is a value type. Copying an element of MyDta copies Title and Count, but the
        ''' arrays stay shared, so changing a copy's array also changes the stored case.
        ''' </summary>
        Dim Title As String
        ''' <summary>
        ''' Structure fields cannot declare array bounds, so each array here is Nothing until it is
        ''' ReDim'd for each case.
        ''' </summary>
        Dim Loads() As Double
        Dim Stresses(,) As Double
        Dim Deflections() As Double
        Dim Sizes() As Integer
        Dim Counts() As Integer
        Dim Positions() As Integer
        Dim Flags() As Integer
        Dim Labels() As String
        Dim Factors() As Double
        Dim Count As Integer
    End Structure

    ' global constant
    Private Const DefaultTitle As String = "無題" ' Default Title
    Private Const DefImgW As Integer = 21         ' Default Image Width
    Private Const DefImgH As Integer = 13         ' Default Image Height

    Private Const HosoStr As String = "自動設定"
    Private Const TyokusetsuStr As String = "直接入力による"
    Private Const SitteiNashiStr As String = "指定なし"
    Private Const StrSekkei As String = "小梁の設計"

    ' Global variables
    Private iKeisu As Integer           ' number of Data
    Private iNowData As Integer = 1     ' number of Displayed Data
    Private iShape As Integer           ' Shape of beam

    Private iFileFlg As Integer         ' 0: Not saved,    1: saved
    Private myFile As String            ' File name (Full path)
    ''' <summary>
    ''' MyDta is declared without bounds and is Nothing until ReDim, even though iNowData already
    ''' starts at 1.
    ''' </summary>
    Private MyDta() As CalcData         ' User-defined data 
    Private myFileName As String
    Private myPath As String

    ' Global label & picture arrays
    Private pic_load(2) As PictureBox
    ''' <summary>
    ''' These are upper bounds, not counts: 3 rows by 5 columns, the same shape as the LblInp1n_m
    ''' designer labels.
    ''' </summary>
    Private lbl_inp(2, 4) As Label
    Private lbl_res(2, 4) As Label
    Private lbl_param(2) As Label
    Private lbl_type(2) As Label
    ''' <summary>
    ''' Indexes 0 to 21 give 22 slots, one for each LblResf0 to LblResf21 label.
    ''' </summary>
    Private lbl_resf(21) As Label
    Private lk_edit(2) As LinkLabel
    Private txt_hogo(3) As TextBox
    Private Savef(21) As String         ' Save File name
    Private Saved(21) As Integer        ' Save File number
    Private Savej() As Integer
    Private MD(2, 4) As Double
    Private iOpt(9) As Integer
    Private iLoadKind(2) As Integer
    Private sLoadName(2) As String

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
