' Holds fixed lookup tables for steel member design: grade names with two yield-strength arrays,
' bolt sizes with diameters, and bolt grade names. It also holds fixed-size module arrays that
' other code fills and reads at run time, and index maps between two orderings of 14 section
' entries. Arrays that share an index must keep the same length and order.
Namespace App.Steel.Tables
Public Module SteelData
    Public Const BeamDesignTitle As String = "小梁の設計"
    Public Const DefaultGradeIndex As Integer = 2
    Public Const DefaultSectionIndex As Integer = 1
    Public Const SecondaryGradeIndex As Integer = 2
    Public Const MaxSpanLength As Integer = 20
    Public Const MaxWebWidth As Integer = 16
    Public Const MaxFlangeWidth As Integer = 20
    Public Const FlangeThicknessIndex As Integer = 4
    Public Const DefaultBoltGradeIndex As Integer = 15
    Public Const BoltDiameterIndex As Integer = 9
    Public Const MaxLoadCaseCount As Integer = 38
    Public Const DefaultRowCount As Integer = 4
    Public Const MaxNodeCount As Integer = 39

    ''' <summary>
    ''' SteelGrades, YieldStrengthsThin and YieldStrengthsThick are parallel. For example, index 2
    ''' gives "SM490" with 325 and 295. No value in the second strength array is higher than its
    ''' partner in the first.
    ''' </summary>
    Public SteelGrades As String() = New String() _
    {"SS400", "SN400", "SM490", "SN490", "SM520", "SA440", "BCP235", "BCP325", "BCR295"}
    Public YieldStrengthsThin As Double() = New Double() _
    {235, 235, 325, 325, 355, 440, 235, 325, 295}


    Public YieldStrengthsThick As Double() = New Double() _
    {215, 215, 295, 295, 335, 440, 235, 325, 295}


    Public ThresholdValues As Double() = New Double() _
    {70, 120, 150, 160, 800, 1000, 1100}

    Public BoltSizes As String() = New String() _
    {"M12", "M16", "M20", "M22", "M24"}

    ''' <summary>
    ''' Parallel to BoltSizes, so index 1 pairs "M16" with 16.
    ''' </summary>
    Public BoltDiameters As Double() = New Double() _
    {12, 16, 20, 22, 24}

    Public BoltGrades As String() = New String() _
    {"F8T", "F10T", "F11T"}

    ''' <summary>
    ''' A VB array's bound is its upper index, so this one holds 21 values, 0 to 20. LookupIndices
    ''' likewise holds MaxLoadCaseCount + 1 = 39 values.
    ''' </summary>
    Public SectionProperties(20) As Double
    Public LoadFactors(2, 4) As Double
    Public CapacityTable(15) As Double
    Public StressTable(39) As Double

    Public Selections(9) As Integer
    Public GradeRanks(2) As Integer
    Public LookupIndices(MaxLoadCaseCount) As Integer
    Public BoltDiameterRanks(4) As Integer


    Public FastenerNames(2) As String
    Public SelectedGrade As String
    ''' <summary>
    ''' Starts at -1, which is not a valid index into any of these arrays.
    ''' </summary>
    Public CurrentIndex As Integer = -1
    Public PatternTable(21, 5) As Integer

    Public ColumnLabels(10) As String
    Public RowLabels(10) As String

    Public SectionIndices(20) As Integer

    ''' <summary>
    ''' SectionMap and ReverseSectionMap are inverse permutations of 0 to 13. For example,
    ''' SectionMap(6) = 12 and ReverseSectionMap(12) = 6, so reordering must change both together.
    ''' </summary>
    Public SectionMap As Integer() = New Integer() _
    {0, 1, 2, 3, 4, 5, 12, 6, 7, 13, 8, 9, 10, 11}
    Public ReverseSectionMap As Integer() = New Integer() _
    {0, 1, 2, 3, 4, 5, 7, 8, 10, 11, 12, 13, 6, 9}
    ''' <summary>
    ''' The upper bounds come from AppConstants, so changing those constants resizes these tables.
    ''' </summary>
    Public WidthValueTable(Global.Configuration.AppConstants.WidthStep8, 4) As Double
    Public ReferenceIndexTable(Global.Configuration.AppConstants.MinWidth, 10) As Integer
    Public ZoneTable(6, 2) As Integer
    ''' <summary>
    ''' Has 14 entries, like SectionMap. Positions 3, 8, 9 and 10 hold -1.
    ''' </summary>
    Public TypeMap As Integer() = New Integer() _
    {0, 1, 2, -1, 3, 4, 3, 4, -1, -1, -1, 6, 5, 5}

    ''' <summary>
    ''' Private to the module. The two orders match except at positions 9 to 11, which hold 14, 15,
    ''' 0 in this one and 13, 14, 15 in IndexOrder2.
    ''' </summary>
    Dim IndexOrder1 As Integer() = New Integer() _
    {0, 1, 2, 3, 4, 5, 8, 9, 12, 14, 15, 0, 6, 10}
    Dim IndexOrder2 As Integer() = New Integer() _
    {0, 1, 2, 3, 4, 5, 8, 9, 12, 13, 14, 15, 6, 10}

#Region "定数宣言"
    '**************************************************
    '定数宣言(小梁)
    Private Const LoadTag As String = "Load" 'レコード名
    Private Const LoadNameTag As String = "LoadName"
    Private Const ParameterTag As String = "Parameter" 'フィールド名
    Private Const ValueTag As String = "Val"
    Private Const ItemNameTag As String = "Name"
    '**************************************************
#End Region

End Module
End Namespace
