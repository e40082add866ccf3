Namespace App.ColumnDesign.Forms
Partial Class ColumnDesignForm

    '断面形状 (CboShape の番号)
    Private Const SHAPE_BH As Integer = 3       '組立H (寸法を入力)
    Private Const SHAPE_BOX As Integer = 4      '角形鋼管 (寸法を入力)
    Private Const SHAPE_BOX_LIST As Integer = 5 '角形鋼管 (一覧から)

    Private Const E_STEEL As Double = 205000    'ヤング係数 N/mm2

#Region "入力と表示"
    Private Sub ShowData()
        Dim r As DesignRecord = selDat(idat)
        Dim i As Integer

        txtDatf(0).Text = FloatToStr(r.Values(0), 0)
        txtDatf(1).Text = FloatToStr(r.Values(1), 0)
        txtDatf(2).Text = FloatToStr(r.Values(2), 0)
        For i = 0 To 15
            txtDatf(3 + i).Text = FloatToStr(r.Moments(i), 0)
        Next i
        TxtFc.Text = FloatToStr(r.Values(3), 0)
        TxtSvf11.Text = FloatToStr(r.Values(4), 0)
        TxtSvf12.Text = FloatToStr(r.Values(5), 0)
        For i = 0 To 1
            txtDati(i).Text = If(r.Counts(i) = 0, "", CStr(r.Counts(i)))
        Next i

        ' The check boxes come first: ChkReikan refills the grades and CboShape the members.
        ChkCon.Checked = IntToBool(r.Codes(4))
        ChkReikan.Checked = IntToBool(r.Codes(5))
        ChkKyokuritsu.Checked = IntToBool(r.Codes(6))
        ChkWeb.Checked = IntToBool(r.Codes(7))
        Chk2jiku.Checked = IntToBool(r.Codes(8))
        ChkSnow.Checked = IntToBool(r.Codes(9))
        SetSteelList()
        CboSteelMat.SelectedIndex = Math.Max(0, CboSteelMat.Items.IndexOf(SteelGrades(r.Codes(3))))
        CboAxis.SelectedIndex = r.Codes(2)
        CboShape.SelectedIndex = r.Codes(0)
        SetMembList()
        ' A stored number that is not in the current list falls back to the placeholder.
        i = r.Codes(1) - shape_index(Math.Max(0, MemberGroup(r.Codes(0))), 0) + 1
        If MemberGroup(r.Codes(0)) < 0 Or r.Codes(1) = 0 Or i < 0 Or i >= CboMemb.Items.Count Then i = 0
        CboMemb.SelectedIndex = i
        For i = 0 To 3
            txtDatf2(i).Text = If(MemberGroup(r.Codes(0)) < 0, FloatToStr(r.Values(6 + i), 0), "")
        Next i

        TxtTitle.Text = r.Name
        SetControl()
        ShowResult(idat)
        SetStatus()
    End Sub

    ''' <summary>
    ''' Reads the inputs into record n and counts the fields that changed.
    ''' </summary>
    Private Sub ControlToData(ByVal n As Integer)
        Dim r As DesignRecord = selDat(n)
        Dim c As Integer = 0
        Dim i As Integer
        Dim v(9) As Double
        Dim k(9) As Integer

        v(0) = StrToFloat(txtDatf(0).Text)
        v(1) = StrToFloat(txtDatf(1).Text)
        v(2) = StrToFloat(txtDatf(2).Text)
        v(3) = StrToFloat(TxtFc.Text)
        v(4) = StrToFloat(TxtSvf11.Text)
        v(5) = StrToFloat(TxtSvf12.Text)
        For i = 0 To 3
            v(6 + i) = StrToFloat(txtDatf2(i).Text)
        Next i
        k(0) = CboShape.SelectedIndex
        k(2) = CboAxis.SelectedIndex
        k(3) = GradeIndex()
        k(4) = BoolToInt(ChkCon.Checked)
        k(5) = BoolToInt(ChkReikan.Checked)
        k(6) = BoolToInt(ChkKyokuritsu.Checked)
        k(7) = BoolToInt(ChkWeb.Checked)
        k(8) = BoolToInt(Chk2jiku.Checked)
        k(9) = BoolToInt(ChkSnow.Checked)
        ' Catalogue members are kept by their number in the catalogue, and their sizes with them.
        If MemberGroup(k(0)) >= 0 And CboMemb.SelectedIndex > 0 Then
            k(1) = shape_index(MemberGroup(k(0)), 0) + CboMemb.SelectedIndex - 1
            For i = 0 To 3
                v(6 + i) = shape_list(k(1), i)
            Next i
        End If

        For i = 0 To 9
            c += CompareFloat(r.Values(i), v(i)) + CompareInt(r.Codes(i), k(i))
            r.Values(i) = v(i)
            r.Codes(i) = k(i)
        Next i
        For i = 0 To 15
            c += CompareFloat(r.Moments(i), StrToFloat(txtDatf(3 + i).Text))
            r.Moments(i) = StrToFloat(txtDatf(3 + i).Text)
        Next i
        For i = 0 To 1
            c += CompareInt(r.Counts(i), CInt(StrToFloat(txtDati(i).Text)))
            r.Counts(i) = CInt(StrToFloat(txtDati(i).Text))
        Next i
        Dim s As String = TxtTitle.Text
        ' An empty title is stored as 無題, never as "".
        If s = "" Then s = str_MuDai_Data
        If s <> r.Name Then c += 1
        r.Name = s
        selDat(n) = r
        iChanged += c
    End Sub

    ' The text boxes of the typed section: BH takes four sizes, the square tube D and t.
    Private Function txtDatf2(ByVal i As Integer) As TextBox
        Return New TextBox() {TxtDatf20, TxtDatf21, TxtDatf22, TxtDatf23}(i)
    End Function

    Private Sub SetControl()
        Dim nShape As Integer = CboShape.SelectedIndex
        Dim bH As Boolean = nShape <= SHAPE_BH
        Dim i As Integer

        CboMemb.Enabled = MemberGroup(nShape) >= 0
        LabelSize.Text = If(bH, "BH -", "□ -")
        For i = 0 To 3
            txtDatf2(i).Enabled = nShape = SHAPE_BH Or (nShape = SHAPE_BOX And i < 2)
            If Not txtDatf2(i).Enabled Then txtDatf2(i).Text = ""
        Next i
        LabelX02.Enabled = nShape = SHAPE_BH
        LabelX03.Enabled = nShape = SHAPE_BH
        ' A square tube bends alike about both axes.
        CboAxis.Enabled = bH
        LabelAxis.Enabled = bH
        If Not bH Then CboAxis.SelectedIndex = 0
        TxtFc.Enabled = ChkCon.Checked
        LabelFc.Enabled = ChkCon.Checked
    End Sub

    ''' <summary>
    ''' The catalogue group of a section kind, or -1 for a section whose sizes are typed in.
    ''' </summary>
    Private Function MemberGroup(ByVal nShape As Integer) As Integer
        Return ShapeGroup(nShape, TOOL_ID)
    End Function

    Private Sub SetMembList()
        Dim nGroup As Integer = MemberGroup(CboShape.SelectedIndex)
        Dim v(4) As Double
        Dim i As Integer, j As Integer

        CboMemb.Items.Clear()
        If nGroup < 0 Then
            CboMemb.Items.Add(MENU_ITEM_DIRECT)
        Else
            CboMemb.Items.Add(MENU_ITEM_NONE)
            For i = shape_index(nGroup, 0) To shape_index(nGroup, 1)
                For j = 0 To 4
                    v(j) = shape_list(i, j)
                Next j
                If CboShape.SelectedIndex = SHAPE_BOX_LIST Then
                    CboMemb.Items.Add("□-" & v(0) & "x" & v(1) & "x" & v(2))
                Else
                    CboMemb.Items.Add(GetMembStr("H", v))
                End If
            Next i
        End If
        CboMemb.SelectedIndex = 0
    End Sub

    ' Rolled grades, or with ChkReikan the cold-formed ones (BCP, BCR).
    Private Sub SetSteelList()
        Dim s As String = CStr(CboSteelMat.SelectedItem)
        Dim g As String
        CboSteelMat.Items.Clear()
        For Each g In SteelGrades
            If g.StartsWith("BC") = ChkReikan.Checked Then CboSteelMat.Items.Add(g)
        Next
        CboSteelMat.SelectedIndex = Math.Max(0, CboSteelMat.Items.IndexOf(If(s, "")))
    End Sub

    Private Function GradeIndex() As Integer
        Return Math.Max(0, Array.IndexOf(SteelGrades, CStr(CboSteelMat.SelectedItem)))
    End Function

    Private Sub CboShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        SetMembList()
        SetControl()
    End Sub

    ' ChkCon and ChkReikan both come here.
    Private Sub ChkCon_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If sender Is ChkReikan Then SetSteelList()
        SetControl()
    End Sub
