Imports System.IO

Public Class LoanTests
    ''' <summary>
    ''' Opens the loan window with opt_months checked, so the months box is the input and the
    ''' payment is worked out, then types the amount and the annual rate.
    ''' </summary>
    Private Shared Function Loan(ByVal amount As String, ByVal rate As String) As JalbeVo.frmLoan
        Dim window As JalbeVo.frmLoan = DirectCast(Open(Launcher().Loans, "frmLoan"), JalbeVo.frmLoan)
        window.opt_months.Checked = True
        Fill(window.txtPrincipal, amount)
        Fill(window.txtInterest, rate)
        Return window
    End Function

    Private Shared Function Schedule(ByVal window As JalbeVo.frmLoan) As String
        ' The list box lines joined by line feeds, for Contains checks on the totals below the
        ' rows.
        Return String.Join(vbLf, window.List1.Items.Cast(Of String)())
    End Function

    <Fact>
    Public Sub MonthsGiveThePaymentTheScheduleAndTheTotals()
        Dim window As JalbeVo.frmLoan = Loan("10000", "6.5")
        Fill(window.txtmonths, "60")
        window.cmdCalc.PerformClick()

        Assert.Equal("$195.66", window.txtPayment.Text)
        ' Only payment rows start with a digit; the Like pattern drops the headings and totals,
        ' leaving one row per month.
        Dim rows = window.List1.Items.Cast(Of String)().Where(Function(row) row Like "#*")
        Assert.Equal(60, rows.Count())
        ' 10000 × 0.065 / 12 = 54.17 interest in month one; 195.66 − 54.17 = 141.49 of principal,
        ' leaving 9,858.51.
        Assert.Equal("1" & vbTab & "141.49" & vbTab & vbTab & "54.17" & vbTab & vbTab & "9,858.51", rows.First())
        Dim totals As String = Schedule(window)
        Assert.Contains("Total principal paid:    $10,000.00", totals)
        Assert.Contains("Total interest paid:     $1,739.68", totals)
        Assert.Contains("Total amount paid:       $11,739.68", totals)
        ' The rate shown is the interest share of all paid: 1,739.68 / 11,739.68 = 14.82%.
        Assert.Contains("Compound interest rate:  14.82%", totals)
        Assert.Contains("Monthly Payments:            $195.66", totals)
        Assert.Contains("Total number of payments:    60", totals)
    End Sub

    <Fact>
    Public Sub APaymentGivesTheNumberOfPayments()
        Dim window As JalbeVo.frmLoan = Loan("10000", "6.5")
        ' Checking opt_payments swaps the boxes: the payment box gets the window colour for input
        ' and the months box the greyed control colour.
        window.opt_payments.Checked = True
        Assert.Equal(Drawing.SystemColors.Window.ToArgb(), window.txtPayment.BackColor.ToArgb())
        Assert.Equal(Drawing.SystemColors.Control.ToArgb(), window.txtmonths.BackColor.ToArgb())
        Fill(window.txtPayment, "500")
        window.cmdCalc.PerformClick()

        Dim totals As String = Schedule(window)
        Assert.Contains("Total interest paid:         $612.54", totals)
        Assert.Contains("Monthly Payments:            $500.00", totals)
        Assert.Contains("Total number of payments:    21", totals)
        ' The number of payments found is written back into the months box.
        Assert.Equal("21", window.txtmonths.Text)
    End Sub

    ''' <summary>A payment below the first month's interest, given or worked out from 2000 months.</summary>
    <Theory>
    <InlineData("txtPayment", "50")>
    <InlineData("txtmonths", "2000")>
    Public Sub APaymentThatDoesNotCoverTheInterestIsOutOfRange(ByVal box As String, ByVal value As String)
        Dim window As JalbeVo.frmLoan = Loan("10000", "6.5")
        ' Only the payment case switches mode; the months case keeps opt_months from Loan.
        If box = "txtPayment" Then window.opt_payments.Checked = True
        Fill(Find(Of TextBox)(window, box), value)

        ' The first month's interest is 10000 × 0.065 / 12 = 54.17, so a payment of 50 never
        ' brings the balance down.
        Assert.Contains("outside the usable range", Modals(Sub() window.cmdCalc.PerformClick()))
    End Sub

    <Fact>
    Public Sub AnEmptyAmountAsksForIt()
        Dim window As JalbeVo.frmLoan = Loan("", "6.5")

        Assert.Contains("Enter the loan Amount", Modals(Sub() window.cmdCalc.PerformClick()))
    End Sub

    <Fact>
    Public Sub SaveWritesEveryLineOfTheSchedule()
        Dim window As JalbeVo.frmLoan = Loan("1000", "12")
        Fill(window.txtmonths, "3")
        window.cmdCalc.PerformClick()
        Dim saved As String = Path.GetTempFileName()
        Try
            window.SaveListBox(window.List1, saved)

            Assert.Equal(window.List1.Items.Cast(Of String)(), File.ReadAllLines(saved))
        Finally
            File.Delete(saved)
        End Try
        ' Saving into a folder that does not exist shows a message box whose text includes the
        ' word missing.
        Assert.Contains("missing", Modals(Sub() window.SaveListBox(window.List1, Path.Combine(Path.GetTempPath(), "missing", "schedule.txt"))))
    End Sub

    ''' <summary>The schedule's print document draws every line of the list, over as many pages as it needs.</summary>
    <Fact>
    Public Sub PrintingTheScheduleDrawsEveryLine()
        Dim window As JalbeVo.frmLoan = Loan("10000", "6.5")
        Fill(window.txtmonths, "60")
        window.cmdCalc.PerformClick()
        ' The preview controller renders the pages into images instead of sending them to a
        ' printer, so the page count can be read back.
        Dim preview As New Drawing.Printing.PreviewPrintController
        window.PrintDocument1.PrintController = preview
        window.PrintDocument1.Print()

        ' 60 payment rows and the totals fill two pages.
        Assert.Equal(2, preview.GetPreviewPageInfo().Length)
    End Sub
End Class
