Imports System.IO
Imports Microsoft.Win32
Namespace RCS8
''' <summary>
''' 各ツールが共有する補助ルーチン(コマンドライン、ファイル形式、数値の変換、メッセージ、XML の書き出し)。
''' ツールは nSeries と nTool で区別する(大梁の設計 = 2, 5、柱の設計 = 2, 6)。
''' </summary>
Public Module Common

    'コマンドライン(先頭は実行ファイル)。起動時の値を読み、差し替えることもできる
    Public CmdLineArgs() As String = Environment.GetCommandLineArgs()

    '最近使ったファイルの保存数
    Private Const RECENT_MAX As Integer = 4

    'コマンドラインで指定されたファイル名(なければ "")
    Public Function GetCmdLine() As String
        ' Index 0 holds the executable path, so the file name is element 1. Surrounding quotes and
        ' spaces are trimmed, and any further arguments are ignored.
        If CmdLineArgs Is Nothing OrElse CmdLineArgs.Length < 2 Then Return ""
        Return CmdLineArgs(1).Trim(""""c, " "c)
    End Function

    Public Function IsXml(ByVal aPath As String) As Boolean
        ' The extension test ignores case, so "A.XML" also counts as XML.
        Return String.Compare(Path.GetExtension(aPath), ".xml", True) = 0
    End Function

    'データファイルの拡張子(例: 2, 5 → "d205")
    Public Function GetDataExt(ByVal nSeries As Integer, ByVal nTool As Integer) As String
        ' nTool is padded to two digits, so 3 and 7 give "d307".
        Return "d" & nSeries.ToString() & nTool.ToString("00")
    End Function

    'ファイルダイアログのフィルタ(データ形式、XML、すべて)
    Public Function GetFilter(ByVal sName As String, ByVal nSeries As Integer, ByVal nTool As Integer) As String
        Dim ext As String = GetDataExt(nSeries, nTool)
        Return sName & " データ (*." & ext & ")|*." & ext & "|XML ファイル (*.xml)|*.xml|すべてのファイル (*.*)|*.*"
    End Function

    '現在のデータ形式の識別番号(旧形式 2610, 2705 とは別の値。2, 5 → 2805、2, 6 → 2806)
    Public Function GetDataID(ByVal nSeries As Integer, ByVal nTool As Integer) As Short
        ' CShort throws OverflowException once the sum passes 32767, for example from nSeries 32
        ' upward.
        Return CShort(1000 * nSeries + 800 + nTool)
    End Function

    '作業用の一時ファイル(空の状態で返す)
    Public Function GetTempFile(ByVal nSeries As Integer, ByVal nTool As Integer) As String
        ' The name depends only on the tool, so a file left by an earlier run is deleted to hand
        ' back a path with no file behind it.
        Dim s As String = Path.Combine(Path.GetTempPath(), "rcs8_" & GetDataExt(nSeries, nTool) & ".tmp")
        If File.Exists(s) Then File.Delete(s)
        Return s
    End Function

    '計算結果欄の背景色
    Public Function GetBackColor() As Color
        Return Color.FromArgb(255, 255, 232)
    End Function

    '文字列 → 数値(数値でなければ 0)
    Public Function StrToFloat(ByVal s As String) As Double
        If s Is Nothing Then Return 0
        ' Val reads only the leading numeric part and always takes "." as the decimal point,
        ' whatever the culture, so "12.5kN" gives 12.5 and "abc" gives 0.
        Return Val(s.Trim())
    End Function

    ''' <summary>
    ''' 数値 → 文字列。nDigit = 0 は入力欄用で、0 は空欄、それ以外は有効数字 7 桁ほど(単精度)で表す。
    ''' nDigit > 0 は小数点以下 nDigit 桁までに丸める(末尾の 0 は付けない)。
    ''' </summary>
    Public Function FloatToStr(ByVal v As Double, ByVal nDigit As Integer) As String
        If nDigit <= 0 Then
            If v = 0 Then Return ""
            ' Converting to Single first drops the binary noise of a Double, so 0.1 prints as
            ' "0.1". An nDigit below zero is handled the same as 0.
            Return CSng(v).ToString(Globalization.CultureInfo.InvariantCulture)
        End If
        ' The "0.###" style pattern keeps the integer digit but drops trailing zeros: 1.23456 with
        ' 3 gives "1.235", 2.5 gives "2.5", and 0 gives "0", not a blank.
        Return Math.Round(v, nDigit).ToString("0." & New String("#"c, nDigit), Globalization.CultureInfo.InvariantCulture)
    End Function

    '検定比の表示(小数点以下 2 桁、値がなければ空欄)
    Public Function Form_22(ByVal v As Double) As String
        If v <= 0 Then Return ""
        ' For example, 1.234 shows as "1.23". Zero and negative values give a blank, so unchecked
        ' items stay empty.
        Return v.ToString("0.00", Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Function BoolToInt(ByVal b As Boolean) As Integer
        Return If(b, 1, 0)
    End Function

    Public Function IntToBool(ByVal n As Integer) As Boolean
        Return n <> 0
    End Function

    '保存先 a に b を写す。値が異なれば 1 を返す(変更数の集計用)
    Public Function CompareFloat(ByRef a As Double, ByVal b As Double) As Integer
        ' Exact equality is used, so any difference counts as a change. Summing the returns over
        ' many fields gives the number of fields changed.
        If a = b Then Return 0
        a = b
        Return 1
    End Function

    Public Function CompareInt(ByRef a As Integer, ByVal b As Integer) As Integer
        If a = b Then Return 0
        a = b
        Return 1
    End Function

    ''' <summary>
    ''' カンマ、空白、タブで区切られた数値を c(0) ～ c(nLast) に読む。足りない分は 0。
    ''' 読んだ個数を返す。
    ''' </summary>
    Public Function LineToVal(ByVal sLine As String, ByVal nLast As Integer, ByRef c() As Double) As Integer
        ' Empty entries are removed, so runs of separators such as ", " count once. A null line
        ' reads as no items.
        Dim items() As String = If(sLine, "").Split(New Char() {","c, " "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
        Dim i As Integer
        ' c must already hold at least nLast + 1 elements. For example, "1, 2  3" with nLast = 4
        ' fills 1, 2, 3, 0, 0 and returns 3; items after c(nLast) are ignored.
        For i = 0 To nLast
            If i < items.Length Then c(i) = Val(items(i)) Else c(i) = 0
        Next i
        Return Math.Min(items.Length, nLast + 1)
    End Function

    'エラーメッセージ
    Public Sub ShowError(ByVal nCode As Integer)
        Dim s As String
        Select Case nCode
            Case 1
                s = "ファイルを読み込めません"
            Case 2
                s = "このツールのデータファイルではありません"
            Case 8
                s = "ファイルに書き込めません"
            ' Codes other than 1, 2 and 8 show a generic text that includes the number.
            Case Else
                s = "エラーが発生しました (" & nCode & ")"
        End Select
        MsgBox(s, MsgBoxStyle.Critical, "エラー")
    End Sub

    ''' <summary>
    ''' 確認メッセージ。1 は はい = 0(保存)、いいえ = 1、キャンセル = -1 を返す。
    ''' 2 と 3 は はい = 1(続ける)、いいえ = 0 を返す。
    ''' </summary>
    Public Function ShowConfirm(ByVal nCode As Integer) As Integer
        Select Case nCode
            Case 1
                ' Closing the box without choosing returns Cancel, which falls to -1 just like the
                ' Cancel button.
                Select Case MsgBox("データが変更されています。変更を保存しますか?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, "確認")
                    Case MsgBoxResult.Yes
                        Return 0
                    Case MsgBoxResult.No
                        Return 1
                    Case Else
                        Return -1
                End Select
            Case 2
                Return If(MsgBox("データが変更されています。変更を破棄してファイルを開きますか?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "確認") = MsgBoxResult.Yes, 1, 0)
            ' Every code other than 1 and 2, not only 3, shows the delete question.
            Case Else
                Return If(MsgBox("選択したデータを削除します。よろしいですか?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "確認") = MsgBoxResult.Yes, 1, 0)
        End Select
    End Function

    '最近使ったファイルをレジストリ(HKCU\sKey の File1 ～ File4)の先頭に置く
    Public Sub PutRecentFile(ByVal aPath As String, ByVal sKey As String)
        Dim list As New List(Of String)
        Dim i As Integer
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(sKey)
            ' The new path goes first. The stored File1..File4 are then appended in order,
            ' skipping blanks and any case-insensitive match of the new path, until four are held.
            ' Stored A, B, C, D with new C gives C, A, B, D; with new E it gives E, A, B, C.
            list.Add(aPath)
            For i = 1 To RECENT_MAX
                Dim s As String = CStr(key.GetValue("File" & i, ""))
                If s <> "" And String.Compare(s, aPath, True) <> 0 And list.Count < RECENT_MAX Then list.Add(s)
            Next i
            For i = 0 To list.Count - 1
                key.SetValue("File" & (i + 1), list(i))
            Next i
        End Using
    End Sub

    Public Sub PutDeclare(ByVal sw As StreamWriter)
        ' The declaration names utf-8, so the writer passed in must encode UTF-8 for the file to
        ' match it.
        sw.WriteLine("<?xml version=""1.0"" encoding=""utf-8""?>")
    End Sub

    ''' <summary>
    ''' 開始タグ。nIndent = -1 はルート(字下げなし)、0 以上は nIndent + 1 段(1 段 2 文字)字下げする。
    ''' </summary>
    Public Sub PutTagOpen(ByVal sw As StreamWriter, ByVal sTag As String, ByVal sAttr As String, ByVal nIndent As Integer)
        ' nIndent -1 writes no spaces, 0 writes two and 1 writes four, which is the indent XmlItem
        ' in frmMain uses for its items.
        sw.Write(New String(" "c, 2 * (nIndent + 1)) & "<" & sTag)
        If sAttr <> "" Then sw.Write(" " & sAttr)
        sw.WriteLine(">")
    End Sub

    Public Sub PutTagClose(ByVal sw As StreamWriter, ByVal sTag As String, ByVal nIndent As Integer)
        ' Must receive the same nIndent as the matching PutTagOpen so the pair lines up.
        sw.WriteLine(New String(" "c, 2 * (nIndent + 1)) & "</" & sTag & ">")
    End Sub

End Module
End Namespace
