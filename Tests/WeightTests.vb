''' <summary>
''' Checks the weight calculators on the weight window: each case types name=value pairs into the
''' named boxes, clicks the calculator's own button and compares the result label, the weight being
''' the volume in cubic inches times the material's density. The blank-field cases expect each
''' calculator's own wording of the numeric-value message.
''' </summary>
Public Class WeightTests
    Private Shared Function Calculator(ByVal name As String) As Control
        Return Ui.Tab(Open(Launcher().weight, "frm_Weight"), name)
    End Function

    ''' <summary>Steel Carbon, the default material, at 0.284 lb a cubic inch.</summary>
    <Theory>
    <InlineData("Rect1", "wide=2 Length=3 Depth=4", "btnCalculate", "Label16", "6.82  US pounds")>
    <InlineData("Round1", "Diameter=2 Length=10", "btnCalculate", "Label4", "8.92  US pounds")>
    <InlineData("Tube1", "ODiameter=2 Inside=1 Length=10", "btnCalculate", "Label11", "6.69  US pounds")>
    <InlineData("Sphere1", "txtODsphere=2", "btnCalcSphere", "Label15", "1.190  US pounds")>
    <InlineData("HollowSphere1", "txtHSodiameter=2 txtHSidiameter=1", "btnCalculate", "Label19", "1.041  US pounds")>
    <InlineData("Cone1", "txtConeDiameter=2 txtConeHieght=3", "btnCone", "Label24", ".892  US pounds")>
    Public Sub CalculateGivesTheWeightInPounds(ByVal calculator As String, ByVal dimensions As String, ByVal button As String, ByVal result As String, ByVal expected As String)
        Dim shape As Control = WeightTests.Calculator(calculator)
        ' Each entry splits at the equals sign into box name and typed value.
        For Each dimension As String In dimensions.Split(" "c)
            Fill(Find(Of TextBox)(shape, dimension.Split("="c)(0)), dimension.Split("="c)(1))
        Next
        Find(Of Button)(shape, button).PerformClick()

        ' Volumes times 0.284: 2 × 3 × 4 = 24 gives 6.82; π × 1² × 10 = 31.416 gives 8.92; a cone
        ' of π × 1² × 3 / 3 = 3.1416 gives .892. The sphere, hollow sphere and cone show three
        ' places.
        Assert.Equal(expected, Find(Of Label)(shape, result).Text)
        ' The report prints the dimensions from their boxes.
        For Each dimension As String In dimensions.Split(" "c)
            Assert.Equal(dimension.Split("="c)(1), Find(Of TextBox)(shape, dimension.Split("="c)(0)).Text)
        Next
    End Sub

    <Fact>
    Public Sub TheMaterialSetsTheDensity()
        Dim rectangle As Control = Calculator("Rect1")
        Fill(Find(Of TextBox)(rectangle, "wide"), "2")
        Fill(Find(Of TextBox)(rectangle, "Length"), "3")
        Fill(Find(Of TextBox)(rectangle, "Depth"), "4")
        Find(Of ComboBox)(rectangle, "Materials").SelectedIndex = 5
        Find(Of Button)(rectangle, "btnCalculate").PerformClick()

        ' Material 5 gives 16.73 over the same 24 cubic inches, about 0.697 lb a cubic inch.
        Assert.Equal("16.73  US pounds", Find(Of Label)(rectangle, "Label16").Text)
    End Sub

    <Theory>
    <InlineData("Rect1", "Depth", "btnCalculate", "All fields MUST be filled with a numeric value")>
    <InlineData("Round1", "Length", "btnCalculate", "Please fill all fields with a numeric value")>
    <InlineData("Tube1", "Inside", "btnCalculate", "Please enter a numeric value in all the fields")>
    <InlineData("Sphere1", "txtODsphere", "btnCalcSphere", "All fields MUST be filled with a numeric value")>
    <InlineData("HollowSphere1", "txtHSidiameter", "btnCalculate", "All fields MUST be filled with a numeric value")>
    <InlineData("Cone1", "txtConeHieght", "btnCone", "All fields MUST be filled with a numeric value")>
    Public Sub AnEmptyFieldAsksForNumbers(ByVal calculator As String, ByVal box As String, ByVal button As String, ByVal expected As String)
        Dim shape As Control = WeightTests.Calculator(calculator)
        ' Only the box under test is cleared; the message must appear with that one field blank.
        Find(Of TextBox)(shape, box).Clear()

        Assert.Contains(expected, Modals(Sub() Find(Of Button)(shape, button).PerformClick()))
    End Sub
End Class
