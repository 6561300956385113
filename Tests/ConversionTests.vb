''' <summary>
''' Drives the conversion form's tabs: a test finds a tab and its boxes by name, types a value
''' ending in a carriage return for Enter, and reads another box back. The comma-culture tests
''' repeat those steps under de-DE through InCommaCulture, which restores the thread's culture
''' afterwards. The last two tests check the key filter and the error message for a malformed
''' number.
''' </summary>
Public Class ConversionTests
    Private Shared Function Conversions() As Form
        Return Open(Launcher().Conversion, "frmConversion")
    End Function

    ''' <summary>
    ''' 2592000000 ms is 2,592,000 seconds, or 30 days, so that row expects the Time tab to count 30
    ''' days as one month.
    ''' </summary>
    <Theory>
    <InlineData("Length1", "txtIncs", "1", "txtMili", 25.4)>
    <InlineData("Length1", "txtIncs", "1", "txtMete", 0.0254)>
    <InlineData("Temperture1", "txtCels", "100", "txtFahr", 212)>
    <InlineData("Temperture1", "txtCels", "100", "txtKelv", 373.15)>
    <InlineData("Weight1", "txtPoun", "1", "txtOunc", 16)>
    <InlineData("Angle1", "txtAngleRightAngle", "1", "txtAngleDegree", 90)>
    <InlineData("Angle1", "txtAngleSign", "1", "txtAngleMil", 533.333333)>
    <InlineData("Pressure1", "txtAtmosphere", "1", "txtPosi", 14.6959488)>
    <InlineData("Power1", "txtpHorsepower", "1", "txtpWatts", 745.699872)>
    <InlineData("Energy1", "txteKilowatt", "1", "txteWatts", 1000)>
    <InlineData("Torque1", "txt_NM", "1", "txt_NCM", 100)>
    <InlineData("Area1", "txtSqfe", "1", "txtSqin", 144)>
    <InlineData("Speed1", "txt_Miles_hour", "1", "txt_Kilo_hour", 1.609344)>
    <InlineData("Time1", "txt_Hour", "1", "txt_Minute", 60)>
    <InlineData("Time1", "txt_Milli", "2592000000", "txt_Month", 1)>
    <InlineData("Volume1", "txtGall", "1", "txtPint", 8)>
    <InlineData("Volume1", "txtGall", "1", "txtLite", 3.785411784)>
    Public Sub EnterFillsEveryBoxOfTheTab(ByVal calculator As String, ByVal source As String, ByVal value As String, ByVal target As String, ByVal expected As Double)
        Dim tab As Control = Ui.Tab(Conversions(), calculator)
        Fill(Find(Of TextBox)(tab, source), value & vbCr)

        ' Precision 4 rounds both sides to four decimals, so 533.333333 matches a box showing
        ' 533.3333.
        Assert.Equal(expected, CDbl(Find(Of TextBox)(tab, target).Text), 4)
    End Sub

    ''' <summary>Where the culture writes a comma for the decimal point, results keep their fraction.</summary>
    <Theory>
    <InlineData("Speed1", "txt_Miles_hour", "1", "txt_Kilo_hour", 1.609344)>
    <InlineData("Area1", "txtSqin", "1", "txtSqfe", 0.0069444)>
    <InlineData("Volume1", "txtLite", "1", "txtGall", 0.2641720524)>
    Public Sub UnderACommaCultureResultsKeepTheirFraction(ByVal calculator As String, ByVal source As String, ByVal value As String, ByVal target As String, ByVal expected As Double)
        ' CDbl then parses the target box by de-DE rules, reading a comma as the decimal point.
        InCommaCulture(Sub() EnterFillsEveryBoxOfTheTab(calculator, source, value, target, expected))
    End Sub

    <Fact>
    Public Sub UnderACommaCultureEnterReadsAShownTemperatureBack()
        InCommaCulture(
            Sub()
                Dim tab As Control = Ui.Tab(Conversions(), "Temperture1")
                Fill(Find(Of TextBox)(tab, "txtCels"), "1" & vbCr)
                ' 1 degree Celsius shows as 0.8 Reaumur, written 0,8 under de-DE; Enter there must
                ' read that back, so Celsius comes out as 1 again.
                Type(Find(Of TextBox)(tab, "txtReaumur"), vbCr)

                Assert.Equal(1, CDbl(Find(Of TextBox)(tab, "txtCels").Text), 4)
            End Sub)
    End Sub

    ''' <summary>
    ''' The saved culture is restored in Finally, so a failed assert cannot leave later tests in
    ''' de-DE.
    ''' </summary>
    Private Shared Sub InCommaCulture(ByVal action As Action)
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub KeysOtherThanDigitsPointBackspaceAndEnterAreSwallowed()
        Dim box As TextBox = Find(Of TextBox)(Ui.Tab(Conversions(), "Length1"), "txtIncs")
        ' Only 1, 2, the period and 5 pass; the letter, minus, comma and spaces are swallowed.
        Fill(box, "a1-,2 .5")

        Assert.Equal("12.5", box.Text)
    End Sub

    <Fact>
    Public Sub ABadNumberShowsTheErrorAndLeavesTheBoxes()
        Dim tab As Control = Ui.Tab(Conversions(), "Weight1")
        Dim ounces As TextBox = Find(Of TextBox)(tab, "txtOunc")
        ounces.Text = "16"
        Dim pounds As TextBox = Find(Of TextBox)(tab, "txtPoun")
        Fill(pounds, "1..2")

        ' Modals returns text captured while Enter is handled, and that text must include the
        ' rejected entry.
        Dim message As String = Modals(Sub() Type(pounds, vbCr))

        Assert.Contains("1..2", message)
        ' The failed parse leaves txtOunc at the 16 set earlier.
        Assert.Equal("16", ounces.Text)
    End Sub
End Class
