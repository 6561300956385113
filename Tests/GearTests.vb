''' <summary>
''' Checks the spur and helical gear calculators: dimensions are typed into the boxes, cmdCalculate
''' fills the results, and a blank or malformed number brings up the numeric-value message instead.
''' The expected values follow from the default diametral pitch of 10 and a 2-inch pitch diameter.
''' </summary>
Public Class GearTests
    Private Shared Function Calculator(ByVal name As String) As Control
        Return Ui.Tab(Open(Launcher().Gear, "frmGear"), name)
    End Function

    ''' <summary>Pitch 10 and 20 degrees are the lists' defaults.</summary>
    <Theory>
    <InlineData("20", "2.2390")>
    <InlineData("21", "2.3332")>
    Public Sub SpurGearCalculateFillsTheResults(ByVal teeth As String, ByVal overWires As String)
        Dim spur As Control = Calculator("Spur1")
        Fill(Find(Of TextBox)(spur, "teeth"), teeth)
        Fill(Find(Of TextBox)(spur, "PDiameter"), "2")
        Fill(Find(Of TextBox)(spur, "txtbacklash"), "0")
        Find(Of Button)(spur, "cmdCalculate").PerformClick()

        Assert.Equal(overWires & " Measurement over the wires", Find(Of Label)(spur, "OMeasurement").Text)
        ' The wire is 1.728 divided by the pitch of 10, .1728, whatever the typed tooth count.
        Assert.Equal(".1728 Wire Diameter", Find(Of Label)(spur, "WDiameter").Text)
        ' Typing 21 still gives 20 real teeth, as 2 × 10 = 20; only the measurement over the wires
        ' moves.
        Assert.Equal("20 Real number of teeth using the above information", Find(Of Label)(spur, "numberofteeth").Text)
        If teeth = "20" Then
            ' (20 + 2) / 10 = 2.2 outside, and 2 − 2.5 / 10 = 1.75 at the root.
            Assert.Equal("2.2000 Outside Diameter", Find(Of Label)(spur, "ODiameter").Text)
            Assert.Equal("2.0000 Real Pitch Diameter using the above information", Find(Of Label)(spur, "Rpitch").Text)
            Assert.Equal("1.7500 Root Diameter", Find(Of Label)(spur, "rootdia").Text)
        End If
    End Sub

    <Theory>
    <InlineData("", ".1496", "2.2089")>
    <InlineData(".15", ".1500", "2.2101")>
    Public Sub HelicalGearWorksInThePlaneOfRotation(ByVal wire As String, ByVal wireUsed As String, ByVal overWires As String)
        Dim helical As Control = Calculator("Helical1")
        Fill(Find(Of TextBox)(helical, "teeth"), "20")
        Fill(Find(Of TextBox)(helical, "HAngle"), "30")
        Fill(Find(Of TextBox)(helical, "PDiameter"), "2")
        Fill(Find(Of TextBox)(helical, "txtbacklash"), "0")
        Fill(Find(Of TextBox)(helical, "WDiameterText"), wire)
        Find(Of Button)(helical, "cmdCalculate").PerformClick()

        ' 20 teeth on 2 inches give pitch 10 in the plane of rotation and 10 / cos 30° = 11.547
        ' normal to the teeth: 2 + 2 / 11.547 = 2.1732 outside, 2 − 2.5 / 11.547 = 1.7835 at the
        ' root.
        Assert.Equal("2.1732", Find(Of Control)(helical, "ODiameter").Text)
        ' A blank wire box is filled with 1.728 / 11.547 = .1496; a given wire is written back to
        ' four places.
        Assert.Equal(wireUsed, Find(Of Control)(helical, "WDiameterText").Text)
        Assert.Equal(overWires, Find(Of Control)(helical, "OMeasurement").Text)
        Assert.Equal("2.0000", Find(Of Control)(helical, "Rpitch").Text)
        Assert.Equal("20", Find(Of Control)(helical, "numberofteeth").Text)
        Assert.Equal("1.7835", Find(Of Control)(helical, "rootdia").Text)
    End Sub

    <Theory>
    <InlineData("Spur1", "teeth", "")>
    <InlineData("Helical1", "teeth", "")>
    <InlineData("Spur1", "PDiameter", "1..2")>
    <InlineData("Helical1", "HAngle", ".")>
    <InlineData("Helical1", "WDiameterText", "1..2")>
    Public Sub AnEmptyFieldAsksForNumbers(ByVal calculator As String, ByVal box As String, ByVal text As String)
        Dim gear As Control = GearTests.Calculator(calculator)
        ' teeth is filled first so the box under test is the only bad one; in the teeth cases it
        ' is then emptied again.
        Fill(Find(Of TextBox)(gear, "teeth"), "20")
        Fill(Find(Of TextBox)(gear, box), text)

        Assert.Contains("ALL fields MUST have a numeric value!", Modals(Sub() Find(Of Button)(gear, "cmdCalculate").PerformClick()))
    End Sub
End Class
