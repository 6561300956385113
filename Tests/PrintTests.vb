Public Class PrintTests
    ''' <summary>
    ''' Page setup, then the preview question: Yes shows the report in the preview (closed here),
    ''' No prints it through the print dialog. The report has been drawn when a PrintPage handler
    ''' added after the calculator's own is reached.
    ''' </summary>
    <Theory>
    <InlineData("Geometric", "frmGeo", "Trangle1", "btnPrint", DialogResult.Yes)>
    <InlineData("Geometric", "frmGeo", "Trangle1", "btnPrint", DialogResult.No)>
    <InlineData("Gear", "frmGear", "Spur1", "cmd_Print", DialogResult.Yes)>
    <InlineData("Gear", "frmGear", "Helical1", "cmdPrint", DialogResult.Yes)>
    <InlineData("weight", "frm_Weight", "Rect1", "btnPrint", DialogResult.Yes)>
    <InlineData("weight", "frm_Weight", "Round1", "btnPrint", DialogResult.Yes)>
    <InlineData("weight", "frm_Weight", "Tube1", "btnPrint", DialogResult.Yes)>
    <InlineData("weight", "frm_Weight", "Sphere1", "btnPrint", DialogResult.Yes)>
    <InlineData("weight", "frm_Weight", "HollowSphere1", "btnPrint", DialogResult.Yes)>
    <InlineData("weight", "frm_Weight", "Cone1", "btnPrint", DialogResult.Yes)>
    Public Sub PrintDrawsTheReport(ByVal launcherButton As String, ByVal window As String, ByVal calculator As String, ByVal print As String, ByVal preview As DialogResult)
        Dim report As Control = Ui.Tab(Open(Find(Of Button)(Launcher(), launcherButton), window), calculator)
        Dim document As Drawing.Printing.PrintDocument = ReportDocument(report)
        Dim drawn As Integer = 0
        Dim counter As Drawing.Printing.PrintPageEventHandler = Sub() drawn += 1
        AddHandler document.PrintPage, counter
        Try
            Dim shown As String = ClickPrint(report, print, preview)

            Assert.Contains("Do you what to Preview the document?", shown)
            Assert.DoesNotContain("   at ", shown)
            Assert.NotEqual(0, drawn)
        Finally
            RemoveHandler document.PrintPage, counter
        End Try

        ' The page as the preview shows it: the title at the top, the report's lines apart from
        ' each other, and the page number at the bottom.
        Dim bands As List(Of Integer) = InkedBands(document)
        Assert.InRange(bands.First(), 0, 200)
        Assert.InRange(bands.Last(), 1000, 1169)
        Assert.InRange(bands.Count, 6, 100)
    End Sub

    ''' <summary>
    ''' Preview, print, then preview again on one report: each preview draws the page and sends no
    ''' job to the printer, and the print between them sends one, whatever ran before.
    ''' </summary>
    <Fact>
    Public Sub PreviewAndPrintInTurnEachDoTheirOwnWork()
        Dim report As Control = Ui.Tab(Open(Find(Of Button)(Launcher(), "Gear"), "frmGear"), "Spur1")
        Dim document As Drawing.Printing.PrintDocument = ReportDocument(report)
        Dim drawn As Integer = 0
        Dim counter As Drawing.Printing.PrintPageEventHandler = Sub() drawn += 1
        AddHandler document.PrintPage, counter
        Try
            For Each preview As DialogResult In {DialogResult.Yes, DialogResult.No, DialogResult.Yes}
                Dim jobs As Integer = PrinterJobs()
                drawn = 0
                ClickPrint(report, "cmd_Print", preview)

                Assert.NotEqual(0, drawn)
                Assert.Equal(If(preview = DialogResult.No, jobs + 1, jobs), PrinterJobs())
            Next
        Finally
            RemoveHandler document.PrintPage, counter
        End Try
    End Sub

    ''' <summary>
    ''' Clicks the report's Print button: page setup OK, the preview question answered with preview,
    ''' and after No the print dialog OK; the preview is closed. Returns what the windows showed.
    ''' </summary>
    Private Shared Function ClickPrint(ByVal report As Control, ByVal print As String, ByVal preview As DialogResult) As String
        Dim answers() As DialogResult = {DialogResult.OK, preview, DialogResult.OK}
        Return Modals(Sub() Find(Of Button)(report, print).PerformClick(), answers.Take(If(preview = DialogResult.No, 3, 2)).ToArray())
    End Function

    Private Shared Function ReportDocument(ByVal report As Control) As Drawing.Printing.PrintDocument
        Return CType(report.GetType().GetProperty("PrintDocument1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(report), Drawing.Printing.PrintDocument)
    End Function

    ''' <summary>How many jobs the printer has been sent, done or not.</summary>
    Private Shared Function PrinterJobs() As Integer
        Dim start As New ProcessStartInfo("lpstat", "-W all -o") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using lpstat As Process = Process.Start(start)
            Dim listed As String = lpstat.StandardOutput.ReadToEnd()
            lpstat.WaitForExit()
            Return listed.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
        End Using
    End Function

    ''' <summary>The top of each band of text on the previewed page, in hundredths of an inch.</summary>
    Private Shared Function InkedBands(ByVal document As Drawing.Printing.PrintDocument) As List(Of Integer)
        Dim preview As New Drawing.Printing.PreviewPrintController
        document.PrintController = preview
        document.Print()
        Dim bands As New List(Of Integer)
        Using page As New Drawing.Bitmap(preview.GetPreviewPageInfo()(0).Image)
            Dim inkedAbove As Boolean = False
            For y As Integer = 0 To page.Height - 1
                Dim row As Integer = y
                Dim inked As Boolean = Enumerable.Range(0, page.Width).Any(Function(x) page.GetPixel(x, row).GetBrightness() < 0.5)
                If inked AndAlso Not inkedAbove Then bands.Add(y)
                inkedAbove = inked
            Next
        End Using
        Return bands
    End Function
End Class
