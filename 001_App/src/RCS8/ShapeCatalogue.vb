Namespace RCS8
''' <summary>
''' 鋼材断面の一覧。断面は群ごとに通し番号で並び、shape_index(群, 0) ～ shape_index(群, 1) がその群の範囲。
''' 通し番号 0 は「指定なし」で、寸法はすべて 0。H-特殊の群はファイルが持つ寸法から作るので最後に置く。
''' 群を加えるときは GroupData に寸法の表を 1 つ置き、そのツールの ShapeGroup の対応を書く。
''' </summary>
Public Module ShapeCatalogue

    '群の番号
    Public Const GRP_H_NARROW As Integer = 0    'H形鋼 細幅
    Public Const GRP_H_MEDIUM As Integer = 1    'H形鋼 中幅
    Public Const GRP_H_WIDE As Integer = 2      'H形鋼 広幅
    Public Const GRP_2C As Integer = 3          '溝形鋼 (2C の 1 本分)
    Public Const GRP_BOX As Integer = 4         '角形鋼管
    ''' <summary>
    ''' Group 5 has no constant and no table, so it stays empty. Group 6 is the last entry of
    ''' GroupData, so shapes appended by CheckUserH extend the end of shape_list without moving any
    ''' other group.
    ''' </summary>
    Public Const GRP_USER_H As Integer = 6      'H-特殊 (ファイルの寸法から作る)

    '(群, 0 = 先頭 / 1 = 末尾) の通し番号。空の群は 末尾 = 先頭 - 1
    Public shape_index(,) As Integer
    '(通し番号, 0 H / 1 B / 2 tw / 3 tf / 4 r) mm
    Public shape_list(,) As Double
    '(番号, 0..9 = 使用者断面の識別値 / 10 = その通し番号)
    Public user_shape_list(,) As Integer

    ''' <summary>
    ''' Each table is flat, with five values per shape in the order H, B, tw, tf, r, so shape i of a
    ''' group starts at element i × 5.
    ''' </summary>
    Private Const N_ITEM As Integer = 5

    'H形鋼 細幅 (JIS G 3192) H, B, tw, tf, r
    Private ReadOnly H_NARROW As Double() = {
        100, 50, 5, 7, 8, 125, 60, 6, 8, 8, 150, 75, 5, 7, 8, 175, 90, 5, 8, 8,
        198, 99, 4.5, 7, 8, 200, 100, 5.5, 8, 8, 248, 124, 5, 8, 8, 250, 125, 6, 9, 8,
        298, 149, 5.5, 8, 13, 300, 150, 6.5, 9, 13, 346, 174, 6, 9, 13, 350, 175, 7, 11, 13,
        396, 199, 7, 11, 13, 400, 200, 8, 13, 13, 446, 199, 8, 12, 13, 450, 200, 9, 14, 13,
        496, 199, 9, 14, 13, 500, 200, 10, 16, 13, 596, 199, 10, 15, 13, 600, 200, 11, 17, 13}
    'H形鋼 中幅
    Private ReadOnly H_MEDIUM As Double() = {
        148, 100, 6, 9, 8, 194, 150, 6, 9, 8, 244, 175, 7, 11, 13, 294, 200, 8, 12, 13,
        340, 250, 9, 14, 13, 390, 300, 10, 16, 13, 440, 300, 11, 18, 13, 488, 300, 11, 18, 13,
        588, 300, 12, 20, 13, 700, 300, 13, 24, 18, 800, 300, 14, 26, 18, 900, 300, 16, 28, 18}
    'H形鋼 広幅
    Private ReadOnly H_WIDE As Double() = {
        100, 100, 6, 8, 8, 125, 125, 6.5, 9, 8, 150, 150, 7, 10, 8, 175, 175, 7.5, 11, 13,
        200, 200, 8, 12, 13, 250, 250, 9, 14, 13, 300, 300, 10, 15, 13, 350, 350, 12, 19, 13,
        400, 400, 13, 21, 22}
    '溝形鋼 (JIS G 3192) H, B, tw, tf, r
    Private ReadOnly CHANNEL As Double() = {
        75, 40, 5, 7, 8, 100, 50, 5, 7.5, 8, 125, 65, 6, 8, 8, 150, 75, 6.5, 10, 10,
        180, 75, 7, 10.5, 11, 200, 80, 7.5, 11, 12, 200, 90, 8, 13.5, 14, 250, 90, 9, 13, 14,
        300, 90, 9, 13, 14, 380, 100, 10.5, 16, 18}

    '角形鋼管 (JIS G 3466) D, D, t, t, r
    Private ReadOnly BOX As Double() = {
        100, 100, 3.2, 3.2, 8, 100, 100, 4.5, 4.5, 11.25, 100, 100, 6, 6, 15, 125, 125, 4.5, 4.5, 11.25,
        125, 125, 6, 6, 15, 150, 150, 4.5, 4.5, 11.25, 150, 150, 6, 6, 15, 150, 150, 9, 9, 22.5,
        175, 175, 6, 6, 15, 175, 175, 9, 9, 22.5, 200, 200, 6, 6, 15, 200, 200, 9, 9, 22.5,
        200, 200, 12, 12, 30, 250, 250, 6, 6, 15, 250, 250, 9, 9, 22.5, 250, 250, 12, 12, 30,
        300, 300, 9, 9, 22.5, 300, 300, 12, 12, 30, 300, 300, 16, 16, 40, 350, 350, 9, 9, 22.5,
        350, 350, 12, 12, 30, 350, 350, 16, 16, 40, 400, 400, 12, 12, 30, 400, 400, 16, 16, 40,
        400, 400, 19, 19, 47.5, 450, 450, 12, 12, 30, 450, 450, 16, 16, 40, 450, 450, 19, 19, 47.5,
        500, 500, 16, 16, 40, 500, 500, 19, 19, 47.5, 500, 500, 22, 22, 55, 550, 550, 19, 19, 47.5,
        550, 550, 22, 22, 55}

    '群ごとの表 (Nothing は空の群)
    Private ReadOnly GroupData As Double()() = {H_NARROW, H_MEDIUM, H_WIDE, CHANNEL, BOX, Nothing, Nothing}

    '大梁の設計の部材種別 (H-細幅, H-中幅, H-広幅, BH, 2C, H-特殊) → 群。BH は一覧なし
    Private ReadOnly BEAM_GROUP As Integer() = {GRP_H_NARROW, GRP_H_MEDIUM, GRP_H_WIDE, -1, GRP_2C, GRP_USER_H}
    '柱の設計の断面形状 (H-細幅, H-中幅, H-広幅, BH, □, □-定形) → 群。BH と □ は寸法を入力する
    Private ReadOnly COLUMN_GROUP As Integer() = {GRP_H_NARROW, GRP_H_MEDIUM, GRP_H_WIDE, -1, -1, GRP_BOX}
    '旧形式の断面種類 → 群 (1 = 2C)
    Private ReadOnly OLD_KIND_GROUP As Integer() = {-1, GRP_2C}

    '一覧を作る(H-特殊の群と使用者断面は空)
    Public Sub SetShapeData(ByRef index(,) As Integer, ByRef list(,) As Double, ByRef user(,) As Integer)
        Dim g As Integer, i As Integer, j As Integer, n As Integer, cnt As Integer

        ' cnt sums the shapes of the non-empty tables. list gets cnt + 1 rows because row 0 stays
        ' all zero for "指定なし".
        cnt = 0
        For g = 0 To GroupData.Length - 1
            If GroupData(g) IsNot Nothing Then cnt += GroupData(g).Length \ N_ITEM
        Next g

        ReDim index(GroupData.Length - 1, 1)
        ReDim list(cnt, N_ITEM - 1)
        ' user starts with no rows (upper bound -1), so CheckUserShape loops zero times and
        ' returns nIndex unchanged.
        ReDim user(-1, 10)

        ' Numbering starts at 1 and runs on across groups: with these tables H_NARROW takes 1..20
        ' and H_MEDIUM takes 21..32.
        n = 1
        For g = 0 To GroupData.Length - 1
            index(g, 0) = n
            If GroupData(g) IsNot Nothing Then
                For i = 0 To GroupData(g).Length \ N_ITEM - 1
                    For j = 0 To N_ITEM - 1
                        list(n, j) = GroupData(g)(i * N_ITEM + j)
                    Next j
                    n += 1
                Next i
            End If
            ' An empty group gets an end one below its start. With these tables, groups 5 and 6
            ' both get start 85 and end 84.
            index(g, 1) = n - 1
        Next g
    End Sub

    'ファイルを読む前に H-特殊の群を空にする
    Public Sub ResetShapeIndex(ByRef index(,) As Integer)
        ' Only the end moves. Rows already appended stay in list but fall outside the group until
        ' CheckUserH overwrites them.
        index(GRP_USER_H, 1) = index(GRP_USER_H, 0) - 1
    End Sub

    '部材種別 → 群 (一覧のない種別は -1)。nTool はツール(5 = 大梁の設計、6 = 柱の設計)
    Public Function ShapeGroup(ByVal nShape As Integer, Optional ByVal nTool As Integer = 5) As Integer
        ' Any nTool other than 6 uses the beam map. Beam kind 4 (2C) gives group 3, and column
        ' kind 5 gives group 4.
        Dim map() As Integer = If(nTool = 6, COLUMN_GROUP, BEAM_GROUP)
        ' Kinds outside the map give -1, just like kinds that have no catalogue.
        If nShape < 0 Or nShape > UBound(map) Then Return -1
        Return map(nShape)
    End Function

    '部材の表示名 (例: "H-400x200x8x13")
    Public Function GetMembStr(ByVal sMark As String, ByVal v() As Double) As String
        Dim s As String = sMark & "-"
        Dim j As Integer
        ' Only H, B, tw and tf are shown; r is left out. The invariant culture keeps ".", so the
        ' result looks like "H-198x99x4.5x7".
        For j = 0 To 3
            If j > 0 Then s &= "x"
            s &= v(j).ToString(Globalization.CultureInfo.InvariantCulture)
        Next j
        Return s
    End Function

    ''' <summary>
    ''' H-特殊の断面 (H, B, tw, tf, r) の通し番号。nIndex がその寸法ならそのまま、群にあればその番号、
    ''' なければ群の末尾に加える。寸法が 0 なら 0 (指定なし)。
    ''' </summary>
    Public Function CheckUserH(ByVal nIndex As Integer, ByVal height() As Double, ByRef index(,) As Integer, ByRef list(,) As Double) As Integer
        Dim i As Integer, j As Integer, n As Integer

        ' A height of zero or below means no shape, which gives 0.
        If height(0) <= 0 Then Return 0
        ' The caller's number is kept when it already lies in the group and matches, so existing
        ' references stay the same; otherwise the group is searched.
        If nIndex >= index(GRP_USER_H, 0) And nIndex <= index(GRP_USER_H, 1) AndAlso SameShape(list, nIndex, height) Then Return nIndex
        For i = index(GRP_USER_H, 0) To index(GRP_USER_H, 1)
            If SameShape(list, i, height) Then Return i
        Next i

        n = index(GRP_USER_H, 1) + 1
        ' After SetShapeData the group starts one past the last row, so the first append grows the
        ' array by one row. Later appends reuse rows left from before a ResetShapeIndex.
        If n > UBound(list, 1) Then
            Dim wider(n, N_ITEM - 1) As Double
            For i = 0 To UBound(list, 1)
                For j = 0 To N_ITEM - 1
                    wider(i, j) = list(i, j)
                Next j
            Next i
            ' Because list is ByRef, the caller's array is replaced (shape_list when called from
            ' ReadXml).
            list = wider
        End If
        For j = 0 To N_ITEM - 1
            list(n, j) = height(j)
        Next j
        ' Extending the end by one keeps the group contiguous, since nothing follows it.
        index(GRP_USER_H, 1) = n
        Return n
    End Function

    Private Function SameShape(ByVal list(,) As Double, ByVal n As Integer, ByVal v() As Double) As Boolean
        Dim j As Integer
        For j = 0 To N_ITEM - 1
            ' All five values, r included, must agree within 0.001 mm.
            If Math.Abs(list(n, j) - v(j)) > 0.001 Then Return False
        Next j
        Return True
    End Function

    ''' <summary>
    ''' 使用者断面 (識別値 idx(0..9)) の通し番号。登録されていなければ nIndex のまま。
    ''' </summary>
    Public Function CheckUserShape(ByVal nIndex As Integer, ByVal idx() As Integer, ByVal index(,) As Integer, ByVal user(,) As Integer, ByVal list(,) As Double) As Integer
        Dim k As Integer, j As Integer
        For k = 0 To UBound(user, 1)
            For j = 0 To 9
                ' Exit For leaves j below 10 on a mismatch; only a full match lets the loop finish
                ' with j = 10, which the next test checks.
                If user(k, j) <> idx(j) Then Exit For
            Next j
            ' The stored number is used only when it lies inside list; otherwise the search goes
            ' on to the next row.
            If j > 9 AndAlso user(k, 10) <= UBound(list, 1) Then Return user(k, 10)
        Next k
        Return nIndex
    End Function

    ''' <summary>
    ''' 旧形式の断面番号 (群内で nBase から数える) → 通し番号。nKind は旧形式の断面種類 (1 = 2C)。
    ''' </summary>
    Public Function ConvertOldShape(ByVal nKind As Integer, ByVal nOld As Integer, ByVal nBase As Integer) As Integer
        Dim g As Integer = OLD_KIND_GROUP(nKind)
        ' Returns 0 when nOld is before nBase or beyond the group's size. For nKind 1 (2C,
        ' starting at 42) with nBase 1, nOld 3 gives 44, while nOld 11 gives 0 because the group
        ' holds 10 shapes.
        If nOld < nBase Or nOld - nBase > shape_index(g, 1) - shape_index(g, 0) Then Return 0
        Return shape_index(g, 0) + nOld - nBase
    End Function

    '通し番号 → 旧形式の断面番号 (群内で 0 から。ConvertOldShape(nKind, n, 0) の逆)
    Public Function MakeOldShape(ByVal nKind As Integer, ByVal nIndex As Integer) As Integer
        ' For nKind 1, number 44 gives 2.
        Return nIndex - shape_index(OLD_KIND_GROUP(nKind), 0)
    End Function

End Module
End Namespace
