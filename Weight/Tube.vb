Imports System.Drawing.Printing

''' <summary>
''' Panel that computes a tube's weight from outside diameter, inside diameter, length and a chosen
''' material, and prints a one-page summary of the inputs and result.
''' </summary>
Public Class Tube
    Public _currentPage As Integer = 0
    Public _headerFont As Font
    Public _bodyFont As Font
    Public _defaultBrush As Brush = Brushes.Black
    Public _defaultPen As New Pen(Brushes.Black, 0.25F)

    Private Sub Tube_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
        ' Index 12 is "Steel Carbon" only while the items keep the order added above.
        Materials.SelectedIndex = 12    ' steel carbon
    End Sub


    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim densityFactor As Double
        Dim outsideDiameter, tubeLength, insideDiameter As Double

        ' In VB, comparing a string to Nothing is also true for "", so this catches empty boxes as
        ' well as unset ones.
        If ODiameter.Text = Nothing Or Length.Text = Nothing Or Inside.Text = Nothing Then
            MessageBox.Show(" Please enter a numeric value in all the fields")
            Exit Sub
        End If

        ' The case numbers must follow the order of the items added in Tube_Load. If nothing is
        ' selected (index -1), no case matches and densityFactor keeps its default of 0.
        Select Case Materials.SelectedIndex
            Case 0 'aluminum
                densityFactor = 0.09749999
            Case 1 'brass
                densityFactor = 0.3048
            Case 2 'bronze
                densityFactor = 0.3171
            Case 3 'copper
                densityFactor = 0.321
            Case 4 'glass
                densityFactor = 0.09375
            Case 5 'gold
                densityFactor = 0.6969
            Case 6 'iron
                densityFactor = 0.25992
            Case 7 'Lead
                densityFactor = 0.4096
            Case 8 'Magnesium
                densityFactor = 0.0628
            Case 9 'nylon
                densityFactor = 0.041876
            Case 10 'silver
                densityFactor = 0.378

            Case 11 'stainless-steel
                densityFactor = 0.29
            Case 12 'steel -carbon
                densityFactor = 0.284
            Case 13 'titanium
                densityFactor = 0.1621
            Case 14 'zinc
                densityFactor = 0.257
        End Select

        Label11.Text = ""
        ' Val reads only up to the first character it cannot use and always takes "." as the
        ' decimal point, whatever the culture. For example, "1.5.2" gives 1.5.
        outsideDiameter = Val(ODiameter.Text)  'convert text into a number
        tubeLength = Val(Length.Text)
        insideDiameter = Val(Inside.Text)

        Dim TubeWeight As Double
        TubeWeight = PBmodule.TubeWieght(densityFactor, outsideDiameter, insideDiameter, tubeLength)
        ' Digits marked # are optional, so 1234.5 shows as "1,234.50" and 0.5 shows as ".50".
        Label11.Text = TubeWeight.ToString("##,###.00") & "  US pounds"
    End Sub

    Private Sub ODiameter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ODiameter.KeyPress
        Dim KeyAsc As Short

        KeyAsc = Asc(e.KeyChar)

        Try
            ' Only Backspace (8), Enter (13), the digits 0-9 (48-57) and "." (46) get through. A
            ' second "." is still accepted, and Val then drops everything from it onward.
            If KeyAsc = 8 Or KeyAsc = 13 Or KeyAsc = 48 Or KeyAsc = 49 Or KeyAsc = 50 Or KeyAsc = 51 Or KeyAsc = 52 Or KeyAsc = 53 Or KeyAsc = 54 Or KeyAsc = 55 Or KeyAsc = 56 Or KeyAsc = 57 Or KeyAsc = 46 Then


            Else
                KeyAsc = 0
            End If
            ' A rejected key is cleared to Chr(0) and marked handled, so it never reaches the box.
            e.KeyChar = Chr(KeyAsc)
            'set event handled to true if invalid character input
            If KeyAsc = 0 Then
                e.Handled = True
            End If

        Catch ex As Exception
            Dim emessage As String = ex.Message & System.Environment.NewLine & ex.StackTrace
            MessageBox.Show(emessage, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' Same key filter as ODiameter_KeyPress.
    ''' </summary>
    Private Sub Inside_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Inside.KeyPress
        Dim KeyAsc As Short

        KeyAsc = Asc(e.KeyChar)

        Try
            If KeyAsc = 8 Or KeyAsc = 13 Or KeyAsc = 48 Or KeyAsc = 49 Or KeyAsc = 50 Or KeyAsc = 51 Or KeyAsc = 52 Or KeyAsc = 53 Or KeyAsc = 54 Or KeyAsc = 55 Or KeyAsc = 56 Or KeyAsc = 57 Or KeyAsc = 46 Then


            Else
                KeyAsc = 0
            End If
            e.KeyChar = Chr(KeyAsc)
            'set event handled to true if invalid character input
            If KeyAsc = 0 Then
                e.Handled = True
            End If

        Catch ex As Exception
            Dim emessage As String = ex.Message & System.Environment.NewLine & ex.StackTrace
            MessageBox.Show(emessage, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Same key filter as ODiameter_KeyPress.
    ''' </summary>
    Private Sub Length_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Length.KeyPress
        Dim KeyAsc As Short

        KeyAsc = Asc(e.KeyChar)

        Try
            If KeyAsc = 8 Or KeyAsc = 13 Or KeyAsc = 48 Or KeyAsc = 49 Or KeyAsc = 50 Or KeyAsc = 51 Or KeyAsc = 52 Or KeyAsc = 53 Or KeyAsc = 54 Or KeyAsc = 55 Or KeyAsc = 56 Or KeyAsc = 57 Or KeyAsc = 46 Then


            Else
                KeyAsc = 0
            End If
            e.KeyChar = Chr(KeyAsc)
            'set event handled to true if invalid character input
            If KeyAsc = 0 Then
                e.Handled = True
            End If

        Catch ex As Exception
            Dim emessage As String = ex.Message & System.Environment.NewLine & ex.StackTrace
            MessageBox.Show(emessage, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Preview and print each run BeginPrint, so the fonts are rebuilt for every job and
        ' released in EndPrint. PrintPage depends on them existing.
        _currentPage = 1

        ' World units follow the page transform set in PrintPage, so 24 units there is 0.24 inch
        ' and 12 is 0.12 inch.
        _headerFont = New Font("Arial", 24, FontStyle.Underline, GraphicsUnit.World)
        _bodyFont = New Font("Arial", 12, GraphicsUnit.World)


    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint


        _headerFont.Dispose()
        _bodyFont.Dispose()
    End Sub


    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles PrintDocument1.PrintPage
        Dim reportTitle As String = "LS Gear Calculator - Weight Calculator for Tubes"
        Dim leftMargin As Single = 0
        Dim rightMargin As Single = 0
        Dim topMargin As Single = 0.0F
        Dim bottomMargin As Single = 0.0F
        Dim printableHeight As Single = 0.0F
        Dim printableWidth As Single = 0.0F
        Dim yPos As Single
        Dim currentLine As Integer


        'get a graphics context for this graphics device from Windows
        Dim hDC As IntPtr
        'Use the Win32 values for margin info
        Dim margins As MarginInfo

        'Get the Win32 values
        hDC = e.Graphics.GetHdc()
        Try
            ' The HDC must be released before any drawing, because the Graphics object cannot draw
            ' while its handle is held. Finally makes sure that happens even if MarginInfo throws.
            margins = New MarginInfo(hDC.ToInt32())
        Finally
            e.Graphics.ReleaseHdc(hDC)
        End Try
        'set the scaling
        'Set the Graphics object to use inches as the unit of measure
        'and scale it.
        'All drawing coordinates are now in hundredths of an inch with 0,0
        'being the upper left corner of the printable area
        e.Graphics.PageUnit = GraphicsUnit.Inch
        ' Inch at scale 0.01 makes one unit a hundredth of an inch, the same unit that
        ' e.MarginBounds uses. That is why the margins can be used directly below.
        e.Graphics.PageScale = 0.01F

        'Alter the coordinate system's origin (0,0)
        'to correspond with the upper left corner of the printable area
        e.Graphics.TranslateTransform(-margins.Left, -margins.Top)

        'Work out the printable area
        leftMargin = e.MarginBounds.Left
        rightMargin = e.MarginBounds.Right
        topMargin = e.MarginBounds.Top
        bottomMargin = e.MarginBounds.Bottom
        printableHeight = bottomMargin - topMargin
        printableWidth = rightMargin - leftMargin

        Dim ht_Header As Single
        Dim ht_Body As Single
        Dim rectHeader As RectangleF
        Dim rectBody As RectangleF
        Dim rectFooter As RectangleF

        'determine the height in the graphics units for the header, body, and footer.
        ' The fonts are in World units, so GetHeight() is their height in page units as well; Mono's
        ' GetHeight(e.Graphics) leaves out the page scale.
        ht_Header = _headerFont.GetHeight()
        ht_Body = _bodyFont.GetHeight()


        'define the rectangle for the header => relative to the surface printable
        rectHeader = New RectangleF(leftMargin, topMargin, printableWidth, ht_Header)
        ' The body takes what is left after the header, minus one body line. The footer starts at
        ' the body's bottom and is two body lines tall.
        rectBody = New RectangleF(leftMargin, rectHeader.Bottom, printableWidth, printableHeight - rectHeader.Height - ht_Body)
        rectFooter = New RectangleF(leftMargin, rectBody.Bottom, printableWidth, ht_Body * 2)

        Dim pageIndicator As String = ""

        centerText(e.Graphics, reportTitle, _headerFont, _defaultBrush, rectHeader)

        Dim lineHeight As Single = ht_Body

        'compute the max line allowed given the height of the body
        Dim maxLinesBody As Integer = Convert.ToInt32(rectBody.Height / lineHeight) - 1

        'set the current line
        currentLine = 2


        'compute the Y position for the line to be printed.
        yPos = 0.0F
        yPos = getCurrentY(currentLine, rectBody.Top, lineHeight)
        'increment the count
        currentLine += 4

        e.Graphics.DrawString("Today's date is : " & Date.Today.ToString("MMM d yyyy"), _bodyFont, _defaultBrush, rectBody.Left, yPos)
        yPos = getCurrentY(currentLine, rectBody.Top, lineHeight)
        'increment the count
        currentLine += 2

        e.Graphics.DrawString("The outside diameter entered into the form was  " & ODiameter.Text, _bodyFont, _defaultBrush, rectBody.Left + 25.0F, yPos)
        yPos = getCurrentY(currentLine, rectBody.Top, lineHeight)
        'increment the count
        currentLine += 2
        e.Graphics.DrawString("The inside diameter entered into the form was  " & Inside.Text, _bodyFont, _defaultBrush, rectBody.Left + 25.0F, yPos)
        yPos = getCurrentY(currentLine, rectBody.Top, lineHeight)
        'increment the count
        currentLine += 2

        e.Graphics.DrawString("The length entered into the form was  " & Length.Text, _bodyFont, _defaultBrush, rectBody.Left + 25.0F, yPos)
        yPos = getCurrentY(currentLine, rectBody.Top, lineHeight)
        'increment the count
        currentLine += 2

        e.Graphics.DrawString("The material selected was  " + Materials.SelectedItem, _bodyFont, _defaultBrush, rectBody.Left + 25.0F, yPos)
        yPos = getCurrentY(currentLine, rectBody.Top, lineHeight)
        'increment the count
        currentLine += 2
        ' The printout shows whatever Label11 holds and does not recalculate. If Calculate was not
        ' pressed after editing, the printed answer may be blank or out of date.
        e.Graphics.DrawString("This form provided the following answer:  " + Label11.Text, _bodyFont, _defaultBrush, rectBody.Left + 25.0F, yPos)
        yPos = getCurrentY(currentLine, rectBody.Top, lineHeight)
        'increment the count
        currentLine += 4


        ' HasMorePages is never set, so every job is one page and the footer always reads "Page
        ' 1".
        centerText(e.Graphics, "Page " + _currentPage.ToString, _bodyFont, _defaultBrush, rectFooter)


    End Sub

    Private Sub centerText(ByVal g As Graphics, ByVal t As String, ByVal f As Font, ByVal b As Brush, ByVal rect As RectangleF)
        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        ' Centred on the rectangle's middle point: Mono draws nothing into a layout rectangle once
        ' the page unit is inches.
        g.DrawString(t, f, b, New PointF(rect.X + rect.Width / 2, rect.Y + rect.Height / 2), sf)
        sf.Dispose()

    End Sub
    Private Function getCurrentY(ByVal currentLine As Integer, ByVal topMargin As Single, ByVal fontHeight As Single) As Single
        Return topMargin + (CType(currentLine, Single) * fontHeight)
    End Function

    Private Sub dumpRectF(ByVal rect As RectangleF)
    End Sub

    Private Sub drawRect(ByVal g As Graphics, ByVal p As Pen, ByVal left As Single, ByVal top As Single,
    ByVal width As Single, ByVal height As Single)
        g.DrawRectangle(_defaultPen, CInt(left), CInt(top), CInt(width), CInt(height))

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            Dim dialogResp As DialogResult
            Dim previewDialog As New PrintPreviewDialog
            Dim setupDialog As New PageSetupDialog
            ' Cancelling page setup ends the whole print request.
            setupDialog.Document = PrintDocument1
            dialogResp = setupDialog.ShowDialog()
            setupDialog.Dispose()
            If (dialogResp = DialogResult.Cancel) Then
                Exit Sub
            End If
            ' Mono's preview and print dialog leave their own controller on the document: start afresh.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
            Dim answer As Long
            answer = MessageBox.Show("Do you what to Preview the document? ", "Information", MessageBoxButtons.YesNo)
            Select Case answer
                ' 6 and 7 are the DialogResult values Yes and No.
                Case 6
                    previewDialog.Document = PrintDocument1
                    previewDialog.PrintPreviewControl.Zoom = 1
                    previewDialog.WindowState = FormWindowState.Normal
                    previewDialog.ShowInTaskbar = True

                    previewDialog.ShowDialog()
                    previewDialog.Dispose()
                Case 7
                    PrintDialog1.Document = PrintDocument1

                    'Show and wait for the PrintDialog
                    If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
                        'PrintDocument.Print starts the printing process.
                        PrintDocument1.Print()

                    End If
            End Select


        Catch ex As Exception
            Dim emessage As String = ex.Message & System.Environment.NewLine & ex.StackTrace
            MessageBox.Show(emessage, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
