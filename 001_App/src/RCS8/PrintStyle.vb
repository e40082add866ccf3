Imports Microsoft.Win32
Namespace RCS8
''' <summary>
''' 印刷書式(PageLayoutForm で設定)の読み書き。HKCU の AppConstants.PrinterKeyPath に、
''' フィールド名と同じ値名で保存する。各ツールの印刷もここから読む。
''' </summary>
Public Module PrintStyle

    Public Structure PrnStyle
        Dim Font0Name As Integer     '本文の書体 (Font0Combo の番号 = PrnFontName の番号)
        Dim Font1Name As Integer     '見出しの書体 (Font1Combo の番号 = PrnFontName の番号)
        Dim Font0Pitch As Integer    '本文の文字間隔 (Font0PitchBox, 0.1mm 単位)
        Dim Font1Pitch As Integer    '見出しの文字間隔 (Font1PitchBox, 0.1mm 単位)
        Dim Font0Height As Integer   '本文の文字の大きさ (Font0HeightBox, pt)
        Dim Font1Height As Integer   '見出しの文字の大きさ (Font1HeightBox, pt)
        Dim Pages As Integer         'ページ番号を印刷する (PageCheck, 0/1)
        Dim PagePos As Integer       'ページ番号の位置 (PagePositionCombo の番号: 0 下中央, 1 下右, 2 上右)
        Dim Spacing As Integer       '左余白 (SpacingBox, mm; 中央に配置しないときに使う)
        Dim Centering As Integer     '用紙の左右中央に配置する (CenteringCheck, 0/1)
        Dim Section As Integer       '見出しごとに字下げする (SectionCheck, 0/1)
        Dim FirstIndent As Integer   '見出しの字下げ (FirstIndentBox, 文字数)
        Dim OthersIndent As Integer  '本文の字下げ (OthersIndentBox, 文字数)
        Dim FromCmdQ As Integer      'CMQ の印刷形式 (CmqFormCombo の番号: 0 表形式, 1 一覧形式)
        Dim CapStyle As Integer      '見出しを枠で囲む (CapStyleCheck, 0/1)
        Dim LineSpac As Integer      '行間 (LineSpaceCombo の番号: 0 狭い, 1 標準, 2 広い)
        Dim LineWidth As Integer     '罫線の太さ (LineWidthCombo の番号: 0 0.1mm, 1 0.2mm, 2 0.3mm)
        Dim Caption As String        '各ページの上に印刷する表題 (CaptionBox, 空なら印刷しない)
    End Structure

    '書体の一覧(Font0Combo / Font1Combo に表示する順)
    Private ReadOnly FontNames As String() = {Configuration.MinchoFontName, Configuration.GothicFontName, "ＭＳ Ｐ明朝", "ＭＳ Ｐゴシック"}

    Public Function PrnFontCount() As Integer
        Return FontNames.Length
    End Function

    Public Function PrnFontName(ByVal index As Integer) As String
        Return FontNames(index)
    End Function

    '既定の印刷書式
    Public Function DefaultPrnStyle() As PrnStyle
        Dim s As New PrnStyle
        s.Font0Name = 0 : s.Font1Name = 1
        s.Font0Pitch = 0 : s.Font1Pitch = 0
        s.Font0Height = 10 : s.Font1Height = 12
        s.Pages = 1 : s.PagePos = 0
        s.Spacing = 20 : s.Centering = 0
        s.Section = 0 : s.FirstIndent = 1 : s.OthersIndent = 2
        s.FromCmdQ = 0 : s.CapStyle = 0
        s.LineSpac = 1 : s.LineWidth = 1
        s.Caption = ""
        Return s
    End Function

    '印刷書式の読み込み(キーや値がなければ既定値)
    Public Function ReadPrnStyle() As PrnStyle
        Dim s As PrnStyle = DefaultPrnStyle()
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(Configuration.PrinterKeyPath)
            If key Is Nothing Then Return s
            Dim boxed As ValueType = s 'Object 型だと引数に渡すときに複製される
            For Each f As Reflection.FieldInfo In GetType(PrnStyle).GetFields()
                Dim v As Object = key.GetValue(f.Name)
                If v IsNot Nothing Then f.SetValue(boxed, If(f.FieldType Is GetType(String), CStr(v), CObj(CInt(v))))
            Next
            Return CType(boxed, PrnStyle)
        End Using
    End Function

    '印刷書式の保存
    Public Sub WritePrnStyle(ByVal style As PrnStyle)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(Configuration.PrinterKeyPath)
            For Each f As Reflection.FieldInfo In GetType(PrnStyle).GetFields()
                Dim v As Object = f.GetValue(style)
                If v Is Nothing Then v = ""
                key.SetValue(f.Name, v)
            Next
        End Using
    End Sub

End Module
End Namespace
