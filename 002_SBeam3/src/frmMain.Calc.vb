Imports System.IO
Imports System.Math

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "作業用データ"
    ''' <summary>
    ''' 入力 datf1: 0 スパン長 L, 1 継手長 左, 2 継手長 右 (m), 3..5 lb 左端/中央/右端 (m),
    ''' 6..8 ML 左端/中央/右端 (kN・m), 9..10 ME 左端/右端 (kN・m), 11..12 QL 左端/右端 (kN),
    ''' 13..15 ウェブの有効率 中央/端部/継手, 16 フランジ 1 列のボルト本数, 17 NL, 18 NE (kN),
    ''' 19 弱軸回りの座屈長 (m)。datf2(部位, 0..4) は H, B, tw, tf, r (mm)。部位は 0 左端, 1 中央, 2 右端。
    ''' </summary>
    Private datf1(23) As Double
    ''' <summary>
    ''' Rows are the three parts. Only columns 0..4 are read by the calculation, but all eight per
    ''' row go to and from XML.
    ''' </summary>
    Private datf2(2, 7) As Double
    ''' <summary>
    ''' dati(0..2) hold each part's kind (3 = BH with sizes in datf2, 4 = 2C, 5 = H-特殊) and
    ''' dati(3..5) its row in shape_list. dati(9) = 1 drops the web from bending, and a nonzero
    ''' dati(10) drops the joint holes.
    ''' </summary>
    Private dati(29) As Integer
    Private opt(9) As Integer
    ''' <summary>
    ''' Layout after DoCalc: 21..25 long bending at the five positions, 26..29 short bending, 30..33
    ''' long shear, 34..37 short shear, 38..40 fb at left, centre and right, 54..55 combined maxima,
    ''' 56..57 deflection, 58..59 axial.
    ''' </summary>
    Private resf(65) As Double
    ''' <summary>
    ''' Width-thickness ranks per part: 2i is the flange and 2i + 1 is the web.
    ''' </summary>
    Private resi(5) As Integer
    Private err_num As Integer
    Private title As String
#End Region

#Region "計算"
    Private Const E_STEEL As Double = 205000    'ヤング係数 N/mm2
    Private Const SCALLOP As Double = 35        'スカラップ mm

    '検定位置 (左端, 左継手, 中央, 右継手, 右端) の部位
    Private ReadOnly POS_PART As Integer() = {0, 1, 1, 1, 2}

    ''' <summary>
    ''' 大梁の許容応力度設計 (建築基準法施行令 第90条、平成12年建告第2464号、鋼構造設計規準)。
    ''' 入力の曲げモーメントは絶対値 (端部は上端引張、中央は下端引張) とし、長期は等分布荷重、
    ''' 地震時は逆対称の直線分布として継手位置の応力を求める。
    ''' </summary>
    Private Sub DoCalc()
        Dim i As Integer, p As Integer
        Dim L As Double = datf1(0)
        ' bC is taken from the left end; the check below requires the other parts to agree with
        ' it.
        Dim bC As Boolean = (dati(0) = 4)
        Dim H(2) As Double, B(2) As Double, tw(2) As Double, tf(2) As Double, F(2) As Double

        ' Results are cleared first, so an input error leaves zero ratios and -1 ranks rather than
        ' values from earlier data.
        For i = 0 To 65
            resf(i) = 0
        Next i
        For i = 0 To 5
            resi(i) = -1
        Next i

        '入力の誤り
        err_num = 0
        If L <= 0 Then
            err_num = 3
        ElseIf Not bC And (datf1(1) < 0 Or datf1(2) < 0 Or datf1(1) + datf1(2) >= L) Then
            err_num = 4
        End If
        For i = 0 To 2
            ' Error 5 when the parts mix 2C with other kinds.
            If err_num = 0 And (dati(i) = 4) <> bC Then err_num = 5
        Next i
        For i = 0 To 2
            ' Leaves at the first part with an error, so err_num keeps the first error found.
            If err_num <> 0 Then Exit Sub
            If dati(i) = 3 Then
                H(i) = datf2(i, 0) : B(i) = datf2(i, 1) : tw(i) = datf2(i, 2) : tf(i) = datf2(i, 3)
                ' BH needs positive sizes, flanges thinner than half the depth, and a web thinner
                ' than the flange width.
                If H(i) <= 0 Or B(i) <= 0 Or tw(i) <= 0 Or tf(i) <= 0 Or 2 * tf(i) >= H(i) Or tw(i) >= B(i) Then err_num = 2
            ElseIf dati(3 + i) <= 0 Or dati(3 + i) > UBound(shape_list, 1) Then
                err_num = 1
            Else
                H(i) = shape_list(dati(3 + i), 0) : B(i) = shape_list(dati(3 + i), 1)
                tw(i) = shape_list(dati(3 + i), 2) : tf(i) = shape_list(dati(3 + i), 3)
            End If
        Next i
        If err_num <> 0 Then Exit Sub

        ' With opt(7) = 1, long-term stresses are checked against the short-term allowables, since
        ' both then divide by 1.5 times the long-term value.
        Dim kL As Double = If(opt(7) = 1, 1.5, 1.0)     '全応力を短期扱い
        ' Computed from the centre flange width B(1) before any 2C doubling, and used at both
        ' joints.
        Dim nHole As Double = HoleCount(opt(6), B(1))
        Dim dHole As Double = BoltDiameters(opt(4)) + 2 '高力ボルトの孔径 d + 2 (d < 27)

        For i = 0 To 2
            '基準強度 F (板厚 40mm を超えるものは低減)
            Dim g As Integer = If(i = 1, opt(5), opt(0))
            ' opt(0) chooses the steel for both ends, and opt(5) chooses it for the centre.
            F(i) = If(Max(tf(i), tw(i)) > 40, YieldStrengthsThick(g), YieldStrengthsThin(g))
            '幅厚比の種別 (昭和55年建告第1791号 梁: フランジ b/tf 9, 11, 15.5、ウェブ d/tw 60, 65, 71 × √(235/F))
            Dim k As Double = Sqrt(235 / F(i))
            ' An H flange is judged on half its width per side, a channel flange on its full
            ' width. H-400x200x8x13 with F 235 gives k 1, flange 100/13 = 7.69 and web 374/8 =
            ' 46.8, both rank 0.
            resi(2 * i) = Rank(If(bC, B(i), B(i) / 2) / tf(i), 9 * k, 11 * k, 15.5 * k)
            ' Ranks are set before the 2C doubling below, so a channel is judged on its own
            ' plates; all section properties after this use the doubled values.
            resi(2 * i + 1) = Rank((H(i) - 2 * tf(i)) / tw(i), 60 * k, 65 * k, 71 * k)
            '2C は背中合わせの 2 本を 1 つの I 形断面とする
            If bC Then B(i) = 2 * B(i) : tw(i) = 2 * tw(i)
        Next i

        '応力 (絶対値)。0 左端, 1 左継手, 2 中央, 3 右継手, 4 右端
        Dim xi() As Double = {0, datf1(1) / L, 0.5, 1 - datf1(2) / L, 1}
        ' Joint positions become span fractions, so L 8 m with a left joint of 1.2 m gives 0.15.
        ' Each joint takes lb from the adjacent end.
        Dim lb() As Double = {datf1(3), datf1(3), datf1(4), datf1(5), datf1(5)}
        Dim ML(4) As Double, MS(4) As Double, QL(4) As Double, QS(4) As Double
        ' Antisymmetric seismic moments give a constant shear (MEl + MEr) / L along the span.
        Dim QE As Double = (datf1(9) + datf1(10)) / L
        For p = 0 To 4
            ML(p) = Abs(MomentL(xi(p)))
            ' The seismic part runs linearly from MEl at the left to MEr at the right with
            ' opposite sign. It adds the full end values at the ends and |MEl − MEr| / 2 at the
            ' centre.
            MS(p) = ML(p) + Abs(datf1(9) * (1 - xi(p)) - datf1(10) * xi(p))
            ' Long-term shear falls linearly from QLl at the left to QLr, sign reversed, at the
            ' right.
            QL(p) = Abs(datf1(11) - (datf1(11) + datf1(12)) * xi(p))
            QS(p) = QL(p) + QE
        Next p

        '軸力は圧縮として中央の断面で座屈を考える (令90条 fc)。2C は軸力を入力しないので 0
        Dim NL As Double = 0, NS As Double = 0
        ' kN are converted to N.
        If Not bC Then NL = Abs(datf1(17)) * 1000 : NS = NL + Abs(datf1(18)) * 1000
        Dim Ac As Double = 2 * B(1) * tf(1) + (H(1) - 2 * tf(1)) * tw(1)
        Dim Ix As Double = (B(1) * H(1) ^ 3 - (B(1) - tw(1)) * (H(1) - 2 * tf(1)) ^ 3) / 12
        Dim Iy As Double = 2 * tf(1) * B(1) ^ 3 / 12 + (H(1) - 2 * tf(1)) * tw(1) ^ 3 / 12
        ' The weak-axis buckling length falls back to the span when it is not given; metres become
        ' mm.
        Dim lky As Double = If(datf1(19) > 0, datf1(19), L) * 1000
        ' Slenderness is the larger of the strong axis over the span and the weak axis over lky,
        ' both taken on the centre section.
        Dim lam As Double = Max(L * 1000 / Sqrt(Ix / Ac), lky / Sqrt(Iy / Ac))
        Dim fc As Double = AllowFc(F(1), lam)
        ' Axial ratios are stored once and added to the combined check at every position.
        resf(58) = NL / Ac / (kL * fc)
        resf(59) = NS / Ac / (1.5 * fc)

        For p = 0 To 4
            i = POS_PART(p)
            If bC And (p = 1 Or p = 3) Then Continue For    '2C には継手がない

            Dim hw As Double = H(i) - 2 * tf(i)
            'ウェブの有効率 (スカラップを考慮する端部と 2C は 1、ウェブの曲げ耐力を考慮しなければ 0)、端部のスカラップ、継手のフランジのボルト孔
            Dim eta As Double = If(p = 2, datf1(13), If(p = 1 Or p = 3, datf1(15), datf1(14)))
            Dim hs As Double = hw
            If (p = 0 Or p = 4) And opt(8) = 1 And Not bC Then hs = hw - 2 * SCALLOP : eta = 1
            If dati(9) = 1 Then eta = 0
            If bC Then eta = 1
            ' Holes count only at the joints, and only while dati(10) is 0.
            Dim nh As Double = If((p = 1 Or p = 3) And dati(10) = 0, nHole, 0)

            ' Flanges give B(H³ − hw³)/12. From this, nh holes of width dHole in each of two
            ' flanges at lever (H − tf)/2 are taken off, and the web is added, weighted by eta,
            ' over depth hs.
            Dim Ib As Double = B(i) * (H(i) ^ 3 - hw ^ 3) / 12 - 2 * nh * dHole * tf(i) * ((H(i) - tf(i)) / 2) ^ 2 + eta * tw(i) * hs ^ 3 / 12
            Dim Z As Double = Ib / (H(i) / 2)
            ' Shear area uses the web depth after any scallop cut.
            Dim Aw As Double = tw(i) * hs

            Dim ft As Double = F(i) / 1.5               '長期 ft = F / 1.5
            Dim fs As Double = F(i) / (1.5 * Sqrt(3))   '長期 fs = F / (1.5√3)
            Dim fb As Double = AllowFb(F(i), H(i), B(i), tw(i), tf(i), lb(p) * 1000, CFactor(p, lb(p) / L))
            ' kN·m times 10^6 gives N·mm and kN times 1000 gives N, so stresses are in N/mm².
            Dim sb As Double = ML(p) * 1000000.0 / Z, tau As Double = QL(p) * 1000 / Aw
            Dim sbS As Double = MS(p) * 1000000.0 / Z, tauS As Double = QS(p) * 1000 / Aw

            '曲げ σb / fb (短期は 1.5 倍)
            resf(21 + p) = sb / (kL * fb)
            If p <> 2 Then
                ' Short bending and shear have no centre slot: positions 0, 1, 3 and 4 map to 0,
                ' 1, 2 and 3.
                Dim j As Integer = If(p < 2, p, p - 1)
                resf(26 + j) = sbS / (1.5 * fb)
                'せん断 τ / fs
                resf(30 + j) = tau / (kL * fs)
                resf(34 + j) = tauS / (1.5 * fs)
            End If
            ' fb is kept only for the left end, centre and right end, in resf(38), (39) and (40).
            If p Mod 2 = 0 Then resf(38 + p \ 2) = fb

            '組合せ応力 √(σb² + 3τ²) / ft に 軸力の σc / fc を加える
            resf(54) = Max(resf(54), resf(58) + Sqrt(sb ^ 2 + 3 * tau ^ 2) / (kL * ft))
            resf(55) = Max(resf(55), resf(59) + Sqrt(sbS ^ 2 + 3 * tauS ^ 2) / (1.5 * ft))
        Next p

        '長期のたわみ (中央): 等分布荷重 δ = (5 Mc - (Ml + Mr) / 2) L² / (48 E I)
        Dim d As Double = (5 * datf1(7) - 0.5 * (datf1(6) + datf1(8))) * 1000000.0 * (L * 1000) ^ 2 / (48 * E_STEEL * Ix)
        ' Only a positive deflection is recorded. resf(57) is span over deflection: L 8 m with δ
        ' 16 mm gives 500, and resf(56) 1.6.
        If d > 0 Then
            resf(56) = d / 10
            resf(57) = L * 1000 / d
        End If
    End Sub

    '長期の曲げモーメント (下端引張を正) の位置 x (0..1) の値
    Private Function MomentL(ByVal x As Double) As Double
        ' M0 is the simple-beam midspan moment: the centre value plus the average end value. The
        ' parabola is −Ml at x 0, −Mr at x 1 and Mc at x 0.5; Ml 100, Mc 60, Mr 100 gives M0 160
        ' and 60 at the centre.
        Dim M0 As Double = datf1(7) + (datf1(6) + datf1(8)) / 2
        Return -datf1(6) * (1 - x) - datf1(8) * x + 4 * M0 * x * (1 - x)
    End Function

    ''' <summary>
    ''' 横座屈の補正係数 C = 1.75 + 1.05 (M2/M1) + 0.3 (M2/M1)² ≦ 2.3。区間 (端から lb) の中に
    ''' 端より大きいモーメントがあるとき、および中央では 1。M2/M1 は複曲率を正とする。
    ''' </summary>
    Private Function CFactor(ByVal p As Integer, ByVal lx As Double) As Double
        If p = 2 Then Return 1
        lx = Min(lx, 1)
        ' The segment runs from the checked end over lb/L of the span: [0, lx] at the left and [1
        ' − lx, 1] at the right.
        Dim x1 As Double = If(p < 2, 0, 1), x2 As Double = If(p < 2, lx, 1 - lx)
        Dim M1 As Double = MomentL(x1), M2 As Double = MomentL(x2)
        ' Swapping makes M1 the larger end moment.
        If Abs(M1) < Abs(M2) Then
            Dim t As Double = M1 : M1 = M2 : M2 = t
        End If
        ' A near-zero end moment, or a larger moment at mid-segment, gives 1.
        If Abs(M1) < 0.000001 Or Abs(MomentL((x1 + x2) / 2)) > Abs(M1) Then Return 1
        ' Opposite signs give a positive r. With Ml 100, Mc 60, Mr 100, L 8 and lb 2: M(0) is
        ' −100, M(0.25) is 20, the midpoint is −30, r is 0.2 and C is 1.97.
        Dim r As Double = -M2 / M1
        Return Min(1.75 + 1.05 * r + 0.3 * r * r, 2.3)
    End Function

    ''' <summary>
    ''' 長期の許容曲げ応力度 (令90条・平成13年国交告1024号): fb = max(fb1, fb2) ≦ ft、
    ''' fb1 = {1 - 0.4 (lb/i)² / (C Λ²)} ft, fb2 = 89000 / (lb h / Af), Λ = 1500 / √(F/1.5)。
    ''' i は圧縮フランジとウェブの 1/6 の弱軸回りの断面二次半径。lb = 0 は横座屈を無視する。
    ''' </summary>
    Private Function AllowFb(ByVal F As Double, ByVal H As Double, ByVal B As Double, ByVal tw As Double, ByVal tf As Double, ByVal lb As Double, ByVal C As Double) As Double
        Dim ft As Double = F / 1.5
        ' A zero lb skips lateral buckling and returns ft.
        If lb <= 0 Then Return ft
        Dim hw As Double = H - 2 * tf
        Dim iT As Double = Sqrt((tf * B ^ 3 / 12 + hw / 6 * tw ^ 3 / 12) / (B * tf + hw * tw / 6))
        ' F 235 gives ft 156.7 and Λ of about 119.8.
        Dim lamL As Double = 1500 / Sqrt(F / 1.5)
        Dim fb1 As Double = (1 - 0.4 * (lb / iT) ^ 2 / (C * lamL ^ 2)) * ft
        Dim fb2 As Double = 89000 / (lb * H / (B * tf))
        ' The larger of the two formulas is used, never above ft.
        Return Min(Max(fb1, fb2), ft)
    End Function

    '長期の許容圧縮応力度 (令90条): λ ≦ Λ は F{1 - 0.4(λ/Λ)²}/ν、λ > Λ は 0.277F/(λ/Λ)²
    Private Function AllowFc(ByVal F As Double, ByVal lam As Double) As Double
        Dim r As Double = lam / (1500 / Sqrt(F / 1.5))
        ' At r = 0 this is F/1.5, and at r = 1 both branches give about 0.277F, so fc is
        ' continuous.
        If r <= 1 Then Return F * (1 - 0.4 * r * r) / (1.5 + 2 / 3 * r * r)
        Return 0.277 * F / (r * r)
    End Function

    '幅厚比の種別 0 FA, 1 FB, 2 FC, 3 FD
    Private Function Rank(ByVal r As Double, ByVal fa As Double, ByVal fb As Double, ByVal fc As Double) As Integer
        ' Limits are inclusive: a ratio equal to fa is still rank 0.
        If r <= fa Then Return 0
        If r <= fb Then Return 1
        If r <= fc Then Return 2
        Return 3
    End Function

    'フランジ 1 枚の断面のボルト孔の数 (自動はフランジ幅 250mm 未満をシングル、以上をダブル、チドリは 1.5 列分)
    Private Function HoleCount(ByVal nRow As Integer, ByVal B As Double) As Double
        ' datf1(16) is the number of bolts per row. With 3 bolts, the automatic choice gives 3
        ' holes on a 200 mm flange and 6 on a 300 mm flange.
        Select Case nRow
            Case 1
                Return datf1(16)
            Case 2
                Return 1.5 * datf1(16)
            Case 3
                Return 2 * datf1(16)
            Case Else
                Return If(B < 250, 1, 2) * datf1(16)
        End Select
    End Function
#End Region

#Region "旧形式の文字列"
    ' ファイル番号は開いたアセンブリごとに別なので、この 2 つはツールの側に置く

    ''' <summary>
    ''' 旧形式の固定長文字列(シフト JIS、nLen バイト)を読む。nTrim &lt;&gt; 0 なら末尾の空白と NUL を除く。
    ''' </summary>
    Private Function ReadOldString(ByVal fnum As Integer, ByVal nLen As Integer, ByVal nTrim As Integer) As String
        Dim b(nLen - 1) As Byte
        ' FileGet fills the whole array, reading nLen bytes at the current position.
        FileGet(fnum, b)
        ' The bytes are decoded together, so each double-byte character counts two bytes toward
        ' nLen.
        Dim s As String = System.Text.Encoding.GetEncoding(932).GetString(b)
        If nTrim <> 0 Then s = s.TrimEnd(ChrW(0), " "c)
        Return s
    End Function

    ''' <summary>
    ''' 旧形式の固定長文字列を書く。長ければ切り詰め、短ければ nPad &lt; 0 で NUL、それ以外は空白で埋める。
    ''' </summary>
    Private Sub WriteOldString(ByVal fnum As Integer, ByVal nLen As Integer, ByVal s As String, ByVal nPad As Integer)
        Dim b(nLen - 1) As Byte
        Dim src() As Byte = System.Text.Encoding.GetEncoding(932).GetBytes(If(s, ""))
        ' With nLen 6 and "AB", spaces give "AB    ", while nPad below 0 leaves the four zero
        ' bytes the new array already holds.
        For i As Integer = 0 To nLen - 1
            If i < src.Length Then
                b(i) = src(i)
            ElseIf nPad >= 0 Then
                b(i) = 32
            End If
        Next i
        ' Exactly nLen bytes are written, which keeps the fixed record layout.
        FilePut(fnum, b)
    End Sub
#End Region

#Region "XML"
    '1 データの項目を Record の中に書く
    Private Sub WriteXml(ByVal sw As StreamWriter)
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        ' The title is escaped for XML; the reader unescapes it on reading.
        XmlItem(sw, "Title", Security.SecurityElement.Escape(title))
        ' "R" with the invariant culture writes "." decimals that Val in ReadXml can read back.
        XmlItem(sw, "Datf1", String.Join(",", datf1.Select(Function(x) x.ToString("R", inv))))
        ' Cast(Of Double) flattens datf2 row by row, which matches c(i * 8 + j) in ReadXml.
        XmlItem(sw, "Datf2", String.Join(",", datf2.Cast(Of Double).Select(Function(x) x.ToString("R", inv))))
        XmlItem(sw, "Dati", String.Join(",", dati))
        XmlItem(sw, "Opt", String.Join(",", opt))
        XmlItem(sw, "Resf", String.Join(",", resf.Select(Function(x) x.ToString("R", inv))))
        XmlItem(sw, "Resi", String.Join(",", resi))
        XmlItem(sw, "ErrNum", err_num.ToString())
    End Sub

    Private Sub XmlItem(ByVal sw As StreamWriter, ByVal sTag As String, ByVal sVal As String)
        sw.WriteLine("    <" & sTag & ">" & sVal & "</" & sTag & ">")
    End Sub

    ''' <summary>
    ''' Record の中を読む。読んだ項目の数を返す。H-特殊の断面は寸法から一覧に入れ直す。
    ''' </summary>
    Private Function ReadXml(ByVal reader As System.Xml.XmlTextReader) As Integer
        Dim n As Integer = 0
        Dim i As Integer, j As Integer
        Dim c(65) As Double

        ' An empty Record holds no items, so 0 is returned without moving the reader.
        If reader.IsEmptyElement Then Return 0
        reader.Read()
        Do Until reader.EOF
            ' Stops at Record's end tag, leaving the reader on it for the caller.
            If reader.NodeType = Xml.XmlNodeType.EndElement And reader.Name = "Record" Then Exit Do
            If reader.NodeType <> Xml.XmlNodeType.Element Then
                reader.Read()
            Else
                Dim sName As String = reader.Name
                '項目を読んで次の節点へ進む
                Dim s As String = reader.ReadElementContentAsString()
                ' Numbers missing from a line become 0 through LineToVal.
                If sName <> "Title" Then LineToVal(s, 65, c)
                Select Case sName
                    Case "Title"
                        title = s
                    Case "Datf1"
                        For i = 0 To 23 : datf1(i) = c(i) : Next i
                    Case "Datf2"
                        For i = 0 To 2
                            For j = 0 To 7 : datf2(i, j) = c(i * 8 + j) : Next j
                        Next i
                    Case "Dati"
                        For i = 0 To 29 : dati(i) = CInt(c(i)) : Next i
                    Case "Opt"
                        For i = 0 To 9 : opt(i) = CInt(c(i)) : Next i
                    Case "Resf"
                        For i = 0 To 65 : resf(i) = c(i) : Next i
                    Case "Resi"
                        For i = 0 To 5 : resi(i) = CInt(c(i)) : Next i
                    Case "ErrNum"
                        err_num = CInt(c(0))
                    Case Else
                        ' Unknown elements are skipped and not counted.
                        Continue Do
                End Select
                n = n + 1
            End If
        Loop

        Dim height(4) As Double
        For i = 0 To 2
            If dati(i) = 5 Then
                For j = 0 To 4 : height(j) = datf2(i, j) : Next j
                ' H-特殊 rows are built by CheckUserH rather than stored, so the number read from
                ' the file is replaced by the one found or appended for the stored dimensions.
                dati(3 + i) = CheckUserH(dati(3 + i), height, shape_index, shape_list)
            End If
        Next i
        Return n
    End Function
