' Module Main's rules, on a natural loblolly of high crown ratio class unless said otherwise.
Public Class RulesTests
    Private Const Loblolly As Short = SpeciesType.natural_loblolly
    Private Const High As Short = 3

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from fresh tables and
    ''' default parameters.
    ''' </summary>
    Public Sub New()
        Defaults()
    End Sub

    <Fact>
    Sub LogRulesMatchTheirWorkedExamples()
        ' The Doyle value for a 12 in., 16 ft log is (12 − 4)² × 16 / 16 = 64.
        Assert.Equal(64.0, Doyle(12, 16), 9)
        Assert.Equal(85.76, Scrib(12, 16), 9)
        Assert.Equal(20.95, Vint(12, 4), 2)
    End Sub

    <Fact>
    Sub TaperGivesDbhAtBreastHeightAndNothingAtTheTop()
        Dim dh As Double
        For Each inside In {True, False}
            ' At 4.5 ft, breast height, taper returns the diameter it was given, on either side of
            ' the bark. At total height it returns zero.
            CALCD(inside, 4.5, 12.0, 70.0, High, Loblolly, dh)
            Assert.Equal(12.0, dh, 9)
            CALCD(inside, 70.0, 12.0, 70.0, High, Loblolly, dh)
            Assert.Equal(0.0, dh, 9)
        Next
    End Sub

    <Fact>
    Sub FormClassIsZeroAtOrBelowTheBreakHeight()
        Dim fc As Double
        For Each height In {17.6, 10.0}
            ' fc starts at 1 so that FCLASS is seen to overwrite it with zero.
            fc = 1
            FCLASS(Loblolly, High, 12.0, height, fc)
            Assert.Equal(0.0, fc)
        Next
    End Sub

    <Fact>
    Sub MerchantableHeightIsWhereTheTopDiameterIsReached()
        Dim height, dh, widest As Double
        For Each inside In {True, False}
            ' Inside bark, the dbh is a linear conversion from BIB's first two coefficients;
            ' outside bark it is 12.
            Dim d = If(inside, BIB(Loblolly, High, 1) + BIB(Loblolly, High, 2) * 12, 12.0)
            ' A top of zero reaches the tip at 70 ft. A top as wide as the diameter at 0.01 ft
            ' gives a height of zero. A top of 8 in. gives a height where taper is 8 to two
            ' decimals.
            MERCH(12.0, Loblolly, High, 0.0, height, 70.0, inside)
            Assert.Equal(70.0, height)
            CALCD(inside, 0.01, d, 70.0, High, Loblolly, widest)
            MERCH(12.0, Loblolly, High, widest, height, 70.0, inside)
            Assert.Equal(0.0, height)
            MERCH(12.0, Loblolly, High, 8.0, height, 70.0, inside)
            CALCD(inside, height, d, 70.0, High, Loblolly, dh)
            Assert.Equal(8.0, dh, 2)
        Next
    End Sub

    <Fact>
    Sub CubicVolumeAddsUpAndInsideBarkIsLess()
        Dim whole, inner, lower, upper As Double
        CUVOL(12, 70, Loblolly, High, False, 0.5, 60, whole)
        CUVOL(12, 70, Loblolly, High, True, 0.5, 60, inner)
        ' Both volumes run from 0.5 to 60 ft. Inside bark must be positive and at least 0.1 below
        ' outside bark.
        Assert.InRange(inner, 0.1, whole - 0.1)
        ' Splitting at 3 ft or at 30 ft must give two parts that add up to the whole.
        For Each cut In {3.0, 30.0}
            CUVOL(12, 70, Loblolly, High, False, 0.5, cut, lower)
            CUVOL(12, 70, Loblolly, High, False, cut, 60, upper)
            Assert.Equal(whole, lower + upper, 9)
        Next
    End Sub

    ' One 16 ft log above a 1 ft stump and a kerf: Scribner and Doyle scale it at its small end;
    ' International takes four 4 ft sections, the fourth followed by a kerf.
    <Fact>
    Sub BoardFootRulesOnOneLog()
        ' volume and cut are indexed by rule. Per the checks below, rule 3 is Scribner, 4 is Doyle
        ' and 5 is International.
        Dim volume(5), cut(5) As Double
        For rule As Short = 3 To 5
            ' A 1 ft stump plus a 16 ft log puts the cut at 17.3 ft, which leaves 0.3 ft for the
            ' kerf.
            BOARD(rule, Loblolly, 12.0, High, 1.0, 17.3, 70.0, volume(rule), cut(rule))
            Assert.Equal(17.3, cut(rule), 9)
        Next
        Dim dib = BIB(Loblolly, High, 1) + BIB(Loblolly, High, 2) * 12
        Dim d(3) As Double
        For Each section In {0, 1, 2, 3}
            ' The four small ends are at 5, 9 and 13 ft, then the cut at 17.3 ft after the last
            ' kerf.
            CALCD(True, {5.0, 9.0, 13.0, 17.3}(section), dib, 70.0, High, Loblolly, d(section))
        Next
        Assert.Equal(Scrib(d(3), 16), volume(3), 9)
        Assert.Equal(Doyle(d(3), 16), volume(4), 9)
        Assert.Equal(Vint(d(0), 4) + Vint(d(1), 4) + Vint(d(2), 4) + Vint(d(3), 4), volume(5), 9)
    End Sub

    <Fact>
    Sub ShortTreeSurfaceIsOneConeFromTheGround()
        Dim area, d As Double
        ' The whole 0.5 ft tree is one cone from 0.01 ft up: area is π × r × √(0.49² + r²), with
        ' radius r = d / 24 ft for d in inches.
        SurfaceArea(Loblolly, High, 2.0, 0.5, area)
        CALCD(False, 0.01, 2.0, 0.5, High, Loblolly, d)
        Assert.Equal(Math.PI * d / 24 * Math.Sqrt(0.49 ^ 2 + (d / 24) ^ 2), area, 6)
    End Sub

    <Fact>
    Sub CrownRatioClassesBreakAt0355And0505()
        ' With a 100 ft total height, these hblc values give crown ratios 0.355, 0.356, 0.505 and
        ' 0.506, one on each side of each break.
        Species = SpeciesType.natural_loblolly
        dbhval = 12
        tothtval = 100
        For Each c In {(64.5, 1), (64.4, 2), (49.5, 2), (49.4, 3)}
            hblcval = c.Item1
            DoVolume()
            Assert.Equal(c.Item2, CrIndex)
        Next
    End Sub

    <Fact>
    Sub RangeReadersAcceptTheEndsAndRejectJustOutside()
        Dim r As Double, i As Short, l As Integer
        ErrorMsg = ""
        ' The range ends return False. Values just outside return True and append a message to
        ' ErrorMsg.
        Assert.False(realin("5", 5, 10, r, "dbh") Or realin("10", 5, 10, r, "dbh"))
        Assert.True(realin("4.99", 5, 10, r, "dbh") And realin("10.01", 5, 10, r, "dbh"))
        Assert.False(intin("1", 1, 200, i, "first line") Or intin("200", 1, 200, i, "first line"))
        Assert.True(intin("0", 1, 200, i, "first line") And intin("201", 1, 200, i, "first line"))
        Assert.False(longin("1", 1, 150, l, "last line") Or longin("150", 1, 150, l, "last line"))
        Assert.True(longin("0", 1, 150, l, "last line") And longin("151", 1, 150, l, "last line"))
        ' Each message ends in vbCr, and each bound is printed with a leading space.
        Assert.Equal(String.Join(vbCr, {
            "The value for dbh of 4.99 is not a valid real number between  5 and  10.",
            "The value for dbh of 10.01 is not a valid real number between  5 and  10.",
            "The value for first line of 0 is not a valid integer between  1 and  200.",
            "The value for first line of 201 is not a valid integer between  1 and  200.",
            "The value for last line of 0 is not a valid integer between  1 and  150.",
            "The value for last line of 151 is not a valid integer between  1 and  150.", ""}), ErrorMsg)
    End Sub

    <Fact>
    Sub MyformRightAlignsAndKeepsTheRightmostCharacters()
        ' myform pads on the left to the format's width and cuts from the left when the text is
        ' too long. For example, 12345.6 formatted as "0.0" keeps only its last three characters.
        Assert.Equal("  3.14", myform(3.14159, "##0.00"))
        Assert.Equal("5.6", myform(12345.6, "0.0"))
    End Sub
End Class
