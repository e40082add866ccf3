' Defines the string tags used as record and field names for member result records, plus a
' two-space indent, a comma separator and one shared, writable start index. Most tags are private,
' so only RecordTag, NameTag and StartIndex can be used outside the module.
Namespace App.Data.Tokens
Public Module TokenNames
#Region "定数宣言"

    '**************************************************
    '定数宣言(レコード宣言・アイテム項目宣言)
    Public Const RecordTag As String = "Record" 'レコード名
    ''' <summary>
    ''' NameTag and the private MemberNameTag have the same text, "Name", so matching on the text
    ''' alone cannot tell the two fields apart.
    ''' </summary>
    Public Const NameTag As String = "Name"
    Private Const Indent As String = "  "

    Private Const MemberTag As String = "Member" 'レコード名
    Private Const ResultTag As String = "Result"

    Private Const MemberNameTag As String = "Name"
    Private Const LengthTag As String = "Length"
    Private Const AxialStartTag As String = "iN"
    Private Const MomentYStartTag As String = "iMy"
    Private Const MomentYEndTag As String = "jMy"
    Private Const MomentYCenterTag As String = "cMy"

    Private Const MomentZStartTag As String = "iMz"
    Private Const MomentZEndTag As String = "jMz"
    Private Const MomentZCenterTag As String = "cMz"
    Private Const ShearYStartTag As String = "iQy"

    Private Const ShearYEndTag As String = "jQy"
    Private Const ShearZStartTag As String = "iQz"
    Private Const ShearZEndTag As String = "jQz"
    Private Const StartNodeTag As String = "iNode"

    Private Const EndNodeTag As String = "jNode"
    ''' <summary>
    ''' Comma used to split or join field values.
    ''' </summary>
    Private Const Separator As String = ","
    '**************************************************

#End Region
#Region "変数宣言"

    '**************************************************
    '変数宣言
    Public StartIndex As Integer = 1
    '**************************************************

#End Region

End Module
End Namespace
