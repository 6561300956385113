Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

' A quick note about printing with GDI+ - everything to be printed must be
' contained in the PrintPage function, the rest can be optional.
''' <summary>
''' Loan form that checks the inputs, builds a monthly schedule in List1, and can save it or send it
''' to print preview.
''' </summary>
Friend Class frmLoan
	Inherits System.Windows.Forms.Form
	
    Dim Data As IO.StreamReader

    ''' <summary>
    ''' Reset to 1 in BeginPrint at the start of each print job.
    ''' </summary>
    Public _currentPage As Integer = 0
    Public _headerFont As Font
    Public _bodyFont As Font
    Public _defaultBrush As Brush = Brushes.Black
    Public _defaultPen As New Pen(Brushes.Black, 0.25F)
	
	''' <summary>
	''' Builds the schedule from either a month count or a fixed payment, depending on the checked
	''' option.
	''' </summary>
	Private Sub cmdCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalc.Click
		
		' Any run-time error in the calculation jumps to L0. Rows already added to the list stay
		' there.
		On Error GoTo L0
		Dim PRINC, RATE, PAYMT As Double
        Dim MON As Integer
        Dim TP, TI, PT As Double
		Dim MONTHS, INPAY As Double
		' Declared as Object, so comparisons and arithmetic on these are late-bound under Option
		' Strict Off.
		Dim APR, INTFAC As Object
		Dim AMOUNT, NMONTHS, PAY As Object
		
		AMOUNT = Val(txtPrincipal.Text)
		APR = Val(txtInterest.Text)
		NMONTHS = Val(txtmonths.Text)
		PAY = Val(txtPayment.Text)
		
		' Val returns 0 for empty text or text that does not start with a number, so those cases
		' are caught here.
		If AMOUNT <= 0 Then
            MessageBox.Show("Fields MUST be filled with numeric values only!" & Environment.NewLine & _
                            Environment.NewLine & "Enter the loan Amount")
            Exit Sub
        End If
        If APR <= 0 Then
            MessageBox.Show("Fields MUST be filled with numeric values only!" & Environment.NewLine & _
                            Environment.NewLine & "Enter the interest rate")
            Exit Sub
        End If

        ' Only one of months or payment has to be positive; the checked option decides which one
        ' the calculation uses.
        If NMONTHS <= 0 And PAY <= 0 Then
            MessageBox.Show("Fields MUST be filled with numeric values only!" & Environment.NewLine & _
                            Environment.NewLine & "You MUST fill the Amount box or Payment box")
            Exit Sub
        End If

        List1.Items.Clear()
        List1.Items.Add("Month" & Chr(9) & "Principal" & Chr(9) & "Interest" & Chr(9) & "Balance")
        List1.Items.Add("")
        PRINC = Val(txtPrincipal.Text)

        RATE = Val(txtInterest.Text) / 100
        PAYMT = Val(txtPayment.Text)
        MON = 0

        TP = 0
        TI = 0
        MONTHS = Val(txtmonths.Text)

        If opt_payments.Checked = True Then

            ' Payment mode ignores the months box and disables it; the month count comes from the
            ' loop instead.
            MONTHS = 0
            txtmonths.BackColor = System.Drawing.SystemColors.Control
            txtmonths.Enabled = False

            ' Stops once the balance is no more than half a payment. That leftover is not listed
            ' as a row of its own; it is added to the total afterwards.
            Do Until PRINC <= (PAYMT / 2)
                MON = MON + 1
                ' Interest is the annual rate over 12, applied to the current balance and rounded
                ' to cents. For example, 10000 at 6.5% gives 0.065 * 10000 / 12 = 54.1666, which
                ' rounds to 54.17.
                INPAY = System.Math.Round(RATE * PRINC / 12, 2)
                ' Caps the last payment at the remaining balance so the balance does not go below
                ' zero.
                If PRINC < PAYMT Then PAYMT = PRINC
                PT = PAYMT - INPAY
                ' A payment that does not cover the interest never pays the loan off.
                If PT <= 0 Then GoTo L0
                PRINC = PRINC - PT
                List1.Items.Add(VB6.Format(MON, "0") & vbTab & VB6.Format(PT, "standard") & vbTab & vbTab & VB6.Format(INPAY, "standard") & vbTab & vbTab & VB6.Format(PRINC, "standard"))
                TP = TP + PT
                TI = TI + INPAY
            Loop

            ' The remainder left when the loop stops is counted as principal paid, so TP always
            ' ends equal to the starting loan amount.
            TP = TP + PRINC

            List1.Items.Add("")
            List1.Items.Add("Total principal paid:        " & VB6.Format(TP, "currency"))
            List1.Items.Add("Total interest paid:         " & VB6.Format(TI, "currency"))
            List1.Items.Add("Total amount paid:           " & VB6.Format(TP + TI, "currency"))

            ' The share of everything paid that went to interest. For example, 10000 principal and
            ' 11739.60 paid in total gives 100 - 85.18 = 14.82%.
            List1.Items.Add("Compound interest rate:      " & VB6.Format(100 - Val(txtPrincipal.Text) / (TP + TI) * 100, "standard") & "%")
            List1.Items.Add("")
            List1.Items.Add("Monthly Payments:            " & VB6.Format(txtPayment.Text, "currency"))
            List1.Items.Add("Total number of payments:    " & CStr(MON))
            List1.Items.Add("")

            ' Writes the computed number of payments back into the disabled months box.
            txtmonths.Text = CStr(MON)


        ElseIf opt_months.Checked = True Then

            INTFAC = RATE / 12
            ' Annuity payment P * i / (1 - (1 + i) ^ -n). For example, 10000 at 6.5% over 60
            ' months gives i = 0.0054167 and a payment of about 195.66.
            PAYMT = (PRINC * INTFAC) / (1 - (1 + INTFAC) ^ -MONTHS) ' payments for specified months
            txtPayment.Text = VB6.Format(PAYMT, "currency") ' dumps payment value into text box

            Do Until PRINC <= (PAYMT / 2) ' stops once the balance is no more than half of a payment
                MON = MON + 1 ' for every month, the calculation goes through ... the process repeats...
                INPAY = System.Math.Round(RATE * PRINC / 12, 2) ' gets interest charges... rounds to 2 decimal places
                If PRINC < PAYMT Then PAYMT = PRINC ' (payment rounds at last month if balance is less than the monthly payments)

                PT = PAYMT - INPAY ' specifies how much of the principal portion of the monthly payments where subtracted from the principal balance of the loan
                If PT <= 0 Then GoTo L0 ' the payment does not cover the interest, so the loan is never paid off
                PRINC = PRINC - PT ' continues using the loop, subtracts payments from principal balance

                List1.Items.Add(VB6.Format(MON, "0") & vbTab & VB6.Format(PT, "standard") & vbTab & vbTab & VB6.Format(INPAY, "standard") & vbTab & vbTab & VB6.Format(PRINC, "standard")) ' adds the month's row to the list box, columns separated by tabs

                TP = TP + PT ' adds principle
                TI = TI + INPAY ' adds interest


            Loop

            TP = TP + PRINC ' adds the remaining balance to the principal total

            ' writes the totals into the list.
            List1.Items.Add("")
            List1.Items.Add("Total principal paid:    " & VB6.Format(TP, "currency"))
            List1.Items.Add("Total interest paid:     " & VB6.Format(TI, "currency"))
            List1.Items.Add("Total amount paid:       " & VB6.Format(TP + TI, "currency"))
            List1.Items.Add("Compound interest rate:  " & VB6.Format(100 - Val(txtPrincipal.Text) / (TP + TI) * 100, "standard") & "%")
            List1.Items.Add("")
            List1.Items.Add("Monthly Payments:            " & VB6.Format(txtPayment.Text, "currency"))
            List1.Items.Add("Total number of payments:    " & CStr(MON))
            List1.Items.Add("")

        End If

        Exit Sub

L0:
        MessageBox.Show("One or more of the values you have entered are outside the usable range." & Environment.NewLine & _
          "Please review, and make the apropriate changes.", "Error", _
                         MessageBoxButtons.OK)


    End Sub
	
	Private Sub frmLoan_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Setting Checked here raises opt_months_CheckedChanged, which clears the designer's
        ' default payment text at startup.
        opt_months.Checked = True 'made this active so that the user can select the other option to choose the other input box
        txtmonths.BackColor = System.Drawing.SystemColors.Window
        txtmonths.Enabled = True
        txtPayment.BackColor = System.Drawing.SystemColors.Control
        txtPayment.Enabled = False

	End Sub
	
	Public Sub mn_printer_set_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mn_printer_set.Click
        On Error GoTo L0
        CommonDialog1Print.ShowDialog()
        CommonDialog1Font.MaxSize = CommonDialog1Print.PrinterSettings.MaximumPage
        CommonDialog1Font.MinSize = CommonDialog1Print.PrinterSettings.MinimumPage
L0:
		On Error GoTo 0
		
		Exit Sub
	End Sub
	
	Public Sub mnu_exit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnu_exit.Click
		'menu to exit

		Me.Close()
		Exit Sub
	End Sub

    Public Sub mnu_fonts_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnu_fonts.Click
        On Error GoTo L0

        CommonDialog1Font.ShowDialog()
        CommonDialog1Print.PrinterSettings.MaximumPage = CommonDialog1Font.MaxSize
        CommonDialog1Print.PrinterSettings.MinimumPage = CommonDialog1Font.MinSize
L0:
		On Error GoTo 0
		
		Exit Sub
	End Sub
	
    Public Sub mnu_Print_Click(ByVal eventSender As System.Object, _
      ByVal eventArgs As System.EventArgs) Handles mnu_Print.Click
        Try
            Dim ppd As New PrintPreviewDialog()
            Dim PageSetupDialog1 As New PageSetupDialog()
            PageSetupDialog1.Document = PrintDocument1
            Dim result As DialogResult = PageSetupDialog1.ShowDialog()
            PageSetupDialog1.Dispose()

            If (result = System.Windows.Forms.DialogResult.Cancel) Then
                Exit Sub
            End If

            'Set the document to print and show the dialog
            ppd.Document = PrintDocument1
            ' A zoom of 1 shows the preview at full size.
            ppd.PrintPreviewControl.Zoom = 1

            ppd.WindowState = FormWindowState.Normal
            ppd.ShowInTaskbar = True

            ppd.ShowDialog()
            ppd.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message & Environment.NewLine & ex.StackTrace)
        End Try

    End Sub

    Public Sub mnu_save_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnu_save.Click
		
        On Error GoTo L0

        CommonDialog1Save.Title = "Save As"
        CommonDialog1Save.DefaultExt = "txt"
        CommonDialog1Save.Filter = "Text (*.txt)|*.txt"
        If CommonDialog1Save.ShowDialog() = DialogResult.Cancel Then Exit Sub
        SaveListBox(List1, CommonDialog1Save.FileName)

L0:
		On Error GoTo 0
		
		Exit Sub
	End Sub
	
    Private Sub opt_months_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt_months.CheckedChanged
        If eventSender.Checked Then


            txtmonths.BackColor = System.Drawing.SystemColors.Window
            txtmonths.Enabled = True
            txtPayment.BackColor = System.Drawing.SystemColors.Control
            txtPayment.Enabled = False
            txtPayment.Text = ""

        End If
    End Sub
	
    Private Sub opt_payments_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt_payments.CheckedChanged
        If eventSender.Checked Then


            txtmonths.BackColor = System.Drawing.SystemColors.Control
            txtmonths.Enabled = False
            txtmonths.Text = ""
            txtPayment.BackColor = System.Drawing.SystemColors.Window
            txtPayment.Enabled = True


        End If
    End Sub
	
    Private Sub txtInterest_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInterest.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)


        ' Accepts only backspace (8), the digits 48 to 57 and the point (46). More than one point
        ' can be typed; Val stops reading at the second one.
        If (KeyAscii = 8 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46)) Then
            '----If the key entered is a digit, a point or a backspace--then accept it
        Else
            KeyAscii = 0
            '-----ignore the entry if it is not a number
        End If
        ' Replacing the key with Chr(0) and marking it handled keeps the key out of the text box.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
    Private Sub txtmonths_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtmonths.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)


        If (KeyAscii = 8 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46)) Then
            '----If the key entered is a digit, a point or a backspace--then accept it
        Else
            KeyAscii = 0
            '-----ignore the entry if it is not a number
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
    Private Sub txtPayment_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPayment.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)


        If (KeyAscii = 8 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46)) Then
            '----If the key entered is a digit, a point or a backspace--then accept it
        Else
            KeyAscii = 0
            '-----ignore the entry if it is not a number
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
	
    Private Sub txtPrincipal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPrincipal.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)


        If (KeyAscii = 8 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46)) Then
            '----If the key entered is a digit, a point or a backspace--then accept it
        Else
            KeyAscii = 0
            '-----ignore the entry if it is not a number
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

	''' <summary>
	''' Writes each list line to the chosen file through file number 1, replacing what the file
	''' held. A failing step shows its error and closes the file.
	''' </summary>
	Sub SaveListBox(ByRef TheList As System.Windows.Forms.ListBox, ByRef Directory As String)
		Dim Count As Integer
		
		On Error GoTo L0
		
		' File number 1 is also used by LoadListBox, so the two must not run at the same time.
		FileOpen(1, Directory, OpenMode.Output)
		
		
        For Count = 0 To TheList.Items.Count - 1
            PrintLine(1, VB6.GetItemString(TheList, Count))
        Next Count
		
		FileClose(1)
		Exit Sub
L0:
		MessageBox.Show(Err.Description, "Error", MessageBoxButtons.OK)
		FileClose(1)
	End Sub
	
	Sub LoadListBox(ByRef TheList As System.Windows.Forms.ListBox, ByRef Directory As String)
		Dim FileData As String
		FileData = "none"
		
		On Error Resume Next
		
		FileOpen(1, Directory, OpenMode.Input)
		While Not EOF(1)
            ' Input reads comma-delimited fields, so a line containing commas is added as several
            ' items.
            Input(1, FileData)
            Application.DoEvents()
            TheList.Items.Add(FileData)
        End While
		
		FileClose(1)
	End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, _
      ByVal e As System.Drawing.Printing.PrintEventArgs) _
      Handles PrintDocument1.BeginPrint

        ' Start on page 1.
        _currentPage = 1
        ' The fonts are created for each print job and disposed in EndPrint; PrintPage relies on
        ' them existing in between.
        _headerFont = New Font("Arial", 24.0F, FontStyle.Underline, GraphicsUnit.World)
        _bodyFont = New Font("Arial", 12.0F, GraphicsUnit.World)
        ' PrintPage reads the schedule from here, line by line, across the pages.
        Data = New IO.StreamReader(New IO.MemoryStream(System.Text.Encoding.UTF8.GetBytes(String.Join(vbCrLf, List1.Items.Cast(Of String)()))))

    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintEventArgs) _
    Handles PrintDocument1.EndPrint

        ' Don't forget to dispose of any resources that require it.
        _headerFont.Dispose()
        _bodyFont.Dispose()

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
      ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
      Handles PrintDocument1.PrintPage

        Dim HeaderText As String = "Contoso Simple Loan Calculator"

        Dim header, body, pagenumber As System.Drawing.RectangleF
        Dim headerHeight, bodyHeight As Single
        Dim left, top, pageBottom, pageRight, width, height As Single
        Dim lineHeight As Single
        Dim currentLine As Integer
        Dim i As Long

        top = 0.0 : left = 0.0 : pageBottom = 0.0 : pageRight = 0.0 : height = 0.0 : width = 0.0

        ' The HDC is taken only to read the hard margins. It is released in Finally before any
        ' drawing, because the Graphics cannot draw while its HDC is held.
        Dim hdc As IntPtr = e.Graphics.GetHdc()
        Dim margins As MarginInfo
        Try
            margins = New MarginInfo(hdc.ToInt32())
        Finally
            e.Graphics.ReleaseHdc(hdc)
        End Try

        ' Change the PageUnit from Display (the default) to the
        ' more larger and coarser Inches unit.
        e.Graphics.PageUnit = GraphicsUnit.Inch
        ' The PageScale must be changed to compensate for the new
        ' PageUnit.
        e.Graphics.PageScale = 0.01F

        ' Finally, translate the origin 0,0 based on the "hard"
        ' margins to our new, adjusted "soft" margins.  By subtracting
        ' the margins from the negative coordinates, we will end up
        ' at the top left corner exactly (0,0) measured from below the
        ' margins.
        e.Graphics.TranslateTransform(-margins.Left, -margins.Top)

        ' Set the left, top, right and Bottom margin sizes based on the
        ' bounds given by the PrintPageEventArgs.
        left = e.MarginBounds.Left
        pageRight = e.MarginBounds.Right
        top = e.MarginBounds.Top
        pageBottom = e.MarginBounds.Bottom

        ' The actual height we'll use for both rectangles.  Essential
        ' this is the height of the page minus the two margins of
        ' the page.
        height = pageBottom - top
        ' The width of both rectangles will be all the distance
        ' between the left and right margins.
        width = pageRight - left

        ' Get the height of the Header and Body fonts. The fonts are in World units, so GetHeight()
        ' is their height in page units as well; Mono's GetHeight(e.Graphics) leaves out the page scale.
        headerHeight = _headerFont.GetHeight()
        bodyHeight = _bodyFont.GetHeight()

        ' Create our three print areas, the Header, the Body
        ' and the page number
        header = New RectangleF(left, top, width, headerHeight)
        ' The body leaves one body-line height below it, and the page number rectangle starts
        ' there.
        body = New RectangleF(left, header.Bottom, width, height - header.Height - bodyHeight)
        pagenumber = New RectangleF(left, body.Bottom, width, bodyHeight * 2)

        ' Draw the header
        centerText(e.Graphics, HeaderText, _headerFont, _defaultBrush, header)

        ' Figure out the maximum number of lines the Body rectangle
        ' can hold.
        lineHeight = bodyHeight ' Increment this for smaller (more) lines
        ' For example, a body 900 units high with 20-unit lines gives 45 - 1 = 44 lines.
        ' Convert.ToInt32 rounds to the nearest whole number.
        Dim maxLines As Integer = Convert.ToInt32(body.Height / lineHeight) - 1

        ' Begin just past the top of the Body, and leave 2 lines of padding
        ' from the top margin.
        currentLine = 2
        Dim currentY As Single = 0.0

        For i = 0 To List1.Items.Count - 1
            Do While (currentLine + 1) < maxLines And Data.Peek > -1


                ' Get the y value of the next line - we'll do
                ' it here so that we're sure that this position
                ' takes into account the indentations if any.
                currentY = getCurrentY(currentLine, body.Top, lineHeight)
                e.Graphics.DrawString(Data.ReadLine(), _bodyFont, _defaultBrush, body.Left + 160, currentY)
                ' Increment to the next line.
                currentY = getCurrentY(currentLine, body.Top, lineHeight)
                currentLine += 1

            Loop
        Next

        ' Finally, draw the page number.
        centerText(e.Graphics, "Page " & _currentPage.ToString(), _
                    _bodyFont, _defaultBrush, pagenumber)

        ' If you need to print more, set this to true.
        If Data.Peek() <> -1 Then
            _currentPage += 1
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub
    Private Sub centerText(ByVal g As Graphics, ByVal t As String, ByVal f As Font, ByVal b As Brush, ByVal rect As RectangleF)
        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Center
        stringFormat.LineAlignment = StringAlignment.Center

        ' Centred on the rectangle's middle point: Mono draws nothing into a layout rectangle once
        ' the page unit is inches.
        g.DrawString(t, f, b, New PointF(rect.X + rect.Width / 2, rect.Y + rect.Height / 2), stringFormat)
        stringFormat.Dispose()

    End Sub
    Private Function getCurrentY(ByVal currentLine As Integer, ByVal topMargin As Single, ByVal fontHeight As Single) As Single

        Return topMargin + currentLine * fontHeight

    End Function
    Private Sub dumpRectF(ByVal rect As RectangleF)

    End Sub
    Private Sub drawRect(ByVal g As Graphics, ByVal p As Pen, ByVal left As Single, ByVal top As Single, ByVal width As Single, ByVal height As Single)

        g.DrawRectangle(_defaultPen, CInt(left), CInt(top), CInt(width), CInt(height))
    End Sub
End Class
