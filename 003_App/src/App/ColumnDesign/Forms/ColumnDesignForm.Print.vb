Namespace App.ColumnDesign.Forms
Partial Class ColumnDesignForm

    '印刷するデータ (1 から、1 = 印刷する)
    Private pr_flag() As Integer

#Region "印刷"
    ''' <summary>
    ''' Opens the page layout dialog modally and disposes of it afterwards; nothing in this method
    ''' reads what was chosen in it.
    ''' </summary>
    Private Sub MnuPrnStyle_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim f As New PageLayoutForm
        f.ShowDialog()
        f.Dispose()
    End Sub

    ' MnuPrintData (Tag 1) asks which records to print; the others print every record.
    Private Sub MnuPrint_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer

        PutCurData()
        ' pr_flag counts from 1, so it gets iMax + 1 slots. Slot 0 is never set, and PrintControl
        ' reads pr_flag(i) for record selDat(i - 1).
        ReDim pr_flag(iMax)
        If CStr(CType(sender, ToolStripItem).Tag) = "1" Then
            Dim s As New TitleSelectionForm()
            s.Mode = 2
            s.ItemCount = iMax
            ReDim s.Titles(iMax)
            ReDim s.CheckedFlags(iMax)
            For i = 0 To iMax - 1
                s.Titles(i) = selDat(i).Name
            Next i
            ' The flags are copied even when the dialog is cancelled. In that case the method
            ' returns before the printer dialog, so the copied flags are never printed.
            Dim ok As Boolean = s.ShowDialog() = DialogResult.OK
            For i = 0 To iMax - 1
                pr_flag(i + 1) = s.CheckedFlags(i)
            Next i
            s.Dispose()
            If Not ok Then Exit Sub
        Else
            For i = 1 To iMax
                pr_flag(i) = 1
            Next i
        End If

        ' A new PrinterSettings object each time means the print dialog starts from the default
        ' printer rather than from the previous choice.
        PrintDialog1.PrinterSettings = New PrinterSettings()
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            ' When there is no file name, str_MuDai_Data is used, the same fallback that
            ' SetTitleBar uses.
            PrintDocument1.DocumentName = If(sFileName = "", str_MuDai_Data, sFileName)
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub MnuPreview_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer
        Dim f As New PrintPreviewForm

        PutCurData()
        ReDim pr_flag(iMax)
        For i = 1 To iMax
            pr_flag(i) = 1
        Next i
        PrintDocument1.DocumentName = If(sFileName = "", str_MuDai_Data, sFileName)
        ' The preview's own Print button prints the same document.
        f.PreviewControl.Document = PrintDocument1
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub BtnPrint_Click(ByVal sender As Object, ByVal e As EventArgs)
        MnuPrint_Click(sender, e)
    End Sub

    Private Sub BtnPreview_Click(ByVal sender As Object, ByVal e As EventArgs)
        MnuPreview_Click(sender, e)
    End Sub

    ' Every pass over the document (print or preview) starts from the first page and record.
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs)
        pr_page_count = 1
        pr_data_count = 1
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' A page count of 0 marks a finished document, and a Nothing pr_flag means no menu has set
        ' the flags yet. Either way the page ends with HasMorePages left at its default of False.
        If pr_page_count = 0 Or pr_data_count = 0 Or pr_flag Is Nothing Then Exit Sub
        If pr_page_count = 1 Then
            ' Only the first page calls PrintInit with the page size. If that leaves pr_xn or
            ' pr_yn at 0, the document ends without printing any record.
            PrintInit(e.Graphics, e.PageBounds.Width, e.PageBounds.Height, 1)
            If pr_xn = 0 Or pr_yn = 0 Then
                pr_page_count = 0
                e.HasMorePages = False
                Exit Sub
            End If
        End If

        ' For example, with 5 flagged records and pr_yn = 2, pages return 3, 5 and then 0. The
        ' page count goes 1, 2, 3 and then is reset to 0.
        pr_data_count = PrintControl(e.Graphics)
        If pr_data_count = 0 Then
            pr_page_count = 0
            e.HasMorePages = False
        Else
            pr_page_count += 1
            max_page += 1
            e.HasMorePages = True
        End If
    End Sub

    ''' <summary>
    ''' Prints one page from record pr_data_count on and returns the record (from 1) where the
    ''' next page starts, or 0 when none is left.
    ''' </summary>
    Private Function PrintControl(ByVal g As Graphics) As Integer
        ' cnt counts the records already placed on this page.
        Dim i As Integer, cnt As Integer = 0

        cur_x = origin_x
        cur_y = origin_y
        PrintPageNum(g, pr_page_count)
        If pr_page_count = 1 Then PrintCaption(g)

        ' i runs from 1, matching pr_flag. For example, i = 3 calculates and prints selDat(2).
        For i = pr_data_count To iMax
            If pr_flag(i) = 1 Then
                ' The return comes before printing, so the record that did not fit starts the next
                ' page.
                If cnt = pr_yn Then Return i
                DoCalc(i - 1)
                PrintData(g, selDat(i - 1))
                cnt += 1
                ' Only column 0 is used. After each record the frame moves down one row of pr_yw
                ' lines.
                SetPrnInfo(0, cnt)
            End If
        Next i
        Return 0
    End Function

    ' The frame of the next record: column nCol, row nRow of the page.
    Private Sub SetPrnInfo(ByVal nCol As Integer, ByVal nRow As Integer)
        ' With pr_xw = 89 and pr_yw = 10 set on load, row 2 starts at origin_y + 2 * 10 * pr_lh.
        cur_x = origin_x + nCol * pr_xw * pr_cw
        cur_y = origin_y + nRow * pr_yw * pr_lh
    End Sub

    ' One record's inputs and results at cur_x, cur_y.
    Private Sub PrintData(ByVal g As Graphics, ByVal r As DesignRecord)
        Dim m() As Double = r.Moments
        Dim s As String
        Dim nRow As Integer = 0
        Dim i As Integer

        ' Rows are the title, the section, the lengths, one or two moment rows, and then either
        ' the results or a fault line.
        PrintText(g, 0, nRow, "■ " & r.Name) : nRow += 1
        ' Codes(0) indexes the shape list and Codes(3) indexes SteelGrades.
        s = "断面 " & CboShape.Items(r.Codes(0)).ToString() & " " & SectionText(r) & "  " & SteelGrades(r.Codes(3))
        If r.Codes(0) <= SHAPE_BH Then s &= "  " & CboAxis.Items(r.Codes(2)).ToString()
        If r.Codes(4) = 1 Then s &= "  CFT Fc=" & FloatToStr(r.Values(3), 1)
        PrintText(g, 1, nRow, s) : nRow += 1
        PrintText(g, 1, nRow, "L1=" & FloatToStr(r.Values(0), 3) & "m  Lkx=" & FloatToStr(r.Values(1), 3) &
                  "m  Lky=" & FloatToStr(r.Values(2), 3) & "m") : nRow += 1
        ' The Y row is printed only when Codes(8) is 1. m(8 * i) selects X moments 0-7 or Y
        ' moments 8-15.
        For i = 0 To If(r.Codes(8) = 1, 1, 0)
            PrintText(g, 1, nRow, If(i = 0, "X ", "Y ") & "MLU,MLD=" & m(8 * i) & "," & m(8 * i + 1) &
                      "  MEU,MED=" & m(8 * i + 2) & "," & m(8 * i + 3) & "  QL,QE=" & m(8 * i + 4) & "," & m(8 * i + 5) &
                      "  NL,NE=" & m(8 * i + 6) & "," & m(8 * i + 7)) : nRow += 1
        Next i
        ' Any Kind other than 0 prints the fault line with its code and stops there.
        If r.Kind <> 0 Then
            PrintText(g, 1, nRow, "入力に誤りがある (" & r.Kind & ")")
            Exit Sub
        End If
        ' LabelTexts is read only after SetResultItem(r). The entries used are 0-5, 8-15 and
        ' 20-22.
        SetResultItem(r)
        PrintText(g, 1, nRow, "λx=" & LabelTexts(0) & "  λy=" & LabelTexts(1) & "  Λ=" & LabelTexts(2) &
                  "  fc=" & LabelTexts(3) & "  fb=" & LabelTexts(4) & "  fs=" & LabelTexts(5) & " N/mm2") : nRow += 1
        PrintText(g, 1, nRow, "検定比 (長期/短期)  軸力 " & LabelTexts(8) & "/" & LabelTexts(9) & "  柱頭 " &
                  LabelTexts(10) & "/" & LabelTexts(11) & "  柱脚 " & LabelTexts(12) & "/" & LabelTexts(13) &
                  "  せん断 " & LabelTexts(14) & "/" & LabelTexts(15)) : nRow += 1
        PrintText(g, 1, nRow, "幅厚比 " & LabelTexts(20) & "   最大の検定比 " & LabelTexts(21) & "  " & LabelTexts(22))
    End Sub

    Private Function SectionText(ByVal r As DesignRecord) As String
        Dim v() As Double = r.Values
        ' For example, v(6) = 300 and v(7) = 12 give "300x300x12", with the first dimension
        ' repeated.
        If r.Codes(0) = SHAPE_BOX Then Return v(6) & "x" & v(6) & "x" & v(7)
        If r.Codes(0) = SHAPE_BOX_LIST Then Return v(6) & "x" & v(7) & "x" & v(8)
        Return v(6) & "x" & v(7) & "x" & v(8) & "x" & v(9)
    End Function
