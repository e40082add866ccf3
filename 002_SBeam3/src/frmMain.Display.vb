' Moves one beam-design record between the form's controls and the shared arrays datf1, datf2,
' dati and opt, and turns the result arrays resf and resi into the result labels. On load the
' controls are gathered into indexed arrays and the shape tables are read; then a file named on
' the command line is loaded, and the form shows its first record. Without such a file, or if it
' fails to load, the application exits. InitControl clears the inputs, and ControlToData reads the
' controls into the arrays. ShowData writes the arrays back and then calls SetControl, which
' enables the controls that the mode radios and shape choices allow. ShowResult reports err_num or
' formats the results through SetResultItem.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collects the controls into indexed arrays so that later loops can address them by number. It
    ''' then loads the first record of the command-line file; with no path, or a failed load, the
    ''' application exits.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim lcCmd As String
        Dim i As Integer

        lblResf(0) = lblResf0
        lblResf(1) = lblResf1
        lblResf(2) = lblResf2
        lblResf(3) = lblResf3
        lblResf(4) = lblResf4
        lblResf(5) = lblResf5
        lblResf(6) = lblResf6
        lblResf(7) = lblResf7
        lblResf(8) = lblResf8
        lblResf(9) = lblResf9
        lblResf(10) = lblResf10
        lblResf(11) = lblResf11
        lblResf(12) = lblResf12
        lblResf(13) = lblResf13
        lblResf(14) = lblResf14
        lblResf(15) = lblResf15
        lblResf(16) = lblResf16
        lblResf(17) = lblResf17
        lblResf(18) = lblResf18
        lblResf(19) = lblResf19
        lblResf(20) = lblResf20
        lblResf(21) = lblResf21
        lblResf(22) = lblResf22
        lblResf(23) = lblResf23
        lblResf(24) = lblResf24
        lblResf(25) = lblResf25
        lblResf(26) = lblResf26
        ' The final slot is placed at A_LBL_RESF, the upper bound of every loop over lblResf, so
        ' that constant has to stay equal to this label's index.
        lblResf(A_LBL_RESF) = lblResf27

        '入力項目配列の初期化
        txtDatf1(0) = txtDatf10
        txtDatf1(1) = txtDatf11
        txtDatf1(2) = txtDatf12
        txtDatf1(3) = txtDatf13
        txtDatf1(4) = txtDatf14
        txtDatf1(5) = txtDatf15
        txtDatf1(6) = txtDatf16
        txtDatf1(7) = txtDatf17
        txtDatf1(8) = txtDatf18
        txtDatf1(9) = txtDatf19
        txtDatf1(10) = txtDatf110
        txtDatf1(11) = txtDatf111
        txtDatf1(12) = txtDatf112

        ' Each row is a member position (0 to 2) and each column a dimension (0 to 3), matching
        ' cboShape and cboMemb at the same position.
        txtDatf2(0, 0) = txtDatf20
        txtDatf2(0, 1) = txtDatf21
        txtDatf2(0, 2) = txtDatf22
        txtDatf2(0, 3) = txtDatf23
        txtDatf2(1, 0) = txtDatf24
        txtDatf2(1, 1) = txtDatf25
        txtDatf2(1, 2) = txtDatf26
        txtDatf2(1, 3) = txtDatf27
        txtDatf2(2, 0) = txtDatf28
        txtDatf2(2, 1) = txtDatf29
        txtDatf2(2, 2) = txtDatf210
        txtDatf2(2, 3) = txtDatf211

        cboShape(0) = cboShape0
        cboShape(1) = cboShape1
        cboShape(2) = cboShape2

        cboMemb(0) = cboMem0
        cboMemb(1) = cboMem1
        cboMemb(2) = cboMem2

        ' Only the first five BoltSizes entries are offered; opt(4) stores the chosen index, and
        ' InitControl defaults it to 2.
        For i = 0 To 4
            cboBolt.Items.Add(BoltSizes(i))
        Next


        ToolTip1.SetToolTip(LabelL, "スパン長")
        ToolTip1.SetToolTip(LabelLb, "圧縮フランジの支点間距離")
        ToolTip1.SetToolTip(LabelML, "長期の曲げモーメント")
        ToolTip1.SetToolTip(LabelME, "地震時の曲げモーメント")
        ToolTip1.SetToolTip(LabelQL, "長期のせん断力")
        ToolTip1.SetToolTip(LabelNL, "長期の軸力")
        ToolTip1.SetToolTip(LabelNE, "地震時の軸力")

        OpenFileDialog1.Filter = GetFilter(XML_ROOT, 2, 5)
        SaveFileDialog1.Filter = GetFilter(XML_ROOT, 2, 5)

        pr_caption = XML_ROOT
        PanelResult.BackColor = GetBackColor()

        pr_xw = 89
        pr_yw = 21

        ' The shape tables must be loaded first, because GetGlobalIndex, GetMembIndex, SetMembList
        ' and ControlToData read shape_index and shape_list.
        SetShapeData(shape_index, shape_list, user_shape_list)
        ' No text box maps to datf1(13) or datf1(16) in ControlToData or ShowData, so these are
        ' set directly here.
        datf1(13) = 1
        datf1(16) = 2

        InitControl()

        InitData(0)

        SetTitleBar()
        SetControl()
        SetStatus()

        lcCmd = GetCmdLine()

        If lcCmd <> "" Then

            ' A return above zero counts as success, and Counter records in Data then fill the
            ' title list.
            If FileToData(lcCmd) > 0 Then
                ' Tag is held at 0 while the list is refilled and the first entry selected, and it
                ' is set to 1 only after the form shows that entry.
                cboTitle.Tag = 0
                cboTitle.Items.Clear()

                For i = 0 To Counter - 1
                    cboTitle.Items.Add(Data(i).title)
                Next i

                '先頭のデータを表示
                CurMode = 1
                ' CurData counts from 1 while the combo index counts from 0, so record 1 pairs
                ' with SelectedIndex 0 below.
                CurData = 1
                InitControl()
                UpdateDataNum()
                SetStatus()

                ' Only a non-XML source becomes the current path and name, so for an XML file the
                ' title bar keeps whatever CurName already held.
                If Not IsXml(lcCmd) Then
                    CurPath = lcCmd
                    CurName = System.IO.Path.GetFileNameWithoutExtension(CurPath)
                End If

                SetTitleBar()

                pr_caption = XML_ROOT

                cboTitle.Tag = 0
                cboTitle.SelectedIndex = 0
                UpdateCurData()
                SetControl()
                cboTitle.Tag = 1

                ' Cleared after the controls are filled, so the freshly loaded record starts as
                ' unmodified.
                DataChanged = 0

            Else
                Application.Exit()

            End If

        Else

            Application.Exit()

        End If

    End Sub

    ''' <summary>
    ''' Empties every input and result label and restores default choices. A nonzero nHold keeps the
    ''' two steel grades and the bolt size as they are.
    ''' </summary>
    Private Sub InitControl(Optional ByVal nHold As Integer = 0)

        Dim i As Integer
        Dim j As Integer

        For i = 0 To 12
            txtDatf1(i).Text = ""
        Next i

        For i = 0 To 2
            For j = 0 To 3
                txtDatf2(i, j).Text = ""
            Next j
        Next i

        ' These two boxes feed datf1(14) and datf1(15), which default to 1 rather than blank.
        txtSvf12.Text = "1"
        txtSvf13.Text = "1"
        txtSvf14.Text = ""
        txtSvf15.Text = ""
        txtSvf16.Text = ""

        For i = 0 To 2
            cboShape(i).SelectedIndex = 0
        Next i

        radShape0.Checked = True
        radSize0.Checked = True

        chkWeb.Checked = True
        chkJoint.Checked = True
        chkSnow.Checked = False
        cboBoltNum.SelectedIndex = 0
        chkScallop.Checked = True
        For i = 0 To A_LBL_RESF
            lblResf(i).Text = ""
        Next i

        lblWarning.Text = ""

        txtTitle.Text = ""

        If nHold = 0 Then
            cboSteelMat0.SelectedIndex = 0
            cboSteelMat1.SelectedIndex = 0
            cboBolt.SelectedIndex = 2
        End If

    End Sub

    ''' <summary>
    ''' Reads the controls into the arrays in a fixed order. First come the shape indices, then the
    ''' overrides for beam shape 4, then the uniform-shape and uniform-size modes, and last the
    ''' dimensions in datf2, which depend on all of the above.
    ''' </summary>
    Private Sub ControlToData()

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        'テキストボックスのデータを内部配列に代入
        For i = 0 To 12
            datf1(i) = StrToFloat(txtDatf1(i).Text)
        Next i

        datf1(14) = StrToFloat(txtSvf12.Text)
        datf1(15) = StrToFloat(txtSvf13.Text)
        datf1(17) = StrToFloat(txtSvf14.Text)
        datf1(18) = StrToFloat(txtSvf15.Text)
        datf1(19) = StrToFloat(txtSvf16.Text)

        '整数項目
        '部材形状の切り替え
        If radShape0.Checked = True Then
            dati(11) = 0
        ElseIf radShape1.Checked Then
            dati(11) = 1
        Else
            dati(11) = 2
        End If

        '部材寸法の切り替え
        If radSize0.Checked = True Then
            dati(12) = 0
        ElseIf radSize1.Checked Then
            dati(12) = 1
        Else
            dati(12) = 2
        End If

        ' Stored inverted: a checked box gives 0. ShowData inverts it back.
        dati(9) = BoolToInt(Not chkWeb.Checked)
        dati(10) = BoolToInt(Not chkJoint.Checked)

        '計算オプション
        opt(0) = cboSteelMat0.SelectedIndex
        opt(4) = cboBolt.SelectedIndex
        opt(5) = cboSteelMat1.SelectedIndex
        opt(6) = cboBoltNum.SelectedIndex
        opt(7) = BoolToInt(chkSnow.Checked)
        opt(8) = BoolToInt(chkScallop.Checked)

        '部材インデックスの設定
        For i = 0 To 2
            dati(i) = cboShape(i).SelectedIndex
            ' dati(0..2) hold the shape per position, and dati(3..5) hold the matching global row
            ' in shape_list.
            dati(3 + i) = GetGlobalIndex(dati(i), cboMemb(i).SelectedIndex)
        Next i

        '継ぎ手部材形状が定形断面の場合
        If dati(0) = 4 Then
            For i = 1 To 2
                dati(i) = dati(0)
                dati(3 + i) = dati(3)
            Next i
            opt(5) = opt(0)
        End If

        '部材形状が統一されている時の入力項目
        If dati(11) = 1 Or dati(12) = 1 Then
            '継ぎ手の部材形状を梁と同じとする
            dati(2) = dati(0)
        End If
        ' A size mode also forces the shape, so dati(12)=2 copies the beam's shape even when the
        ' shape mode is 0.
        If dati(11) = 2 Or dati(12) = 2 Then
            dati(1) = dati(0)
            dati(2) = dati(0)
        End If

        '部材寸法が統一されている時の入力項目
        If dati(12) = 1 Then
            ' Size mode 1 shares only position 2 with the beam, and mode 2 shares both. For
            ' example, with dati(12)=1 and dati(3)=57, dati(5) becomes 57 and dati(4) keeps its
            ' own value.
            dati(5) = dati(3)
        ElseIf dati(12) = 2 Then
            dati(4) = dati(3)
            dati(5) = dati(3)
        End If

        '部材形状の一括指定
        For i = 0 To 2
            '部材寸法の代入
            For j = 0 To 4
                datf2(i, j) = 0
            Next j
            '重複チェック
            k = i
            ' k chooses which text-box row supplies the dimensions. With dati(12)=1 and i=2, k is
            ' 0, so position 2 reads the beam's boxes; mode 2 makes every position read row 0.
            If dati(12) = 1 And i = 2 Then
                k = 0
            ElseIf dati(12) = 2 Then
                k = 0
            End If

            ' Shape 3 takes four dimensions typed by the user, and shape 5 copies five values from
            ' its shape_list row. For any other shape the row stays at the zeros set above.
            If dati(i) = 3 Then
                For j = 0 To 3
                    datf2(i, j) = StrToFloat(txtDatf2(k, j).Text)
                Next j
            ElseIf dati(i) = 5 Then
                For j = 0 To 4
                    datf2(i, j) = shape_list(dati(3 + i), j)
                Next j
            End If

        Next i

        title = txtTitle.Text
        ' An empty title is stored as TITLE_NONE.
        If title = "" Then title = TITLE_NONE

    End Sub

    ''' <summary>
    ''' Reverses ControlToData, with whole-number formatting. It ends with SetControl so that the
    ''' enabled state follows the restored radios and shapes.
    ''' </summary>
    Private Sub ShowData()

        Dim i As Integer
        Dim j As Integer


        'テキストボックスの入力項目を表示
        For i = 0 To 12
            txtDatf1(i).Text = FloatToStr(datf1(i), 0)
        Next i

        txtSvf12.Text = FloatToStr(datf1(14), 0)
        txtSvf13.Text = FloatToStr(datf1(15), 0)
        txtSvf14.Text = FloatToStr(datf1(17), 0)
        txtSvf15.Text = FloatToStr(datf1(18), 0)
        txtSvf16.Text = FloatToStr(datf1(19), 0)

        '整数項目
        '部材形状の切り替え
        If dati(11) = 0 Then
            radShape0.Checked = True
        ElseIf dati(11) = 1 Then
            radShape1.Checked = True
        Else
            radShape2.Checked = True
        End If

        '部材寸法の切り替え
        If dati(12) = 0 Then
            radSize0.Checked = True
        ElseIf dati(12) = 1 Then
            radSize1.Checked = True
        Else
            radSize2.Checked = True
        End If

        '梁端部の材端補剛
        chkWeb.Checked = Not (IntToBool(dati(9)))
        chkJoint.Checked = Not (IntToBool(dati(10)))

        '計算オプション
        cboSteelMat0.SelectedIndex = opt(0)
        cboBolt.SelectedIndex = opt(4)
        cboSteelMat1.SelectedIndex = opt(5)
        cboBoltNum.SelectedIndex = opt(6)
        chkSnow.Checked = IntToBool(opt(7))
        chkScallop.Checked = IntToBool(opt(8))

        '部材形状
        For i = 0 To 2
            cboShape(i).SelectedIndex = dati(i)
            ' If GetMembIndex gives an index that the member list does not hold, the exception
            ' falls back to entry 0.
            Try
                cboMemb(i).SelectedIndex = GetMembIndex(dati(i), dati(3 + i))
            Catch ex As Exception
                cboMemb(i).SelectedIndex = 0
            End Try

            '部材寸法
            If dati(i) <> 3 Then
                '部材形状が任意でない時は初期化
                For j = 0 To 3
                    txtDatf2(i, j).Text = ""
                Next j
            Else
                For j = 0 To 3
                    txtDatf2(i, j).Text = FloatToStr(datf2(i, j), 0)
                Next j
            End If
        Next i

        txtTitle.Text = title
        UpdateDataNum()
        SetControl()

    End Sub

    ''' <summary>
    ''' bFlagMO governs each position's shape combo, and bFlagSize governs its member combo and
    ''' dimension boxes. Position 0 is never disabled by these flags.
    ''' </summary>
    Private Sub SetControl()
        '追加入力コントロールの表示・非表示設定

        Dim i As Integer
        Dim j As Integer
        Dim bFlagMO(2) As Boolean
        Dim bFlagSize(2) As Boolean
        Dim bFlag As Boolean

        For i = 0 To 2
            bFlagMO(i) = True
            bFlagSize(i) = True
        Next i

        '部材形状の切り替えによる表示
        If radShape2.Checked = True Or cboShape0.SelectedIndex = 4 Then
            bFlagMO(1) = False
            bFlagMO(2) = False
        ElseIf radShape1.Checked = True Then
            bFlagMO(2) = False
        End If

        '部材寸法の切り替えによる表示
        If radSize2.Checked = True Or cboShape0.SelectedIndex = 4 Then
            bFlagSize(1) = False
            bFlagSize(2) = False
        ElseIf radSize1.Checked = True Then
            bFlagSize(2) = False
        End If

        '部材形状・部材・部材寸法コンボボックス
        For i = 0 To 2
            cboShape(i).Enabled = bFlagMO(i)
            cboMemb(i).Enabled = bFlagSize(i)

            ' Dimension boxes are enabled only when the member combo is enabled and the shape is
            ' 3. Disabled boxes are also emptied, so with radSize1 position 2's boxes are cleared
            ' even if its shape is 3.
            bFlag = bFlagSize(i)
            If bFlag = True Then
                If cboShape(i).SelectedIndex <> 3 Then bFlag = False
            End If

            For j = 0 To 3
                txtDatf2(i, j).Enabled = bFlag
                If bFlag = False Then
                    txtDatf2(i, j).Text = ""
                End If
            Next j
        Next i

        '梁の部材形状が定形断面でない場合
        If cboShape0.SelectedIndex <> 4 Then
            bFlag = True
        Else
            bFlag = False
        End If

        radShape0.Enabled = bFlag
        radShape1.Enabled = bFlag
        radShape2.Enabled = bFlag
        radSize0.Enabled = bFlag
        radSize1.Enabled = bFlag
        radSize2.Enabled = bFlag

        txtDatf11.Enabled = bFlag
        txtDatf12.Enabled = bFlag
        LabelLj1.Enabled = bFlag
        LabelLj2.Enabled = bFlag

        cboSteelMat1.Enabled = bFlag
        LabelSteelMat1.Enabled = bFlag
        cboBolt.Enabled = bFlag
        LabelBolt.Enabled = bFlag

        txtSvf12.Enabled = bFlag
        LabelSvf12.Enabled = bFlag
        txtSvf13.Enabled = bFlag
        LabelSvf13.Enabled = bFlag
        txtSvf14.Enabled = bFlag
        LabelNL.Enabled = bFlag
        txtSvf15.Enabled = bFlag
        LabelNE.Enabled = bFlag
        txtSvf16.Enabled = bFlag
        LabelSvf16.Enabled = bFlag

        LabelComment.Enabled = bFlag

        chkWeb.Enabled = bFlag
        chkJoint.Enabled = bFlag

        cboBoltNum.Enabled = bFlag
        LabelBoltNum.Enabled = bFlag
        ' This runs after the general setting and so decides txtSvf12 alone: checked disables it
        ' and unchecked enables it, whatever the beam shape is.
        If chkScallop.Checked = True Then
            txtSvf12.Enabled = False
        Else
            txtSvf12.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the member list of position nPos. Entry 0 is the select or input prompt, and it is
    ''' followed by the rows shape_index(g,0) to shape_index(g,1). List entry n therefore stands for
    ''' global row shape_index(g,0)+n-1, the mapping that GetGlobalIndex and GetMembIndex convert.
    ''' </summary>
    Private Sub SetMembList(ByVal nPos As Integer)

        'コンボボックスに部材の一覧の設定

        Dim i As Integer
        Dim j As Integer
        Dim nShapeIndex As Integer

        Dim nGroup As Integer

        Dim sMark(5) As String
        Dim vList(4) As Double

        sMark(0) = "H"
        sMark(1) = "H"
        sMark(2) = "H"
        ' Shape 3 has no prefix, and so it gets only the input entry and no list.
        sMark(3) = ""               '任意断面
        sMark(4) = "2C"
        sMark(5) = "H"

        'コンボボックス初期化
        nShapeIndex = cboShape(nPos).SelectedIndex
        cboMemb(nPos).Items.Clear()

        If sMark(nShapeIndex) = "" Then
            cboMemb(nPos).Items.Add(MEMB_INPUT)
        Else
            ' Shapes 0 to 4 find their group through ShapeGroup, while shape 5 always uses group
            ' row 6 with the H prefix.
            If nShapeIndex < 5 Then
                cboMemb(nPos).Items.Add(MEMB_SELECT)
                '一覧の表示
                nGroup = ShapeGroup(nShapeIndex)
                For i = shape_index(nGroup, 0) To shape_index(nGroup, 1)
                    For j = 0 To 4
                        vList(j) = shape_list(i, j)
                    Next j
                    cboMemb(nPos).Items.Add(GetMembStr(sMark(nShapeIndex), vList))
                Next i
            Else
                cboMemb(nPos).Items.Add(MEMB_SELECT)
                For i = shape_index(6, 0) To shape_index(6, 1)
                    For j = 0 To 4
                        vList(j) = shape_list(i, j)
                    Next j
                    cboMemb(nPos).Items.Add(GetMembStr("H", vList))
                Next i
            End If
        End If

        cboMemb(nPos).SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Converts a list position into a global row. With shape_index(g,0)=40, entry 3 gives
    ''' 40+3-1=42. The prompt entry 0, or a shape whose ShapeGroup is negative, gives 0.
    ''' </summary>
    Private Function GetGlobalIndex(ByVal nShape As Integer, ByVal nIndex As Integer) As Integer

        If nIndex = 0 Or ShapeGroup(nShape) < 0 Then
            GetGlobalIndex = 0
        Else
            GetGlobalIndex = shape_index(ShapeGroup(nShape), 0) + nIndex - 1
        End If

    End Function

    ''' <summary>
    ''' The inverse of GetGlobalIndex: row 42 with a group start of 40 gives 42-40+1=3.
    ''' </summary>
    Private Function GetMembIndex(ByVal nShape As Integer, ByVal nIndex As Integer) As Integer

        If nIndex = 0 Or ShapeGroup(nShape) < 0 Then
            GetMembIndex = 0
        Else
            GetMembIndex = nIndex - shape_index(ShapeGroup(nShape), 0) + 1
        End If

    End Function

    ''' <summary>
    ''' A nonzero err_num blanks every result and shows a message for codes 1 to 5; any other
    ''' nonzero code leaves the warning empty. Otherwise the results are formatted, and flagged
    ''' values turn OrangeRed.
    ''' </summary>
    Private Sub ShowResult()

        Dim i As Integer

        lblWarning.Text = ""

        If err_num <> 0 Then
            For i = 0 To A_LBL_RESF
                lblResf(i).Text = ""
            Next i

            Select Case err_num
            Case 1
                lblWarning.Text = "部材が指定されていない"
            Case 2
                lblWarning.Text = "部材寸法の値に誤りがある"
            Case 3
                lblWarning.Text = "スパン長の値に誤りがある"
            Case 4
                lblWarning.Text = "スパン長または継ぎ手長の値に誤りがある"
            Case 5
                lblWarning.Text = "部材種別が混用されている"
            End Select

            Exit Sub
        End If

        SetResultItem()

        '計算結果を表示
        For i = 0 To A_LBL_RESF
            lblResf(i).Text = m_dsp(i)
            If dsp_flag(i) = 0 Then
                lblResf(i).ForeColor = Color.Black
            Else
                lblResf(i).ForeColor = Color.OrangeRed
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Builds the display strings m_dsp and the flags dsp_flag. A value is flagged when its ratio
    ''' exceeds 1; every slot starts as blank and unflagged.
    ''' </summary>
    Private Sub SetResultItem()

        Dim i As Integer
        Dim j As Integer

        For i = 0 To A_LBL_RESF
            m_dsp(i) = ""
            dsp_flag(i) = 0
        Next i

        For i = 0 To 4
            m_dsp(i) = Form_22(resf(21 + i))
            If resf(21 + i) > 1 Then
                dsp_flag(i) = 1
            End If

            ' The second mapping skips i=2. For i=0 and 1 it fills labels 5 and 6, and for i=3 and
            ' 4 labels 7 and 8, so labels 0 to 8 show resf(21) to resf(29). For example, i=3 gives
            ' j=7 and reads resf(28).
            If i <> 2 Then
                If i < 2 Then
                    j = 5 + i
                Else
                    j = 4 + i
                End If

                m_dsp(j) = Form_22(resf(21 + j))
                If resf(21 + j) > 1 Then
                    dsp_flag(j) = 1
                End If
            End If
        Next i

        ' Labels 9 to 11 show resf(38) to resf(40) with three decimals and are never flagged.
        For i = 0 To 2
            m_dsp(9 + i) = FloatToStr(resf(38 + i), 3)
        Next i

        For i = 0 To 3
            ' Labels 12 to 15 come from resf(30) to resf(33), and labels 16 to 19 from resf(34) to
            ' resf(37).
            m_dsp(12 + i) = Form_22(resf(30 + i))
            If resf(30 + i) > 1 Then
                dsp_flag(12 + i) = 1
            End If

            m_dsp(16 + i) = Form_22(resf(34 + i))
            If resf(34 + i) > 1 Then
                dsp_flag(16 + i) = 1
            End If
        Next i

        ' Labels 20, 21, 25 and 26 are filled only when resf(58) and resf(59) together exceed
        ' 0.001 in absolute value. For example, 0 and 0.0005 sum to 0.0005, so those labels stay
        ' blank.
        If Math.Abs(resf(58)) + Math.Abs(resf(59)) > 0.001 Then
            For i = 0 To 1
                m_dsp(20 + i) = resf(54 + i).ToString("##0.00")
                If resf(54 + i) > 1 Then
                    dsp_flag(20 + i) = 1
                End If

                m_dsp(25 + i) = resf(58 + i).ToString("##0.00")
            Next i
        End If

        ' Each position i reads the pair resi(2i) and resi(2i+1) into label 22+i. Codes 0 to 2
        ' give FA to FC and any other code gives FD, so 1 and 3 show as "FB / FD". A negative
        ' first code leaves the label blank.
        For i = 0 To 2
            If resi(i * 2) >= 0 Then
                Dim sMark As String

                For j = 0 To 1
                    If resi(i * 2 + j) = 0 Then
                        sMark = "FA"
                    ElseIf resi(i * 2 + j) = 1 Then
                        sMark = "FB"
                    ElseIf resi(i * 2 + j) = 2 Then
                        sMark = "FC"
                    Else
                        sMark = "FD"
                    End If

                    If j = 0 Then
                        m_dsp(22 + i) = sMark
                    Else
                        m_dsp(22 + i) = m_dsp(22 + i) + " / " + sMark
                    End If
                Next j
            End If
        Next i

        If resf(56) > 0.01 Then
            ' resf(56) is shown times ten, with the ratio resf(57) appended when it is positive.
            ' For example, 1.25 and 480 give "12.5  →  1/480".
            m_dsp(A_LBL_RESF) = (10 * resf(56)).ToString("###0.0")
            If resf(57) > 0.01 Then
                m_dsp(A_LBL_RESF) = m_dsp(A_LBL_RESF) + "  →  1/" + resf(57).ToString("#####0")
            End If
        End If

    End Sub

    ''' <summary>
    ''' An empty CurName shows the untitled caption.
    ''' </summary>
    Private Sub SetTitleBar()
        'タイトルバーに現在のファイル名を表示
        If CurName = "" Then
            Me.Text = "無題 - 大梁の設計"
        Else
            Me.Text = CurName & " - 大梁の設計"
        End If
    End Sub

End Class
