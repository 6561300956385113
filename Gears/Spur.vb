Imports System.Drawing.Printing
Imports System.Windows.Forms
Public Class Spur
    Public _currentPage As Integer = 0
    Public _headerFont As Font
    Public _bodyFont As Font
    Public _defaultBrush As Brush = Brushes.Black
    Public _defaultPen As New Pen(Brushes.Black, 0.25F)

    Private Sub Spur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ODiameter.Text = "Outside Diameter"
        WDiameter.Text = "Wire Diameter"
        OMeasurement.Text = "Measurement over the wires"
        Rpitch.Text = "Real Pitch Diameter using the above information"
        numberofteeth.Text = "Real number of teeth using the above information"
        rootdia.Text = "Root Diameter"
        ' The order of these items must match the Select Case on Pitch.SelectedIndex in
        ' cmdCalculate_Click, which maps each index back to a number. Inserting or reordering an
        ' item shifts every value after it.
        Pitch.Items.Add("32")
        Pitch.Items.Add("20")
        Pitch.Items.Add("18")
        Pitch.Items.Add("16")
        Pitch.Items.Add("14")
        Pitch.Items.Add("12")
        Pitch.Items.Add("10")
        Pitch.Items.Add("9") : Pitch.Items.Add("8")
        Pitch.Items.Add("7") : Pitch.Items.Add("6")
        Pitch.Items.Add("5") : Pitch.Items.Add("4")
        Pitch.Items.Add("3")
        ' The order must match the Select Case on PressureAngle.SelectedIndex, where index 3
        ' becomes 17.5 and index 4 becomes 14.5.
        PressureAngle.Items.Add("30")
        PressureAngle.Items.Add("25")
        PressureAngle.Items.Add("20")
        PressureAngle.Items.Add("17 1/2")
        PressureAngle.Items.Add("14 1/2")
        ' Index 2 is 20 degrees and Pitch index 6 is 10, the starting selections.
        PressureAngle.SelectedIndex = 2
        Pitch.SelectedIndex = 6

    End Sub


    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click
        '/////// the parameter names star with a lower case letter that represents the TYPE of variable (i-integer; d-double; s-string l-long
        Dim dNumber_of_Teeth As Double
        Dim dPitch, dPressureAngle, dPitch_Diameter, dBacklash As Double
        Dim dOutsideDia, dMeasurementOverWires, dWiresDiameter, dRealPitchDia As Double
        Dim dRealNumberOfTeeth As Double
        Dim dRootDia As Double

        ' The combos always have a selection from Load, so only the three text boxes are checked
        ' for being empty or not a number CDbl can read, such as "1..2".
        If (Not IsNumeric(teeth.Text) Or Not IsNumeric(PDiameter.Text) Or Not IsNumeric(txtbacklash.Text)) Then
            MessageBox.Show("ALL fields MUST have a numeric value!")
            Exit Sub
        End If

        '= convert the Choose Pressure Angle value to a numeric value
        Select Case PressureAngle.SelectedIndex
            Case 0
                dPressureAngle = 30.0#
            Case 1
                dPressureAngle = 25.0#
            Case 2
                dPressureAngle = 20.0#
            Case 3
                dPressureAngle = 17.5#
            Case 4
                dPressureAngle = 14.5#
        End Select

        '= convert the Choose Pitch value to a numeric value
        Select Case Pitch.SelectedIndex
            Case 0
                dPitch = 32.0#
            Case 1
                dPitch = 20.0#
            Case 2
                dPitch = 18.0#
            Case 3
                dPitch = 16.0#
            Case 4
                dPitch = 14.0#
            Case 5
                dPitch = 12.0#
            Case 6
                dPitch = 10.0#
            Case 7
                dPitch = 9.0#
            Case 8
                dPitch = 8.0#
            Case 9
                dPitch = 7.0#
            Case 10
                dPitch = 6.0#
            Case 11
                dPitch = 5.0#
            Case 12
                dPitch = 4.0#
            Case 13
                dPitch = 3.0#
        End Select

        dNumber_of_Teeth = CDbl(teeth.Text)
        dPitch_Diameter = CDbl(PDiameter.Text)
        dBacklash = CDbl(txtbacklash.Text)


        ' Comparing a Double with Nothing compares it with 0, so a zero tooth count, pitch or
        ' pitch diameter skips SpurGear. All results then stay 0 and are still written to the
        ' labels below.
        If dNumber_of_Teeth = Nothing Then
        ElseIf dPitch = Nothing Then
        ElseIf dPitch_Diameter = Nothing Then
        Else
            SpurGear(dNumber_of_Teeth, dPitch, dPressureAngle, dPitch_Diameter, _
                dBacklash, dOutsideDia, dWiresDiameter, dMeasurementOverWires, dRealPitchDia, dRealNumberOfTeeth, dRootDia)
        End If

        ' "#,###.0000" drops the leading zero and groups thousands, so 0.75 shows ".7500" and
        ' 1234.5 shows "1,234.5000".
        ODiameter.Text = dOutsideDia.ToString("#,###.0000") & " Outside Diameter"
        WDiameter.Text = dWiresDiameter.ToString("#,###.0000") & " Wire Diameter"
        OMeasurement.Text = dMeasurementOverWires.ToString("#,###.0000") & " Measurement over the wires"
        Rpitch.Text = dRealPitchDia.ToString("#,###.0000") & " Real Pitch Diameter using the above information"
        ' "#,###" rounds to a whole number and prints nothing at all for 0. For example, 23.6
        ' shows "24".
        numberofteeth.Text = dRealNumberOfTeeth.ToString("#,###") & " Real number of teeth using the above information"
        rootdia.Text = dRootDia.ToString("#,###.0000") & " Root Diameter"

    End Sub


    Private Sub cmd_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Print.Click
        Try

            Dim printPreviewDlg As New PrintPreviewDialog
            Dim pageSetupDlg As New PageSetupDialog
            ' The chosen page settings are stored on PrintDocument1, which both the preview and
            ' the print dialog use. Cancelling here stops both.
            pageSetupDlg.Document = PrintDocument1
            Dim dres As DialogResult = pageSetupDlg.ShowDialog()
            pageSetupDlg.Dispose()

            If dres = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            ' Mono's preview and print dialog leave their own controller on the document: start afresh.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController

            Dim result = MessageBox.Show("Do you what to Preview the document? ", "Information", MessageBoxButtons.YesNo)
            Select Case result
                Case DialogResult.Yes
                    printPreviewDlg.Document = PrintDocument1
                    ' A zoom of 1.0 shows the page at 100 percent.
                    printPreviewDlg.PrintPreviewControl.Zoom = 1.0
                    printPreviewDlg.WindowState = FormWindowState.Normal
                    printPreviewDlg.ShowInTaskbar = True
                    printPreviewDlg.ShowDialog()
                    printPreviewDlg.Dispose()
                Case DialogResult.No
                    PrintDialog1.Document = PrintDocument1
                    If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
                        PrintDocument1.Print()
                    End If
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message & System.Environment.NewLine & ex.StackTrace, _
                            "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub centerText(ByVal g As Graphics, ByVal t As String, ByVal f As Font, ByVal b As Brush, ByVal rect As RectangleF)
        ' this code centers text using the RectangeF.  The rectangle should already be
        ' placed in the correct location on the page. The code simply needs the rectangle, so 
        ' the text can be centered either horizontally, vertically, or both.
        ' This code assumes the origin is at the top.left of the page. 
        Dim stringFmt As New StringFormat()
        stringFmt.Alignment = StringAlignment.Center
        stringFmt.LineAlignment = StringAlignment.Center
        ' Centred on the rectangle's middle point: Mono draws nothing into a layout rectangle once
        ' the page unit is inches.
        g.DrawString(t, f, b, New PointF(rect.X + rect.Width / 2, rect.Y + rect.Height / 2), stringFmt)
        stringFmt.Dispose()
    End Sub

    Private Function getCurrentY(ByVal currentLine As Integer, ByVal topMargin As Single, ByVal fontHeight As Single) As Single
        ' returns the Y axis location on the page basable on the topMargin, and the font's height.
        Return topMargin + (currentLine * fontHeight)
    End Function

    Private Sub dumpRectF(ByVal rect As RectangleF)
    End Sub

    Private Sub drawRect(ByVal g As Graphics, ByVal p As Pen, ByVal left As Single, ByVal top As Single, ByVal width As Single, ByVal height As Single)
        ' draws a rectangle using the Graphics.DrawRectangle Method and the default pen.
        g.DrawRectangle(_defaultPen, CInt(left), CInt(top), CInt(width), CInt(height))
    End Sub

    ''' <summary>
    ''' Preview and print each raise BeginPrint and EndPrint. The fonts are therefore created fresh
    ''' for every run and disposed at its end, and PrintPage relies on them existing.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' initialize the current page to 1
        _currentPage = 1
        ' The fonts use GraphicsUnit.World, so after the page scale is set their sizes are
        ' hundredths of an inch: 24 gives 0.24 in and 12 gives 0.12 in.
        _headerFont = New Font("Arial", 24, FontStyle.Underline, GraphicsUnit.World)
        _bodyFont = New Font("Arial", 12, GraphicsUnit.World)
    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' dispose of the font we created when printing, since we
        ' keep the font in a class variable.
        _headerFont.Dispose()
        _bodyFont.Dispose()
    End Sub


    ''' <summary>
    ''' HasMorePages is never set, so every run produces exactly one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' this handles outputing to the printer.
        Dim headerTitle As String = "LS Gear Calculator - Diametrial Gears"
        Dim leftMargin As Single = 0.0F
        Dim rightMargin As Single = 0.0F
        Dim topMargin As Single = 0.0F
        Dim bottomMargin As Single = 0.0F
        Dim usableHeight As Single = 0.0F
        Dim usableWidth As Single = 0.0F
        Dim numberOfLines As Integer

        Dim headerFontHeight As Single
        Dim bodyFontHeight As Single
        Dim lineHeight As Single

        Dim hdc As IntPtr ' Device Context handle
        Dim marginInfo As MarginInfo ' class that contains margin information

        Dim headerRect, bodyRect, footerRect As RectangleF
        Dim currentLine As Integer
        Dim currentY As Single

        ' did not find returned PageSetupDialog margins, and 
        ' G.PageSetupDialog distroys PrintDocument.DefaultPageSettings Margins.

        hdc = e.Graphics.GetHdc
        Try
            ' The Graphics object cannot be drawn on while the device context is held, so the
            ' handle is released in Finally before any drawing starts.
            marginInfo = New MarginInfo(hdc.ToInt32)
        Finally
            e.Graphics.ReleaseHdc(hdc)
        End Try

        ' Margin and page bounds from PrintPageEventArgs are in hundredths of an inch. These two
        ' lines make drawing coordinates use the same unit.
        e.Graphics.PageUnit = GraphicsUnit.Inch
        e.Graphics.PageScale = 0.01F

        e.Graphics.TranslateTransform(-marginInfo.Left, -marginInfo.Top)

        leftMargin = e.MarginBounds.Left
        rightMargin = e.MarginBounds.Right
        topMargin = e.MarginBounds.Top
        bottomMargin = e.MarginBounds.Bottom

        usableHeight = bottomMargin - topMargin
        usableWidth = rightMargin - leftMargin

        ' The fonts are in World units, so GetHeight() is their height in page units as well; Mono's
        ' GetHeight(e.Graphics) leaves out the page scale.
        headerFontHeight = _headerFont.GetHeight()
        bodyFontHeight = _bodyFont.GetHeight()

        headerRect = New RectangleF(leftMargin, topMargin, usableWidth, headerFontHeight)
        bodyRect = New RectangleF(leftMargin, headerRect.Bottom, usableWidth, usableHeight - headerRect.Height - bodyFontHeight)
        footerRect = New RectangleF(leftMargin, bodyRect.Bottom, usableWidth, bodyFontHeight * 2)

        ' draw the Header Rectangle
        centerText(e.Graphics, headerTitle, _headerFont, _defaultBrush, headerRect) ' centers the header

        lineHeight = bodyFontHeight
        numberOfLines = Convert.ToInt32(bodyRect.Height / lineHeight) - 1

        currentLine = 2 'initial line to print is line 2...skipping some space.
        currentY = 0.0F ' initialize Y to the value avoiding the warning

        ' Get current Y location to print on page.
        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 4
        e.Graphics.DrawString("Today's date is : " & DateTime.Today.ToString("MMM d yyyy"), _
            _bodyFont, _defaultBrush, bodyRect.Left, currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 2
        ' An offset of 25 is a quarter inch in these page units. The result lines use 50, a half
        ' inch.
        e.Graphics.DrawString("The number of teeth entered into the form was  " & teeth.Text, _
            _bodyFont, _defaultBrush, bodyRect.Left + 25, _
            currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 2
        e.Graphics.DrawString("The diametral pitch entered into the form was  " & Pitch.Text, _
            _bodyFont, _defaultBrush, bodyRect.Left + 25, _
            currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 2
        e.Graphics.DrawString("The normal pressure angle entered into the form was  " & PressureAngle.Text, _
            _bodyFont, _defaultBrush, bodyRect.Left + 25, _
            currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 2
        e.Graphics.DrawString("The pitch diameter entered into the form was  " & PDiameter.Text & " inches", _
            _bodyFont, _defaultBrush, bodyRect.Left + 25, _
            currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 4
        e.Graphics.DrawString("The backlash entered into the form was  " & txtbacklash.Text & " inches", _
            _bodyFont, _defaultBrush, bodyRect.Left + 25, _
            currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 2
        ' The report copies the result label text as it stands, so it shows the captions from Load
        ' if Calculate has not been run.
        e.Graphics.DrawString(ODiameter.Text, _
            _bodyFont, _defaultBrush, bodyRect.Left + 50, _
            currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 2
        e.Graphics.DrawString(WDiameter.Text, _
            _bodyFont, _defaultBrush, bodyRect.Left + 50, _
            currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 2
        e.Graphics.DrawString(OMeasurement.Text, _
            _bodyFont, _defaultBrush, bodyRect.Left + 50, _
            currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 4
        e.Graphics.DrawString(rootdia.Text, _
            _bodyFont, _defaultBrush, bodyRect.Left + 50, _
            currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 2
        e.Graphics.DrawString(numberofteeth.Text, _
            _bodyFont, _defaultBrush, bodyRect.Left + 25, _
            currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)
        currentLine += 2
        e.Graphics.DrawString(Rpitch.Text, _
            _bodyFont, _defaultBrush, bodyRect.Left + 25, _
            currentY)

        currentY = getCurrentY(currentLine, bodyRect.Top, lineHeight)

        ' centers the page number in the footer rectangle. the text is centered
        ' across the width, usually vertically centered would result in a 
        ' rectangle having a small HEIGHT only.
        centerText(e.Graphics, "Page " & _currentPage.ToString, _bodyFont, _
                   _defaultBrush, footerRect)

    End Sub

    '######## KeyPress Event Ensures that only Numeric Data and a ( . ) can be entered into the text field ########

    Private Sub txtbacklash_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtbacklash.KeyPress
        'Trap any keypress that's not a number. Also Numeric Keypad is trapped here as well.
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' The three KeyPress handlers are identical. A change to the allowed keys must be made in
        ' all of them.
        Try
            Select Case KeyAscii
                Case 8, 13, 48 To 57, 46
                    'OK. digits, Enter, BS, and the decimal point.
                Case Else
                    KeyAscii = 0 'Kill illegal keystrokes.
            End Select

            ' Chr(0) together with Handled discards the keystroke. Allowed keys pass through
            ' unchanged.
            e.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then
                e.Handled = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & System.Environment.NewLine & ex.StackTrace, _
                            "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub teeth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles teeth.KeyPress
        'Trap any keypress that's not a number. Also Numeric Keypad is trapped here as well.
        Dim KeyAscii As Short = Asc(e.KeyChar)
        Try
            Select Case KeyAscii
                Case 8, 13, 48 To 57, 46
                    'OK. digits, Enter, BS, and the decimal point.
                Case Else
                    KeyAscii = 0 'Kill illegal keystrokes.
            End Select

            e.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then
                e.Handled = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & System.Environment.NewLine & ex.StackTrace, _
                            "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub PDiameter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PDiameter.KeyPress
        'Trap any keypress that's not a number. Also Numeric Keypad is trapped here as well.
        Dim KeyAscii As Short = Asc(e.KeyChar)
        Try
            Select Case KeyAscii
                Case 8, 13, 48 To 57, 46
                    'OK. digits, Enter, BS, and the decimal point.
                Case Else
                    KeyAscii = 0 'Kill illegal keystrokes.
            End Select

            e.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then
                e.Handled = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & System.Environment.NewLine & ex.StackTrace, _
                            "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, _
                            MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
