' Calculates the weight of a sphere from an outside diameter typed into txtODsphere and a material
' chosen in cboSphere, and prints or previews a one-page summary of the result. Load fills the
' combo box, and the calculate click maps the selected index to a density constant, passes it with
' the diameter to SphereWieght, and shows the result in Label15. Printing runs through
' PrintDocument1: BeginPrint creates the fonts held in the shared fields, PrintPage reads them
' along with the form's current text, and EndPrint disposes them, so PrintPage depends on running
' between those two events.
Option Strict Off
Option Explicit On
Public Class Sphere
    ''' <summary>
    ''' Shared by the print handlers: BeginPrint sets the page number and fonts, PrintPage draws
    ''' with all five fields, and EndPrint disposes the fonts.
    ''' </summary>
    Public _currentPage As Integer = 0
    Public _headerFont As Font
    Public _bodyFont As Font
    Public _defaultBrush As Brush = Brushes.Black
    Public _defaultPen As Pen = New Pen(Brushes.Black, 0.25F)

    Private Sub Sphere_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Item order matters: btnCalcSphere_Click picks the density by index, so the item added at
        ' position N here must match Case N there.
        Call cboSphere.Items.Add("Aluminum")
        Call cboSphere.Items.Add("Brass")
        Call cboSphere.Items.Add("Bronze")
        Call cboSphere.Items.Add("Copper")
        Call cboSphere.Items.Add("Glass")
        Call cboSphere.Items.Add("Gold")
        Call cboSphere.Items.Add("Iron")
        Call cboSphere.Items.Add("Lead")
        Call cboSphere.Items.Add("Magnesium")
        Call cboSphere.Items.Add("Nylon")
        Call cboSphere.Items.Add("Silver")
        Call cboSphere.Items.Add("Stainless Steel")
        Call cboSphere.Items.Add("Steel Carbon")
        Call cboSphere.Items.Add("Titanium")
        Call cboSphere.Items.Add("Zinc")
        ' Index 12 is "Steel Carbon", which becomes the default and maps to 0.284 in the
        ' calculation.
        cboSphere.SelectedIndex = 12
    End Sub


    Private Sub btnCalcSphere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcSphere.Click
        'this is a wieght calculator for spheres
        Dim Sphere_Weight As Double
        Dim OutsideD As Double
        Dim Sp_Weightdensity As Double
        ' In VB, comparing a String to Nothing is also true for an empty string, so a blank box
        ' stops here with the message.
        If txtODsphere.Text = Nothing Then
            MessageBox.Show("All fields MUST be filled with a numeric value")
            Exit Sub
        Else
            ' Each Case index selects the constant for the item added at the same position in
            ' Sphere_Load.
            Select Case cboSphere.SelectedIndex
                Case 0
                    Sp_Weightdensity = 0.09749999
                Case 1
                    Sp_Weightdensity = 0.3048
                Case 2
                    Sp_Weightdensity = 0.3171
                Case 3
                    Sp_Weightdensity = 0.321
                Case 4
                    Sp_Weightdensity = 0.09375
                Case 5
                    Sp_Weightdensity = 0.6969
                Case 6
                    Sp_Weightdensity = 0.279
                Case 7
                    Sp_Weightdensity = 0.4096
                Case 8
                    Sp_Weightdensity = 0.0628
                Case 9
                    Sp_Weightdensity = 0.041876
                Case 10
                    Sp_Weightdensity = 0.378
                Case 11
                    Sp_Weightdensity = 0.29

                Case 12
                    Sp_Weightdensity = 0.284

                Case 13
                    Sp_Weightdensity = 0.1621

                Case 14
                    Sp_Weightdensity = 0.257

            End Select
            ' Val reads only the leading numeric part, so "2.5x" gives 2.5 and "abc" gives 0.
            OutsideD = Val(txtODsphere.Text)
            ' For a Double, Nothing is 0. A zero diameter skips the calculation, Sphere_Weight
            ' keeps its default 0, and the label shows ".000  US pounds" because the format has no
            ' required integer digit.
            If OutsideD = Nothing Then
            Else
                Label15.Text = ""
                Sphere_Weight = SphereWieght(OutsideD, Sp_Weightdensity)
            End If
        End If
        ' Format example: 1234.5 becomes "1,234.500".
        Label15.Text = Sphere_Weight.ToString("##,###.000") & "  " & "US pounds"
    End Sub

    Private Sub txtODsphere_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtODsphere.KeyPress
        ' Codes let through are 8 (backspace), 13 (Enter), 46 (period) and 48 to 57 (digits). Any
        ' other key is set to 0 and marked handled, so the text box ignores it.
        Dim idx As Short = Asc(e.KeyChar)
        Try
            Select Case idx
                Case 8, 13, 48 To 57, 46
                Case Else
                    idx = 0
            End Select

            'if key chars are not in the array above an error will be generated when the chr function is called. As it cannot accept these values to turn back into chars
            e.KeyChar = Chr(idx)
            If idx = 0 Then
                e.Handled = True
            End If
        Catch Exp As Exception
            MessageBox.Show(Exp.Message & Environment.NewLine & Exp.StackTrace, "KM Calculator", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint

        'alledgedly the doc_start doc stuff
        _currentPage = 1
        ' Sizes are in World units, so once PrintPage sets the page to hundredths of an inch, the
        ' header em is 24 and the body em is 12 of those units.
        _headerFont = New Font("Arial", 24, FontStyle.Underline, GraphicsUnit.World)
        _bodyFont = New Font("Arial", 12, GraphicsUnit.World)

    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' Dispose the font.
        _headerFont.Dispose()
        ' The next print job recreates both fonts in BeginPrint, so nothing else may use them
        ' after this.
        _bodyFont.Dispose()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim text As String = "KM Gear Calculator - Weight Calculator for Sphere"
        Dim headerFontHeight As Single
        Dim lineHeight As Single
        Dim contentHeight As Single = 0
        Dim contentTop As Single = 0
        Dim contentWidth As Single = 0
        Dim contentLeft As Single = 0
        Dim contentRight As Single = 0
        Dim contentBottom As Single = 0
        Dim currentY As Single
        Dim currentLine As Integer
        Dim header As RectangleF
        Dim content As RectangleF
        Dim footer As RectangleF
        Dim pageMargins As MarginInfo
        Dim hdc As IntPtr

        ' Get the printer's margin information
        hdc = e.Graphics.GetHdc()
        Try
            ' MarginInfo is built from the printer's device context. The handle is released in
            ' Finally so the Graphics object can be drawn on again even if construction throws.
            pageMargins = New MarginInfo(hdc.ToInt32)
        Finally
            e.Graphics.ReleaseHdc(hdc)
        End Try

        ' Set up some translations to make the rest of the code clearer.
        e.Graphics.PageUnit = System.Drawing.GraphicsUnit.Inch
        ' Together with PageUnit, this makes one drawing unit a hundredth of an inch, the same
        ' unit as e.MarginBounds, so its values are used directly below.
        e.Graphics.PageScale = 0.01F  ' 100ths

        ' Translate the printer origin to that of the margins.
        e.Graphics.TranslateTransform(-pageMargins.Left, -pageMargins.Top)

        ' Calculate the margins plus the bottom of the content area.
        contentLeft = e.MarginBounds.Left
        contentRight = e.MarginBounds.Right
        contentTop = e.MarginBounds.Top
        contentBottom = e.MarginBounds.Bottom
        ' Example: a margin Top of 100 and Bottom of 1000 give a contentHeight of 900.
        contentHeight = contentBottom - contentTop
        contentWidth = contentRight - contentLeft

        ' Calculate sizes.
        ' The fonts are in World units, so GetHeight() is their height in page units as well; Mono's
        ' GetHeight(e.Graphics) leaves out the page scale.
        headerFontHeight = _headerFont.GetHeight()
        lineHeight = _bodyFont.GetHeight()

        ' Create rectangles for the three sections of the page that we want 
        ' to print.
        header = New RectangleF(contentLeft, _
           contentTop, contentWidth, headerFontHeight)
        ' The content area stops one body line above the margin bottom. The two-line footer starts
        ' there, so its middle lands exactly on contentBottom: content.Bottom is contentBottom -
        ' lineHeight and the footer bottom is contentBottom + lineHeight.
        content = New RectangleF(contentLeft, _
           header.Bottom, contentWidth, contentHeight - _
           header.Height - lineHeight)
        footer = New RectangleF(contentLeft, content.Bottom, contentWidth, _
            (lineHeight * 2))

        ' Center our text on the drawing area.
        centerText(e.Graphics, text, _headerFont, _defaultBrush, header)

        ' For simplicity sake, specify a few variables in advance.
        Dim LinesPerPage As Integer
        Dim textHeight As Single

        textHeight = lineHeight
        LinesPerPage = CInt(content.Height / textHeight) - 1
        currentLine = 2
        currentY = 0

        currentY = getCurrentY(currentLine, content.Top, textHeight)
        currentLine += 4

        e.Graphics.DrawString("Today's date is : " & System.DateTime.Today.ToString("MMM d yyyy"), _bodyFont, _defaultBrush, content.Left, currentY)

        currentY = getCurrentY(currentLine, content.Top, textHeight)
        currentLine += 2

        ' The detail lines are indented 25 hundredths of an inch more than the date line.
        e.Graphics.DrawString("The outside diameter entered into the form was  " & txtODsphere.Text, _bodyFont, _defaultBrush, content.Left + 25, currentY)

        currentY = getCurrentY(currentLine, content.Top, textHeight)
        currentLine += 2

        ' SelectedItem is an Object, and with Option Strict Off the + joins it late-bound as the
        ' item's string.
        e.Graphics.DrawString("The material selected was  " + cboSphere.SelectedItem, _bodyFont, _defaultBrush, content.Left + 25, currentY)

        currentY = getCurrentY(currentLine, content.Top, textHeight)
        currentLine += 2

        ' This prints whatever Label15 currently shows, so it reflects the last calculation rather
        ' than the current inputs.
        e.Graphics.DrawString("This form provided the following answer:  " & Label15.Text, _bodyFont, _defaultBrush, content.Left + 25, currentY)

        currentY = getCurrentY(currentLine, content.Top, textHeight)
        currentLine += 4
        ' _currentPage is set to 1 in BeginPrint and not changed here, and HasMorePages stays
        ' False, so each job is one page reading "Page 1".
        centerText(e.Graphics, "Page " & _currentPage.ToString(), _bodyFont, _defaultBrush, footer)


    End Sub

    Private Sub centerText(ByVal g As Graphics, ByVal t As String, ByVal f As Font, ByVal b As Brush, ByVal rect As RectangleF)
        Dim _sf As StringFormat

        ' Allocate and configure the string format to use.
        _sf = New StringFormat()
        ' Centering on both axes around a point puts the middle of the text on that point.
        _sf.Alignment = StringAlignment.Center
        _sf.LineAlignment = StringAlignment.Center

        ' Draw the text and the surrounding rectangle.
        ' Centred on the rectangle's middle point: Mono draws nothing into a layout rectangle once
        ' the page unit is inches.
        g.DrawString(t, f, b, New PointF(rect.X + rect.Width / 2, rect.Y + rect.Height / 2), _sf)
        ' A new format is made and disposed on each call, so nothing is kept between calls.
        _sf.Dispose()
    End Sub


    Private Function getCurrentY(ByVal currentLine As Integer, ByVal topMargin As Single, ByVal fontHeight As Single) As Single

        ' Calculate the Y coordinate to print the string.
        Return topMargin + currentLine * fontHeight

    End Function


    Private Sub dumpRectF(ByVal rect As RectangleF)
        ' for testing only
    End Sub

    Private Sub drawRect(ByVal g As Graphics, ByVal p As Pen, ByVal left As Single, ByVal top As Single, ByVal width As Single, ByVal height As Single)

        ' The outline uses the shared 0.25-wide _defaultPen, and CType to Integer rounds each
        ' value to the nearest whole unit, with halves going to the even number.
        g.DrawRectangle(_defaultPen, CType(left, Integer), CType(top, Integer), CType(width, Integer), CType(height, Integer))
    End Sub

    

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try

            Dim preview As New PrintPreviewDialog()
            Dim psd As PageSetupDialog

            psd = New PageSetupDialog()
            ' Binding the document lets the page setup dialog store the chosen paper and margins
            ' in PrintDocument1's settings, which PrintPage later reads through e.MarginBounds.
            psd.Document = PrintDocument1

            'get margin information first...
            Dim psDialogResult As DialogResult
            psDialogResult = psd.ShowDialog()
            psd.Dispose()
            ' Cancelling page setup abandons both preview and printing.
            If psDialogResult = DialogResult.Cancel Then
                Exit Sub
            End If
            ' Mono's preview and print dialog leave their own controller on the document: start afresh.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController


            Dim printDesicion As Long

            ' MessageBox.Show returns a DialogResult, and its Yes and No share the values 6 and 7
            ' with MsgBoxResult, so the Case comparisons below match.
            printDesicion = MessageBox.Show("Do you what to Preview the document? ", "Information", MessageBoxButtons.YesNo)

            Select Case printDesicion
                Case MsgBoxResult.Yes
                    preview.Document = PrintDocument1
                    ' A zoom of 1 shows the page at full size.
                    preview.PrintPreviewControl.Zoom = 1
                    preview.WindowState = FormWindowState.Normal
                    preview.ShowInTaskbar = True

                    preview.ShowDialog()
                    preview.Dispose()
                Case MsgBoxResult.No
                    PrintDialog1.Document = PrintDocument1
                    ' Printing happens only when the dialog returns OK, on the printer chosen
                    ' there.
                    If PrintDialog1.ShowDialog() = DialogResult.OK Then
                        PrintDocument1.Print()
                    End If
                Case Else
                    Exit Sub
            End Select

        Catch Exp As Exception
            ' Any exception from the dialogs or printing is reported with its stack trace instead
            ' of ending the program.
            MessageBox.Show(Exp.Message & Environment.NewLine & Exp.StackTrace, "KM Calculator", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    
End Class