#End Region

#Region "ヘルプ"
    Private Sub MnuHelpFile_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The help file is looked for beside the executable, and an error box is shown when it is
        ' missing.
        Dim s As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), Configuration.HelpFileName)
        If File.Exists(s) Then
            Help.ShowHelp(Me, s, HelpNavigator.TableOfContents)
        Else
            MsgBox("ヘルプファイルが見つかりません", MsgBoxStyle.Critical, "エラー")
        End If
    End Sub

    Private Sub BtnHelp_Click(ByVal sender As Object, ByVal e As EventArgs)
        MnuHelpFile_Click(sender, e)
    End Sub

    Private Sub MnuAbout_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim f As New AboutForm
        f.ShowDialog()
        f.Dispose()
    End Sub
#End Region

#Region "グラフ"
    ''' <summary>
    ''' Calculates the record on screen and shows the N-M interaction of the chosen axis with its
    ''' design points (long and short term, column top and bottom).
    ''' </summary>
    Private Sub LinkShowGraph_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        ' The inputs on screen go straight into the current record, and it is calculated whether
        ' or not it was calculated before.
        ControlToData(idat)
        DoCalc(idat)
        ShowResult(idat)
        Dim r As DesignRecord = selDat(idat)
        If r.Kind <> 0 Then Exit Sub

        ' st(8) to st(11) become the long and short values of Na and Ma. st(15) times st(17) or
        ' st(18) gives the tension limits, scaled by 1/1000 and 1/1000000.
        Dim st() As Double = r.Stresses, m() As Double = r.Moments
        ' kL is 1.5 when Codes(9) is 1, so long-term tension limits use the short-term factor.
        Dim kL As Double = If(r.Codes(9) = 1, 1.5, 1)
        Dim k As Double = r.Values(5)
        Dim pts As New List(Of PointF)
        Dim pos As Integer
        For pos = 0 To 1
            ' There are two long-term points: |MLU| and |MLD|, each paired with NL.
            pts.Add(New PointF(CSng(Math.Abs(m(pos))), CSng(m(6))))
        Next pos
        Dim nLong As Integer = pts.Count
        For pos = 0 To 1
            For Each Ns As Double In New Double() {m(6) + Math.Abs(m(7)), m(6) - Math.Abs(m(7))}
                ' For example, MLU = 100, MEU = -50, k = 1.5, NL = 800 and NE = -200 give (175,
                ' 1000) and (175, 600).
                pts.Add(New PointF(CSng(Math.Abs(m(pos)) + k * Math.Abs(m(2 + pos))), CSng(Ns)))
            Next
        Next pos
        ' 引張側は ft·A と ft·Z の直線。
        Dim f As New ColumnGraphForm(r.Name, st(8), st(9), st(10), st(11),
            kL * st(15) * st(17) / 1000, 1.5 * st(15) * st(17) / 1000,
            kL * st(15) * st(18) / 1000000.0, 1.5 * st(15) * st(18) / 1000000.0, pts.ToArray(), nLong)
        ' The graph form is shown modeless with this form as its owner.
        f.Show(Me)
    End Sub
#End Region

End Class
End Namespace
