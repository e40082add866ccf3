' Manages the form's set of beam records. Records live in the array Data, while one record at a
' time sits in the working fields (title, datf1, datf2, dati, opt, resf, resi, err_num).
' GetOneData and PutOneData copy between a Data slot and those fields, and the binary, legacy
' binary, XML and text readers all fill the working fields first and then store them slot by slot.
' Data is kept one slot longer than the record count: the slot at index Counter is scratch space
' for the record being entered in mode 0, and each loader ends by calling InitData with the record
' count to recreate it. DataChanged counts edits to stored records and is cleared when a file is
' saved or loaded, and PrintControl walks the stored records one page at a time.
Option Strict Off
Option Explicit On 

Imports System.Drawing.Printing
Imports RCS8
Imports System
Imports System.IO
Imports System.Drawing
Imports System.Text

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Stores the working fields into Data(n) and counts how many input values differ from what the
    ''' slot held, so DataChanged grows only on real edits. Results (resf, resi, err_num) are copied
    ''' but not counted. The count is added only for a stored record (n &lt; Counter) with NoChange
    ''' = 0, so the scratch slot and loaders passing 1 never mark the set as modified.
    ''' </summary>
    Private Sub PutOneData(ByVal n As Integer, Optional ByVal NoChange As Integer = 0)
        Dim i As Integer
        Dim j As Integer
        Dim c As Integer

        c = 0
        If Data(n).title <> title Then
            c = c + 1
        End If

        Data(n).title = title
        For i = 0 To 23
            c = c + CompareFloat(Data(n).datf1(i), datf1(i))
        Next i

        For i = 0 To 2
            For j = 0 To 7
                c = c + CompareFloat(Data(n).datf2(i, j), datf2(i, j))
            Next j
        Next i

        For i = 0 To 29
            c = c + CompareInt(Data(n).dati(i), dati(i))
        Next i

        For i = 0 To 9
            c = c + CompareInt(Data(n).opt(i), opt(i))
        Next i

        For i = 0 To 65
            Data(n).resf(i) = resf(i)
        Next i

        For i = 0 To 5
            Data(n).resi(i) = resi(i)
        Next i

        Data(n).err_num = err_num

        If ((n < Counter) And (NoChange = 0)) Then
            DataChanged = DataChanged + c
        End If
    End Sub

    ''' <summary>
    ''' Reverse of PutOneData: overwrites every working field with Data(n), discarding unsaved
    ''' edits, so callers store pending edits first (PutCurData) or reload the current record
    ''' afterwards.
    ''' </summary>
    Private Sub GetOneData(ByVal n As Integer)
        Dim i As Integer
        Dim j As Integer

        title = Data(n).title
        For i = 0 To 23
            datf1(i) = Data(n).datf1(i)
        Next i

        For i = 0 To 2
            For j = 0 To 7
                datf2(i, j) = Data(n).datf2(i, j)
            Next j
        Next i

        For i = 0 To 29
            dati(i) = Data(n).dati(i)
        Next i

        For i = 0 To 9
            opt(i) = Data(n).opt(i)
        Next i

        For i = 0 To 65
            resf(i) = Data(n).resf(i)
        Next i

        For i = 0 To 5
            resi(i) = CInt(Data(n).resi(i))
        Next i

        err_num = Data(n).err_num

    End Sub

    ''' <summary>
    ''' ReDim Preserve sets the upper bound of Data to n, keeping lower slots but dropping any above
    ''' n, then gives slot n fresh arrays of the sizes the other routines index. Any contents
    ''' already in slot n are replaced, and calling it with the record count after loading appends
    ''' the empty scratch slot.
    ''' </summary>
    Private Sub InitData(ByVal n As Integer)
        ReDim Preserve Data(n)

        ReDim Data(n).datf1(23)
        ReDim Data(n).datf2(2, 7)
        ReDim Data(n).dati(29)
        ReDim Data(n).opt(9)

        ReDim Data(n).resf(65)
        ReDim Data(n).resi(5)
    End Sub

    Private Sub SetTitle()
        ' Skipped for the scratch record, where CurData is Counter + 1.
        If (CurData <= Counter) Then
            ' Tag is 0 while the item text changes so cboTitle_SelectedIndexChanged, which acts
            ' only when Tag > 0, ignores any event this edit raises.
            cboTitle.Tag = 0
            cboTitle.Items(CurData - 1) = title
            cboTitle.Tag = 1
        End If
    End Sub

    Private Sub UpdateDataNum()
        lblDataNum.Text = CStr(CurData) & " / " & CStr(Counter)
    End Sub

    Private Sub UpdateCurData()
        GetOneData(CurData - 1)
        ShowData()
        ShowResult()
    End Sub

    ''' <summary>
    ''' Commits on-screen values before the current record changes. In mode 0 they go to the scratch
    ''' slot at index Counter with err_num forced to -1, so nothing counts as an edit and no
    ''' calculation runs. Otherwise they replace the current record, its combo title is refreshed,
    ''' and DoCalc reruns unless err_num is -1.
    ''' </summary>
    Private Sub PutCurData()
        If CurMode = 0 Then
            ControlToData()
            err_num = -1
            PutOneData(Counter)
        Else
            ControlToData()
            SetTitle()
            If err_num <> -1 Then
                DoCalc()
            End If
            PutOneData(CurData - 1)
        End If
    End Sub

    ''' <summary>
    ''' In mode 0 the user is past the last record, so only Back is possible and only when records
    ''' exist; otherwise Back is off at the first record and Next at the last. Save, print, delete
    ''' and sort need at least one record.
    ''' </summary>
    Private Sub SetStatus()
        Dim flag As Boolean

        If CurMode = 0 Then
            btnNext.Enabled = False
            If Counter = 0 Then
                btnBefore.Enabled = False
            Else
                btnBefore.Enabled = True
            End If
        Else
            btnBefore.Enabled = True
            btnNext.Enabled = True
            If CurData = 1 Then
                btnBefore.Enabled = False
            End If
            If CurData = Counter Then
                btnNext.Enabled = False
            End If
        End If
        mnuBeforeData.Enabled = btnBefore.Enabled
        mnuNextData.Enabled = btnNext.Enabled

        If Counter = 0 Then
            flag = False
        Else
            flag = True
        End If
        mnuName.Enabled = flag
        mnuSave.Enabled = flag
        mnuPrint.Enabled = flag
        mnuPreview.Enabled = flag
        mnuPrintData.Enabled = flag
        mnuDeleteData.Enabled = flag
        mnuSortData.Enabled = flag

        btnSave.Enabled = flag
        btnPrint.Enabled = flag
        btnPreview.Enabled = flag

        If Counter = 0 Or CurMode = 1 Then
            flag = False
        Else
            flag = True
        End If
    End Sub

    ''' <summary>
    ''' Saves all records to aPath, or to CurPath when aPath is empty, returning 1 on success and 0
    ''' on failure. In mode 1 the screen is committed first, as in PutCurData, so the file includes
    ''' current edits.
    ''' </summary>
    Private Function DataToFile(ByVal aPath As String) As Integer
        Dim ret As Integer
        Dim i As Short
        Dim flag As Short

        If CurMode = 1 Then
            ControlToData()
            SetTitle()
            If err_num <> -1 Then
                DoCalc()
            End If
            PutOneData(CurData - 1)
        End If
        If aPath = "" Then
            aPath = CurPath
        End If
        ' DataToXml loads each record into the working fields in turn, so GetOneData afterwards
        ' puts the current record back.
        If IsXml(aPath) Then
            ret = DataToXml(aPath)
            If ret > 0 Then DataChanged = 0
            GetOneData(CurData - 1)
            DataToFile = ret
            Exit Function
        End If
        Try
            FileOpen(1, aPath, OpenMode.Binary, OpenAccess.Write)
            ' Header: UBound(Data) as a Short, which equals Counter because of the scratch slot,
            ' then the id from GetDataID(2, 5) and two zero Shorts, followed by the whole Data
            ' array; FileToData reads the same four Shorts.
            i = UBound(Data)
            flag = GetDataID(2, 5)
            FilePut(1, i)
            FilePut(1, flag)
            i = 0
            flag = 0
            FilePut(1, i)
            FilePut(1, flag)
            FilePut(1, Data)
            FileClose(1)
            DataChanged = 0
            ' The recent-file entry is written only when the path differs from the last one
            ' recorded.
            If aPath <> RecentFile Then
                PutRecentFile(aPath, Configuration.RecentFilesKeyPath)
                RecentFile = aPath
            End If
            ret = 1
        Catch ex As Exception
            FileClose(1)
            ShowError(8)
            ret = 0
        End Try
        DataToFile = ret
    End Function

    ''' <summary>
    ''' Loads a record file, picking the reader by content: XML when IsXml says so, the current
    ''' binary layout when the second Short equals GetDataID(2, 5), or the legacy reader when it
    ''' equals id4 or id5. Returns 1 (or the XML record count) on success and 0 after showing an
    ''' error.
    ''' </summary>
    Private Function FileToData(ByVal aPath As String) As Integer
        Dim ret As Integer
        Dim nvar As Short
        Dim i As Integer, tmp As Short
        Dim j As Integer, k As Integer
        Dim index() As Integer
        Dim height() As Double

        Const id4 As Short = 2610
        Const id5 As Short = 2705

        If IsXml(aPath) Then
            ret = XmlToData(aPath)
            DataChanged = 0
            FileToData = ret
            Exit Function
        End If

        Try
            FileOpen(1, aPath, OpenMode.Binary, OpenAccess.Read)
            FileGet(1, nvar)
            FileGet(1, tmp)
            If tmp = GetDataID(2, 5) Then
                ' 現時点の形式
                FileGet(1, tmp)
                FileGet(1, tmp)
                Counter = nvar
                ' Every slot 0..Counter gets its arrays before FileGet fills Data, which also
                ' recreates the scratch slot.
                For i = 0 To Counter
                    InitData(i)
                Next i
                FileGet(1, Data)
                FileClose(1)
                ' ResetShapeIndex clears the shape index, and each record's shape numbers in dati
                ' are then replaced by what CheckUserH or CheckUserShape returns, so stored
                ' numbers match the rebuilt index.
                ResetShapeIndex(shape_index)
                ReDim height(4)
                ReDim index(10)
                For i = 0 To Counter - 1
                    For j = 0 To 2
                        ' For each selector dati(0..2) equal to 5, the five heights datf2(j, 0..4)
                        ' identify the shape whose number is kept in dati(3 + j).
                        If Data(i).dati(j) = 5 Then
                            For k = 0 To 4
                                height(k) = Data(i).datf2(j, k)
                            Next
                            Data(i).dati(3 + j) = CheckUserH(Data(i).dati(3 + j), height, shape_index, shape_list)
                        End If
                    Next
                    ' When dati(13) is 1, the ten values dati(14..23) describe a user shape and
                    ' dati(3) is remapped from them.
                    If Data(i).dati(13) = 1 Then
                        For j = 0 To 9
                            index(j) = Data(i).dati(14 + j)
                        Next
                        Data(i).dati(3) = CheckUserShape(Data(i).dati(3), index, shape_index, user_shape_list, shape_list)
                    End If
                Next
                DataChanged = 0
                ret = 1
            ElseIf (tmp = id4) Or (tmp = id5) Then
                ' The legacy reader opens the file itself, so this handle is closed first.
                FileClose(1)
                If OldFileToData(aPath, 1) > 0 Then
                    DataChanged = 0
                    ret = 1
                Else
                    ret = 0
                End If
            Else
                FileClose(1)
                ShowError(2)
                ret = 0
            End If
        Catch ex As Exception
            FileClose(1)
            ShowError(1)
            ret = 0
        End Try
        FileToData = ret
    End Function

    ''' <summary>
    ''' Reads the legacy multi-record layout: a Short count, a Short id and a Byte flag, then per
    ''' record a fixed run of Singles and Shorts unpacked into the working fields. Each record is
    ''' calculated with DoCalc and stored with NoChange = 1. Returns 1, or 0 after an error.
    ''' </summary>
    Private Function OldFileToData(ByVal aPath As String, ByVal nVer As Integer) As Integer
        Dim ret As Integer
        Dim flag As Byte
        Dim rData As Single
        Dim height() As Double
        Dim i As Integer, j As Integer

        Try

            ReDim height(4)

            ' SetDefault runs once before the loop; fields this layout does not carry are not set
            ' by the loop.
            Call SetDefault()

            ResetShapeIndex(shape_index)
            FileOpen(1, aPath, OpenMode.Binary, OpenAccess.Read)
            Dim nvar As Short, datid As Short
            Dim num As Integer
            FileGet(1, nvar)
            FileGet(1, datid)
            FileGet(1, flag)
            ' 旧フォーマットの複数データ形式
            '   まず単一形式でデータを読み、１つずつVBaemに書き込む
            '   データを全て読んだら最後の形式に書き直す
            For num = 0 To nvar - 1
                ' Titles are fixed 51-byte fields.
                title = ReadOldString(1, 51, 1)
                For i = 0 To 15
                    FileGet(1, rData)
                    datf1(i) = rData
                Next i
                For i = 0 To 2
                    For j = 0 To 7
                        FileGet(1, rData)
                        datf2(i, j) = rData
                    Next j
                Next i
                For i = 0 To 55
                    FileGet(1, rData)
                    resf(i) = rData
                Next i
                ' 10個→11個
                FileGet(1, rData)
                datf1(16) = rData

                For i = 0 To 10
                    FileGet(1, datid)
                    dati(i) = datid
                Next i
                For i = 0 To 5
                    FileGet(1, datid)
                    resi(i) = datid
                Next i
                ' 追加データ
                FileGet(1, datid)
                If datid < 10 Then
                    opt(0) = datid
                    opt(5) = datid
                Else
                    opt(0) = datid Mod 10
                    opt(5) = datid \ 10 - 1
                End If
                For i = 1 To 2
                    FileGet(1, datid)
                    opt(i) = datid
                Next i
                FileGet(1, datid)
                opt(4) = datid
                ' Five decimal digits, lowest first: 12345 gives opt(3) = 5, dati(11) = 4,
                ' dati(12) = 3, opt(7) = 2 and opt(6) = 1.
                FileGet(1, datid)
                opt(3) = datid Mod 10
                dati(11) = (datid Mod 100) \ 10
                dati(12) = (datid Mod 1000) \ 100
                opt(7) = (datid Mod 10000) \ 1000
                opt(6) = datid \ 10000

                ' The trailing blocks are stored in reverse index order: datf1(22) down to 17,
                ' then resf(62) down to 56.
                For i = 22 To 17 Step -1
                    FileGet(1, rData)
                    datf1(i) = rData
                Next i
                For i = 62 To 56 Step -1
                    FileGet(1, rData)
                    resf(i) = rData
                Next i
                ' opt(8) travels in datf1(20); DataToOldFile writes opt(8) + 0.1, and this
                ' assignment to a Short rounds it back, e.g. 2.1 to 2.
                opt(8) = datf1(20)

                ' When dati(0) is 4, the shape number is converted by ConvertOldShape.
                If dati(0) = 4 Then dati(3) = ConvertOldShape(1, dati(3), 0)

                ' DataToOldFile writes 0 in dati(3 + i) for height-defined shapes, so the number
                ' is derived again from the five heights.
                For i = 0 To 2
                    If dati(i) = 5 Then
                        For j = 0 To 4
                            height(j) = datf2(i, j)
                        Next
                        dati(3 + i) = CheckUserH(0, height, shape_index, shape_list)
                    End If
                Next
                ' InitData(num) also trims Data to num, so the array grows one slot per record.
                InitData(num)
                DoCalc()
                PutOneData(num, 1)

            Next
            FileClose(1)

            ' Appends the scratch slot after the last record.
            InitData(nvar)
            Counter = nvar
            ret = 1

        Catch ex As Exception
            FileClose(1)

            ShowError(1)
            ret = 0
        End Try

        OldFileToData = ret
    End Function

    ''' <summary>
    ''' Writes all records in the layout OldFileToData reads, field by field in the same order, with
    ''' header id 2705 (id5 in FileToData) and flag 111. Local arrays named like the working fields
    ''' shadow them, so the working record is untouched; resf and resi are never filled, so the
    ''' result blocks are written as zeros.
    ''' </summary>
    Private Function DataToOldFile(ByVal aPath As String) As Integer
        Dim ret As Integer
        Dim rData() As Single
        Dim datf2(,) As Single
        Dim resf() As Single
        Dim dati() As Short, opt() As Short, resi() As Short
        Dim i As Integer, j As Integer, num As Integer
        Dim nvar As Short, datid As Short, _flag As Byte
        Dim tmp As Short

        nvar = CType(Counter, Short)
        datid = 2705
        _flag = 111

        ' rData gathers datf1(0..19) and opt(8) + 0.1 at index 20; indexes 21 and 22 stay zero.
        ReDim rData(22), datf2(2, 7), resf(62)
        ReDim dati(12), opt(7), resi(5)

        For i = 0 To 22
            rData(i) = 0.0#
        Next i
        For i = 0 To 2
            For j = 0 To 7
                datf2(i, j) = 0.0#
            Next
        Next i
        For i = 0 To 62
            resf(i) = 0.0#
        Next i

        For i = 0 To 12
            dati(i) = 0
        Next i
        For i = 0 To 7
            opt(i) = 0
        Next i
        For i = 0 To 5
            resi(i) = 0
        Next i

        Try

            FileOpen(1, aPath, OpenMode.Binary, OpenAccess.Write)

            FilePut(1, nvar)
            FilePut(1, datid)
            FilePut(1, _flag)
            For num = 0 To Counter - 1
                For i = 0 To 19
                    rData(i) = CSng(Data(num).datf1(i))
                Next i
                ' The 0.1 margin lets the reader's rounding recover opt(8) exactly.
                rData(20) = CSng(Data(num).opt(8) + 0.1)

                For i = 0 To 2
                    For j = 0 To 7
                        datf2(i, j) = CSng(Data(num).datf2(i, j))
                    Next j
                Next i

                For i = 0 To 12
                    dati(i) = Data(num).dati(i)
                Next i
                ' 追加データ
                For i = 0 To 7
                    opt(i) = Data(num).opt(i)
                Next i
                ' MakeOldShape is the counterpart of ConvertOldShape in the reader.
                If dati(0) = 4 Then dati(3) = MakeOldShape(1, dati(3))

                For i = 0 To 2
                    ' Height-defined shapes are written as 0; the reader rebuilds their numbers
                    ' from datf2.
                    If dati(i) = 5 Then dati(3 + i) = 0
                Next i

                WriteOldString(1, 51, Data(num).title, -1)
                For i = 0 To 15
                    FilePut(1, rData(i))
                Next i
                For i = 0 To 2
                    For j = 0 To 7
                        FilePut(1, datf2(i, j))
                    Next j
                Next i
                For i = 0 To 55
                    FilePut(1, resf(i))
                Next i
                FilePut(1, rData(16))

                For i = 0 To 10
                    FilePut(1, dati(i))
                Next i
                For i = 0 To 5
                    FilePut(1, resi(i))
                Next i
                ' opt(5) = 1 and opt(0) = 3 pack to 23, which OldFileToData splits back.
                tmp = CShort(10 * (opt(5) + 1) + opt(0))
                FilePut(1, tmp)
                For i = 1 To 2
                    FilePut(1, opt(i))
                Next i
                FilePut(1, opt(4))
                ' Each part must be 0..9 to unpack unchanged: opt(3) = 5, dati(11) = 4, dati(12) =
                ' 3, opt(7) = 2, opt(6) = 1 gives 12345.
                tmp = CShort(opt(3) + 10 * dati(11) + 100 * dati(12) + 1000 * opt(7) + 10000 * opt(6))
                FilePut(1, tmp)

                For i = 22 To 17 Step -1
                    FilePut(1, rData(i))
                Next i
                For i = 62 To 56 Step -1
                    FilePut(1, resf(i))
                Next i
            Next num
            FileClose(1)

            ret = 1
        Catch ex As Exception
            FileClose(1)

            ShowError(8)
            ret = 0
        End Try

        DataToOldFile = ret
    End Function

    ''' <summary>
    ''' Writes each record as a Record element under XML_ROOT in UTF-8. Each record is loaded into
    ''' the working fields before WriteXml, so they end up holding the last record. Returns 1 or 0.
    ''' </summary>
    Private Function DataToXml(ByVal aPath As String) As Integer
        Dim fs As FileStream = Nothing
        Dim sw As StreamWriter
        Dim ret, i As Integer

        Try
            ' File.OpenWrite does not truncate an existing file, so deleting first keeps bytes
            ' from a longer earlier file out of the result.
            If File.Exists(aPath) Then
                File.Delete(aPath)
            End If
            fs = File.OpenWrite(aPath)
            sw = New StreamWriter(fs, System.Text.Encoding.UTF8)

            PutDeclare(sw)

            PutTagOpen(sw, XML_ROOT, "", -1)

            For i = 0 To Counter - 1
                GetOneData(i)
                PutTagOpen(sw, "Record", "", 0)
                WriteXml(sw)
                PutTagClose(sw, "Record", 0)
            Next

            PutTagClose(sw, XML_ROOT, -1)
            sw.Flush()
            sw.Close()
            fs.Close()
            ret = 1
        Catch ex As Exception
            If fs IsNot Nothing Then fs.Close()
            ShowError(8)
            ret = 0
        End Try

        DataToXml = ret

    End Function

    ''' <summary>
    ''' For each Record element the working fields are reset, ReadXml fills them, and the record is
    ''' stored with NoChange = 1 only when ReadXml returns a positive value. Returns the number
    ''' stored, so a file with no valid records yields 0, as does an error.
    ''' </summary>
    Private Function XmlToData(ByVal aPath As String) As Integer
        Dim cnt As Integer
        Dim res As Integer

        cnt = 0
        ResetShapeIndex(shape_index)
        Dim reader As System.Xml.XmlTextReader = Nothing
        Try
            reader = New System.Xml.XmlTextReader(aPath)
            ' Clearing XmlResolver stops the reader from fetching external resources named in the
            ' document.
            reader.XmlResolver = Nothing
            Do While reader.Read()
                If (reader.NodeType = Xml.XmlNodeType.Element) Then
                    If (reader.Name = "Record") Then
                        SetDefault()
                        res = ReadXml(reader)
                        If res > 0 Then
                            InitData(cnt)
                            PutOneData(cnt, 1)
                            cnt = cnt + 1
                        End If
                    End If
                End If
            Loop
            ' InitData(cnt) appends the scratch slot and drops slots left from earlier data.
            Counter = cnt
            InitData(cnt)
            reader.Close()
        Catch ex As Exception
            If reader IsNot Nothing Then reader.Close()
            cnt = 0
            ShowError(1)
        End Try
        XmlToData = cnt

    End Function

    ''' <summary>
    ''' Defaults applied before a record is read. err_num -1 makes PutCurData skip DoCalc, and
    ''' PrintControl prints only records with err_num 0.
    ''' </summary>
    Private Sub SetDefault()
        Dim i As Integer
        Dim j As Integer

        For j = 0 To 23
            datf1(j) = 0
        Next

        datf1(13) = 1
        datf1(14) = 1
        datf1(15) = 1
        datf1(16) = 2

        For i = 0 To 2
            For j = 0 To 7
                datf2(i, j) = 0
            Next
        Next

        For j = 0 To 29
            dati(j) = 0
        Next j

        For j = 0 To 9
            opt(j) = 0
        Next

        opt(4) = 2
        opt(8) = 1
        title = ""
        err_num = -1

    End Sub
    ''' <summary>
    ''' Imports a text file of three-line records: a title, then two lines of numbers parsed by
    ''' LineToVal. cnum and dnum map value positions to datf1 indexes, -1 meaning ignored: the first
    ''' line fills datf1(6), 7, 8, 11, 12 and 0, and the second fills datf1(9) and 10 from its first
    ''' and third values. Records keep err_num -1 from SetDefault, so none are calculated. Returns
    ''' the record count; Counter is not set here.
    ''' </summary>
    Private Function ImportText(ByVal aFileName As String) As Integer
        Dim sLine1 As String, sLine2 As String
        Dim c1(5) As Double, c2(5) As Double
        Dim cnt As Integer = 0

        Dim fnum As Integer
        Dim cnum() As Integer = {6, 7, 8, 11, 12, 0}
        Dim dnum() As Integer = {9, -1, 10, -1, -1, -1}
        Dim j As Integer

        fnum = 2

        Call SetDefault()

        Try
            FileOpen(fnum, aFileName, OpenMode.Input)
            While (Not EOF(fnum))
                title = LineInput(fnum)
                ' A blank title becomes TITLE_NONE.
                If title = "" Then
                    title = TITLE_NONE
                End If
                sLine1 = LineInput(fnum)
                sLine2 = LineInput(fnum)
                LineToVal(sLine1, 5, c1)
                LineToVal(sLine2, 5, c2)
                For j = 0 To 5
                    If cnum(j) <> -1 Then datf1(cnum(j)) = c1(j)
                    If dnum(j) <> -1 Then datf1(dnum(j)) = c2(j)
                Next j
                InitData(cnt)
                PutOneData(cnt, 1)
                cnt = cnt + 1
            End While
        Catch ex As Exception
            ShowError(1)
            cnt = 0
        Finally
            FileClose(fnum)
        End Try
        ' Appends the scratch slot; after an error cnt is 0, so Data shrinks to that one slot.
        InitData(cnt)
        ImportText = cnt
    End Function

    ''' <summary>
    ''' Prints one page starting at data number pr_data_count (1-based, as pr_flag is) and returns
    ''' the number to resume from on the next page, or 0 when done. Records with pr_flag 1 and
    ''' err_num 0 are placed pr_yn per column, in two columns unless pr_xn is 1. Example: pr_xn = 2,
    ''' pr_yn = 3 and records 1 to 8 printable puts 1-3 in the first column, 4-6 in the second and
    ''' returns 7.
    ''' </summary>
    Private Function PrintControl(ByVal g As Graphics) As Integer
        Dim i As Integer, last As Integer = 0
        Dim Data_no As Integer
        Dim Page_no As Integer
        Dim Col_no As Integer = 0
        Dim cnt As Integer = 0

        Page_no = pr_page_count
        Data_no = pr_data_count

        cur_x = origin_x
        cur_y = origin_y

        PrintPageNum(g, Page_no)
        ' The caption appears only on the first page.
        If Page_no = 1 Then
            PrintCaption(g)
        End If

        ' last is the highest flagged number, so filling a column on the final record does not
        ' start an empty page.
        For i = 1 To Counter
            If (pr_flag(i) = 1) Then last = i
        Next
        For i = Data_no To last
            If (pr_flag(i) = 1) Then
                GetOneData(i - 1)
                If err_num = 0 Then
                    PrintData(g)
                    cnt = cnt + 1
                    If i < last And cnt = pr_yn Then
                        cnt = 0
                        If pr_xn = 1 Or Col_no = 1 Then
                            Return (i + 1)
                        Else
                            Col_no = 1
                        End If
                    End If
                    Call SetPrnInfo(Col_no, cnt)
                End If
            End If
        Next i

        Return (0)
    End Function

    ''' <summary>
    ''' Switches to the record picked in the combo: pending edits are stored under the old CurData
    ''' before it changes, then the new record is loaded and shown. Ignored while Tag is 0, as set
    ''' by SetTitle.
    ''' </summary>
    Private Sub cboTitle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTitle.SelectedIndexChanged

        If sender.Tag > 0 Then
            PutCurData()
            CurData = cboTitle.SelectedIndex + 1
            UpdateCurData()
            SetControl()
            SetStatus()
        End If

    End Sub

    ''' <summary>
    ''' Toolbar buttons forward to the matching menu handlers, so both share one implementation.
    ''' </summary>
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click

        mnuOpen_Click(sender, e)

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        mnuSave_Click(sender, e)

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        mnuPrint_Click(sender, e)

    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click

        mnuPreview_Click(sender, e)

    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        mnuCalc_Click(sender, e)

    End Sub

    Private Sub btnBefore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBefore.Click

        mnuBeforeData_Click(sender, e)

    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        mnuNextData_Click(sender, e)

    End Sub

End Class
