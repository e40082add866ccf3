' Converts the input file named on the command line into comma-separated text files in the temp
' folder, then records the outcome and the node and member counts in the current user's registry.
' Main picks the reader by extension: ".oryoku" files are read as binary records into Node, Memb
' and MatList and written by PutKantanInfo, and any other file is parsed as XML. The XML path
' writes a unit and load-case header, then for each Node and Member element one data line plus one
' line per load case. Module fields carry state between calls: nLoadCaseCount must be read before
' any element is processed, and LoadBuf is cleared by each Put routine before its Get routine
' fills it.
Option Explicit On
Imports Microsoft.VisualBasic.FileIO
Imports System.Xml
Imports Microsoft.Win32

Module MainMod
    '　自作リスト構造体定義
    Public Structure OneMat
        Dim name As String
        Dim datf() As Double            'datf(7)
    End Structure
    ''' <summary>
    ''' Member record read by FileGet; ConvertKantan ReDims each array to the bounds noted here
    ''' before every read, so these bounds must follow the binary file layout.
    ''' </summary>
    Public Structure OneMemb
        Dim dati1() As Integer          'dati1(9)
        Dim dati2() As Integer          'dati2(5)
        Dim dati3(,) As Integer         'dati3(2,5)
        Dim datf1() As Double           'datf1(11)
        Dim datf2(,) As Double          'datf2(2,13)
        Dim resf(,) As Double           'resf(2,13)
        Dim name As String
    End Structure
    ''' <summary>
    ''' Node record read the same way; PutKantanInfo outputs only dati1(0..1), datf1(0..1) and
    ''' datf2(j,0..2).
    ''' </summary>
    Public Structure OneNode
        Dim dati1() As Integer          'dati1(5)
        Dim dati2() As Integer          'dati2(9)
        Dim datf1() As Double           'datf1(9)
        Dim datf2(,) As Double          'datf2(2,7)
        Dim resf(,) As Double           'resf(2,9)
    End Structure

    ''' <summary>
    ''' Field separator for every output line; PutKantanInfo also writes the literal ",0", so a
    ''' different separator must be changed there too.
    ''' </summary>
    Const SEPARATER As String = ","
    ''' <summary>
    ''' Both files are rewritten, not appended, on each run; the binary path writes only this file,
    ''' while the XML path puts its header and node lines here.
    ''' </summary>
    Const OUT_FILE1 As String = "xmltmp1.txt"       '出力ファイル
    ''' <summary>
    ''' Member lines from the XML path only.
    ''' </summary>
    Const OUT_FILE2 As String = "xmltmp2.txt"       '出力ファイル
    ''' <summary>
    ''' Upper bound of LoadBuf's first index; load-case IDs are accepted only from 1 to
    ''' nLoadCaseCount, so row 0 is never filled.
    ''' </summary>
    Const MAX_LOAD_CASE As Integer = 255            '最大ロードケース数
    ''' <summary>
    ''' Upper bound of LoadBuf's second index, giving 12 slots: nodes use 0 to 5, members 0 to 11.
    ''' </summary>
    Const MAX_LOAD_BUF As Integer = 11              '荷重データ数、Element数
    Const REG_KEY As String = "Software\Structure\FreeStructure7\Import"    'レジストリキー

    ''' <summary>
    ''' Set only by ConvertXml; while it is 0, every LoadCase element is rejected and no load lines
    ''' are written.
    ''' </summary>
    Dim nLoadCaseCount As Integer   'ロードケース数
    ''' <summary>
    ''' On the XML path, a count incremented per Node line; on the binary path, first the highest
    ''' record index read from the file, then a count after ConvertKantan increments it.
    ''' </summary>
    Dim nNode As Integer            '節点数
    Dim nMemb As Integer            '部材数
    Dim Node() As OneNode           '節点情報
    Dim Memb() As OneMemb           '部材情報
    Dim MatList() As OneMat         '材料情報
    ''' <summary>
    ''' Loads for the node or member being written, indexed (load case, component); refilled for
    ''' each element so values never carry over.
    ''' </summary>
    Dim LoadBuf(MAX_LOAD_CASE, MAX_LOAD_BUF) As Single  '荷重格納バッファ,12要素
    ''' <summary>
    ''' Command() supplies the whole argument string as the input path; an empty or missing path
    ''' skips conversion, but the registry is still written.
    ''' </summary>
    Sub Main()
        Dim CmdLine As String       'コマンドライン
        Dim sResult As Integer      '結果
        Dim TmpPath As String       'テンポラリパス
        Dim SubKey As RegistryKey   'サブキー
        Dim ExtName As String       '拡張子

        sResult = 0
        CmdLine = Command()         '起動パラメータ取得
        '入力ファイル指定のチェック
        If CmdLine = "" Then
            MsgBox("起動情報に誤りがあります", MsgBoxStyle.Critical, "致命的エラー")
        ElseIf Not System.IO.File.Exists(CmdLine) Then
            MsgBox(CmdLine + " が見つかりません", MsgBoxStyle.Critical, "致命的エラー")
        Else
            TmpPath = System.IO.Path.GetTempPath()              'テンポラリパス取得
            ' The output file names are joined to this path directly, so it must end in a
            ' backslash.
            If Not (Strings.Right(TmpPath, 1) = "\") Then
                TmpPath = TmpPath + "\"
            End If
            ' Lower-casing lets ".ORYOKU" match too; every other extension, including none, is
            ' treated as XML.
            ExtName = System.IO.Path.GetExtension(CmdLine).ToLower
            If ExtName = ".oryoku" Then
                sResult = ConvertKantan(CmdLine, TmpPath)   '変換処理呼び出し(かんたん断面計算）
            Else
                sResult = ConvertXml(CmdLine, TmpPath)      '変換処理呼び出し（応力計算）
            End If
        End If
        'レジストリに値の保存
        SubKey = Registry.CurrentUser.OpenSubKey(REG_KEY, True)
        ' The registry is written on every path. Result stays 0 when the command line is empty, the
        ' file is missing or not well-formed, and is 1 only after a completed conversion.
        SubKey.SetValue("Result", sResult)      '成否
        SubKey.SetValue("Node", nNode)          '節点数
        SubKey.SetValue("Member", nMemb)        '部材数
        SubKey.Close()
    End Sub
    ''' <summary>
    ''' Returns 0 if the document cannot be loaded, before any output file is created, and 1 once
    ''' both files are written and closed.
    ''' </summary>
    Public Function ConvertXml(InputFile As String, OutputPath As String) As Integer
        Dim LengthUnit As Integer
        Dim ForceUnit As Integer
        Dim nResult As Integer
        Dim InpFiler As IO.StreamWriter         '節点出力ファイル
        Dim MembFiler As IO.StreamWriter        '部材出力ファイル
        Dim XmlDoc As XmlDocument = New XmlDocument
        Dim Elem As XmlElement
        Dim XmlNodeList As XmlNodeList

        nResult = 0
        LengthUnit = 0          'デフォルト長さ単位
        ForceUnit = 1           'デフォルト力の単位（kN)
        '解析情報xmlファイル読み込み
        Try
            XmlDoc.Load(InputFile)
        Catch ex As System.IO.FileNotFoundException
            MsgBox("ファイルが見つかりません", MsgBoxStyle.Critical, "致命的エラー")
            Return (nResult)
        Catch ex As System.Xml.XmlException
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "致命的エラー")
            Return (nResult)
        End Try
        InpFiler = New IO.StreamWriter(OutputPath + OUT_FILE1, False, System.Text.Encoding.Default)
        MembFiler = New IO.StreamWriter(OutputPath + OUT_FILE2, False, System.Text.Encoding.Default)

        'データ抽出（長さ単位）
        XmlNodeList = XmlDoc.GetElementsByTagName("LengthUnit")
        ' GetElementsByTagName searches the whole tree, so only the first matching element counts;
        ' Val reads its leading number and gives 0 for non-numeric text.
        If XmlNodeList.Count > 0 Then
            Elem = XmlNodeList.Item(0)
            LengthUnit = Val(Elem.FirstChild.Value)
        End If
        'データ抽出（力単位）
        XmlNodeList = XmlDoc.GetElementsByTagName("ForceUnit")
        If XmlNodeList.Count > 0 Then
            Elem = XmlNodeList.Item(0)
            ForceUnit = Val(Elem.FirstChild.Value)
        End If
        'データ抽出（ロードセット数）
        XmlNodeList = XmlDoc.GetElementsByTagName("LoadCaseCount")
        If XmlNodeList.Count > 0 Then
            Elem = XmlNodeList.Item(0)
            nLoadCaseCount = Val(Elem.FirstChild.Value)
        End If

        ' Header line, e.g. no unit tags and LoadCaseCount 3 give "0,1,3"; it must precede the
        ' node lines because it shares their file.
        InpFiler.WriteLine(LengthUnit & SEPARATER & ForceUnit & SEPARATER & nLoadCaseCount)

        '更新情報節点
        ' Only direct children of the root element count as nodes or members. nNode and nMemb
        ' count the lines written, and Main stores them in the registry. Comments and text between
        ' them are skipped.
        For Each Elem In XmlDoc.DocumentElement.SelectNodes("*")
            If Elem.Name = "Node" Then              '節点情報
                PutNodeInfo(Elem, InpFiler)         '節点情報の取り出し＆書き込み
                nNode += 1
            ElseIf (Elem.Name = "Member") Then      '部材情報
                PutMembInfo(Elem, MembFiler)        '部材情報の取り出し＆書き込み
                nMemb += 1
            End If
        Next Elem
        InpFiler.Close()
        MembFiler.Close()
        nResult = 1
        Return (nResult)
    End Function

    ''' <summary>
    ''' Writes one 18-field line for the node, then nLoadCaseCount lines of six load values each, in
    ''' case order 1, 2, and so on.
    ''' </summary>
    Private Sub PutNodeInfo(NodeElem As XmlElement, OutFile As IO.StreamWriter)
        Dim NodePos(17) As String       ' (0) ->節点番号、(1)->x座標、(2)->Y座標、(3)->Z座標
        '(4～9) ->支点条件、(10～15)->支点条件の値，(16)->グループ No,(17)->解析対象
        Dim i As Integer, j As Integer
        Dim Ans As Integer
        Dim OutStr As String

        For i = 0 To 17
            'デフォルトは全部０
            NodePos(i) = "0"
        Next i
        ' Clears loads from the previous node or member; components absent from this node's
        ' LoadCase elements must print as 0.
        For i = 0 To MAX_LOAD_CASE
            For j = 0 To MAX_LOAD_BUF
                LoadBuf(i, j) = 0
            Next j
        Next i

        If NodeElem.HasAttribute("Status") Then
            NodePos(17) = NodeElem.GetAttribute("Status")                   '解析対象
        End If
        '荷重情報収集
        For Each ChildElem As XmlElement In NodeElem.SelectNodes("*")
            If ChildElem.Name = "LoadCase" Then
                GetNodeLoad(ChildElem)      '荷重収集
            Else
                ' Child names not in the list leave Ans at -1 and are ignored; a repeated child
                ' overwrites the earlier value.
                Ans = -1
                ' 対象文字列判定
                Select Case ChildElem.Name
                    Case "Number"
                        Ans = 0                 '節点番号
                    Case "PositionX"
                        Ans = 1                 '節点座標（X)
                    Case "PositionY"
                        Ans = 2                 '節点座標（Y)
                    Case "PositionZ"
                        Ans = 3                 '節点座標（Z)
                    Case "BoundX"
                        Ans = 4                 '水平支点条件
                    Case "BoundY"
                        Ans = 5                 '水平支点条件
                    Case "BoundZ"
                        Ans = 6                 '鉛直支点条件
                    Case "BoundRX"
                        Ans = 7                 '水平支点条件
                    Case "BoundRY"
                        Ans = 8                 '水平支点条件
                    Case "BoundRZ"
                        Ans = 9                 '鉛直支点条件
                    Case "Group"
                        Ans = 16                'グループ No
                End Select
                If (Ans <> -1) Then
                    NodePos(Ans) = ChildElem.InnerText
                    '支点条件の時は‘Value'値（部材座標を取る）
                    If ((4 <= Ans) And Ans <= 9) And (NodePos(Ans) = "2") AndAlso ChildElem.HasAttribute("Value") Then
                        NodePos(Ans + 6) = ChildElem.GetAttribute("Value")
                    End If
                End If
            End If
        Next ChildElem

        'データが存在しない場合には空白文字を 0 と補完する。
        OutStr = ""
        ' Blank fields become "0"; other text is trimmed but passed through unchanged, so
        ' non-numeric values reach the output as written.
        For i = 0 To 17
            If Trim(NodePos(i)) = "" Then
                NodePos(i) = "0"
            End If
            If i > 0 Then
                OutStr = OutStr & SEPARATER
            End If
            OutStr = OutStr + Trim(NodePos(i))        ' 文字列の書き込み
        Next i
        OutFile.WriteLine(OutStr)

        '節点荷重の書き込み
        For i = 1 To nLoadCaseCount
            OutStr = ""
            For j = 0 To 5
                If j > 0 Then
                    OutStr = OutStr & SEPARATER
                End If
                ' Magnitudes under 0.001 print as "0"; others print with two decimals, e.g. 1.5
                ' gives "1.50" and 0.002 gives "0.00".
                If (Math.Abs(LoadBuf(i, j))) < 0.001 Then
                    OutStr = OutStr & "0"
                Else
                    OutStr = OutStr & Format(LoadBuf(i, j), "########0.00")        ' 文字列の書き込み
                End If
            Next j
            OutFile.WriteLine(OutStr)
        Next i
    End Sub

    ''' <summary>
    ''' A LoadCase without an ID attribute, or with an ID outside 1 to nLoadCaseCount, is dropped
    ''' whole; Val of a non-numeric ID gives 0, so it is dropped as well.
    ''' </summary>
    Private Sub GetNodeLoad(NodeLoadElem As XmlElement)
        Dim Num As Integer              'ロードケースのインデックス、最大255
        Dim nIndx As Integer            '荷重のインデックス、(0-5)合計6項目
        '
        Num = 0
        If NodeLoadElem.HasAttribute("ID") Then
            Num = Val(NodeLoadElem.GetAttribute("ID"))                   'ロードケース番号
        End If
        If (Num < 1 Or nLoadCaseCount < Num) Then
            Exit Sub
        End If
        For Each ChildElem As XmlElement In NodeLoadElem.SelectNodes("*")
            ' 対象文字列判定
            nIndx = -1
            Select Case ChildElem.Name
                Case "FX"
                    nIndx = 0                 '節点荷重(X)
                Case "FY"
                    nIndx = 1                 '節点荷重(Y)
                Case "FZ"
                    nIndx = 2                 '節点荷重(Z)
                Case "FRX"
                    nIndx = 3                 '節点荷重(RX)
                Case "FRY"
                    nIndx = 4                 '節点荷重(RY)
                Case "FRZ"
                    nIndx = 5                 '節点荷重(RZ)
            End Select
            If nIndx <> -1 Then
                'LoadBuf(ロードケース index,インデックス）
                LoadBuf(Num, nIndx) = Val(ChildElem.InnerText)
            End If
        Next ChildElem
    End Sub

    ''' <summary>
    ''' Same scheme as PutNodeInfo, with a 30-field member line and 12 load values per load case.
    ''' </summary>
    Private Sub PutMembInfo(MembElem As XmlElement, OutFile As IO.StreamWriter)
        Dim MembPos(29) As String        '各メンバーの定義情報
        '(0) ->解析対象,(1)->iNode、(2)->jNode、(3)->kNode、(4)->lNode、 (5)->コード角
        '(6～11)->端部支点条件、(12～17)->端部支点条件の値、(18～21)->端部剛接合、
        '(22)->A、(23)->Asy、(24)->Asz、(25)->Ix、(26)->Iy、(27)->Iz、(28)->E、(29)->nu
        Dim i As Integer, j As Integer
        Dim Ans As Integer
        Dim OutStr As String

        For i = 0 To 29
            'デフォルトは全部０
            MembPos(i) = "0"
        Next i
        For i = 0 To MAX_LOAD_CASE
            For j = 0 To MAX_LOAD_BUF
                LoadBuf(i, j) = 0
            Next j
        Next i

        ' Status is kept in field 0 here, while a node keeps it in its last field.
        If MembElem.HasAttribute("Status") Then
            MembPos(0) = MembElem.GetAttribute("Status")                   '解析対象
        End If
        '荷重情報収集
        For Each ChildElem As XmlElement In MembElem.SelectNodes("*")
            If ChildElem.Name = "LoadCase" Then
                GetMembLoad(ChildElem)      '荷重収集
            Else
                Ans = -1
                ' 対象文字列判定
                Select Case ChildElem.Name
                    Case "iNode"
                        Ans = 1                 'iNode
                    Case "jNode"
                        Ans = 2                 'jNode
                    Case "kNode"
                        Ans = 3                 'kNode
                    Case "lNode"
                        Ans = 4                 'lNode
                    Case "CodeAngle"
                        Ans = 5                 'コード角
                    Case "iCondition_x"
                        Ans = 6                 'i端x方向支点条件
                    Case "jCondition_x"
                        Ans = 7                 'j端x方向支点条件
                    Case "iCondition_y"
                        Ans = 8                 'i端y方向支点条件
                    Case "jCondition_y"
                        Ans = 9                 'j端y方向支点条件
                    Case "iCondition_z"
                        Ans = 10                'i端z方向支点条件
                    Case "jCondition_z"
                        Ans = 11                'j端z方向支点条件
                    Case "iRigid_y"
                        Ans = 18                'y方向i端剛接合
                    Case "jRigid_y"
                        Ans = 19                'y方向j端剛接合
                    Case "iRigid_z"
                        Ans = 20                'z方向i端剛接合
                    Case "jRigid_z"
                        Ans = 21                'z方向j端剛接合
                    Case "A"
                        Ans = 22                '端部断面Ax
                    Case "Asy"
                        Ans = 23                '端部断面Asy
                    Case "Asz"
                        Ans = 24                '端部断面Asz
                    Case "Ix"
                        Ans = 25                '端部断面Ix
                    Case "Iy"
                        Ans = 26                '端部断面Iy
                    Case "Iz"
                        Ans = 27                '端部断面Iz
                    Case "E"
                        Ans = 28                'E
                    Case "nu"
                        Ans = 29                'nu
                End Select
                If (Ans <> -1) Then
                    MembPos(Ans) = ChildElem.InnerText
                    '支点条件の時は‘Value'値（部材座標を取る）
                    If ((6 <= Ans) And Ans <= 11) And (MembPos(Ans) = "2") AndAlso ChildElem.HasAttribute("Value") Then
                        MembPos(Ans + 6) = ChildElem.GetAttribute("Value")
                    End If
                End If
            End If
        Next ChildElem

        'データが存在しない場合には空白文字を 0 と補完する。
        OutStr = ""
        For i = 0 To 29
            If Trim(MembPos(i)) = "" Then
                MembPos(i) = "0"
            End If
            If i > 0 Then
                OutStr = OutStr & SEPARATER
            End If
            OutStr = OutStr + Trim(MembPos(i))        ' 文字列の書き込み
        Next i

        OutFile.WriteLine(OutStr)
        ' ロードケースの数だけ繰り返し書き出し
        For i = 1 To nLoadCaseCount
            OutStr = ""
            ' All 12 slots are written, so each member load line has 12 values even when only a
            ' few were given.
            For j = 0 To MAX_LOAD_BUF
                If j > 0 Then
                    OutStr = OutStr & SEPARATER
                End If
                If (Math.Abs(LoadBuf(i, j))) < 0.001 Then
                    OutStr = OutStr & "0"
                Else
                    OutStr = OutStr & Format(LoadBuf(i, j), "########0.00")        ' 文字列の書き込み
                End If
            Next j
            OutFile.WriteLine(OutStr)
        Next i
    End Sub
    ''' <summary>
    ''' Same ID rules as GetNodeLoad; slots 0 to 4 hold the y-direction values, 5 to 9 the
    ''' z-direction values and 10 to 11 the two Nx values.
    ''' </summary>
    Private Sub GetMembLoad(MembLoadElem As XmlElement)
        Dim Num As Integer              'ロードケースのインデックス、最大255
        Dim nIndx As Integer            '荷重のインデックス、(0-11)合計12項目、Y,Z両方向
        '
        Num = 0
        If MembLoadElem.HasAttribute("ID") Then
            Num = Val(MembLoadElem.GetAttribute("ID"))                   'ロードケース番号
        End If
        If (Num < 1 Or nLoadCaseCount < Num) Then
            Exit Sub
        End If
        For Each ChildElem As XmlElement In MembLoadElem.SelectNodes("*")
            ' 対象文字列判定
            nIndx = -1
            Select Case ChildElem.Name
                Case "iCy"
                    nIndx = 0                 'iCy
                Case "jCy"
                    nIndx = 1                 'jCy
                Case "M0y"
                    nIndx = 2                 'M0y
                Case "iQy"
                    nIndx = 3                 'iQy
                Case "jQy"
                    nIndx = 4                 'jQy
                Case "iCz"
                    nIndx = 5                 'iCz
                Case "jCz"
                    nIndx = 6                 'jCz
                Case "M0z"
                    nIndx = 7                 'M0z
                Case "iQz"
                    nIndx = 8                 'iQz
                Case "jQz"
                    nIndx = 9                 'jQz
                Case "iNx"
                    nIndx = 10                 'iNx
                Case "jNx"
                    nIndx = 11                 'jNx
            End Select
            If nIndx <> -1 Then
                'LoadBuf(ロードケース index,インデックス）
                LoadBuf(Num, nIndx) = Val(ChildElem.InnerText)
            End If
        Next ChildElem
    End Sub
    ''' <summary>
    ''' Reads the binary file with legacy file number 1; each FileGet advances the position, so the
    ''' order and types of reads must follow the file layout exactly. Any exception closes the file
    ''' and returns 0.
    ''' </summary>
    Public Function ConvertKantan(InputFile As String, OutputPath As String) As Integer
        Dim buf As Integer              'バージョン情報
        Dim nload As Integer            '荷重セット
        Dim nMaterial As Integer
        Dim i As Integer, j As Integer
        Dim UserName(3) As String       '台帳名称
        Dim LoadTan(3) As Double        '現状単位
        Dim Stype(2, 2) As Integer      '断面
        Dim LoadVal As Double           '垂直荷重
        Dim OutFile As IO.StreamWriter

        Try
            'オープン
            FileOpen(1, InputFile, OpenMode.Binary, OpenAccess.Read)
            'データフォーマットの読み込み
            FileGet(1, buf)
            ' The first Integer must be 9014, otherwise the file is rejected before any counts are
            ' read.
            If (buf <> 9014) Then           'バイナリフォーマット確認
                FileClose(1)
                Return (0)
            End If
            '補助情報
            FileGet(1, buf)
            FileGet(1, buf)
            '節点数・部材数・材料数
            FileGet(1, nNode)
            FileGet(1, nMemb)
            FileGet(1, nMaterial)
            FileGet(1, buf)
            'ファイルサイズを超える件数は不正
            If (nNode >= LOF(1) Or nMemb >= LOF(1) Or nMaterial >= LOF(1)) Then
                FileClose(1)
                Return (0)
            End If
            '節点情報(0～)
            If nNode >= 0 Then
                ReDim Node(nNode)
            End If
            ' Each record's arrays are resized before its FileGet, so every record is read with
            ' the bounds declared in OneNode.
            For i = 0 To nNode
                ReDim Node(i).dati1(5)
                ReDim Node(i).dati2(9)
                ReDim Node(i).datf1(9)
                ReDim Node(i).datf2(2, 7)
                ReDim Node(i).resf(2, 9)
                FileGet(1, Node(i))
            Next i
            '部材情報(0～)
            If nMemb >= 0 Then
                ReDim Memb(nMemb)
            End If
            For i = 0 To nMemb
                ReDim Memb(i).dati1(9)
                ReDim Memb(i).dati2(5)
                ReDim Memb(i).dati3(2, 5)
                ReDim Memb(i).datf1(11)
                ReDim Memb(i).datf2(2, 13)
                ReDim Memb(i).resf(2, 13)
                FileGet(1, Memb(i))
            Next i
            '材料情報(0～)
            If nMaterial >= 0 Then
                ReDim MatList(nMaterial)
            End If
            For i = 0 To nMaterial
                ' Resized per record for the same reason as the node and member arrays.
                ReDim MatList(i).datf(7)
                FileGet(1, MatList(i))
            Next i
            '資料の付加情報
            FileGet(1, UserName)
            FileGet(1, LoadTan)
            FileGet(1, buf)
            FileGet(1, buf)
            FileGet(1, LoadVal)
            FileGet(1, Stype)
            '補助情報
            FileGet(1, buf)
            FileGet(1, buf)
            FileGet(1, nload)
        Catch ex As Exception
            FileClose(1)
            Return (0)
        End Try
        ' The input is closed before output is created; PutKantanInfo works only from the module
        ' arrays.
        FileClose(1)
        OutFile = New IO.StreamWriter(OutputPath + OUT_FILE1, False, System.Text.Encoding.Default)
        ' SumLoad is 3 - nload, e.g. nload 0 gives three load rows per node and member (j = 0, 1,
        ' 2), matching the first dimension of datf2 and dati3.
        PutKantanInfo(nMaterial, (3 - nload), nload, UserName, OutFile)
        OutFile.Close()
        ' nNode and nMemb hold upper indices here; Main stores counts, as for XML.
        nNode += 1
        nMemb += 1
        Return (1)
    End Function
    ''' <summary>
    ''' Must run before ConvertKantan increments nNode and nMemb, because its loops use them as
    ''' highest indices.
    ''' </summary>
    Private Sub PutKantanInfo(nMatList As Integer, SumLoad As Integer, LoadSet As Integer, UserName() As String, OutFile As IO.StreamWriter)
        Dim i As Integer, j As Integer, k As Integer
        Dim wstr As String
        Dim MatNo As Integer
        Dim stresss(7) As Double



        ' Writes the header, three name lines, the count line, each node with SumLoad load rows,
        ' the material list, then each member with SumLoad rows.
        OutFile.WriteLine(SumLoad & SEPARATER & LoadSet)
        For i = 0 To 2
            OutFile.WriteLine(UserName(i))
        Next i
        ' Counts are written as highest index + 1.
        OutFile.WriteLine(nNode + 1 & SEPARATER & nMemb + 1)
        '節点
        For i = 0 To nNode
            wstr = Node(i).dati1(0) & SEPARATER & (Node(i).dati1(1))
            ' Node coordinates and node loads are written with one decimal place.
            wstr = wstr & SEPARATER & Node(i).datf1(0).ToString("######0.0") & SEPARATER & Node(i).datf1(1).ToString("######0.0")
            OutFile.WriteLine(wstr)
            For j = 0 To SumLoad - 1
                wstr = Node(i).datf2(j, 0).ToString("######0.0")
                For k = 1 To 2
                    wstr = wstr & SEPARATER & Node(i).datf2(j, k).ToString("######0.0")
                Next k
                OutFile.WriteLine(wstr)
            Next j
        Next i
        '材料
        OutFile.WriteLine(nMatList + 1)
        For i = 0 To nMatList
            OutFile.WriteLine(MatList(i).name)
        Next i
        '部材
        For i = 0 To nMemb
            wstr = Memb(i).dati2(1) & SEPARATER & Memb(i).dati2(2)
            wstr = wstr & SEPARATER & Memb(i).dati1(2) & SEPARATER & Memb(i).dati1(3)
            wstr = wstr & SEPARATER & Memb(i).datf1(0).ToString("########0") & SEPARATER & Memb(i).datf1(1).ToString("##0.00")
            wstr = wstr & SEPARATER & Memb(i).datf1(2).ToString("########0.0") & SEPARATER & Memb(i).datf1(3).ToString("########0.0")
            ' datf1(4) is scaled by 1000 and rounded to a whole number, e.g. 0.25 gives "250".
            wstr = wstr & SEPARATER & (1000 * Memb(i).datf1(4)).ToString("############0")
            ' A value of 2 in dati1(2) or dati1(3) writes datf1(5) or datf1(6) with three
            ' decimals; any other value writes a 0 field, so the line always has the same number
            ' of fields.
            If Memb(i).dati1(2) = 2 Then
                wstr = wstr & SEPARATER & Memb(i).datf1(5).ToString("############0.000")
            Else
                wstr = wstr & ",0"
            End If
            If Memb(i).dati1(3) = 2 Then
                wstr = wstr & SEPARATER & Memb(i).datf1(6).ToString("############0.000")
            Else
                wstr = wstr & ",0"
            End If
            ' MatNo stays 0 for an empty name or no match; the first match wins, so duplicate
            ' names resolve to the earlier material.
            MatNo = 0
            If Memb(i).name <> "" Then
                For j = 0 To nMatList
                    If Memb(i).name = MatList(j).name Then
                        MatNo = j + 1
                        Exit For
                    End If
                Next j
            End If
            wstr = wstr & SEPARATER & MatNo
            OutFile.WriteLine(wstr)
            For j = 0 To SumLoad - 1
                ' The integer and real fields are written in the order dati3(j,1), datf2(j,0),
                ' dati3(j,0), datf2(j,1), not in index order.
                wstr = Memb(i).dati3(j, 1) & SEPARATER & Memb(i).datf2(j, 0).ToString("#####0.0")
                wstr = wstr & SEPARATER & Memb(i).dati3(j, 0) & SEPARATER & Memb(i).datf2(j, 1).ToString("#####0.0")
                ' Each of the seven output values sums two arrays with offset indices, e.g. k = 0
                ' adds datf2(j,2) and resf(j,7), and k = 6 adds datf2(j,8) and resf(j,13).
                For k = 0 To 6
                    stresss(k) = Memb(i).datf2(j, 2 + k) + Memb(i).resf(j, 7 + k)
                Next k
                For k = 0 To 6
                    wstr = wstr & SEPARATER & stresss(k).ToString("######0.0")
                Next k
                OutFile.WriteLine(wstr)
            Next j
        Next i
    End Sub
End Module
