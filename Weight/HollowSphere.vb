''' <summary>
''' Works out a hollow sphere's weight from outside and inside diameters and a chosen material, and
''' prints a one-page summary. Load fills the material combo box. The Calculate click turns the
''' selected index into a density, parses both diameters with Val, passes all three to
''' HollowSphereWieght and writes the formatted result to Label19. Both diameter boxes filter
''' keystrokes. The Print click runs page setup, then a preview or a print dialog. PrintDocument1
''' then raises BeginPrint, which creates the shared fonts, then PrintPage, which lays out the
''' inputs and Label19's text, and then EndPrint, which disposes the fonts.
''' </summary>
Public Class HollowSphere
    ''' <summary>
    ''' Set to 1 in BeginPrint and shown in the footer. PrintPage never sets HasMorePages, so each
    ''' job is one page numbered 1.
    ''' </summary>
    Public _currentPage As Integer = 0
    ''' <summary>
    ''' Both fonts exist only between BeginPrint, which creates them, and EndPrint, which disposes
    ''' them, and PrintPage depends on that order.
    ''' </summary>
    Public _headerFont As Font
    Public _bodyFont As Font
    Public _defaultBrush As Brush = Brushes.Black
    Public _defaultPen As New Pen(Brushes.Black, 0.25)


    Private Sub HollowSphere_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The item order is tied to the Select Case in btnCalculate_Click: the material at index n
        ' here must have its density in case n there, so adding or reordering a material means
        ' changing both.
        With cboHollowSphere
            .Items.Add("Aluminum")
            .Items.Add("Brass")
            .Items.Add("Bronze")
            .Items.Add("Copper")
            .Items.Add("Glass")
            .Items.Add("Gold")
            .Items.Add("Iron")
            .Items.Add("Lead")
            .Items.Add("Magnesium")
            .Items.Add("Nylon")
            .Items.Add("Silver")
            .Items.Add("Stainless Steel")
            .Items.Add("Steel Carbon")
            .Items.Add("Titanium")
            .Items.Add("Zinc")
            ' Index 12 is "Steel Carbon", which becomes the default material.
            .SelectedIndex = 12
        End With
    End Sub


    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' VB string comparison treats an empty Text as equal to vbNullString, so this catches
        ' blank boxes. A box holding only "." still passes and later parses to 0.
        If txtHSodiameter.Text = vbNullString Or txtHSidiameter.Text = vbNullString Then
            MessageBox.Show("All fields MUST be filled with a numeric value")
            Exit Sub
        End If
        Dim Spheredensity As Double
        ' An index outside 0–14, such as -1 when nothing is selected, matches no case and leaves
        ' Spheredensity at 0.
        Select Case cboHollowSphere.SelectedIndex
            Case 0  'Aluminum
                Spheredensity = 0.09749999
            Case 1  'Brass
                Spheredensity = 0.3048
            Case 2  'Bronze
                Spheredensity = 0.3171
            Case 3  'Copper
                Spheredensity = 0.321
            Case 4  'Glass
                Spheredensity = 0.09375
            Case 5  'Gold
                Spheredensity = 0.6969
            Case 6   'Iron 
                Spheredensity = 0.279
            Case 7  'Lead
                Spheredensity = 0.4096
            Case 8  'Magnesium
                Spheredensity = 0.0628
            Case 9  'Nylon
                Spheredensity = 0.041876
            Case 10  'Silver
                Spheredensity = 0.378
            Case 11  'Stainless Steel
                Spheredensity = 0.29
            Case 12  'Steel Carbon
                Spheredensity = 0.284
            Case 13  'Titanium
                Spheredensity = 0.1621
            Case 14  'Zinc
                Spheredensity = 0.257
        End Select
        Dim answer As Double
        ' Val reads only the leading numeric part and ignores the rest, so "2.5.1" gives 2.5 and
        ' "." gives 0. The KeyPress filters let such repeated periods through.
        Dim HSod As Double = Val(txtHSodiameter.Text)
        Dim HSid As Double = Val(txtHSidiameter.Text)
        ' If either diameter reads as zero, answer keeps its default of 0. The label then shows
        ' ".000 US pounds", because the format prints no leading zero.
        If HSod = 0 Or HSid = 0 Then
        Else
            Label19.Text = ("")
            answer = HollowSphereWieght(HSod, HSid, Spheredensity)
        End If
        ' The format groups thousands and keeps three decimals, so 1234.5 shows as "1,234.500".
        ' PrintPage later copies this label text as it stands into the printout.
        Label19.Text = answer.ToString("##,###.000") & "  US pounds"
    End Sub

    ''' <summary>
    ''' Drops every typed character except backspace, enter, digits and the period (character code
    ''' 46). The digit tests work because Keys.D0–Keys.D9 share the character codes of "0"–"9"
    ''' (48–57), and Keys.Back and Keys.Enter match 8 and 13.
    ''' </summary>
    Private Sub txtHSidiameter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHSidiameter.KeyPress
        Dim lngCharVal As Short
        Dim MyException As System.Exception

        lngCharVal = Asc(e.KeyChar)

        Try

            If lngCharVal = Keys.Back Or lngCharVal = Keys.Enter _
                Or lngCharVal = Keys.D0 Or lngCharVal = Keys.D1 _
                Or lngCharVal = Keys.D2 Or lngCharVal = Keys.D3 _
                Or lngCharVal = Keys.D4 Or lngCharVal = Keys.D5 _
                Or lngCharVal = Keys.D6 Or lngCharVal = Keys.D7 _
                Or lngCharVal = Keys.D8 Or lngCharVal = Keys.D9 _
                Or lngCharVal = 46 Then
            Else
                lngCharVal = 0
            End If

            ' Allowed keys pass through unchanged, since Chr of their own code gives the same
            ' character back. Rejected ones become Chr(0) and are then marked handled, so the box
            ' never receives them.
            e.KeyChar = Chr(lngCharVal)

            If lngCharVal = 0 Then
                e.Handled = True
            End If
        Catch MyException
            MessageBox.Show(MyException.Message & Environment.NewLine & _
                            MyException.StackTrace, "JalbeVo", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button1)

        End Try


    End Sub

    ''' <summary>
    ''' Same filter as txtHSidiameter_KeyPress; the two must stay alike for both diameters to accept
    ''' the same characters.
    ''' </summary>
    Private Sub txtHSodiameter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHSodiameter.KeyPress
        Dim lngCharVal As Short
        Dim MyException As System.Exception

        lngCharVal = Asc(e.KeyChar)

        Try

            If lngCharVal = Keys.Back Or lngCharVal = Keys.Enter _
                Or lngCharVal = Keys.D0 Or lngCharVal = Keys.D1 _
                Or lngCharVal = Keys.D2 Or lngCharVal = Keys.D3 _
                Or lngCharVal = Keys.D4 Or lngCharVal = Keys.D5 _
                Or lngCharVal = Keys.D6 Or lngCharVal = Keys.D7 _
                Or lngCharVal = Keys.D8 Or lngCharVal = Keys.D9 _
                Or lngCharVal = 46 Then
            Else
                lngCharVal = 0
            End If

            e.KeyChar = Chr(lngCharVal)

            If lngCharVal = 0 Then
                e.Handled = True
            End If
        Catch MyException


            MessageBox.Show(MyException.Message & Environment.NewLine & _
                            MyException.StackTrace, "JalbeVo", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    ''' <summary>
    ''' Runs once per print job before the first PrintPage. The fonts use GraphicsUnit.World, so
    ''' their sizes follow the inch/0.01 page transform set in PrintPage, giving em sizes of 0.24
    ''' and 0.12 inch.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        _currentPage = 1
        _headerFont = New Font("Arial", 24, FontStyle.Underline, GraphicsUnit.World)
        _bodyFont = New Font("Arial", 12, GraphicsUnit.World)

    End Sub

    ''' <summary>
    ''' Runs after the last page, and the next job's BeginPrint builds the fonts again.
    ''' </summary>
    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        _headerFont.Dispose()
        _bodyFont.Dispose()

    End Sub

    ''' <summary>
    ''' Lays out one page from the current page settings as a header strip, a body region and a
    ''' footer. It then draws the date, both diameters, the material and Label19's text, counted in
    ''' body-line steps.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        '******HEADER DATA *****
        Dim HeaderString As String = "LS Gear Calculator - Weight Calculator for Hollow Sphere"

        '***** Print Region Variables *****
        Dim leftMargin As Single = 0.0
        Dim rightMargin As Single = 0.0
        Dim topMargin As Single = 0.0
        Dim bottomMargin As Single
        Dim printAreaHeight As Single
        Dim printAreaWidth As Single

        '*********** Header Print Region **********
        Dim headerRegion As RectangleF
        Dim mainRegion As RectangleF
        Dim printingFooter As RectangleF
        '*********** Footer Print Region ********
        Dim headerHeight As Single
        Dim bodyFontHeight As Single
        Dim lineHeight As Single
        Dim linesPerPage As Integer
        Dim currentLine As Integer
        Dim currentY As Single
        bottomMargin = 0.0
        printAreaHeight = 0.0
        printAreaWidth = 0.0


        Dim hdc As IntPtr
        Dim marginInf As MarginInfo

        ' MarginInfo is built from the printer's device context. The Finally releases it, because
        ' e.Graphics cannot draw while its HDC is held.
        hdc = e.Graphics.GetHdc
        Try
            marginInf = New MarginInfo(hdc.ToInt32)
        Finally
            e.Graphics.ReleaseHdc(hdc)
        End Try

        ' PageUnit Inch with PageScale 0.01 makes one unit a hundredth of an inch, the unit
        ' MarginBounds already uses, so the margin values serve directly as coordinates. The
        ' translate then shifts the origin by MarginInfo's Left and Top.
        e.Graphics.PageUnit = GraphicsUnit.Inch
        e.Graphics.PageScale = 0.01
        e.Graphics.TranslateTransform(-marginInf.Left, -marginInf.Top)
        leftMargin = e.MarginBounds.Left
        rightMargin = e.MarginBounds.Right
        topMargin = e.MarginBounds.Top
        bottomMargin = e.MarginBounds.Bottom
        printAreaHeight = bottomMargin - topMargin
        printAreaWidth = rightMargin - leftMargin
        '************ HEADER REGION **************
        '**** Get Height from font *********
        ' The fonts are in World units, so GetHeight() is their height in page units as well; Mono's
        ' GetHeight(e.Graphics) leaves out the page scale.
        headerHeight = _headerFont.GetHeight()
        '***** Get the per size point ******
        bodyFontHeight = _bodyFont.GetHeight()
        ' Example with vertical margins 100 to 1000 (printAreaHeight 900), a header height of
        ' about 27 and a body height of about 14. The header spans 100–127, and the main region
        ' starts at 127 with height 900 − 27 − 14 = 859, ending at 986. The footer spans 986–1014.
        headerRegion = New RectangleF(leftMargin, topMargin, printAreaWidth, headerHeight)

        '************ MAIN REGION *************
        mainRegion = New RectangleF(leftMargin, headerRegion.Bottom, printAreaWidth, printAreaHeight - headerRegion.Height - bodyFontHeight)


        '************* Footer REGION ****************
        printingFooter = New RectangleF(leftMargin, mainRegion.Bottom, printAreaWidth, bodyFontHeight * 2)

        '****** Print Header Area ***************
        centerText(e.Graphics, HeaderString, _headerFont, _defaultBrush, headerRegion)


        '**** Print the data *********
        lineHeight = bodyFontHeight
        '***** Check font heights and line per page Calc ******
        linesPerPage = Convert.ToInt32(mainRegion.Height / lineHeight) - 1

        ' Lines count in body-line heights from mainRegion.Top. The date advances the count by 4
        ' and each later item by 2, leaving a blank line between items.
        currentLine = 2 ' start the current line at 2 here
        currentY = 0.0

        currentY = getCurrentY(currentLine, mainRegion.Top, lineHeight)
        currentLine += 4

        e.Graphics.DrawString("Today's date is : " & DateTime.Today.ToString("MMM d yyyy"), _bodyFont, _defaultBrush, mainRegion.Left, currentY)


        currentY = getCurrentY(currentLine, mainRegion.Top, lineHeight)
        currentLine += 2
        e.Graphics.DrawString("The outside diameter entered into the form was  " & txtHSodiameter.Text, _bodyFont, _defaultBrush, mainRegion.Left + 25, currentY)

        currentY = getCurrentY(currentLine, mainRegion.Top, lineHeight)
        currentLine += 2
        e.Graphics.DrawString("The inside diameter entered into the form was  " & txtHSidiameter.Text, _bodyFont, _defaultBrush, mainRegion.Left + 25, currentY)

        currentY = getCurrentY(currentLine, mainRegion.Top, lineHeight)
        currentLine += 2
        e.Graphics.DrawString("The material selected was  " + cboHollowSphere.SelectedItem, _bodyFont, _defaultBrush, mainRegion.Left + 25, currentY)

        currentY = getCurrentY(currentLine, mainRegion.Top, lineHeight)
        currentLine += 2
        ' Prints whatever Label19 currently shows, so printing before any Calculate prints the
        ' label's initial text instead of a result.
        e.Graphics.DrawString("This form provided the following answer:  " & Label19.Text, _bodyFont, _defaultBrush, mainRegion.Left + 25, currentY)

        currentY = getCurrentY(currentLine, mainRegion.Top, lineHeight)
        currentLine += 4

        '**** Print the footer ****
        centerText(e.Graphics, "Page " & _currentPage.ToString(), _bodyFont, _defaultBrush, printingFooter)


    End Sub

    ''' <summary>
    ''' Centres the text both ways on the rectangle's midpoint. Text wider or taller than rect
    ''' therefore spreads past its edges, with no wrapping or clipping.
    ''' </summary>
    Private Sub centerText(ByVal g As Graphics, ByVal t As String, ByVal f As Font, ByVal b As Brush, ByVal rect As RectangleF)
        Dim format As New StringFormat()
        format.Alignment = StringAlignment.Center
        format.LineAlignment = StringAlignment.Center
        ' Centred on the rectangle's middle point: Mono draws nothing into a layout rectangle once
        ' the page unit is inches.
        g.DrawString(t, f, b, New PointF(rect.X + rect.Width / 2, rect.Y + rect.Height / 2), format)
        format.Dispose()
    End Sub

    Private Function getCurrentY(ByVal currentLine As Integer, ByVal topMargin As Single, ByVal fontHeight As Single) As Single
        Return topMargin + (currentLine * fontHeight)
    End Function

    Private Sub dumpRectF(ByVal rect As RectangleF)
        ' Will be used for the debugger to draw out
        ' margins but looks like we can't !

    End Sub

    ''' <summary>
    ''' Draws with _defaultPen. CInt rounds each coordinate to the nearest Integer, which in
    ''' hundredths of an inch moves an edge by at most 0.005 inch.
    ''' </summary>
    Private Sub drawRect(ByVal g As Graphics, ByVal p As Pen, ByVal left As Single, ByVal top As Single, ByVal width As Single, ByVal height As Single)
        g.DrawRectangle(_defaultPen, CInt(left), CInt(top), CInt(width), CInt(height))
    End Sub

    ''' <summary>
    ''' Page setup comes first and edits PrintDocument1's page settings, so the margins and paper
    ''' chosen there reach MarginBounds in PrintPage. Cancel stops before any preview or print.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try


            ' ********* print stuff**********
            Dim previewDlg As New PrintPreviewDialog
            Dim PageSetupDialog As New PageSetupDialog

            PageSetupDialog.Document = Me.PrintDocument1
            Dim result As DialogResult = PageSetupDialog.ShowDialog()
            PageSetupDialog.Dispose()

            If result = Windows.Forms.DialogResult.Cancel Then Exit Sub
            ' Mono's preview and print dialog leave their own controller on the document: start afresh.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController

            Dim answer As Long

            ' Display message.
            answer = MessageBox.Show("Do you what to Preview the document? ", "Information", MessageBoxButtons.YesNo)

            ' MessageBox.Show returns a DialogResult whose Yes and No values are 6 and 7, the
            ' values these cases test. Any other result matches neither case and does nothing.
            Select Case answer   ' Evaluate response.
                Case 6           ' User chose Yes.
                    ' Showing the preview runs the full BeginPrint, PrintPage and EndPrint cycle
                    ' into the dialog instead of the printer.
                    previewDlg.Document = Me.PrintDocument1
                    previewDlg.PrintPreviewControl.Zoom = 1.0  ' makes the print review 100%
                    previewDlg.WindowState = FormWindowState.Normal
                    previewDlg.ShowInTaskbar = True
                    previewDlg.ShowDialog()
                    previewDlg.Dispose()
                Case 7           ' User chose No.
                    PrintDialog1.Document = Me.PrintDocument1
                    If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' Print raises BeginPrint, PrintPage and EndPrint, sending the page to the
                        ' printer chosen in PrintDialog1.
                        PrintDocument1.Print()
                    End If

            End Select


        Catch MyException As Exception


            ' Any exception from the dialogs or from printing is shown with its stack trace here
            ' and goes no further.
            MessageBox.Show(MyException.Message & Environment.NewLine & _
                            MyException.StackTrace, "JalbeVo", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button1)

        End Try

    End Sub



End Class