#End Region

#Region "計算"
    Private Sub MnuCalc_Click(ByVal sender As Object, ByVal e As EventArgs)
        ControlToData(idat)
        DoCalc(idat)
        ShowResult(idat)
    End Sub

    Private Sub BtnCalc_Click(ByVal sender As Object, ByVal e As EventArgs)
        MnuCalc_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 柱の検定 (許容応力度設計、鋼構造設計規準と告示による)。結果は Stresses と Ratios に、
    ''' 入力の誤りは Kind に置く。Stresses: 0 λx, 1 λy, 2 Λ, 3 fc, 4 fb, 5 fs, 6 長期 N, 7 短期 N,
    ''' 8, 9 Na 長期・短期, 10, 11 Ma 長期・短期, 12, 13 フランジ・ウェブの幅厚比ランク,
    ''' 15 ft, 17 A, 18 Z, 19 他軸の Z, 20 ix, 21 iy (N/mm2, kN, kN・m, mm)。
    ''' Ratios: 0, 1 軸力, 2, 3 柱頭, 4, 5 柱脚, 6, 7 せん断 (長期・短期), 8 最大。
    ''' </summary>
    Private Sub DoCalc(ByVal n As Integer)
        Dim r As DesignRecord = selDat(n)
        Dim st() As Double = r.Stresses
        Dim shp As Integer = r.Codes(0)
        Dim bH As Boolean = shp <= SHAPE_BH
        Dim H As Double, B As Double, tw As Double, tf As Double
        Dim i As Integer

        Array.Clear(st, 0, st.Length)
        Array.Clear(r.Ratios, 0, r.Ratios.Length)
        r.Kind = CheckInput(r)
        If r.Kind = 0 Then
            H = r.Values(6) : B = r.Values(7) : tw = r.Values(8) : tf = r.Values(9)
            If Not bH Then
                ' 角形鋼管: D x D x t
                B = H : tf = r.Values(7 + BoolToInt(shp = SHAPE_BOX_LIST)) : tw = tf
            End If

            ' 断面の値 (隅の丸みは無視する)。x が強軸。
            Dim A As Double, Ix As Double, Iy As Double, Zx As Double, Zy As Double, Awx As Double, Awy As Double
            Dim Ac As Double = 0
            If bH Then
                Dim hw As Double = H - 2 * tf
                A = 2 * B * tf + hw * tw
                Ix = B * H ^ 3 / 12 - B * hw ^ 3 / 12
                Iy = (2 * tf * B ^ 3 + hw * tw ^ 3) / 12
                ' ウェブの曲げ耐力は ウェブの有効率 を乗じて加える (考慮しなければ 0)。
                Zx = (Ix + If(r.Codes(7) = 1, r.Values(4), 0) * tw * hw ^ 3 / 12) / (H / 2)
                Ix += tw * hw ^ 3 / 12
                Zy = Iy / (B / 2)
                Awx = hw * tw           '強軸の曲げにはウェブがせん断を受ける
                Awy = 2 * B * tf * 2 / 3 'フランジ (矩形のせん断応力度の最大値 1.5 倍)
            Else
                Dim d As Double = H - 2 * tf
                A = H ^ 2 - d ^ 2
                Ix = (H ^ 4 - d ^ 4) / 12
                Iy = Ix
                Zx = Ix / (H / 2)
                Zy = Zx
                Awx = 2 * d * tf
                Awy = Awx
                Ac = d ^ 2
            End If
            Dim ix_ As Double = Math.Sqrt(Ix / A), iy_ As Double = Math.Sqrt(Iy / A)

            ' 基準強度 F: 板厚 40mm を超えると薄板の値より下げる (SteelData の表)。
            Dim g As Integer = r.Codes(3)
            Dim F As Double = If(Math.Max(tw, tf) > 40, YieldStrengthsThick(g), YieldStrengthsThin(g))
            Dim L As Double = r.Values(0) * 1000
            Dim Lkx As Double = If(r.Values(1) > 0, r.Values(1), r.Values(0)) * 1000
            Dim Lky As Double = If(r.Values(2) > 0, r.Values(2), r.Values(0)) * 1000

            ' 許容応力度 (長期): ft = F/1.5, fs = F/(1.5√3)。
            Dim ft As Double = F / 1.5
            Dim fs As Double = F / (1.5 * Math.Sqrt(3))
            ' fc: 限界細長比 Λ = √(π²E/0.6F)。λ ≤ Λ: F{1 - 0.4(λ/Λ)²}/ν, ν = 3/2 + 2/3(λ/Λ)²;
            ' λ > Λ: 0.277F/(λ/Λ)²。λ は強軸 Lkx/ix、弱軸 Lky/iy の大きい方。
            Dim lamX As Double = Lkx / ix_, lamY As Double = Lky / iy_
            Dim lam As Double = Math.Max(lamX, lamY)
            Dim Lam0 As Double = Math.Sqrt(Math.PI ^ 2 * E_STEEL / (0.6 * F))
            Dim q As Double = (lam / Lam0) ^ 2
            Dim fc As Double = If(lam <= Lam0, F * (1 - 0.4 * q) / (1.5 + 2 / 3 * q), 0.277 * F / q)
            ' 施行令 65 条: 柱の細長比は 200 以下。
            If lam > 200 Then
                r.Kind = 7
                selDat(n) = r
                Exit Sub
            End If

            ' fb: H形鋼の強軸曲げは横座屈を考慮し、fb = max{F(2/3 - 4/15·(lb/i)²/(CΛ²)), 89000/(lb·h/Af)} ≤ ft
            ' (i は圧縮フランジとウェブの 1/6 の断面二次半径、C は勾配の補正 1.75 + 1.05(M2/M1)
            ' + 0.3(M2/M1)² ≤ 2.3、複曲率で M2/M1 を正、考慮しなければ C = 1)。弱軸曲げと角形鋼管は ft。
            Dim axis As Integer = r.Codes(2)
            Dim fbx As Double = ft
            If bH Then
                Dim C As Double = 1
                If r.Codes(6) = 1 Then C = GradientC(r.Moments(If(axis = 0, 0, 8)), r.Moments(If(axis = 0, 1, 9)))
                Dim Af As Double = B * tf
                Dim iT As Double = Math.Sqrt(tf * B ^ 3 / 12 / (Af + (H - 2 * tf) * tw / 6))
                Dim fb1 As Double = F * (2.0 / 3 - 4.0 / 15 * (L / iT) ^ 2 / (C * Lam0 ^ 2))
                Dim fb2 As Double = 89000 / (L * H / Af)
                fbx = Math.Min(ft, Math.Max(fb1, fb2))
            End If

            ' 曲げの軸: 入力の X方向 は CboAxis の軸、Y方向 は他の軸。
            Dim fb1a As Double = If(axis = 0, fbx, ft), fb2a As Double = If(axis = 0, ft, fbx)
            Dim Z1 As Double = If(axis = 0, Zx, Zy), Z2 As Double = If(axis = 0, Zy, Zx)
            Dim Aw1 As Double = If(axis = 0, Awx, Awy), Aw2 As Double = If(axis = 0, Awy, Awx)

            ' 短期は長期の 1.5 倍 (全応力を短期扱いにするときは長期も短期の値)。CFT の充填
            ' コンクリートは 長期 Fc/3、短期 2Fc/3 で、鋼管の fc・A に累加する (短柱として)。
            Dim fcc As Double = If(r.Codes(4) = 1, r.Values(3) / 3, 0)
            Dim kL As Double = If(r.Codes(9) = 1, 1.5, 1)
            Dim kLc As Double = If(r.Codes(9) = 1, 2, 1)
            Dim NaL As Double = (kL * fc * A + kLc * fcc * Ac) / 1000, NaS As Double = (1.5 * fc * A + 2 * fcc * Ac) / 1000
            Dim k As Double = r.Values(5)
            Dim m() As Double = r.Moments

            ' 組合せ: 圧縮 σc/fc + σb/fb ≤ 1 かつ (σb - σc)/ft ≤ 1、引張 (σt + σb)/ft ≤ 1 かつ
            ' (σb - σt)/fb ≤ 1。2軸曲げでは両軸の σb/fb を加える。短期は X方向、Y方向の地震の
            ' それぞれで、軸力は NL ± NE の両方を調べる。
            Dim y2 As Boolean = r.Codes(8) = 1
            Dim pos As Integer, t As Integer
            For pos = 0 To 1
                Dim M1 As Double = Math.Abs(m(pos)), M2 As Double = If(y2, Math.Abs(m(8 + pos)), 0)
                r.Ratios(2 + 2 * pos) = Combined(m(6), M1, M2, A, Z1, Z2, kL * fb1a, kL * fb2a, kL * ft, NaL)
                For t = 0 To If(y2, 1, 0)
                    Dim E1 As Double = If(t = 0, k * Math.Abs(m(2 + pos)), 0), E2 As Double = If(t = 1, k * Math.Abs(m(10 + pos)), 0)
                    Dim NL As Double = m(6 + 8 * t), NE As Double = Math.Abs(m(7 + 8 * t))
                    For Each Ns As Double In New Double() {NL + NE, NL - NE}
                        r.Ratios(3 + 2 * pos) = Math.Max(r.Ratios(3 + 2 * pos),
                            Combined(Ns, M1 + E1, M2 + E2, A, Z1, Z2, 1.5 * fb1a, 1.5 * fb2a, 1.5 * ft, NaS))
                    Next
                Next t
            Next pos

            ' 軸力: 圧縮 N/Na、引張 N/(ft·A)。
            Dim NSmax As Double = m(6) + Math.Abs(m(7))
            If y2 Then NSmax = Math.Max(NSmax, m(14) + Math.Abs(m(15)))
            Dim NTmin As Double = Math.Min(m(6) - Math.Abs(m(7)), If(y2, m(14) - Math.Abs(m(15)), 0))
            r.Ratios(0) = If(m(6) >= 0, m(6) / NaL, -m(6) * 1000 / (kL * ft * A))
            r.Ratios(1) = Math.Max(NSmax / NaS, -NTmin * 1000 / (1.5 * ft * A))
            ' せん断: τ = Q/Aw ≤ fs (各方向)。
            r.Ratios(6) = Math.Max(Math.Abs(m(4)) * 1000 / Aw1, If(y2, Math.Abs(m(12)) * 1000 / Aw2, 0)) / (kL * fs)
            r.Ratios(7) = Math.Max((Math.Abs(m(4)) + k * Math.Abs(m(5))) * 1000 / Aw1,
                If(y2, (Math.Abs(m(12)) + k * Math.Abs(m(13))) * 1000 / Aw2, 0)) / (1.5 * fs)
            For i = 0 To 7
                r.Ratios(8) = Math.Max(r.Ratios(8), r.Ratios(i))
            Next i

            ' 幅厚比の種別 (柱, 昭和55年建告1791号): H のフランジ b/tf 9.5, 12, 15.5、ウェブ d/tw 43, 45, 48、
            ' 角形鋼管 D/t 33, 37, 48 (いずれも √(235/F) 倍) 以下で FA, FB, FC、それを超えて FD。
            Dim sq As Double = Math.Sqrt(235 / F)
            If bH Then
                st(12) = Rank(B / 2 / tf, sq, 9.5, 12, 15.5)
                st(13) = Rank((H - 2 * tf) / tw, sq, 43, 45, 48)
            Else
                st(12) = Rank(H / tf, sq, 33, 37, 48)
                st(13) = st(12)
            End If

            st(0) = lamX : st(1) = lamY : st(2) = Lam0
            st(3) = fc : st(4) = fb1a : st(5) = fs
            st(6) = m(6) : st(7) = NSmax
            st(8) = NaL : st(9) = NaS
            st(10) = kL * fb1a * Z1 / 1000000.0 : st(11) = 1.5 * fb1a * Z1 / 1000000.0
            st(15) = ft
            st(17) = A : st(18) = Z1 : st(19) = Z2 : st(20) = ix_ : st(21) = iy_
        End If
        selDat(n) = r
    End Sub

    ''' <summary>
    ''' 入力の誤り: 1 部材なし、2 寸法、3 長さ、4 冷間成形の鋼材を H に、5 CFT を H に、6 Fc。
    ''' </summary>
    Private Function CheckInput(ByVal r As DesignRecord) As Integer
        Dim shp As Integer = r.Codes(0)
        Dim v() As Double = r.Values
        If MemberGroup(shp) >= 0 And r.Codes(1) = 0 Then Return 1
        If shp = SHAPE_BH Then
            If v(6) <= 0 Or v(7) <= 0 Or v(8) <= 0 Or v(9) <= 0 Or 2 * v(9) >= v(6) Or v(8) >= v(7) Then Return 2
        ElseIf shp = SHAPE_BOX Then
            If v(6) <= 0 Or v(7) <= 0 Or 2 * v(7) >= v(6) Then Return 2
        End If
        If v(0) <= 0 Or v(1) < 0 Or v(2) < 0 Then Return 3
        If shp <= SHAPE_BH And SteelGrades(r.Codes(3)).StartsWith("BC") Then Return 4
        If r.Codes(4) = 1 Then
            If shp <= SHAPE_BH Then Return 5
            If v(3) <= 0 Then Return 6
        End If
        Return 0
    End Function

    ' 曲げモーメントの勾配による fb の補正係数。同符号 (複曲率) で M2/M1 を正とする。
    Private Function GradientC(ByVal MU As Double, ByVal MD As Double) As Double
        Dim M1 As Double = Math.Max(Math.Abs(MU), Math.Abs(MD))
        If M1 = 0 Then Return 1
        Dim q As Double = Math.Min(Math.Abs(MU), Math.Abs(MD)) / M1 * If(MU * MD >= 0, 1, -1)
        Return Math.Min(2.3, 1.75 + 1.05 * q + 0.3 * q ^ 2)
    End Function

    ' 軸力と曲げの検定比 (N kN 圧縮を正, M kN・m, 許容応力度 N/mm2, Na kN)。
    Private Function Combined(ByVal N As Double, ByVal M1 As Double, ByVal M2 As Double, ByVal A As Double,
                              ByVal Z1 As Double, ByVal Z2 As Double, ByVal fb1 As Double,
                              ByVal fb2 As Double, ByVal ft As Double, ByVal Na As Double) As Double
        Dim sb1 As Double = M1 * 1000000.0 / Z1, sb2 As Double = M2 * 1000000.0 / Z2
        Dim s As Double = Math.Abs(N) * 1000 / A
        If N >= 0 Then
            Return Math.Max(N / Na + sb1 / fb1 + sb2 / fb2, (sb1 + sb2 - s) / ft)
        Else
            Return Math.Max((s + sb1 + sb2) / ft, (sb1 + sb2 - s) / Math.Min(fb1, fb2))
        End If
    End Function

    Private Function Rank(ByVal ratio As Double, ByVal sq As Double, ByVal a As Double, ByVal b As Double, ByVal c As Double) As Integer
        If ratio <= a * sq Then Return 0
        If ratio <= b * sq Then Return 1
        If ratio <= c * sq Then Return 2
        Return 3
    End Function
