Namespace App.ColumnDesign.Forms
Partial Class ColumnDesignForm

    'ツールの区別 (GetFilter, GetDataID, ShapeGroup に渡す。柱の設計 = 2, 6)
    Private Const TOOL_SERIES As Integer = 2
    Private Const TOOL_ID As Integer = 6

    ' selDat(0) to selDat(iMax - 1) hold the records and idat is the one on screen (from 0);
    ' iChanged counts the edits not yet saved.

#Region "データ構造"
    Private Function NewRecord() As DesignRecord
        Dim r As New DesignRecord
        r.Name = ""
        ' Values: 0 L1, 1 Lkx, 2 Lky, 3 Fc, 4 ウェブの有効率, 5 地震時の割増係数, 6-9 部材寸法.
        ' Moments: 0-7 X方向 MLU, MLD, MEU, MED, QL, QE, NL, NE; 8-15 Y方向 の同じ項目.
        ' Counts: 0 階, 1 通り. Codes: 0 断面形状, 1 部材の通し番号, 2 軸, 3 鋼材 (SteelGrades の
        ' 番号), 4 CFT, 5 冷間成形, 6 曲率, 7 ウェブ, 8 2軸曲げ, 9 全短期.
        ReDim r.Values(9)
        ReDim r.Moments(15)
        ReDim r.Counts(3)
        ReDim r.Codes(9)
        ReDim r.Stresses(21)
        ReDim r.Ratios(8)
        r.Values(4) = 1
        r.Values(5) = 1
        r.Codes(7) = 1
        ' -1 means not calculated yet; 0 is a result; above 0 is a fault code.
        r.Kind = -1
        Return r
    End Function
#End Region

#Region "起動と終了"
    Private Sub ColumnDesignForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer

        lblResf = New Label() {LblResf0, LblResf1, LblResf2, LblResf3, LblResf4, LblResf5, LblResf6, LblResf7,
            LblResf8, LblResf9, LblResf10, LblResf11, LblResf12, LblResf13, LblResf14, LblResf15, LblResf16,
            LblResf17, LblResf18, LblResf19, LblResf20, LblResf21, LblResf22}
        txtDatf = New TextBox() {TxtDatf10, TxtDatf11, TxtDatf12, TxtDatf13, TxtDatf14, TxtDatf15, TxtDatf16,
            TxtDatf17, TxtDatf18, TxtDatf19, TxtDatf110, TxtDatf111, TxtDatf112, TxtDatf113, TxtDatf114,
            TxtDatf115, TxtDatf116, TxtDatf117, TxtDatf118}
        txtDati(0) = TxtDati0
        txtDati(1) = TxtDati1

        ToolTip1.SetToolTip(LabelL1, "柱の長さ (横座屈の補剛間隔)")
        ToolTip1.SetToolTip(LabelLkx, "強軸回りの座屈長さ")
        ToolTip1.SetToolTip(LabelLky, "弱軸回りの座屈長さ")
        ToolTip1.SetToolTip(LabelMLU, "長期の柱頭の曲げモーメント")
        ToolTip1.SetToolTip(LabelMLD, "長期の柱脚の曲げモーメント")
        ToolTip1.SetToolTip(LabelMEU, "地震時の柱頭の曲げモーメント")
        ToolTip1.SetToolTip(LabelMED, "地震時の柱脚の曲げモーメント")
        ToolTip1.SetToolTip(LabelQL, "長期のせん断力")
        ToolTip1.SetToolTip(LabelQE, "地震時のせん断力")
        ToolTip1.SetToolTip(LabelNL, "長期の軸力 (圧縮を正)")
        ToolTip1.SetToolTip(LabelNE, "地震時の軸力")

        OpenFileDialog1.Filter = GetFilter(TOOL_NAME, TOOL_SERIES, TOOL_ID)
        SaveFileDialog1.Filter = GetFilter(TOOL_NAME, TOOL_SERIES, TOOL_ID)
        g_strProjectName = TOOL_NAME
        pr_caption = TOOL_NAME
        PanelResult.BackColor = GetBackColor()
        pr_xw = 89
        pr_yw = 10

        ' The catalogue is loaded before any shape list is filled.
        SetShapeData(shape_index, shape_list, user_shape_list)
        SetSteelList()

        selDat = New DesignRecord() {NewRecord()}
        iMax = 1
        For i = 0 To i_LblResf_Max
            lblResf(i).Text = ""
        Next i
        LblWarning.Text = ""
        LblSection.Text = ""

        ' Without a file on the command line, or with one that cannot be read, the tool ends.
        Dim sCmd As String = GetCmdLine()
        If sCmd = "" OrElse Not OpenData(sCmd) Then
            Application.Exit()
        End If
    End Sub

    Private Sub ColumnDesignForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        ' The record on screen is stored first, so that edits not yet stored also count.
        PutCurData()
        If iChanged > 0 Then
            ' 0 saves, -1 cancels the close, any other answer closes without saving.
            Select Case ShowConfirm(1)
                Case 0
                    MnuSave_Click(sender, e)
                    If iChanged > 0 Then e.Cancel = True
                Case -1
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub MnuExit_Click(ByVal sender As Object, ByVal e As EventArgs)
        Close()
    End Sub
