' Holds the program's shared settings in one module: key paths and names, unit and font strings,
' size steps, and a set of public fields that act as global state for drawing, printing and
' selection. The constants are fixed at compile time. The plain fields can be read and written
' from anywhere in the project, with no locking and no order between writers. Fields without an
' initializer start at the type default, 0 for numbers and Nothing for strings, until some caller
' assigns them.
Option Strict Off
Option Explicit On

Namespace Configuration
Public Module AppConstants
    ''' <summary>
    ''' The three tool key paths share one prefix and differ only in the last segment, while the bar
    ''' path sits under a separate root.
    ''' </summary>
    Public Const StartupKeyPath As String = "Software\Structure\FreeStructure7\Tools\Startup"
    Public Const PrinterKeyPath As String = "Software\Structure\FreeStructure7\Tools\Printer"
    Public Const RecentFilesKeyPath As String = "Software\Structure\FreeStructure7\Tools\RecentFiles"
    Public Const HiBarKeyPath As String = "Software\Structure\RCS8\HiBar"
    Public Const BarMatName As String = "BarMat"
    Public Const BarDefName As String = "BarDef"
    Public Const CmqViewName As String = "CmqView"
    Public Const TableFileName As String = "RCS8.tbl"
    Public Const ChartName As String = "RC-S-Chart"
    Public ActiveFolder As String
    Public Const ReferenceWidth As Integer = 810
    Public Const ReferenceHeight As Integer = 15
    ''' <summary>
    ''' Bounds are upper indices, so this is 16 rows by 2 columns (0 to 15 and 0 to 1), all zero
    ''' until filled.
    ''' </summary>
    Public SizeTable(15, 1) As Integer
    Public Const DefaultColumnCount As Integer = 4
    Public Const DefaultRowCount As Integer = 5
    Public Const ListLimit As Integer = 6

    ''' <summary>
    ''' The width steps rise from 74 to 222 and all stay above MinWidth. Because they are fields and
    ''' not constants, they can be changed at run time.
    ''' </summary>
    Public WidthStep1 As Integer = 74
    Public WidthStep2 As Integer = 85
    Public WidthStep3 As Integer = 106
    Public WidthStep4 As Integer = 124
    Public WidthStep5 As Integer = 145
    Public WidthStep6 As Integer = 161
    Public WidthStep7 As Integer = 182
    Public WidthStep8 As Integer = 222
    Public MinWidth As Integer = 60

    Public PenCount As Integer
    Public LineCount As Integer
    Public ItemIndex As Integer
    Public SelectedRow As Integer
    ''' <summary>
    ''' StartIndex and EndIndex begin at 1, unlike the other counters, which begin at 0.
    ''' </summary>
    Public StartIndex As Integer = 1
    Public EndIndex As Integer = 1
    Public ShapeType As Integer
    Public ShapeCount As Integer
    Public ViewMode As Integer
    Public ScaleX As Single
    Public ScaleY As Single
    Public LastFilePath As String
    Public SelectedColumn As Integer
    Public SelectedTab As Integer
    Public LastProjectName As String

    Public OffsetX As Single
    Public OffsetY As Single
    Public MarginLeft As Single
    Public MarginTop As Single
    Public MarginRight As Single
    Public MarginBottom As Single
    Public LineWidth As Single
    Public DrawScale As Single
    Public TextHeight As Single
    Public TextWidth As Single
    Public DigitCount As Integer
    Public DecimalPlaces As Integer
    Public UnitIndex As Integer
    Public DefaultSpacing As Single
    Public FontSize As Integer
    Public ColorIndex As Integer
    Public PenIndex As Integer
    Public BrushIndex As Integer
    Public DefaultScaleFactor As Double = 1
    Public DefaultRatio As Double = 1
    Public PreviewPages As Integer
    Public RowHeight As Integer
    Public ColumnWidth As Integer
    Public TableRow As Integer
    Public TableColumn As Integer

    '印刷用変数の定義
    Public Const InchesPer100Millimeters As Double = 3.937
    Public Const MinchoFontName As String = "ＭＳ 明朝"
    Public Const GothicFontName As String = "ＭＳ ゴシック"
    Public Const LegendFontSize As Integer = 15
    Public DefaultLineScale As Single = 1

    Public PreviewWidth As Integer = 212
    Public PreviewHeight As Integer = 212
    Public PreviewDepth As Integer = 212

    Public Const MeterUnit As String = "m"
    Public Const MillimeterUnit As String = "mm"
    Public Const SquareMillimeterUnit As String = "mm2"
    Public Const KiloNewtonUnit As String = "kN"
    Public Const KiloNewtonMeterUnit As String = "kN･m"
    Public Const StressUnit As String = "N/mm2"
    Public Const LineLoadUnit As String = "kN/m"
    Public Const PressureUnit As String = "kN/m2"
    Public Const UnitWeightUnit As String = "kN/m3"
    Public UnitMode As Integer

    Public Const HelpFileName As String = "FST7_TOOL.chm"
    Public Const DefaultFontName As String = "Tahoma"

End Module
End Namespace