#End Region

#Region "印刷"
    '次の枠 (列ごとに上から)
    Private Sub SetPrnInfo(ByVal nCol As Integer, ByVal nRow As Integer)
        ' Frames sit side by side: column 1 starts one frame width, pr_xw × pr_cw, right of
        ' origin_x.
        cur_x = origin_x + nCol * pr_xw * pr_cw
        cur_y = origin_y + nRow * pr_yw * pr_lh
    End Sub

    '1 データの入力と計算結果を cur_x, cur_y の枠に印刷する
    Private Sub PrintData(ByVal g As Graphics)
        Dim pos() As String = {"左端", "左継手", "中央", "右継手", "右端"}
        Dim p As Integer

        SetResultItem()
        PrintText(g, 0, 0, "■ " & title)
        PrintText(g, 2, 1, "L = " & FloatToStr(datf1(0), 3) & " m   継手長 左 " & FloatToStr(datf1(1), 3) & " m  右 " & FloatToStr(datf1(2), 3) & " m   鋼材 端部 " & cboSteelMat0.Items(opt(0)).ToString() & "  中央 " & cboSteelMat1.Items(opt(5)).ToString())
        PrintText(g, 2, 2, "左端 " & MembName(0) & "   中央 " & MembName(1) & "   右端 " & MembName(2))
        PrintText(g, 2, 3, "NL = " & FloatToStr(datf1(17), 3) & " kN  NE = " & FloatToStr(datf1(18), 3) & " kN   ボルト " & BoltSizes(opt(4)))
        For p = 0 To 4
            ' The five position columns start at character 16 and are 10 apart, matching PrintRow
            ' and PrintDsp.
            PrintText(g, 16 + 10 * p, 4, pos(p))
        Next p
        PrintRow(g, 5, "lb (m)", {datf1(3), -1, datf1(4), -1, datf1(5)})
        PrintRow(g, 6, "ML (kN・m)", {datf1(6), -1, datf1(7), -1, datf1(8)})
        PrintRow(g, 7, "ME (kN・m)", {datf1(9), -1, -1, -1, datf1(10)})
        PrintRow(g, 8, "QL (kN)", {datf1(11), -1, -1, -1, datf1(12)})

        PrintText(g, 2, 9, "検定比")
        PrintDsp(g, 10, "ML", {0, 1, 2, 3, 4})
        PrintDsp(g, 11, "MS", {5, 6, -1, 7, 8})
        PrintDsp(g, 12, "QL", {12, 13, -1, 14, 15})
        PrintDsp(g, 13, "QS", {16, 17, -1, 18, 19})
        PrintDsp(g, 14, "長期fb N/mm2", {9, -1, 10, -1, 11})
        PrintDsp(g, 15, "幅厚比 F / W", {22, -1, 23, -1, 24})
        PrintText(g, 2, 16, "曲げとせん断の合成 長期 " & m_dsp(20) & "  短期 " & m_dsp(21) & "   うち軸力 長期 " & m_dsp(25) & "  短期 " & m_dsp(26))
        PrintText(g, 2, 17, "長期の変位量 (mm) " & m_dsp(A_LBL_RESF))
    End Sub

    Private Sub PrintRow(ByVal g As Graphics, ByVal nRow As Integer, ByVal sLabel As String, ByVal v() As Double)
        PrintText(g, 2, nRow, sLabel)
        For p As Integer = 0 To 4
            ' Entries below zero stay blank; callers pass -1 where a position has no input.
            If v(p) >= 0 Then PrintText(g, 16 + 10 * p, nRow, FloatToStr(v(p), 3))
        Next p
    End Sub

    Private Sub PrintDsp(ByVal g As Graphics, ByVal nRow As Integer, ByVal sLabel As String, ByVal idx() As Integer)
        PrintText(g, 2, nRow, sLabel)
        For p As Integer = 0 To 4
            If idx(p) >= 0 Then PrintText(g, 16 + 10 * p, nRow, m_dsp(idx(p)))
        Next p
    End Sub

    '部位 i の部材名
    Private Function MembName(ByVal i As Integer) As String
        Dim sMark() As String = {"H", "H", "H", "BH", "2C", "H"}
        Dim v(4) As Double
        For j As Integer = 0 To 4
            ' BH takes its sizes from datf2; other kinds read catalogue row dati(3 + i), and row 0
            ' holds zeros.
            v(j) = If(dati(i) = 3, datf2(i, j), shape_list(dati(3 + i), j))
        Next j
        ' The mark follows the kind in dati(i): 3 gives BH, 4 gives 2C, and 0, 1, 2 and 5 give H.
        Return GetMembStr(sMark(dati(i)), v)
    End Function

    ' プレビュー画面の[印刷]など、ページの指定なしに始まった印刷も先頭のデータから印刷する
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' A print already running keeps its counters; only a fresh start resets to the first page
        ' and the first data.
        If pr_page_count = 0 Then
            pr_page_count = 1
            pr_data_count = 1
        End If
    End Sub
#End Region

End Class
