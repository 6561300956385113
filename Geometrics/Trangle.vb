''' <summary>
''' Runs a right-triangle form: five text boxes accept only digits, a period, Backspace and Enter as
''' typed. The compute button reads them with Val, passes the three sides, two angles and an area
''' variable to RightTriangle, and writes the six values found after the call back as fixed-format
''' text and an area label. Printing asks for page setup, then offers either a preview or a print
''' dialog; both run PrintDocument1, whose BeginPrint creates the two fonts that PrintPage draws
''' with and EndPrint disposes. PrintPage lays out one page in hundredths of an inch: a centred
''' title, the date, the current box and label text, PictureBox1's image and a page footer.
''' </summary>
Public Class Trangle


    ''' <summary>
    ''' Empties only the five input boxes; lblArea keeps the text of the last computation until the
    ''' next one overwrites it.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        sidea.Text = ""
        sideb.Text = ""
        sidec.Text = ""
        angleB.Text = ""
        angleC.Text = ""
    End Sub

    ''' <summary>
    ''' Every box feeds the calculation, so a blank one enters as 0; the same six variables carry
    ''' the inputs in and are read back out after RightTriangle returns, whatever that call left in
    ''' them.
    ''' </summary>
    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click


        Dim x, y, z, t1, t2, area As Double
        ' Val always reads the period as the decimal point and stops at the first character it
        ' can't read, so empty text gives 0; the results below are written in a form it reads back.
        x = Val(sidea.Text)
        y = Val(sideb.Text)
        z = Val(sidec.Text)
        t1 = Val(angleB.Text)
        t2 = Val(angleC.Text)

        ' The arguments go in the order side a, side b, side c, angle B, angle C, area; area
        ' starts at 0 because Dim initialises a Double to 0.
        Call RightTriangle(x, y, z, t1, t2, area)

        ' The results overwrite the inputs with four decimals, no group separator and a period
        ' for the decimal mark; a value below 1 shows with no leading digit, e.g. 0.5 becomes
        ' ".5000".
        sidea.Text = x.ToString("#.0000", Globalization.CultureInfo.InvariantCulture)
        sideb.Text = y.ToString("#.0000", Globalization.CultureInfo.InvariantCulture)
        sidec.Text = z.ToString("#.0000", Globalization.CultureInfo.InvariantCulture)
        angleB.Text = t1.ToString("#.0000", Globalization.CultureInfo.InvariantCulture)
        angleC.Text = t2.ToString("#.0000", Globalization.CultureInfo.InvariantCulture)
        ' Unlike the boxes, the area uses the current culture, so its group separator and decimal
        ' mark follow the user's settings: 12345.5 shows as 12,345.500000 under an English
        ' culture, and 0.5 shows as .500000 with no leading digit.
        lblArea.Text = "The area of these triangle is " + area.ToString("##,###.000000")
    End Sub

    ''' <summary>
    ''' Compares Keys values with the character code, which works because Back (8), Enter (13) and
    ''' D0 to D9 (48 to 57) equal the codes of backspace, carriage return and '0' to '9', and 46 is
    ''' the period. Anything else, the minus sign included, is swallowed, so negative values can't
    ''' be typed; a second period passes the filter, and Val then stops reading at it.
    ''' </summary>
    Private Sub sidea_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sidea.KeyPress
        Dim keyascii As Short = Asc(e.KeyChar)

        Try
            If (keyascii = Keys.Back) OrElse _
               (keyascii = Keys.Enter) OrElse _
               (keyascii = Keys.D0) OrElse _
               (keyascii = Keys.D1) OrElse _
               (keyascii = Keys.D2) OrElse _
               (keyascii = Keys.D3) OrElse _
               (keyascii = Keys.D4) OrElse _
               (keyascii = Keys.D5) OrElse _
               (keyascii = Keys.D6) OrElse _
               (keyascii = Keys.D7) OrElse _
               (keyascii = Keys.D8) OrElse _
               (keyascii = Keys.D9) OrElse _
               (keyascii = 46) Then 'a digit, the decimal point or an editing key.
            Else
                ' Code 0 marks a rejected key for the two steps below.
                keyascii = 0
            End If

            ' Accepted keys are written back unchanged; a rejected key becomes the null character.
            e.KeyChar = Chr(keyascii)

            ' Setting Handled is what keeps the rejected character out of the box.
            If (keyascii = 0) Then e.Handled = True

        Catch ex As System.Exception
            ' Any exception is shown to the user with its stack trace instead of being raised to
            ' the form.
            MessageBox.Show(ex.Message + System.Environment.NewLine + ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Same filter as sidea_KeyPress, applied to side b.
    ''' </summary>
    Private Sub sideb_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sideb.KeyPress
        Dim keyascii As Short = Asc(e.KeyChar)

        Try
            If (keyascii = Keys.Back) OrElse _
               (keyascii = Keys.Enter) OrElse _
               (keyascii = Keys.D0) OrElse _
               (keyascii = Keys.D1) OrElse _
               (keyascii = Keys.D2) OrElse _
               (keyascii = Keys.D3) OrElse _
               (keyascii = Keys.D4) OrElse _
               (keyascii = Keys.D5) OrElse _
               (keyascii = Keys.D6) OrElse _
               (keyascii = Keys.D7) OrElse _
               (keyascii = Keys.D8) OrElse _
               (keyascii = Keys.D9) OrElse _
               (keyascii = 46) Then 'a digit, the decimal point or an editing key.
            Else
                keyascii = 0
            End If

            e.KeyChar = Chr(keyascii)

            If (keyascii = 0) Then e.Handled = True

        Catch ex As System.Exception
            MessageBox.Show(ex.Message + System.Environment.NewLine + ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Same filter as sidea_KeyPress, applied to side c.
    ''' </summary>
    Private Sub sidec_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sidec.KeyPress
        Dim keyascii As Short = Asc(e.KeyChar)

        Try
            If (keyascii = Keys.Back) OrElse _
               (keyascii = Keys.Enter) OrElse _
               (keyascii = Keys.D0) OrElse _
               (keyascii = Keys.D1) OrElse _
               (keyascii = Keys.D2) OrElse _
               (keyascii = Keys.D3) OrElse _
               (keyascii = Keys.D4) OrElse _
               (keyascii = Keys.D5) OrElse _
               (keyascii = Keys.D6) OrElse _
               (keyascii = Keys.D7) OrElse _
               (keyascii = Keys.D8) OrElse _
               (keyascii = Keys.D9) OrElse _
               (keyascii = 46) Then 'a digit, the decimal point or an editing key.
            Else
                keyascii = 0
            End If

            e.KeyChar = Chr(keyascii)

            If (keyascii = 0) Then e.Handled = True

        Catch ex As System.Exception
            MessageBox.Show(ex.Message + System.Environment.NewLine + ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Same filter as sidea_KeyPress, applied to angle B.
    ''' </summary>
    Private Sub angleB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles angleB.KeyPress
        Dim keyascii As Short = Asc(e.KeyChar)

        Try
            If (keyascii = Keys.Back) OrElse _
               (keyascii = Keys.Enter) OrElse _
               (keyascii = Keys.D0) OrElse _
               (keyascii = Keys.D1) OrElse _
               (keyascii = Keys.D2) OrElse _
               (keyascii = Keys.D3) OrElse _
               (keyascii = Keys.D4) OrElse _
               (keyascii = Keys.D5) OrElse _
               (keyascii = Keys.D6) OrElse _
               (keyascii = Keys.D7) OrElse _
               (keyascii = Keys.D8) OrElse _
               (keyascii = Keys.D9) OrElse _
               (keyascii = 46) Then 'a digit, the decimal point or an editing key.
            Else
                keyascii = 0
            End If

            e.KeyChar = Chr(keyascii)

            If (keyascii = 0) Then e.Handled = True

        Catch ex As System.Exception
            MessageBox.Show(ex.Message + System.Environment.NewLine + ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Same filter as sidea_KeyPress, applied to angle C.
    ''' </summary>
    Private Sub angleC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles angleC.KeyPress
        Dim keyascii As Short = Asc(e.KeyChar)

        Try
            If (keyascii = Keys.Back) OrElse _
               (keyascii = Keys.Enter) OrElse _
               (keyascii = Keys.D0) OrElse _
               (keyascii = Keys.D1) OrElse _
               (keyascii = Keys.D2) OrElse _
               (keyascii = Keys.D3) OrElse _
               (keyascii = Keys.D4) OrElse _
               (keyascii = Keys.D5) OrElse _
               (keyascii = Keys.D6) OrElse _
               (keyascii = Keys.D7) OrElse _
               (keyascii = Keys.D8) OrElse _
               (keyascii = Keys.D9) OrElse _
               (keyascii = 46) Then 'a digit, the decimal point or an editing key.
            Else
                keyascii = 0
            End If

            e.KeyChar = Chr(keyascii)

            If (keyascii = 0) Then e.Handled = True

        Catch ex As System.Exception
            MessageBox.Show(ex.Message + System.Environment.NewLine + ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#Region "Print Document"
    ''' <summary>
    ''' Set to 1 at the start of each print run and read only for the footer; PrintPage never sets
    ''' HasMorePages, so each run produces a single page.
    ''' </summary>
    Public _currentPage As Integer = 0
    ''' <summary>
    ''' Both fonts exist only between BeginPrint and EndPrint, so PrintPage depends on BeginPrint
    ''' having run first.
    ''' </summary>
    Public _headerFont As Font
    Public _bodyFont As Font
    Public _defaultBrush As Brush = Brushes.Black
    Public _defaultPen As New Pen(Brushes.Black, 0.25F) '1/4 point wide
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        _currentPage = 1
        ' World units make the size follow the page transform: under PrintPage's hundredths of an
        ' inch, 24 is 0.24 inch and 12 is 0.12 inch.
        _headerFont = New Font("Arial", 24, FontStyle.Underline, GraphicsUnit.World)
        _bodyFont = New Font("Arial", 12, GraphicsUnit.World)
    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' The fonts are made afresh at each BeginPrint, so each preview or print run disposes its
        ' own pair here.
        _headerFont.Dispose()
        _bodyFont.Dispose()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim headerHeight As Single
        Dim headerRectangle As RectangleF
        Dim mainRectangle As RectangleF
        Dim footerRectangle As RectangleF
        Dim bodyFontHeight As Single
        Dim lineHeight As Single
        Dim currentLine As Integer

        Dim currentY As Single

        Dim reportName As String = "JalbeVo - Right Triangle calculator"

        Dim leftMargin As Single = 0
        Dim totalLines As Integer
        Dim rightMargin As Single = 0
        Dim topMargin As Single = 0
        Dim bottomMargin As Single = 0
        Dim frameHeight As Single = 0
        Dim frameWidth As Single = 0


        Dim marginInfo As MarginInfo

        ' The device context has to be released before the Graphics is used again, so the Finally
        ' releases it even when the MarginInfo constructor throws.
        Dim hdc As IntPtr
        hdc = e.Graphics.GetHdc()
        Try
            marginInfo = New MarginInfo(hdc.ToInt32)
        Finally
            e.Graphics.ReleaseHdc(hdc)
        End Try

        ' MarginBounds are given in hundredths of an inch, so this page unit and scale let them
        ' serve directly as drawing coordinates.
        e.Graphics.PageUnit = GraphicsUnit.Inch
        e.Graphics.PageScale = 0.01 'so x/100 = inches
        ' Moves the origin left and up by MarginInfo's Left and Top; the shift is in world units,
        ' which here equal hundredths of an inch.
        e.Graphics.TranslateTransform(-marginInfo.Left, -marginInfo.Top)

        leftMargin = e.MarginBounds.Left
        rightMargin = e.MarginBounds.Right
        topMargin = e.MarginBounds.Top
        bottomMargin = e.MarginBounds.Bottom
        ' The frame is the margin bounds' size, e.g. Top 100 and Bottom 1000 give frameHeight 900.
        frameHeight = bottomMargin - topMargin
        frameWidth = rightMargin - leftMargin

        ' The fonts are in World units, so GetHeight() is their height in page units as well; Mono's
        ' GetHeight(e.Graphics) leaves out the page scale.
        headerHeight = _headerFont.GetHeight()
        bodyFontHeight = _bodyFont.GetHeight()

        ' The header is one header line high, the body takes the rest less one body line, and the
        ' footer is two body lines from the body's bottom. With frameHeight 900, header 28 and
        ' body 14, the body is 858 high and the footer ends 14 below bottomMargin.
        headerRectangle = New RectangleF(leftMargin, topMargin, frameWidth, headerHeight)
        mainRectangle = New RectangleF(leftMargin, headerRectangle.Bottom, frameWidth, frameHeight - headerRectangle.Height - bodyFontHeight)
        footerRectangle = New RectangleF(leftMargin, mainRectangle.Bottom, frameWidth, bodyFontHeight * 2)

        centerText(e.Graphics, reportName, _headerFont, _defaultBrush, headerRectangle)

        lineHeight = bodyFontHeight

        totalLines = Convert.ToInt32(mainRectangle.Height / lineHeight) - 1
        currentLine = 2
        currentY = 0
        currentY = getCurrentY(currentLine, mainRectangle.Top, lineHeight)
        currentLine = currentLine + 2

        ' The month abbreviation follows the current culture.
        e.Graphics.DrawString("Today's date is : " + System.DateTime.Today.ToString("MMM d yyyy"), _bodyFont, _defaultBrush, mainRectangle.Left, currentY)
        currentY = getCurrentY(currentLine, mainRectangle.Top, lineHeight)
        currentLine = currentLine + 2
        ' Entries are indented 25 units, a quarter of an inch, from the body's left edge, and
        ' print each box's text as it stands, whether computed or not.
        e.Graphics.DrawString("Side A  " + sidea.Text, _bodyFont, _defaultBrush, mainRectangle.Left + 25, currentY)
        currentY = getCurrentY(currentLine, mainRectangle.Top, lineHeight)
        currentLine = currentLine + 2
        e.Graphics.DrawString("Side B  " + sideb.Text, _bodyFont, _defaultBrush, mainRectangle.Left + 25, currentY)
        currentY = getCurrentY(currentLine, mainRectangle.Top, lineHeight)
        currentLine = currentLine + 2
        e.Graphics.DrawString("Side C  " + sidec.Text, _bodyFont, _defaultBrush, mainRectangle.Left + 25, currentY)
        currentY = getCurrentY(currentLine, mainRectangle.Top, lineHeight)
        currentLine = currentLine + 2
        e.Graphics.DrawString("Angle B  " + angleB.Text + "  Degrees", _bodyFont, _defaultBrush, mainRectangle.Left + 25, currentY)
        currentY = getCurrentY(currentLine, mainRectangle.Top, lineHeight)
        currentLine = currentLine + 2
        e.Graphics.DrawString("Angle C  " + angleC.Text + "  Degrees", _bodyFont, _defaultBrush, mainRectangle.Left + 25, currentY)
        currentY = getCurrentY(currentLine, mainRectangle.Top, lineHeight)
        currentLine = currentLine + 2
        e.Graphics.DrawString(lblArea.Text, _bodyFont, _defaultBrush, mainRectangle.Left + 25, currentY)
        currentY = getCurrentY(currentLine, mainRectangle.Top, lineHeight)
        currentLine = currentLine + 2
        ' The image keeps its own size rather than being fitted to the remaining body height; its
        ' top-left corner is rounded to whole units by CInt.
        e.Graphics.DrawImageUnscaled(PictureBox1.Image, CInt(mainRectangle.Left + 25), CInt(currentY))
        currentLine = currentLine + 2

        ' The page number is centred in the two-line band below the body.
        centerText(e.Graphics, "Page " + _currentPage.ToString, _bodyFont, _defaultBrush, footerRectangle)

    End Sub

    ''' <summary>
    ''' Puts the centre of t on the centre of rect without clipping to it: with X 100 and Width 650
    ''' the text is centred at x 425.
    ''' </summary>
    Private Sub centerText(ByVal g As Graphics, ByVal t As String, ByVal f As Font, ByVal b As Brush, ByVal rect As RectangleF)
        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        ' Centred on the rectangle's middle point: Mono draws nothing into a layout rectangle once
        ' the page unit is inches.
        g.DrawString(t, f, b, New PointF(rect.X + rect.Width / 2, rect.Y + rect.Height / 2), sf)
        ' The StringFormat is created per call and disposed once the text is drawn.
        sf.Dispose()
    End Sub

    Private Function getCurrentY(ByVal currentLine As Integer, ByVal topMargin As Single, ByVal fontHeight As Single) As Single
        getCurrentY = topMargin + (currentLine * fontHeight)
    End Function

    Private Sub dumpRectF(ByVal rect As RectangleF)
    End Sub

    Private Sub drawRect(ByVal g As Graphics, ByVal p As Pen, ByVal left As Single, ByVal top As Single, ByVal width As Single, ByVal height As Single)
        ' CInt rounds each value to a whole unit, halves to even, so 12.5 becomes 12 and 13.5
        ' becomes 14.
        g.DrawRectangle(_defaultPen, CInt(left), CInt(top), CInt(width), CInt(height))
    End Sub

#End Region

    ''' <summary>
    ''' Page setup comes first so its settings are on the document before preview or printing;
    ''' cancelling it ends the command.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Try
            Dim objPPV As New PrintPreviewDialog
            Dim objPS As New PageSetupDialog
            Dim objDR As DialogResult
            objPS.Document = PrintDocument1
            objDR = objPS.ShowDialog()
            objPS.Dispose()
            If objDR = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            ' Mono's preview and print dialog leave their own controller on the document: start afresh.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
            Dim result As Long

            ' Yes opens the preview, No goes to the print dialog.
            result = MessageBox.Show("Do you what to Preview the document? ", "Information", MessageBoxButtons.YesNo)

            Select Case result
                Case Windows.Forms.DialogResult.Yes

                    objPPV.Document = PrintDocument1
                    ' Zoom 1 shows the page at full size.
                    objPPV.PrintPreviewControl.Zoom = 1
                    objPPV.WindowState = FormWindowState.Normal
                    objPPV.ShowInTaskbar = True
                    ' Showing the preview renders the document through the same BeginPrint,
                    ' PrintPage and EndPrint sequence as printing; printing from the preview runs
                    ' it again.
                    objPPV.ShowDialog()
                    objPPV.Dispose()

                Case Windows.Forms.DialogResult.No

                    PrintDialog1.Document = PrintDocument1
                    If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' Print raises BeginPrint, PrintPage and EndPrint in that order, which
                        ' creates and then frees the fonts for this run.
                        PrintDocument1.Print()
                    End If
            End Select

        Catch ex As System.Exception
            ' Errors from the dialogs or from Print reach this handler and are shown with their
            ' stack trace.
            MessageBox.Show(ex.Message + System.Environment.NewLine + ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
