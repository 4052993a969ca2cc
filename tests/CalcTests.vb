Public Class CalcTests

    ' Results by hand for one DIN 6885 row: t1 groove depth, r1 chamfer; n keys carrying phi each.
    Private Sub AssertGrid(Mt As Double, d As Double, cB As Double, n As Integer, phi As Double, formB As Boolean, l As Double,
                           b As Double, h As Double, r1 As Double, t1 As Double, pW As Double, pN As Double)
        ' Bearing heights: groove depth less the chord's sagitta and the chamfer; the hub gets the rest of h.
        Dim tW = t1 - (d / 2 - Math.Sqrt(d * d / 4 - b * b / 4)) - r1
        Dim tN = h - tW - 2 * r1
        ' Force radii to the middle of each flank and the angle of the flank force.
        Dim rW = Math.Sqrt((d / 2 - t1 + r1 + tW / 2) ^ 2 + (b / 2) ^ 2)
        Dim rN = Math.Sqrt((d / 2 - t1 + r1 + tW + tN / 2) ^ 2 + (b / 2) ^ 2)
        Dim cosW = Math.Cos(Math.Asin(b / 2 / rW)), cosN = Math.Cos(Math.Asin(b / 2 / rN))
        ' Form A: the hub bears over l - b; form B over the whole length.
        Dim ltW = l, ltN = If(formB, l, l - b)
        Dim pvW = 1000 * Mt / rW * cosW * cB / (tW * ltW * n * phi), pvN = 1000 * Mt / rN * cosN * cB / (tN * ltN * n * phi)
        ' Rows: pressure, allowable (zone), safety, bearing length, bearing height, max torque.
        Dim shaft = {pvW, pW, pW / pvW, ltW, tW, Mt * pW / pvW}, hub = {pvN, pN, pN / pvN, ltN, tN, Mt * pN / pvN}
        Dim rows = {0, 1, 2, 3, 4, 9}
        For i = 0 To 5
            Assert.Equal({Math.Round(CDec(shaft(i)), iDec).ToString, Math.Round(CDec(hub(i)), iDec).ToString}, GridRow(rows(i)))
        Next
    End Sub

    <Fact>
    Public Sub GridMatchesTheHandCalculationForOneAndTwoKeysAndBothForms()
        Dim f = StartMain()
        TypeIn(f.TextBox_Input1, "400")
        TypeIn(f.TextBox_Input2, "45")
        TypeIn(f.TextBox_Input3, "1.25")
        Calc()
        ' dW 45, sheet 1: b 14, h 9, r1 0.5, t1 5.5; the key E335/1.5 is weaker than shaft and hub.
        AssertGrid(400, 45, 1.25, 1, 1, False, 56, 14, 9, 0.5, 5.5, 335 / 1.5, 335 / 1.5)
        ' A pasted "1,25" counts as 1.25, not 1.
        TypeIn(f.TextBox_Input3, "1,25")
        Calc()
        AssertGrid(400, 45, 1.25, 1, 1, False, 56, 14, 9, 0.5, 5.5, 335 / 1.5, 335 / 1.5)
        ' Two keys carry 0.75 each; a key at S 1 leaves each zone to its own material.
        f.RadioButton_PF2x.Checked = True
        TypeIn(f.TextBox_Input8, "1")
        Calc()
        AssertGrid(400, 45, 1.25, 2, 0.75, False, 56, 14, 9, 0.5, 5.5, 370 / 1.5, 355 / 1.5)
        f.RadioButton_PFB.Checked = True
        AssertGrid(400, 45, 1.25, 2, 0.75, True, 56, 14, 9, 0.5, 5.5, 370 / 1.5, 355 / 1.5)
        ' Form B: the shaft groove l1 is l + b, and the automatic l2 is l.
        Assert.Equal("70", f.Label_Geo_WL1.Text)
        Assert.Equal("56", f.TextBox_Input5.Text)
        ' A typed l2 shorter than the hub bearing length caps it.
        f.CheckBox_L2_free.Checked = False
        TypeIn(f.TextBox_Input5, "30")
        Calc()
        Assert.Equal({"56", "30"}, GridRow(3))
        ' So does a pasted "2,5" shaft safety: C45E's 370 gives 148.
        TypeIn(f.TextBox_Input6, "2,5")
        Assert.Equal("148", f.Label_MatWelle_pzul.Text)
    End Sub

    <Fact>
    Public Sub MarksSafetyBelowOneRedAndBelowOnePointOneGold()
        Dim f = StartMain()
        Dim colours = Function() {f.DataGridView1.Item(1, 2).Style.BackColor, f.DataGridView1.Item(3, 2).Style.BackColor}
        ' Default joint (dW 40, l 56, form A): Mt,max 867 Nm on the shaft, 757 Nm on the hub.
        TypeIn(f.TextBox_Input1, "800")
        Calc()
        Assert.Equal({Color.Gold, Color.Red}, colours())
        ' Form B: the hub bears over 56 mm, Mt,max 964 Nm.
        f.RadioButton_PFB.Checked = True
        TypeIn(f.TextBox_Input1, "900")
        Calc()
        Assert.Equal({Color.Red, Color.Gold}, colours())
        TypeIn(f.TextBox_Input1, "700")
        Calc()
        Assert.Equal({Color.Empty, Color.Empty}, colours())
        Assert.Equal(Color.Empty, f.DataGridView1.Item(0, 0).Style.BackColor)
    End Sub

    <Fact>
    Public Sub DiameterSheetAndLengthModeRefillGeometryAndLengthList()
        Dim f = StartMain()
        Dim series = {6, 8, 10, 12, 14, 16, 18, 20, 22, 25, 28, 32, 36, 40, 45, 50, 56, 63, 70, 80, 90, 100}
        Dim geo = Function() {f.Label_Geo_PFB.Text, f.Label_Geo_PFH.Text, f.Label_Geo_PFR1.Text, f.Label_Geo_WT1.Text, f.Label_Geo_NT2.Text}
        Dim lengths = Function() f.ComboBox_Geo_PFL.Items.Cast(Of Object).Select(Function(o) CInt(o)).ToArray()
        ' dW 20: b 6, h 6, lengths 14 to 70; the chosen 56 stays.
        TypeIn(f.TextBox_Input2, "20")
        Assert.Equal({"6", "6", "0.2", "3.5", "2.8"}, geo())
        Assert.Equal(series.Where(Function(x) x >= 14 AndAlso x <= 70).ToArray(), lengths())
        Assert.Equal("56", f.Label_Geo_PFL.Text)
        ' A pasted "22,5" is read as 22.5 (over 22 up to 30: b 8), not 22.
        TypeIn(f.TextBox_Input2, "22,5")
        Assert.Equal({"8", "7", "0.3", "4", "3.3"}, geo())
        ' Above the table the largest diameter is written back, with the last row's geometry and
        ' lengths, while the message keeps the focus in the field.
        Assert.Equal({sLX_MSG(73, 1)}, TypeAndLeave(f.TextBox_Input2, "600", f.TextBox_Input2))
        Assert.Equal({"500", "100", "50", "2.8", "31", "19.5"}, {f.TextBox_Input2.Text}.Concat(geo()))
        Assert.Equal({280, 320, 360, 400}, lengths())
        ' dW 11: lengths 8 to 45; the length chosen before is out of range, so the shortest is taken.
        TypeIn(f.TextBox_Input2, "11")
        Assert.Equal({"4", "4", "0.2", "2.5", "1.8"}, geo())
        Assert.Equal(series.Where(Function(x) x >= 8 AndAlso x <= 45).ToArray(), lengths())
        Assert.Equal("8", f.Label_Geo_PFL.Text)
        ' Sheet 2 has deeper shaft grooves.
        f.RadioButton_PFB2.Checked = True
        Assert.Equal({"4", "4", "0.2", "2.7", "1.5"}, geo())
        Assert.Equal("8", f.Label_Geo_PFL.Text)
        ' Free length: the list gives way to the input field, whose length l1 takes with its tolerance.
        f.RadioButton_PFL_frei.Checked = True
        Assert.False(f.ComboBox_Geo_PFL.Visible)
        Assert.True(f.TextBox_Input4.Visible)
        Assert.Equal({"50", "+0.62"}, {f.Label_Geo_WL1.Text, f.Label_Geo_WL1_Tol.Text})
        Assert.Equal({"50", "46"}, GridRow(3))
    End Sub

End Class
