Namespace RCS8
''' <summary>
''' 各ツールの印刷に共通のページ設定。座標は PrintPage の Graphics の単位(1/100 インチ)。
''' ツールは 1 データ分の枠の大きさを pr_xw(文字数) と pr_yw(行数) に置き、PrintInit が
''' 印刷書式(ReadPrnStyle)と用紙から 1 ページの枠の数 pr_xn(横、2 まで) × pr_yn(縦) を決める。
''' </summary>
Public Module PrintCommon

    Public pr_caption As String             '1 ページ目の表題
    Public pr_xw As Integer, pr_yw As Integer   '1 データの枠 (文字数, 行数)
    ''' <summary>
    ''' Set by PrintInit. pr_xn never exceeds 2, and pr_yn is kept at 0 or above.
    ''' </summary>
    Public pr_xn As Integer, pr_yn As Integer   '1 ページの枠の数 (横, 縦)
    Public pr_page_count As Integer         '印刷中のページ (0 は印刷していない)
    Public pr_data_count As Integer         '次に印刷するデータ (1 から)
    ''' <summary>
    ''' PrintInit resets this to 1.
    ''' </summary>
    Public max_page As Integer
    Public origin_x As Single, origin_y As Single   '最初の枠の左上
    Public cur_x As Single, cur_y As Single         '印刷中の枠の左上

    Public pr_font As Font                  '本文の書体
    Public pr_cw As Single, pr_lh As Single '本文の 1 文字の幅と 1 行の高さ

    Private m_style As PrnStyle
    Private m_head As Font
    Private m_width As Single, m_height As Single, m_top As Single

    Private Const MARGIN_MM As Single = 15

    Private Function MM(ByVal v As Single) As Single
        ' Millimetre lengths from the style and MARGIN_MM are scaled by
        ' Configuration.InchesPer100Millimeters into the page units used for every coordinate in
        ' this module.
        Return CSng(v * Configuration.InchesPer100Millimeters)
    End Function

    Public Sub PrintInit(ByVal g As Graphics, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal nMaxCol As Integer)
        Dim spac() As Single = {1.0F, 1.2F, 1.5F}
        Dim left As Single

        ' Must run before PrintPageNum, PrintCaption and PrintText, which read the style, fonts
        ' and sizes set here. pr_xw and pr_yw must already be set.
        m_style = ReadPrnStyle()
        m_width = nWidth
        m_height = nHeight
        pr_font = New Font(PrnFontName(m_style.Font0Name), m_style.Font0Height, GraphicsUnit.Point)
        m_head = New Font(PrnFontName(m_style.Font1Name), m_style.Font1Height, GraphicsUnit.Point)

        '文字間隔の指定がなければ半角 1 文字 = 文字の大きさの半分
        If m_style.Font0Pitch > 0 Then
            pr_cw = MM(m_style.Font0Pitch / 10.0F)
        Else
            ' Point size / 72 gives inches, and times 100 gives page units; 10 pt gives a
            ' half-width character of about 6.94.
            pr_cw = m_style.Font0Height / 72.0F * 100 / 2
        End If
        ' LineSpac is clamped to 0..2 before indexing spac, so an out-of-range registry value
        ' still picks a factor. 10 pt at the standard 1.2 gives about 16.7 per line.
        pr_lh = m_style.Font0Height / 72.0F * 100 * spac(Math.Max(0, Math.Min(2, m_style.LineSpac)))

        If nMaxCol <= 0 Or nMaxCol > 2 Then nMaxCol = 2
        ' Floors how many frame widths fit between the two side margins and caps that at nMaxCol;
        ' room for 1.7 frames gives 1.
        pr_xn = CInt(Math.Min(nMaxCol, Math.Floor((nWidth - 2 * MM(MARGIN_MM)) / (pr_xw * pr_cw))))
        If m_style.Centering = 1 Then
            ' Centring splits the unused width equally between both sides; otherwise the left edge
            ' comes from Spacing in mm.
            left = (nWidth - pr_xn * pr_xw * pr_cw) / 2
        Else
            left = MM(m_style.Spacing)
        End If
        origin_x = left

        '上余白の下に 表題 2 行分
        m_top = MM(MARGIN_MM)
        origin_y = m_top + 2 * m_head.GetHeight(g) * 1.2F
        ' Floored count of frame heights that fit below the caption area after two margins are
        ' taken off; a negative result is clamped to 0.
        pr_yn = CInt(Math.Floor((nHeight - origin_y - 2 * MM(MARGIN_MM)) / (pr_yw * pr_lh)))
        If pr_yn < 0 Then pr_yn = 0
        max_page = 1
    End Sub

    'ページ番号(書式で指定された位置)と各ページの表題
    Public Sub PrintPageNum(ByVal g As Graphics, ByVal nPage As Integer)
        'Mono の印刷ページは文字を 1 単位 1 ポイントで描き PageUnit を無視するので、図形も Point にそろえて 1/100 インチに合わせる
        '(変換は次のページに持ち越されるので、ページごとに設定し直す)
        If g.IsVisibleClipEmpty Then g.PageUnit = GraphicsUnit.Point : g.ResetTransform() : g.ScaleTransform(0.72F, 0.72F)
        If m_style.Caption <> "" Then
            g.DrawString(m_style.Caption, pr_font, Brushes.Black, origin_x, m_top - pr_lh)
        End If
        ' The caption above is drawn on every page even when page numbers are off.
        If m_style.Pages <> 1 Then Exit Sub

        Dim s As String = "- " & nPage & " -"
        Dim w As Single = g.MeasureString(s, pr_font).Width
        Dim x As Single, y As Single
        ' PagePos 1 is bottom right, 2 is top right, and 0 or any other value is bottom centre.
        ' Right alignment uses the measured text width.
        Select Case m_style.PagePos
            Case 1
                x = m_width - MM(MARGIN_MM) - w : y = m_height - MM(MARGIN_MM)
            Case 2
                x = m_width - MM(MARGIN_MM) - w : y = m_top - pr_lh
            Case Else
                x = (m_width - w) / 2 : y = m_height - MM(MARGIN_MM)
        End Select
        g.DrawString(s, pr_font, Brushes.Black, x, y)
    End Sub

    '1 ページ目の表題(書式により枠で囲む)
    Public Sub PrintCaption(ByVal g As Graphics)
        Dim x As Single = origin_x + m_style.FirstIndent * pr_cw
        Dim y As Single = m_top + 0.3F * m_head.GetHeight(g)
        g.DrawString(pr_caption, m_head, Brushes.Black, x, y)
        If m_style.CapStyle = 1 Then
            Dim sz As SizeF = g.MeasureString(pr_caption, m_head)
            ' The pen grows 0.1 mm per step, so LineWidth 0, 1 and 2 give 0.1, 0.2 and 0.3 mm.
            Using p As New Pen(Color.Black, MM(0.1F * (m_style.LineWidth + 1)))
                ' The box reaches one character beyond the text on each side and starts 0.2 of the
                ' text height above it.
                g.DrawRectangle(p, x - pr_cw, y - 0.2F * sz.Height, sz.Width + 2 * pr_cw, 1.4F * sz.Height)
            End Using
        End If
    End Sub

    '印刷中の枠の nCol 文字目、nRow 行目に書く
    Public Sub PrintText(ByVal g As Graphics, ByVal nCol As Integer, ByVal nRow As Integer, ByVal s As String)
        ' Positions are character cells inside the current frame: nCol 16, nRow 4 lands 16 × pr_cw
        ' right of cur_x and 4 × pr_lh below cur_y.
        g.DrawString(s, pr_font, Brushes.Black, cur_x + nCol * pr_cw, cur_y + nRow * pr_lh)
    End Sub

End Module
End Namespace
