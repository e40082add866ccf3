Namespace App.ColumnDesign.Forms
''' <summary>
''' 軸力と曲げモーメントの相関図。圧縮側 N/Na + M/Ma = 1、引張側 N/Nt + M/Mt = 1 の線を
''' 長期 (青) と短期 (赤) で描き、設計応力の点を重ねる (N は圧縮を正)。
''' </summary>
Public Class ColumnGraphForm
    Inherits Form

    ''' <summary>
    ''' Index 0 holds the long-term value and index 1 the short-term value of each limit.
    ''' </summary>
    Private ReadOnly m_Na() As Double, m_Ma() As Double, m_Nt() As Double, m_Mt() As Double
    Private ReadOnly m_Points() As PointF
    ''' <summary>
    ''' The first m_Long entries of m_Points are long-term points.
    ''' </summary>
    Private ReadOnly m_Long As Integer

    ''' <param name="points">(M kN・m, N kN); the first nLong are long-term, the rest short-term.</param>
    Public Sub New(ByVal sTitle As String, ByVal NaL As Double, ByVal NaS As Double, ByVal MaL As Double,
                   ByVal MaS As Double, ByVal NtL As Double, ByVal NtS As Double, ByVal MtL As Double,
                   ByVal MtS As Double, ByVal points() As PointF, ByVal nLong As Integer)
        m_Na = New Double() {NaL, NaS}
        m_Ma = New Double() {MaL, MaS}
        m_Nt = New Double() {NtL, NtS}
        m_Mt = New Double() {MtL, MtS}
        m_Points = points
        m_Long = nLong
        Text = "N-M 相関図 - " & sTitle
        ClientSize = New Size(480, 420)
        BackColor = Color.White
        DoubleBuffered = True
        StartPosition = FormStartPosition.CenterParent
    End Sub

    ''' <summary>
    ''' The plot rectangle depends on ClientSize, so any resize repaints the whole graph.
    ''' </summary>
    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        Dim rc As New RectangleF(60, 30, ClientSize.Width - 90, ClientSize.Height - 70)
        ' The scale covers the short-term limits and every point, with a 10% margin added on each
        ' side.
        Dim mMax As Double = Math.Max(m_Ma(1), m_Mt(1))
        Dim nTop As Double = m_Na(1), nBottom As Double = -m_Nt(1)
        Dim p As PointF
        For Each p In m_Points
            mMax = Math.Max(mMax, p.X)
            nTop = Math.Max(nTop, p.Y)
            nBottom = Math.Min(nBottom, p.Y)
        Next
        mMax *= 1.1 : nTop *= 1.1 : nBottom *= 1.1
        ' If the scale has no positive M range or no N range, nothing is drawn.
        If mMax <= 0 Or nTop <= nBottom Then Exit Sub

        ' toPt maps M left to right and N top to bottom. For example, with nTop = 1100, nBottom =
        ' -550 and a height of 350, N = 0 falls at about y = 263.
        Dim toPt = Function(M As Double, N As Double) New PointF(CSng(rc.Left + M / mMax * rc.Width),
                                                                  CSng(rc.Top + (nTop - N) / (nTop - nBottom) * rc.Height))
        Using f As New Font("Tahoma", 9), axisPen As New Pen(Color.Gray)
            g.DrawLine(axisPen, toPt(0, nTop), toPt(0, nBottom))
            g.DrawLine(axisPen, toPt(0, 0), toPt(mMax, 0))
            g.DrawString("N (kN)", f, Brushes.Black, 4, 8)
            g.DrawString("M (kN・m)", f, Brushes.Black, rc.Right - 60, toPt(0, 0).Y + 4)
            g.DrawString(m_Na(1).ToString("0"), f, Brushes.Black, 4, toPt(0, m_Na(1)).Y - 7)
            g.DrawString("-" & m_Nt(1).ToString("0"), f, Brushes.Black, 4, toPt(0, -m_Nt(1)).Y - 7)
            Dim i As Integer
            For i = 0 To 1
                Using pen As New Pen(If(i = 0, Color.Blue, Color.Red), 2)
                    ' Each line runs from Na down to Ma on the M axis, along that axis to Mt, and
                    ' then to -Nt.
                    g.DrawLines(pen, New PointF() {toPt(0, m_Na(i)), toPt(m_Ma(i), 0), toPt(m_Mt(i), 0), toPt(0, -m_Nt(i))})
                End Using
            Next i
            For i = 0 To m_Points.Length - 1
                p = toPt(m_Points(i).X, m_Points(i).Y)
                ' Long-term points are drawn blue and the rest red, matching the colours of their
                ' lines.
                g.FillEllipse(If(i < m_Long, Brushes.Blue, Brushes.Red), p.X - 4, p.Y - 4, 8, 8)
            Next i
            g.DrawString("長期", f, Brushes.Blue, rc.Right - 60, rc.Top)
            g.DrawString("短期", f, Brushes.Red, rc.Right - 60, rc.Top + 16)
        End Using
    End Sub

End Class
End Namespace
