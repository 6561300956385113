''' <summary>
''' Checks the linear expansion calculators: each test clicks the launcher button, brings the
''' calculator's tab to the front, types values key by key, clicks btnCalculate and reads the result
''' labels, the boxes themselves or the message the click raised.
''' </summary>
Public Class ExpansionTests
    Private Shared Function Calculator(ByVal name As String) As Control
        Return Ui.Tab(Open(Launcher().Linear, "frmExpansion"), name)
    End Function

    <Fact>
    Public Sub RoundSteelBarGrowsFromSeventyToOneHundredSeventyDegrees()
        Dim round As Control = Calculator("Round1")
        Fill(Find(Of TextBox)(round, "Diameter"), "2")
        Fill(Find(Of TextBox)(round, "Length"), "10")
        Fill(Find(Of TextBox)(round, "StartTemp"), "70")
        Fill(Find(Of TextBox)(round, "FinalTemp"), "170")
        Find(Of Button)(round, "btnCalculate").PerformClick()

        ' A 100-degree rise at 0.0000065 per degree: 2 × 100 × 0.0000065 = 0.0013 more diameter,
        ' and 10 × 100 × 0.0000065 = 0.0065 more length.
        Assert.Equal("2.0013  inches", Find(Of Label)(round, "lblDiameter").Text)
        Assert.Equal("10.0065  inches", Find(Of Label)(round, "lblLength").Text)
    End Sub

    <Theory>
    <InlineData("Rectangle1", "Wide", "lblWide", 0, "99.7440  inches")>
    <InlineData("Tube1", "Inside", "lblInside", 9, "99.1000  inches")>
    Public Sub CoolingShrinksByTheMaterialsCoefficient(ByVal calculator As String, ByVal dimension As String, ByVal result As String, ByVal material As Integer, ByVal expected As String)
        Dim shape As Control = ExpansionTests.Calculator(calculator)
        ' Fills only the calculator's direct child boxes, StartTemp among them, so the temperature
        ' drops from 100 to -100, 200 degrees.
        For Each box As TextBox In shape.Controls.OfType(Of TextBox)()
            Fill(box, "100")
        Next
        Fill(Find(Of TextBox)(shape, "FinalTemp"), "-100")
        Find(Of ComboBox)(shape, "Materials").SelectedIndex = material
        Find(Of Button)(shape, "btnCalculate").PerformClick()

        ' Rectangle material 0 loses 0.256 on 100 inches over 200 degrees, 0.0000128 per degree;
        ' tube material 9 loses 0.9.
        Assert.Equal(expected, Find(Of Label)(shape, result).Text)
    End Sub

    <Fact>
    Public Sub OnlyTemperaturesTakeAMinusSign()
        Dim round As Control = Calculator("Round1")
        ' The diameter box swallows both the minus sign and the letter; the temperature box keeps
        ' the sign and drops only the letter.
        Fill(Find(Of TextBox)(round, "Diameter"), "-2a")
        Fill(Find(Of TextBox)(round, "StartTemp"), "-2a")

        Assert.Equal("2", Find(Of TextBox)(round, "Diameter").Text)
        Assert.Equal("-2", Find(Of TextBox)(round, "StartTemp").Text)
    End Sub

    <Fact>
    Public Sub AnEmptyFieldAsksForEveryValue()
        Dim tube As Control = Calculator("Tube1")
        Find(Of TextBox)(tube, "Length").Clear()

        Dim message As String = Modals(Sub() Find(Of Button)(tube, "btnCalculate").PerformClick())

        Assert.Contains("All fields MUST be filled with a numeric value", message)
    End Sub
End Class