#End Region

#Region "ファイル"
    ''' <summary>
    ''' Reads a file and shows its first record. An XML file is read but not kept as the
    ''' current file, so that saving asks for a name.
    ''' </summary>
    Private Function OpenData(ByVal aPath As String) As Boolean
        If FileToData(aPath) = 0 Then Return False

        If IsXml(aPath) Then
            sFilePath = ""
            sFileName = ""
        Else
            sFilePath = aPath
            sFileName = Path.GetFileNameWithoutExtension(aPath)
        End If
        iFileMode = 0
        SetTitleBar()
        SetTitleList(0)
        iChanged = 0
        Return True
    End Function

    Private Function FileToData(ByVal aPath As String) As Integer
        Dim nCount As Short, nID As Short, tmp As Short
        Dim i As Integer

        If IsXml(aPath) Then Return XmlToData(aPath)

        Try
            FileOpen(1, aPath, OpenMode.Binary, OpenAccess.Read)
            FileGet(1, nCount)
            FileGet(1, nID)
            If nID <> GetDataID(TOOL_SERIES, TOOL_ID) Or nCount < 1 Then
                FileClose(1)
                ShowError(2)
                Return 0
            End If
            FileGet(1, tmp)
            FileGet(1, tmp)
            ' Each record: its title (UTF-8, after its length), the four input arrays as they are
            ' sized by NewRecord, and Kind; results are calculated again.
            Dim d(nCount - 1) As DesignRecord
            For i = 0 To nCount - 1
                d(i) = NewRecord()
                FileGet(1, tmp)
                Dim b(Math.Max(0, tmp - 1)) As Byte
                If tmp > 0 Then FileGet(1, b)
                d(i).Name = If(tmp > 0, System.Text.Encoding.UTF8.GetString(b), "")
                FileGet(1, d(i).Values)
                FileGet(1, d(i).Moments)
                FileGet(1, d(i).Counts)
                FileGet(1, d(i).Codes)
                FileGet(1, d(i).Kind)
            Next i
            FileClose(1)
            selDat = d
            iMax = nCount
            For i = 0 To iMax - 1
                If selDat(i).Kind <> -1 Then DoCalc(i)
            Next i
            Return 1
        Catch ex As Exception
            FileClose(1)
            ShowError(1)
            Return 0
        End Try
    End Function

    Private Function DataToFile(ByVal aPath As String) As Integer
        PutCurData()
        If IsXml(aPath) Then Return DataToXml(aPath)
        Try
            If File.Exists(aPath) Then File.Delete(aPath)
            FileOpen(1, aPath, OpenMode.Binary, OpenAccess.Write)
            ' Header: number of records, the format ID, two zeros; then the records.
            FilePut(1, CShort(iMax))
            FilePut(1, GetDataID(TOOL_SERIES, TOOL_ID))
            FilePut(1, CShort(0))
            FilePut(1, CShort(0))
            For Each r As DesignRecord In selDat
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(r.Name)
                FilePut(1, CShort(b.Length))
                If b.Length > 0 Then FilePut(1, b)
                FilePut(1, r.Values)
                FilePut(1, r.Moments)
                FilePut(1, r.Counts)
                FilePut(1, r.Codes)
                FilePut(1, r.Kind)
            Next
            FileClose(1)
        Catch ex As Exception
            FileClose(1)
            ShowError(8)
            Return 0
        End Try
        iChanged = 0
        PutRecentFile(aPath, Configuration.RecentFilesKeyPath)
        Return 1
    End Function

    Private Function DataToXml(ByVal aPath As String) As Integer
        Dim i As Integer
        Try
            Using sw As New StreamWriter(aPath, False, System.Text.Encoding.UTF8)
                PutDeclare(sw)
                PutTagOpen(sw, TOOL_NAME, "", -1)
                For i = 0 To iMax - 1
                    PutTagOpen(sw, "Record", "", 0)
                    WriteXml(sw, selDat(i))
                    PutTagClose(sw, "Record", 0)
                Next i
                PutTagClose(sw, TOOL_NAME, -1)
            End Using
        Catch ex As Exception
            ShowError(8)
            Return 0
        End Try
        iChanged = 0
        Return 1
    End Function

    ' One record: its title and each array as a comma-separated list.
    Private Sub WriteXml(ByVal sw As StreamWriter, ByVal r As DesignRecord)
        Dim ind As String = New String(" "c, 6)
        sw.WriteLine(ind & "<Title>" & Security.SecurityElement.Escape(r.Name) & "</Title>")
        sw.WriteLine(ind & "<Values>" & JoinList(r.Values) & "</Values>")
        sw.WriteLine(ind & "<Moments>" & JoinList(r.Moments) & "</Moments>")
        sw.WriteLine(ind & "<Counts>" & String.Join(",", r.Counts) & "</Counts>")
        sw.WriteLine(ind & "<Codes>" & String.Join(",", r.Codes) & "</Codes>")
    End Sub

    Private Function JoinList(ByVal v() As Double) As String
        Dim s(UBound(v)) As String
        Dim i As Integer
        For i = 0 To UBound(v)
            s(i) = v(i).ToString(Globalization.CultureInfo.InvariantCulture)
        Next i
        Return String.Join(",", s)
    End Function

    Private Function XmlToData(ByVal aPath As String) As Integer
        Dim list As New List(Of DesignRecord)
        Dim r As DesignRecord = Nothing
        Try
            Using reader As New Xml.XmlTextReader(aPath)
                reader.XmlResolver = Nothing
                Do While reader.Read()
                    If reader.NodeType = Xml.XmlNodeType.Element Then
                        Select Case reader.Name
                            Case "Record"
                                r = NewRecord()
                                list.Add(r)
                            Case "Title"
                                r.Name = reader.ReadElementContentAsString()
                                ' The record is a value type, so the list keeps its own copy.
                                list(list.Count - 1) = r
                            Case "Values", "Moments", "Counts", "Codes"
                                ReadList(reader.Name, reader.ReadElementContentAsString(), r)
                        End Select
                    End If
                Loop
            End Using
        Catch ex As Exception
            ShowError(1)
            Return 0
        End Try
        If list.Count = 0 Then
            ShowError(2)
            Return 0
        End If
        selDat = list.ToArray()
        iMax = list.Count
        Return iMax
    End Function

    ' The arrays are shared with the copy in the list, so filling them fills the record.
    Private Sub ReadList(ByVal sTag As String, ByVal sText As String, ByVal r As DesignRecord)
        Dim items() As String = sText.Split(","c)
        Dim i As Integer
        For i = 0 To UBound(items)
            Dim v As Double = Val(items(i))
            Select Case sTag
                Case "Values"
                    If i <= UBound(r.Values) Then r.Values(i) = v
                Case "Moments"
                    If i <= UBound(r.Moments) Then r.Moments(i) = v
                Case "Counts"
                    If i <= UBound(r.Counts) Then r.Counts(i) = CInt(v)
                Case "Codes"
                    If i <= UBound(r.Codes) Then r.Codes(i) = CInt(v)
            End Select
        Next i
    End Sub

    Private Sub MnuOpen_Click(ByVal sender As Object, ByVal e As EventArgs)
        OpenFileDialog1.FilterIndex = 1
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        PutCurData()
        ' A reply of 0 keeps the edited data and stops the open.
        If iChanged > 0 AndAlso ShowConfirm(2) = 0 Then Exit Sub
        OpenData(OpenFileDialog1.FileName)
    End Sub

    Private Sub MnuName_Click(ByVal sender As Object, ByVal e As EventArgs)
        SaveFileDialog1.FilterIndex = 1
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If DataToFile(SaveFileDialog1.FileName) > 0 Then
            sFilePath = SaveFileDialog1.FileName
            sFileName = Path.GetFileNameWithoutExtension(sFilePath)
            iFileMode = BoolToInt(IsXml(sFilePath))
            SetTitleBar()
        End If
    End Sub

    Private Sub MnuSave_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Without a file, or with an XML file, the name is asked for.
        If sFilePath = "" Or iFileMode = 1 Then
            MnuName_Click(sender, e)
        Else
            DataToFile(sFilePath)
        End If
    End Sub

    Private Sub BtnOpen_Click(ByVal sender As Object, ByVal e As EventArgs)
        MnuOpen_Click(sender, e)
    End Sub

    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As EventArgs)
        MnuSave_Click(sender, e)
    End Sub

    Private Sub SetTitleBar()
        If sFileName = "" Then
            Me.Text = str_MuDai_Data & " - " & TOOL_NAME
        Else
            Me.Text = sFileName & " - " & TOOL_NAME
        End If
    End Sub
