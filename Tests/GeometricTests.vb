''' <summary>
''' Checks the geometry calculators on their tabs: right triangle, rectangle, oval and circle. The
''' triangle and circle take any sufficient set of measures and write the rest back into the boxes
''' to four places, so their tests press btnClear first to leave only the typed values known.
''' </summary>
Public Class GeometricTests
    Private Shared Function Shape(ByVal calculator As String) As Control
        Return Ui.Tab(Open(Launcher().Geometric, "frmGeo"), calculator)
    End Function

    <Fact>
    Public Sub TriangleFromTwoSidesGivesTheOthersAndTheArea()
        Dim triangle As Control = Shape("Trangle1")
        Find(Of Button)(triangle, "btnClear").PerformClick()
        Fill(Find(Of TextBox)(triangle, "sideb"), "3")
        Fill(Find(Of TextBox)(triangle, "sidec"), "4")
        Find(Of Button)(triangle, "btnCompute").PerformClick()

        ' A 3-4-5 right triangle: atan(3 / 4) = 36.8699 degrees at B, 53.1301 at C, and half of 3
        ' × 4 = 6 for the area.
        Assert.Equal("5.0000", Find(Of TextBox)(triangle, "sidea").Text)
        Assert.Equal("36.8699", Find(Of TextBox)(triangle, "angleB").Text)
        Assert.Equal("53.1301", Find(Of TextBox)(triangle, "angleC").Text)
        Assert.Equal("The area of these triangle is 6.000000", Find(Of Label)(triangle, "lblArea").Text)
    End Sub

    <Fact>
    Public Sub ComputingAgainReadsTheShownSidesBack()
        Dim triangle As Control = Shape("Trangle1")
        Find(Of Button)(triangle, "btnClear").PerformClick()
        Fill(Find(Of TextBox)(triangle, "sideb"), "3000")
        Fill(Find(Of TextBox)(triangle, "sidec"), "4000")
        Find(Of Button)(triangle, "btnCompute").PerformClick()
        ' The first compute rewrites the boxes as 3000.0000 and the like; the second must read
        ' those back and reach the same sides.
        Find(Of Button)(triangle, "btnCompute").PerformClick()

        Assert.Equal("5000.0000", Find(Of TextBox)(triangle, "sidea").Text)
        Assert.Equal("3000.0000", Find(Of TextBox)(triangle, "sideb").Text)
    End Sub

    <Fact>
    Public Sub TriangleFromTheHypotenuseAndAnAngle()
        Dim triangle As Control = Shape("Trangle1")
        Find(Of Button)(triangle, "btnClear").PerformClick()
        Fill(Find(Of TextBox)(triangle, "sidea"), "5")
        Fill(Find(Of TextBox)(triangle, "angleC"), "53.1301")
        Find(Of Button)(triangle, "btnCompute").PerformClick()

        ' sidea is the hypotenuse and angleC faces sidec: 5 × cos 53.1301° = 3 and 5 × sin
        ' 53.1301° = 4, with angleB its complement.
        Assert.Equal("3.0000", Find(Of TextBox)(triangle, "sideb").Text)
        Assert.Equal("4.0000", Find(Of TextBox)(triangle, "sidec").Text)
        Assert.Equal("36.8699", Find(Of TextBox)(triangle, "angleB").Text)
    End Sub

    <Fact>
    Public Sub ClearFieldsEmptiesTheBoxes()
        Dim triangle As Control = Shape("Trangle1")
        Fill(Find(Of TextBox)(triangle, "sideb"), "3")
        Find(Of Button)(triangle, "btnClear").PerformClick()

        Assert.Equal("", Find(Of TextBox)(triangle, "sideb").Text)
    End Sub

    <Fact>
    Public Sub RectangleGivesDiagonalAndArea()
        Dim rectangle As Control = Shape("Rect1")
        Fill(Find(Of TextBox)(rectangle, "sideA"), "3")
        Fill(Find(Of TextBox)(rectangle, "sideB"), "4")
        Find(Of Button)(rectangle, "btnCompute").PerformClick()

        ' √(3² + 4²) = 5 for the diagonal and 3 × 4 = 12 for the area.
        Assert.Equal("5.0000", Find(Of Label)(rectangle, "lblDiagonal").Text)
        Assert.Equal("12.0000", Find(Of Label)(rectangle, "lblArea").Text)
    End Sub

    <Fact>
    Public Sub OvalGivesAreaAndCircumference()
        Dim oval As Control = Shape("Ovals1")
        Fill(Find(Of TextBox)(oval, "radiusA"), "3")
        Fill(Find(Of TextBox)(oval, "radiusB"), "2")
        Find(Of Button)(oval, "btnCompute").PerformClick()

        ' π × 3 × 2 = 18.8496; the circumference matches π(3(a + b) − √((3a + b)(a + 3b))) = π(15
        ' − √99) = 15.8654.
        Assert.Equal("18.8496", Find(Of Label)(oval, "lblArea").Text)
        Assert.Equal("15.8654", Find(Of Label)(oval, "lblCircumference").Text)
    End Sub

    <Theory>
    <InlineData("diameter", "2")>
    <InlineData("area", "3.14159265")>
    Public Sub CircleFromAnyOneOfItsMeasures(ByVal given As String, ByVal value As String)
        Dim circle As Control = Shape("Circle1")
        Find(Of Button)(circle, "btnClear").PerformClick()
        Fill(Find(Of TextBox)(circle, given), value)
        Find(Of Button)(circle, "btnCompute").PerformClick()

        ' An area of π gives a radius of 1, so either given measure leads to the same four
        ' results.
        Assert.Equal("2.0000", Find(Of TextBox)(circle, "diameter").Text)
        Assert.Equal("1.0000", Find(Of TextBox)(circle, "radius").Text)
        Assert.Equal("6.2832", Find(Of TextBox)(circle, "circumference").Text)
        Assert.Equal("3.1416", Find(Of TextBox)(circle, "area").Text)
    End Sub
End Class
