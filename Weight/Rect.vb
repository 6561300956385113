Public Class Rect 
    Public _currentPage As Integer = 0
    Public _headerFont As System.Drawing.Font
    Public _bodyFont As System.Drawing.Font
    ''' <summary>
    ''' Brushes.Black is shared by the framework, so it must not be disposed here.
    ''' </summary>
    Public _defaultBrush As System.Drawing.Brush = System.Drawing.Brushes.Black
    Public _defaultPen As System.Drawing.Pen = New System.Drawing.Pen(System.Drawing.Brushes.Black, 0.25)

    Private Sub Rect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Materials.Items.Add("Aluminum")
        Materials.Items.Add("Brass")
        Materials.Items.Add("Bronze")
        Materials.Items.Add("Copper")
        Materials.Items.Add("Glass")
        Materials.Items.Add("Gold")
        Materials.Items.Add("Iron")
        Materials.Items.Add("Lead")
        Materials.Items.Add("Magnesium")
        Materials.Items.Add("Nylon")
        Materials.Items.Add("Silver")
        Materials.Items.Add("Stainless Steel")
        Materials.Items.Add("Steel Carbon")
        Materials.Items.Add("Titanium")
        Materials.Items.Add("Zinc")
        ' Selects "Steel Carbon". The Select Case in btnCalculate_Click maps indices to densities by
        ' this exact Add order, so inserting, removing or reordering an item here shifts every
        ' material after it.
        Materials.SelectedIndex = 12
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim answer, depthValue, lengthValue, wideValue As Double
        Dim density As Double

        ' In VB a string compared with Nothing is treated as "", so this catches empty boxes. Or
        ' evaluates all three tests, which is harmless here.
        If Depth.Text = Nothing Or Length.Text = Nothing Or wide.Text = Nothing Then
            MessageBox.Show("All fields MUST be filled with a numeric value")
            Exit Sub
        End If

        ' With no selection (-1) or an index outside 0 to 14, density keeps its default of 0.
        Select Case Materials.SelectedIndex
            Case 0
                density = (0.09749999) 'aluminum
            Case 1
                density = (0.3048)  'brass
            Case 2
                density = (0.3171)  'bronze
            Case 3
                density = (0.321)  'copper
            Case 4
                density = (0.09375)  'glass
            Case 5
                density = (0.6969)  'gold
            Case 6
                density = (0.279)  'iron
            Case 7
                density = (0.4096)  'lead
            Case 8
                density = (0.0628)  'magnesium
            Case 9
                density = (0.041876)  'nylon
            Case 10
                density = (0.378)  'silver
            Case 11
                density = (0.29)  'ss
            Case 12
                density = (0.284)   ' Steel Carbon
            Case 13
                density = (0.1621)  ' titanium
            Case 14
                density = (0.257)  ' zinc
        End Select

        ' Val reads the leading numeric part and always uses "." as the decimal point, whatever
        ' the culture. The key filter lets several dots through, and Val("12.5.3") gives 12.5.
        depthValue = Val(Depth.Text)
        lengthValue = Val(Length.Text)
        wideValue = Val(wide.Text)

        ' On a Double, <> Nothing means <> 0. If any dimension is 0, answer stays 0 and the label
        ' shows ".00  US pounds".
        If depthValue <> Nothing AndAlso lengthValue <> Nothing AndAlso wideValue <> Nothing Then
            Label16.Text = ""
            answer = PBmodule.RectWieght(density, wideValue, lengthValue, depthValue)
        End If

        ' The format groups thousands and keeps two decimals, so 1234.5 shows as "1,234.50".
        Label16.Text = answer.ToString("##,###.00") & "  US pounds"
    End Sub

    ''' <summary>
    ''' Only digits, ".", Backspace and Enter get through. Length_KeyPress and Depth_KeyPress repeat
    ''' this list, so a change must be made in all three.
    ''' </summary>
    Private Sub wide_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles wide.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        Dim ex As System.Exception
        Try
            Select Case KeyAscii
                Case AscW(ControlChars.Back), AscW(ControlChars.Cr), AscW("0"), _
                    AscW("1"), AscW("2"), AscW("3"), AscW("4"), _
                    AscW("5"), AscW("6"), AscW("7"), AscW("8"), _
                    AscW("9"), AscW(".")
                    ' allow the value to be entered
                Case Else
                    KeyAscii = 0
            End Select

            ' KeyAscii is 0 only for a rejected key. Setting Handled keeps that key out of the
            ' box.
            e.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then e.Handled = True

        Catch ex
            ' .. handle exception here ..
            MessageBox.Show(ex.Message & System.Environment.NewLine & _
            ex.StackTrace, "JalbeVo", _
            MessageBoxButtons.OK, MessageBoxIcon.Error, _
            MessageBoxDefaultButton.Button1)
        End Try

    End Sub
    Private Sub Length_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Length.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        Dim ex As System.Exception
        Try
            Select Case KeyAscii
                Case AscW(ControlChars.Back), AscW(ControlChars.Cr), AscW("0"), _
                    AscW("1"), AscW("2"), AscW("3"), AscW("4"), _
                    AscW("5"), AscW("6"), AscW("7"), AscW("8"), _
                    AscW("9"), AscW(".")
                    ' allow the value to be entered
                Case Else
                    KeyAscii = 0
            End Select

            e.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then e.Handled = True

        Catch ex
            ' .. handle exception here ..
            MessageBox.Show(ex.Message & System.Environment.NewLine & _
            ex.StackTrace, "JalbeVo", _
            MessageBoxButtons.OK, MessageBoxIcon.Error, _
            MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub Depth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Depth.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        Dim ex As System.Exception
        Try
            Select Case KeyAscii
                Case AscW(ControlChars.Back), AscW(ControlChars.Cr), AscW("0"), _
                    AscW("1"), AscW("2"), AscW("3"), AscW("4"), _
                    AscW("5"), AscW("6"), AscW("7"), AscW("8"), _
                    AscW("9"), AscW(".")
                    ' allow the value to be entered
                Case Else
                    KeyAscii = 0
            End Select

            e.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then e.Handled = True

        Catch ex
            ' .. handle exception here ..
            MessageBox.Show(ex.Message & System.Environment.NewLine & _
            ex.StackTrace, "JalbeVo", _
            MessageBoxButtons.OK, MessageBoxIcon.Error, _
            MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' The fonts live only for one print job: created here, disposed in EndPrint, and PrintPage
    ''' depends on both. World units follow the page transform set in PrintPage, so 24 is 0.24 inch
    ''' and 12 is 0.12 inch.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Nothing increments this and HasMorePages is never set, so every job is one page and the
        ' footer always reads "Page 1".
        _currentPage = 1
        _headerFont = New System.Drawing.Font("Arial", 24, FontStyle.Underline, GraphicsUnit.World)
        _bodyFont = New System.Drawing.Font("Arial", 12, GraphicsUnit.World)


    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        _headerFont.Dispose()
        _bodyFont.Dispose()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim headerText As String = "LS Gear Calculator - Weight Calculator for Rectangles"
        Dim bounds As Rectangle

        Dim lineCount As Integer
        Dim y, lineHeight As Single, hdc As IntPtr
        Dim headerHeight As Single
        Dim footerText As String

        Dim pageLeft As Single = 0.0F
        Dim pageRight As Single = 0.0F
        Dim pageTop As Single = 0.0F
        Dim pageBottom As Single = 0.0F
        Dim totalHeight As Single = 0.0F
        Dim totalWidth As Single = 0.0F
        Dim headerRect As RectangleF
        Dim bodyRect As RectangleF
        Dim footerRect As RectangleF
        Dim m As MarginInfo

        ' get the hDC from PrintPageEventArgs, and create a MarginInfo class
        hdc = e.Graphics.GetHdc
        ' The Graphics cannot draw while its hDC is held, so the handle is released before any
        ' unit or transform change.
        Try
            m = New MarginInfo(hdc.ToInt32)
        Finally
            ' and always release your hDC ..
            e.Graphics.ReleaseHdc(hdc)
        End Try


        ' work in absolute measurements: hundredths of an inch
        e.Graphics.PageUnit = GraphicsUnit.Inch
        ' MarginBounds, m.Left and m.Top are all read as hundredths of an inch after this.
        e.Graphics.PageScale = 0.01F

        ' adjust the 'origin' to be the top left corner of the 'Printable area' of the page
        e.Graphics.TranslateTransform(m.Left * -1, m.Top * -1)

        bounds = e.MarginBounds

        pageLeft = bounds.Left
        ' left edge of the area inside the margins, measured from the paper's edge
        pageRight = bounds.Right
        ' right edge of the printable area of the page
        pageTop = bounds.Top
        ' same idea, for the top of the page
        pageBottom = bounds.Bottom
        ' same idea, for the bottom
        totalHeight = pageBottom - pageTop
        ' total printable area height
        totalWidth = pageRight - pageLeft
        ' total printable area width

        ' Calculate the heights of text
        ' The fonts are in World units, so GetHeight() is their height in page units as well; Mono's
        ' GetHeight(e.Graphics) leaves out the page scale.
        headerHeight = _headerFont.GetHeight()
        lineHeight = _bodyFont.GetHeight()

        ' there are 3 'zones' to our document
        ' the "Header" rectangle, where the title goes
        ' the "Body" where the body of the text goes
        ' and the Footer, where the page number sits.

        headerRect = New RectangleF(pageLeft, pageTop, totalWidth, headerHeight)
        ' a rectangle that is headerHeight high, and stretches the entire printable width of the page

        bodyRect = New RectangleF(pageLeft, headerRect.Bottom, totalWidth, totalHeight - headerRect.Height - lineHeight)
        ' the body starts where the header rectangle ends, and leaves
        ' one line at the bottom for the footer text

        footerRect = New RectangleF(pageLeft, bodyRect.Bottom, totalWidth, lineHeight * 2)
        ' the footer rect has room for 2X the footer text


        footerText = String.Empty

        ' display header text centered
        centerText(e.Graphics, headerText, _headerFont, _defaultBrush, headerRect)

        ' next, draw in the individual lines of text in the document
        Dim linesPerPage As Integer
        ' get the number of lines that will fit to the body of
        ' the page. note .. this is all based on the page margins and scale.

        linesPerPage = CInt(bodyRect.Height / lineHeight) - 1
        ' Each y is computed before lineCount advances, so a DrawString uses the line number from
        ' the previous step. The lines land at 2, 6, 8, 10, 12 and 14 line heights below
        ' bodyRect.Top.
        lineCount = 2
        y = 0.0F
        y = getCurrentY(lineCount, bodyRect.Top, lineHeight)
        lineCount = lineCount + 4

        ' The month name follows the current culture.
        e.Graphics.DrawString("Today's date is : " & Today.ToString("MMM d yyyy"), _bodyFont, _defaultBrush, bodyRect.Left, y)
        y = getCurrentY(lineCount, bodyRect.Top, lineHeight)
        lineCount = lineCount + 2

        ' The summary reads the controls at print time. It shows whatever is typed now, and
        ' Label16 holds the last calculated result, or is empty if Calculate was never pressed.
        e.Graphics.DrawString("The Width entered into the form was  " & wide.Text, _bodyFont, _defaultBrush, bodyRect.Left + 25.0F, y)
        y = getCurrentY(lineCount, bodyRect.Top, lineHeight)
        lineCount = lineCount + 2

        e.Graphics.DrawString("The depth entered into the form was  " & Depth.Text, _bodyFont, _defaultBrush, bodyRect.Left + 25.0F, y)
        y = getCurrentY(lineCount, bodyRect.Top, lineHeight)
        lineCount = lineCount + 2

        e.Graphics.DrawString("The length entered into the form was  " & Length.Text, _bodyFont, _defaultBrush, bodyRect.Left + 25.0F, y)
        y = getCurrentY(lineCount, bodyRect.Top, lineHeight)
        lineCount = lineCount + 2

        e.Graphics.DrawString("The material selected was  " & Materials.Text, _bodyFont, _defaultBrush, bodyRect.Left + 25.0F, y)
        y = getCurrentY(lineCount, bodyRect.Top, lineHeight)
        lineCount = lineCount + 2

        e.Graphics.DrawString("This form provided the following answer:  " & Label16.Text, _bodyFont, _defaultBrush, bodyRect.Left + 25.0F, y)
        y = getCurrentY(lineCount, bodyRect.Top, lineHeight)
        lineCount = lineCount + 4

        ' now render the footer text (page number)

        centerText(e.Graphics, "Page " & _currentPage.ToString, _bodyFont, _defaultBrush, footerRect)

    End Sub

    ''' <summary>
    ''' The StringFormat centres on both axes. The footer rect starts one line above pageBottom and
    ''' is two lines tall, so the page number is centred on pageBottom.
    ''' </summary>
    Private Sub centerText(ByVal g As Graphics, ByVal t As String, ByVal f As Font, ByVal b As Brush, ByVal rect As RectangleF)
        ' centers the string left/right and top/bottom in the rectangle specified

        Dim sf As New StringFormat

        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center

        ' Centred on the rectangle's middle point: Mono draws nothing into a layout rectangle once
        ' the page unit is inches.
        g.DrawString(t, f, b, New PointF(rect.X + rect.Width / 2, rect.Y + rect.Height / 2), sf)
        sf.Dispose()
    End Sub

    Private Function getCurrentY(ByVal currentLine As Integer, _
       ByVal topMargin As Single, ByVal fontHeight As Single) As Single
        ' returns the Y value (single) for the passed line number
        ' (topmargin is where line 0 would be)
        Return topMargin + (currentLine * fontHeight)
    End Function

    Private Sub dumpRectF(ByVal rect As RectangleF)

    End Sub

    Private Sub drawRect(ByVal g As System.Drawing.Graphics, _
        ByVal p As System.Drawing.Pen, ByVal rectLeft As Single, ByVal rectTop As Single, _
        ByVal rectWidth As Single, ByVal rectHeight As Single)
        ' draws a rectangle using a left,top,width,height

        g.DrawRectangle(_defaultPen, CInt(rectLeft), CInt(rectTop), CInt(rectWidth), _
            CInt(rectHeight))

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim Dialog As PrintPreviewDialog
        Dim pgSetup As PageSetupDialog
        Dim dlgResult As DialogResult
        Dim retval As Long
        Dim ex As System.Exception

        Try
            Dialog = New PrintPreviewDialog()
            pgSetup = New PageSetupDialog()

            ' The page settings chosen here are stored on PrintDocument1, so both preview and
            ' print use them. Cancelling this dialog ends the whole print request.
            pgSetup.Document = PrintDocument1

            dlgResult = pgSetup.ShowDialog()
            pgSetup.Dispose()
            If dlgResult = Windows.Forms.DialogResult.Cancel Then Exit Sub
            ' Mono's preview and print dialog leave their own controller on the document: start afresh.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController

            retval = MessageBox.Show("Do you what to Preview the document? ", "Information", MessageBoxButtons.YesNoCancel)

            ' vbYes and vbCancel have the same values as DialogResult.Yes and DialogResult.Cancel,
            ' so all three cases match the MessageBox result.
            Select Case retval
                Case vbYes
                    ' display the Print Preview dialog
                    Dialog.Document = PrintDocument1
                    ' A Zoom of 1 is 100%.
                    Dialog.PrintPreviewControl.Zoom = 1
                    Dialog.WindowState = FormWindowState.Normal
                    Dialog.ShowInTaskbar = True
                    Dialog.ShowDialog()
                    Dialog.Dispose()

                Case DialogResult.No
                    ' go ahead and print the page
                    PrintDialog1.Document = PrintDocument1

                    If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
                        PrintDocument1.Print()
                    End If

                Case vbCancel
                    ' do nothing, cancel out of the event handler

            End Select

        Catch ex
            ' .. handle exception here ..
            MessageBox.Show(ex.Message & System.Environment.NewLine & _
                ex.StackTrace, "JalbeVo", _
                MessageBoxButtons.OK, MessageBoxIcon.Error, _
                MessageBoxDefaultButton.Button1)
        End Try

        
    End Sub
End Class