#End Region

#Region "データの切り替え"
    ' Fills the title list and shows record n.
    Private Sub SetTitleList(ByVal n As Integer)
        Dim i As Integer
        CboTitle.Tag = 0
        CboTitle.Items.Clear()
        For i = 0 To iMax - 1
            CboTitle.Items.Add(selDat(i).Name)
        Next i
        idat = n
        CboTitle.SelectedIndex = n
        ShowData()
        CboTitle.Tag = 1
    End Sub

    ' Stores the inputs on screen into the current record; a record calculated before is
    ' calculated again.
    Private Sub PutCurData()
        If selDat Is Nothing OrElse idat >= iMax OrElse CboTitle.Items.Count = 0 Then Exit Sub
        ControlToData(idat)
        If selDat(idat).Kind <> -1 Then DoCalc(idat)
        CboTitle.Tag = 0
        CboTitle.Items(idat) = selDat(idat).Name
        CboTitle.Tag = 1
    End Sub

    Private Sub CboTitle_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' While Tag is 0 the list is being filled and no record changes.
        If CboTitle.Tag Is Nothing OrElse CInt(CboTitle.Tag) = 0 Then Exit Sub
        PutCurData()
        idat = CboTitle.SelectedIndex
        ShowData()
    End Sub

    Private Sub MnuBeforeData_Click(ByVal sender As Object, ByVal e As EventArgs)
        If CboTitle.SelectedIndex > 0 Then CboTitle.SelectedIndex -= 1
    End Sub

    Private Sub MnuNextData_Click(ByVal sender As Object, ByVal e As EventArgs)
        If CboTitle.SelectedIndex < CboTitle.Items.Count - 1 Then CboTitle.SelectedIndex += 1
    End Sub

    Private Sub BtnBefore_Click(ByVal sender As Object, ByVal e As EventArgs)
        MnuBeforeData_Click(sender, e)
    End Sub

    Private Sub BtnNext_Click(ByVal sender As Object, ByVal e As EventArgs)
        MnuNextData_Click(sender, e)
    End Sub

    Private Sub SetStatus()
        LblDataNum.Text = CStr(idat + 1) & " / " & CStr(iMax)
        BtnBefore.Enabled = idat > 0
        BtnNext.Enabled = idat < iMax - 1
        MnuBeforeData.Enabled = BtnBefore.Enabled
        MnuNextData.Enabled = BtnNext.Enabled
    End Sub

    Private Sub MnuDeleteData_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer
        Dim s As New TitleSelectionForm()

        PutCurData()
        s.Mode = 1
        s.ItemCount = iMax
        ReDim s.Titles(iMax)
        ReDim s.CheckedFlags(iMax)
        For i = 0 To iMax - 1
            s.Titles(i) = selDat(i).Name
        Next i
        If s.ShowDialog() = DialogResult.OK AndAlso ShowConfirm(3) = 1 Then
            Dim keep As New List(Of DesignRecord)
            For i = 0 To iMax - 1
                If s.CheckedFlags(i) = 0 Then keep.Add(selDat(i))
            Next i
            ' At least one record stays: deleting every record leaves a new one.
            If keep.Count = 0 Then
                Dim r As DesignRecord = NewRecord()
                r.Name = str_New_Data
                keep.Add(r)
            End If
            If keep.Count < iMax Then
                selDat = keep.ToArray()
                iMax = keep.Count
                iChanged += 1
                SetTitleList(0)
            End If
        End If
        s.Dispose()
    End Sub

    Private Sub MnuSortData_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer
        Dim s As New ItemPickerForm()

        PutCurData()
        ReDim iOrder(iMax - 1)
        ReDim s.Titles(iMax - 1)
        For i = 0 To iMax - 1
            iOrder(i) = i
            s.Titles(i) = selDat(i).Name
        Next i
        ' The dialog reorders Codes in place: entry i is the record that comes i-th. It opens on
        ' the record shown.
        s.Codes = iOrder
        s.SelectedIndex = idat
        If s.ShowDialog() = DialogResult.OK Then
            Dim d(iMax - 1) As DesignRecord
            For i = 0 To iMax - 1
                d(i) = selDat(iOrder(i))
                If iOrder(i) <> i Then iChanged += 1
            Next i
            selDat = d
            SetTitleList(0)
        End If
        s.Dispose()
    End Sub
#End Region

End Class
End Namespace