#End Region

#Region "結果の表示"
    Private Sub ShowResult(ByVal n As Integer)
        Dim r As DesignRecord = selDat(n)
        Dim i As Integer

        LblWarning.Text = ""
        LblSection.Text = ""
        SetResultItem(r)
        For i = 0 To i_LblResf_Max
            lblResf(i).Text = LabelTexts(i)
            lblResf(i).ForeColor = If(LabelFlags(i) = 0, Color.Black, Color.OrangeRed)
        Next i
        Select Case r.Kind
            Case 1
                LblWarning.Text = "部材が指定されていない"
            Case 2
                LblWarning.Text = "部材寸法の値に誤りがある"
            Case 3
                LblWarning.Text = "柱の長さの値に誤りがある"
            Case 4
                LblWarning.Text = "冷間成形の鋼材は角形鋼管に限る"
            Case 5
                LblWarning.Text = "コンクリート充填は角形鋼管に限る"
            Case 6
                LblWarning.Text = "Fc の値に誤りがある"
            Case 7
                LblWarning.Text = "細長比が 200 を超えている"
            Case 0
                LblSection.Text = String.Format("A = {0:0.0} cm2   Z = {1:0} cm3 (他軸 {2:0})" & vbCrLf & "ix = {3:0.00} cm   iy = {4:0.00} cm",
                    r.Stresses(17) / 100, r.Stresses(18) / 1000, r.Stresses(19) / 1000, r.Stresses(20) / 10, r.Stresses(21) / 10)
        End Select
    End Sub

    ' Fills LabelTexts and LabelFlags (1 = shown in red) from a calculated record.
    Private Sub SetResultItem(ByVal r As DesignRecord)
        Dim i As Integer
        Dim sMark() As String = {"FA", "FB", "FC", "FD"}

        For i = 0 To i_LblResf_Max
            LabelTexts(i) = ""
            LabelFlags(i) = 0
        Next i
        If r.Kind <> 0 Then Exit Sub

        ' 0-7 λx, λy, Λ, fc, fb, fs, N (長期, 短期); 8-15 検定比 軸力, 柱頭, 柱脚, せん断 (長期, 短期);
        ' 16-19 Na, Ma (長期, 短期); 20 幅厚比; 21 最大の検定比; 22 判定.
        For i = 0 To 7
            LabelTexts(i) = FloatToStr(r.Stresses(i), 1)
            LabelTexts(8 + i) = r.Ratios(i).ToString("0.00")
            LabelFlags(8 + i) = BoolToInt(r.Ratios(i) > 1)
        Next i
        For i = 0 To 3
            LabelTexts(16 + i) = FloatToStr(r.Stresses(8 + i), 1)
        Next i
        LabelTexts(20) = sMark(CInt(r.Stresses(12))) & " / " & sMark(CInt(r.Stresses(13)))
        If r.Stresses(12) = 3 Or r.Stresses(13) = 3 Then LabelFlags(20) = 1
        LabelTexts(21) = r.Ratios(8).ToString("0.00")
        LabelTexts(22) = If(r.Ratios(8) > 1, "NG", "OK")
        LabelFlags(21) = BoolToInt(r.Ratios(8) > 1)
        LabelFlags(22) = LabelFlags(21)
    End Sub
#End Region

End Class
End Namespace
