Imports System.Drawing
Imports App.ColumnDesign.Forms

''' <summary>
''' The rules of the column check: input faults, the width-to-thickness rank, concrete filling,
''' the weak axis and two-axis bending, lateral buckling with the moment gradient.
''' </summary>
Public Class ColumnRuleTests

    ''' <summary>Starts on the example, shows record n, lets setup change the inputs and calculates.</summary>
    Private Shared Function Calc(n As Integer, setup As Action(Of ColumnDesignForm)) As ColumnDesignForm
        ' Each call starts a fresh form on the example. The setup runs after the record is
        ' selected, so its changes apply to that record only.
        Dim f As ColumnDesignForm = ColumnStart(ColumnExample())
        f.CboTitle.SelectedIndex = n
        setup(f)
        ColumnClick(f, "MnuCalc_Click")
        Return f
    End Function

    <Fact>
    Public Sub InputFaultsGiveTheirMessageAndNoResults()
        ' Each case holds the record shown, the input to spoil and the warning the calculation
        ' must give.
        Dim cases As New List(Of Tuple(Of Integer, Action(Of ColumnDesignForm), String)) From {
            Tuple.Create(0, CType(Sub(f) f.CboMemb.SelectedIndex = 0, Action(Of ColumnDesignForm)), "部材が指定されていない"),
            Tuple.Create(2, CType(Sub(f) f.TxtDatf23.Text = "250", Action(Of ColumnDesignForm)), "部材寸法の値に誤りがある"),
            Tuple.Create(0, CType(Sub(f) f.TxtDatf10.Text = "", Action(Of ColumnDesignForm)), "柱の長さの値に誤りがある"),
            Tuple.Create(0, CType(Sub(f) f.ChkReikan.Checked = True, Action(Of ColumnDesignForm)), "冷間成形の鋼材は角形鋼管に限る"),
            Tuple.Create(0, CType(Sub(f) f.ChkCon.Checked = True, Action(Of ColumnDesignForm)), "コンクリート充填は角形鋼管に限る"),
            Tuple.Create(1, CType(Sub(f) f.TxtFc.Text = "", Action(Of ColumnDesignForm)), "Fc の値に誤りがある"),
            Tuple.Create(0, CType(Sub(f) f.TxtDatf12.Text = "20", Action(Of ColumnDesignForm)), "細長比が 200 を超えている")}
        For Each c In cases
            Dim f As ColumnDesignForm = Calc(c.Item1, c.Item2)
            Assert.Equal(c.Item3, f.LblWarning.Text)
            ' With a warning the results stay empty, checked here through LblResf21.
            Assert.Equal("", f.LblResf21.Text)
            ColumnClose(f)
        Next
    End Sub

    <Fact>
    Public Sub WidthThicknessRankOfFlangeAndWeb()
        Dim f As ColumnDesignForm = Calc(2, Sub(x)
                                                 x.TxtDatf23.Text = "12"
                                                 x.TxtDatf22.Text = "6"
                                             End Sub)
        ' SN490 (F = 325): b/tf = 12.5 is FC, d/tw = 62.7 is past FC.
        Assert.Equal("FC / FD", f.LblResf20.Text)
        ' A rank past FC is shown in orange red.
        Assert.Equal(Color.OrangeRed, f.LblResf20.ForeColor)
        ColumnClose(f)
        ' Sub(x) Return changes nothing, so record 1 is calculated as stored in the example.
        f = Calc(1, Sub(x) Return)
        Assert.Equal("FA / FA", f.LblResf20.Text)
        ColumnClose(f)
    End Sub

    <Fact>
    Public Sub ConcreteFillingAddsFcOverThreeToTheAxialCapacity()
        Dim f As ColumnDesignForm = Calc(1, Sub(x) Return)
        ' The axial capacity with filling is read first. The difference after unchecking is the
        ' concrete's share.
        Dim filled As Double = CDbl(f.LblResf16.Text)
        f.ChkCon.Checked = False
        ColumnClick(f, "MnuCalc_Click")
        ' □-400x400x16, Fc 24: 24/3 x 368² = 1083.4 kN.
        Assert.Equal(1083.4, filled - CDbl(f.LblResf16.Text), 1)
        ColumnClose(f)
    End Sub

    <Fact>
    Public Sub WeakAxisAndTwoAxisBending()
        Dim f As ColumnDesignForm = Calc(0, Sub(x) Return)
        Assert.Equal("287.9", f.LblResf18.Text)
        f.CboAxis.SelectedIndex = 1
        ColumnClick(f, "MnuCalc_Click")
        ' ft x Zy = 216.7 x 450,000 mm3.
        Assert.Equal("97.5", f.LblResf18.Text)
        ColumnClose(f)

        f = Calc(1, Sub(x) Return)
        Dim both As Double = CDbl(f.LblResf10.Text)
        ' Unchecking Chk2jiku drops the other axis's bending from the combined ratio.
        f.Chk2jiku.Checked = False
        ColumnClick(f, "MnuCalc_Click")
        ' The other axis adds MLU 50 / Ma 595 kN・m.
        Assert.Equal(0.08, both - CDbl(f.LblResf10.Text), 1)
        ColumnClose(f)
    End Sub

    <Fact>
    Public Sub LateralBucklingWithAndWithoutTheMomentGradient()
        Dim setup As Action(Of ColumnDesignForm) = Sub(x)
                                                       ' Strong axis, with all sizes and both lengths
                                                       ' replaced, so the third record becomes the H
                                                       ' section the comments below work out.
                                                       x.CboAxis.SelectedIndex = 0
                                                       x.TxtDatf20.Text = "600" : x.TxtDatf21.Text = "200"
                                                       x.TxtDatf22.Text = "9" : x.TxtDatf23.Text = "12"
                                                       x.TxtDatf10.Text = "8" : x.TxtDatf12.Text = "6"
                                                   End Sub
        Dim f As ColumnDesignForm = Calc(2, setup)
        ' C = 1: 89000/(lb·h/Af) = 44.5 governs.
        Assert.Equal("44.5", f.LblResf4.Text)
        ' ChkKyokuritsu brings the moment gradient into C, which lifts the lateral buckling stress
        ' from 44.5 to the double-curvature value below.
        f.ChkKyokuritsu.Checked = True
        ColumnClick(f, "MnuCalc_Click")
        ' MLU = MLD (double curvature): C = 2.3 and F(2/3 - 4/15 (lb/i)²/(CΛ²)) governs.
        Assert.Equal("121.8", f.LblResf4.Text)
        ColumnClose(f)
    End Sub

End Class
