' Handles the main form's menus, printing and a few input controls, all working on shared state:
' the record array Data, its count Counter, the 1-based current index CurData, CurMode and the
' unsaved-edit counter DataChanged. Open and save go through FileToData and DataToFile, then
' rebuild cboTitle and reset the current record. Printing marks records in the 1-based pr_flag
' array and sets pr_page_count and pr_data_count to 1, after which PrintDocument1 drives PrintPage
' until PrintControl reports nothing left. Delete and reorder rewrite Data through a temporary
' binary file. cboTitle.Tag is held at 0 while the list is refilled and set back to 1 afterwards.
Imports System
Imports System.IO
Imports System.Math

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "データ構造"
    ''' <summary>
    ''' Record with a title, one- and two-dimensional Double arrays, Integer arrays and an error
    ''' number; the arrays are dynamic, so their sizes are fixed wherever a record is filled.
    ''' </summary>
    Private Structure OneData
        Public title As String
        Public datf1() As Double
        Public datf2(,) As Double
        Public dati() As Integer
        Public opt() As Integer
        Public resf() As Double
        Public resi() As Double
        Public err_num As Integer
    End Structure

#End Region

#Region "プリントルーチン"
    ''' <summary>
    ''' Runs once per page while PrintDocument1 prints or previews; both counters must be nonzero,
    ''' so it only works after mnuPrint_Click or mnuPreview_Click has set them to 1.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If pr_page_count = 0 Or pr_data_count = 0 Then Exit Sub

        '２ページ目以降の初期設定
        If pr_page_count = 1 Then
            ' The layout is computed only when pr_page_count is 1; a zero pr_xn or pr_yn means
            ' nothing fits, so the job ends with both counters cleared.
            PrintInit(e.Graphics, e.PageBounds.Width, e.PageBounds.Height, 0)

            If pr_xn = 0 Or pr_yn = 0 Then
                pr_page_count = 0
                pr_data_count = 0
                e.HasMorePages = False
                Exit Sub
            End If
        End If

        'データのプリント
        pr_data_count = PrintControl(e.Graphics)
        ' Clearing both counters at the end makes any later stray call stop at the guard at the
        ' top.
        If pr_data_count = 0 Then
            pr_page_count = 0
            e.HasMorePages = False
        Else
            pr_page_count = pr_page_count + 1
            'タイトル等初期設定設定モードをこわす
            max_page = max_page + 1
            e.HasMorePages = True
        End If

    End Sub

#End Region

#Region "[ファイル]ロード関連メニュー処理"
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

        ' Prompts only when records exist and edits are unsaved; 0 from ShowConfirm saves, -1
        ' cancels the close, and any other answer closes without saving.
        If Counter > 0 And DataChanged > 0 Then
            Select Case ShowConfirm(1) '変更を保存しますか
                Case 0  '「はい」ならセーブ
                    Call mnuSave_Click(sender, e)
                Case -1
                    e.Cancel = True
                    Exit Sub
            End Select
        End If

    End Sub

    'ファイルオープン
    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click

        OpenFileDialog1.FilterIndex = 1
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' Pending edits are checked only after a file has been picked; a 0 from ShowConfirm(2)
            ' drops the load and keeps the current data.
            If DataChanged > 0 Then '変更されている場合
                If ShowConfirm(2) = 0 Then Exit Sub
            End If


            ' A positive result means the load worked; if it does not, the list, paths and
            ' DataChanged stay as they were.
            If FileToData(OpenFileDialog1.FileName) > 0 Then

                'cbotitle入れなおし
                cboTitle.Tag = 0
                cboTitle.Items.Clear()
                Dim i As Integer
                For i = 0 To Counter - 1
                    cboTitle.Items.Add(Data(i).title)
                Next

                CurMode = 1  '次項目へ
                ' CurData is 1-based while Data and the combo are 0-based, so record 1 is Data(0)
                ' and combo index 0.
                CurData = 1  '最初のデータ
                InitControl(0)

                UpdateDataNum()               '総数表示更新
                SetStatus()                   'statusbar

                CurPath = OpenFileDialog1.FileName
                CurName = Path.GetFileNameWithoutExtension(CurPath)
                SetTitleBar()
                pr_caption = XML_ROOT

                cboTitle.Tag = 0
                cboTitle.SelectedIndex = 0   'コントロールに表示

                Call UpdateCurData()
                Call SetControl()

                cboTitle.Tag = 1
                ' Cleared last so that none of the refresh steps above leaves the newly loaded
                ' file marked as changed.
                DataChanged = 0

            End If

        End If

    End Sub

    '名前をつけて保存
    Private Sub mnuName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuName.Click

        If Counter = 0 Then Exit Sub
        SaveFileDialog1.FilterIndex = 1

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' When CurMode is positive, edits still in the controls are committed so the file
            ' includes them.
            If CurMode > 0 Then Call PutCurData() 'コントロールに入力中のデータを保存

            If DataToFile(SaveFileDialog1.FileName) > 0 Then

                ' The path and title bar change only after the write succeeds.
                CurPath = SaveFileDialog1.FileName
                CurName = Path.GetFileNameWithoutExtension(CurPath)
                SetTitleBar()

            End If

        End If

    End Sub

    '上書き保存
    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click

        If Counter = 0 Then Exit Sub

        'ファイル未指定またはxmlファイル指定の場合
        If CurPath = "" Or IsXml(CurPath) Then
            mnuName_Click(sender, e)
        Else
            If CurMode > 0 Then Call PutCurData() 'コントロールに入力中のデータを保存
            DataToFile("")
        End If

    End Sub

#End Region

#Region "[ファイル]印刷関連メニュー処理"
    '印刷スタイル設定
    Private Sub mnuPrnStyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrnStyle.Click

        Dim f As New PageLayoutForm
        f.ShowDialog()
        f.Dispose()

    End Sub

    '印刷
    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click, mnuPrintData.Click
        Dim Idx As Integer

        If Counter = 0 Then Exit Sub
        If CurMode > 0 Then Call PutCurData() 'コントロールに入力中のデータを保存

        ' pr_flag is 1-based: Counter+1 slots with index 0 unused, one flag per record.
        ReDim pr_flag(Counter)

        ' Tag is read late-bound from the sender; any value other than 1 prints every record.
        If sender.Tag <> 1 Then  '全出力の場合
            For Idx = 1 To Counter
                pr_flag(Idx) = 1
            Next
        Else 'データ選択出力の場合
            Dim s As New TitleSelectionForm()
            s.Mode = 2
            s.ItemCount = Counter
            ReDim s.Titles(Counter)
            ReDim s.CheckedFlags(Counter)
            For Idx = 0 To Counter - 1
                s.Titles(Idx) = Data(Idx).title
            Next
            If s.ShowDialog() = Windows.Forms.DialogResult.OK Then
                For Idx = 0 To Counter - 1
                    ' The dialog's flags are 0-based, so each one moves up a slot: record 0's flag
                    ' goes to pr_flag(1).
                    pr_flag(Idx + 1) = s.CheckedFlags(Idx)
                Next
                s.Dispose()
            Else
                s.Dispose()
                Exit Sub
            End If

        End If

        ' A fresh PrinterSettings makes the dialog start from default settings each time.
        PrintDialog1.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            ' Both counters are set only after the user confirms, just before Print starts the
            ' PrintPage calls.
            pr_page_count = 1
            pr_data_count = 1

            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            If CurName = "" Then
                PrintDocument1.DocumentName = TITLE_NONE
            Else
                PrintDocument1.DocumentName = CurName
            End If

            PrintDocument1.Print()

        End If

    End Sub

    'プレビュー
    Private Sub mnuPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPreview.Click
        Dim Idx As Integer
        Dim OK As Integer
        Dim f As New PrintPreviewForm

        If Counter = 0 Then Exit Sub
        If CurMode > 0 Then Call PutCurData() 'コントロールに入力中のデータを保存

        ' Preview renders through the same PrintPage handler, so the counters and flags must be
        ' ready before it is shown.
        pr_page_count = 1
        pr_data_count = 1

        ReDim pr_flag(Counter)

        For Idx = 1 To Counter
            pr_flag(Idx) = 1
        Next

        If CurName = "" Then
            PrintDocument1.DocumentName = TITLE_NONE
        Else
            PrintDocument1.DocumentName = CurName
        End If

        f.PreviewControl.Document = PrintDocument1
        OK = 0
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            OK = 1
        End If
        f.Dispose()
        ' Printing after preview goes through mnuPrint_Click with this sender, so its Tag decides
        ' between all records and chosen ones.
        If OK > 0 Then Call mnuPrint_Click(sender, e)
    End Sub

    '終了
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Close()
    End Sub

#End Region

#Region "[項目]メニュー処理"
    '前のデータ
    Private Sub mnuBeforeData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBeforeData.Click

        ' Navigation only moves the combo selection; loading the record is left to whatever reacts
        ' to the selection change.
        If cboTitle.SelectedIndex > 0 Then
            cboTitle.SelectedIndex -= 1
        End If

    End Sub

    '次のデータ
    Private Sub mnuNextData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNextData.Click

        If cboTitle.SelectedIndex < cboTitle.Items.Count - 1 Then
            cboTitle.SelectedIndex += 1
        End If

    End Sub

    '計算
    Private Sub mnuCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCalc.Click
        ControlToData()
        DoCalc()
        ShowResult()
        ' The result is written back to slot CurData-1; with CurData 1 that is Data(0).
        PutOneData(CurData - 1, 0)
    End Sub

    'データ削除
    Private Sub mnuDeleteData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteData.Click
        Const Del_Mark As Integer = 1       '削除マーク
        Dim i As Integer
        Dim TmpFile As String
        Dim b As Integer

        Dim s As New TitleSelectionForm()

        If Counter = 0 Then Exit Sub

        '削除データを選択
        s.Mode = Del_Mark
        s.ItemCount = Counter                     '最大データ数
        ReDim s.Titles(Counter)
        ReDim s.CheckedFlags(Counter)

        For i = 0 To Counter - 1
            s.Titles(i) = Data(i).title
        Next

        ' Rewriting happens only after OK in the picker and a confirmation answer of 1.
        If s.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If ShowConfirm(3) = 1 Then
                TmpFile = GetTempFile(2, 5)
                FileOpen(1, TmpFile, OpenMode.Binary, OpenAccess.Write)

                ' Kept records, the ones with flag 0, are written in their old order while b
                ' counts them; one more record follows as the tail.
                b = 0
                For i = 0 To Counter - 1
                    If s.CheckedFlags(i) = 0 Then
                        b = b + 1    '有効データの数
                        FilePut(1, Data(i))
                    End If
                Next
                FilePut(1, Data(s.CheckedFlags(Counter)))        '一番端は常に有効データ
                FileClose(1)

                '残ったデータを読み込む
                Counter = b
                FileOpen(1, TmpFile, OpenMode.Binary, OpenAccess.Read)
                For i = 0 To Counter - 1
                    InitData(i)
                    FileGet(1, Data(i))
                Next
                FileClose(1)
                InitData(Counter)

                cboTitle.Tag = 0
                cboTitle.Items.Clear()

                For i = 0 To Counter - 1
                    cboTitle.Items.Add(Data(i).title)
                Next

                ' すべて削除したときは一覧が空なので選択しない
                If Counter > 0 Then cboTitle.SelectedIndex = 0
                '表示をアップデート
                CurData = 1
                GetOneData(CurData - 1)
                ShowData()
                ShowResult()
                cboTitle.Tag = 1

                UpdateDataNum()
                ' Incrementing DataChanged makes later open and close prompts ask about saving.
                DataChanged = DataChanged + 1
                System.IO.File.Delete(TmpFile)

            End If
        End If

        ' Reached on every path once the dialog exists, including Cancel.
        s.Dispose()

    End Sub

    'データ入れ替え
    Private Sub mnuSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSortData.Click
        Dim i As Integer
        Dim TmpFile As String

        Dim s As New ItemPickerForm()

        If Counter = 0 Then Exit Sub

        ' An upper bound of Counter-1 gives exactly one slot per record.
        ReDim s.Titles(Counter - 1)
        ReDim s.Codes(Counter - 1)

        For i = 0 To Counter - 1
            s.Titles(i) = Data(i).title
            ' Codes start in identity order 0..Counter-1, and the picker reorders them.
            s.Codes(i) = i
        Next
        If s.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TmpFile = GetTempFile(2, 5)
            FileOpen(1, TmpFile, OpenMode.Binary, OpenAccess.Write)
            For i = 0 To Counter - 1
                ' Codes holds the Data indices in their new order.
                FilePut(1, Data(s.Codes(i)))
            Next
            ' After the reordered records, Data(Counter) is written and all Counter+1 are read
            ' back, so the slot past the end is kept. With Codes {2,0,1}, Data(0) takes old
            ' Data(2).
            FilePut(1, Data(Counter))
            FileClose(1)

            '並べ替えたデータを読み込む
            FileOpen(1, TmpFile, OpenMode.Binary, OpenAccess.Read)
            For i = 0 To Counter
                FileGet(1, Data(i))
            Next
            FileClose(1)

            cboTitle.Tag = 0
            cboTitle.Items.Clear()

            For i = 0 To Counter - 1
                cboTitle.Items.Add(Data(i).title)
            Next

            cboTitle.SelectedIndex = 0
            '表示をアップデート
            CurData = 1
            GetOneData(CurData - 1)
            ShowData()
            ShowResult()
            cboTitle.Tag = 1

            UpdateDataNum()
            DataChanged = DataChanged + 1
            System.IO.File.Delete(TmpFile)

        End If

        s.Dispose()

    End Sub

#End Region

#Region "ヘルプメニュー処理"
    'ヘルプファイル
    Private Sub mnuHelpFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpFile.Click
        Dim s As String

        'ヘルプファイルのパス
        s = Application.ExecutablePath
        s = Path.GetDirectoryName(s)
        ' A backslash is added only when the folder path does not already end with one, so the
        ' name is joined exactly once.
        If Strings.Right(s, 1) <> "\" Then s = s & "\"  '末尾に\をつける
        s = s & Configuration.HelpFileName

        If System.IO.File.Exists(s) Then
            ' Opens the help file's table of contents; if the file is missing, an error box is
            ' shown instead.
            Help.ShowHelp(Me, s, HelpNavigator.TableOfContents)
        Else
            MsgBox("ヘルプファイルが見つかりません", MsgBoxStyle.Critical, "エラー")
        End If


    End Sub

    'Version情報
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim f As New AboutForm

        f.ShowDialog()
        f.Dispose()

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' Reuses the menu handler so the button and the menu find the help file the same way.
        mnuHelpFile_Click(sender, e)
    End Sub

#End Region

    Private Sub cboShape0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboShape0.SelectedIndexChanged, cboShape1.SelectedIndexChanged, cboShape2.SelectedIndexChanged
        ' All three shape combos share this handler; each sender's Tag tells SetMembList which
        ' list to refill before SetControl refreshes the controls.
        SetMembList(sender.Tag)
        SetControl()
    End Sub

    Private Sub radShape0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radShape0.CheckedChanged, radShape1.CheckedChanged, radShape2.CheckedChanged, radSize0.CheckedChanged, radSize1.CheckedChanged, radSize2.CheckedChanged
        ' CheckedChanged fires for both the radio button turned off and the one turned on, so
        ' SetControl runs twice per switch.
        SetControl()
    End Sub

    Private Sub chkScallop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkScallop.CheckedChanged
        ' Toggling the scallop box refreshes the controls the same way the shape and size choices
        ' do.
        SetControl()
    End Sub
End Class
