''' <summary>
''' Computes a cone's weight from a base diameter, a height and a chosen material, and prints a
''' one-page report of the inputs and the result. Load fills the material list, and the calculate
''' button turns the selected index into a constant, parses both text boxes, calls ConeWieght and
''' writes the result to Label24. The two KeyPress handlers limit typing to digits, a period,
''' backspace and enter. The print button runs page setup, then either a preview or the print
''' dialog, and both go through the PrintDocument1 handlers. Those handlers share the public fields:
''' BeginPrint creates the fonts, PrintPage draws from the text boxes, the combo box and Label24,
''' and EndPrint disposes the fonts.
''' </summary>
Public Class Cone

    ''' <summary>
    ''' Items are added in a fixed order because btnCone_Click maps each position to its constant by
    ''' index, so inserting, removing or reordering an entry needs the matching Case there to move
    ''' too; the default, index 12, is "Steel Carbon".
    ''' </summary>
    Private Sub Cone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load combo box with material types  
        cboCone.Items.Add("Aluminum")
        cboCone.Items.Add("Brass")
        cboCone.Items.Add("Bronze")
        cboCone.Items.Add("Copper")
        cboCone.Items.Add("Glass")
        cboCone.Items.Add("Gold")
        cboCone.Items.Add("Iron")
        cboCone.Items.Add("Lead")
        cboCone.Items.Add("Magnesium")
        cboCone.Items.Add("Nylon")
        cboCone.Items.Add("Silver")
        cboCone.Items.Add("Stainless Steel")
        cboCone.Items.Add("Steel Carbon")
        cboCone.Items.Add("Titanium")
        cboCone.Items.Add("Zinc")
        'set default value
        cboCone.SelectedIndex = 12
    End Sub

    ''' <summary>
    ''' In Visual Basic, comparing Text to Nothing is true for an empty string, so a blank box stops
    ''' here with a message; Or evaluates both sides, which is harmless for these reads.
    ''' </summary>
    Private Sub btnCone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCone.Click
        Dim Answer As Double
        Dim diameter As Double
        Dim height As Double
        Dim VolumeWeightConstant As Double

        'is all information entered
        If txtConeDiameter.Text = Nothing Or txtConeHieght.Text = Nothing Then
            'information not entered
            MessageBox.Show("All fields MUST be filled with a numeric value")
            Exit Sub
        End If

        'Assign weight constant based on selected material 
        Select Case cboCone.SelectedIndex
            ' Cases 0 to 14 follow the order of the combo items; with no selection (SelectedIndex
            ' -1) no Case matches and the constant stays 0.
            Case 0
                VolumeWeightConstant = 0.09749999

            Case 1
                VolumeWeightConstant = 0.3048
            Case 2
                VolumeWeightConstant = 0.3171
            Case 3
                VolumeWeightConstant = 0.321
            Case 4
                VolumeWeightConstant = 0.09375
            Case 5
                VolumeWeightConstant = 0.6969
            Case 6
                VolumeWeightConstant = 0.279
            Case 7
                VolumeWeightConstant = 0.4096
            Case 8
                VolumeWeightConstant = 0.0628
            Case 9
                VolumeWeightConstant = 0.041876
            Case 10
                VolumeWeightConstant = 0.378
            Case 11
                VolumeWeightConstant = 0.29
            Case 12
                VolumeWeightConstant = 0.284
            Case 13
                VolumeWeightConstant = 0.1621
            Case 14
                VolumeWeightConstant = 0.257
        End Select

        ' assign string values to numeric values
        diameter = Val(txtConeDiameter.Text)
        ' Val reads only the leading numeric part and returns 0 for text without one, so "2.5"
        ' gives 2.5, "3.1.4" gives 3.1 and "." gives 0.
        height = Val(txtConeHieght.Text)

        ' A zero dimension skips the call and leaves Answer at its default 0, yet the label is
        ' still rewritten below.
        If diameter = 0 Or height = 0 Then
            'do nothing
        Else
            Label24.Text = ""
            'Call cone weight procedure
            Answer = ConeWieght(diameter, height, VolumeWeightConstant)
        End If

        ' The custom format groups thousands and keeps three decimals, so 1234.5 shows as
        ' "1,234.500"; since every digit before the point is optional, a 0 result shows as ".000".
        Label24.Text = Answer.ToString("##,###.000") & "  US pounds"
    End Sub

    ''' <summary>
    ''' Codes 8 (backspace), 13 (enter), 46 (period) and 48 to 57 (digits 0 to 9) pass unchanged;
    ''' any other key becomes character 0 and is marked Handled so the box does not insert it.
    ''' txtConeHieght_KeyPress repeats this logic, so a change to the allowed set belongs in both.
    ''' </summary>
    Private Sub txtConeDiameter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConeDiameter.KeyPress
        Dim inputValue As Short = Asc(e.KeyChar)

        Try
            Select Case inputValue
                'only allow digits, decimal point, backspace and enter keys to be pressed
                Case 8, 13, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 46
                Case Else
                    inputValue = CShort(0)
            End Select

            e.KeyChar = Chr(inputValue)

            If (inputValue = CShort(0)) Then
                e.Handled = True
            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message & Environment.NewLine & ex.StackTrace, "JalbeVo",
                                       MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Same filter as txtConeDiameter_KeyPress, applied to the height box.
    ''' </summary>
    Private Sub txtConeHieght_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConeHieght.KeyPress
        Dim inputValue As Short = Asc(e.KeyChar)

        Try
            Select Case inputValue
                'only allow digits, decimal point, backspace and enter keys to be pressed
                Case 8, 13, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 46
                Case Else
                    inputValue = CShort(0)
            End Select

            e.KeyChar = Chr(inputValue)

            If (inputValue = CShort(0)) Then
                e.Handled = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & Environment.NewLine & ex.StackTrace, "JalbeVo",
                                       MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Print state shared by the PrintDocument1 handlers: BeginPrint resets the page number and
    ''' creates the fonts, PrintPage reads them, and EndPrint disposes the fonts.
    ''' </summary>
    Public _currentPage As Integer = 0
    Public _headerFont, _bodyFont As Font
    ''' <summary>
    ''' Brushes.Black is a shared system brush, so it is not disposed along with the fonts.
    ''' </summary>
    Public _defaultBrush As Brush = Brushes.Black
    Public _defaultPen As Pen = New Pen(Brushes.Black, 0.25)

    ''' <summary>
    ''' Runs once per print or preview job before any PrintPage, so the fonts PrintPage reads exist.
    ''' In World units under PrintPage's scale, size 24 is 24 hundredths of an inch per em.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        _currentPage = 1

        'define fonts
        _headerFont = New Font("Arial", 24, FontStyle.Underline, GraphicsUnit.World)
        _bodyFont = New Font("Arial", 12, GraphicsUnit.World)
    End Sub

    ''' <summary>
    ''' Pairs with BeginPrint: each job builds and releases its own fonts.
    ''' </summary>
    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' dispose of the fonts we created
        _headerFont.Dispose()
        _bodyFont.Dispose()

    End Sub

    ''' <summary>
    ''' PrintPage never sets HasMorePages, so the job ends after this single page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim bodyText As String = "LS Gear Calculator - Weight Calculator for Cone"

        Dim _leftMargin As Single = 0
        Dim _rightMargin As Single = 0
        Dim _topMargin As Single = 0
        Dim _bottomMargin As Single = 0
        Dim _pageHeight As Single = 0
        Dim _pageWidth As Single = 0
        Dim _bodyFontHeight As Single
        Dim _headerFontHeight As Single
        Dim _headerRect As RectangleF
        Dim _bodyRect As RectangleF
        Dim _footerRect As RectangleF
        Dim _currentY As Single
        Dim _lastY As Single

        Dim currentLine As Integer
        Dim linesPerPage As Integer

        Dim cText As String

        ' The device context must be released before any other drawing on e.Graphics, so the
        ' Finally returns it even if constructing MarginInfo throws.
        Dim hdc As IntPtr = e.Graphics.GetHdc

        Dim m As MarginInfo
        Try
            m = New MarginInfo(hdc.ToInt32)
        Finally
            e.Graphics.ReleaseHdc(hdc)
        End Try

        ' One page unit becomes a hundredth of an inch, the unit MarginBounds is given in, so
        ' margin values and drawing coordinates share one scale.
        e.Graphics.PageUnit = GraphicsUnit.Inch
        e.Graphics.PageScale = 0.01F

        ' The origin is shifted by m's Left and Top to the paper's corner, where e.MarginBounds is
        ' measured from, so the margins below are used as they are.
        e.Graphics.TranslateTransform(-m.Left, -m.Top)

        _leftMargin = e.MarginBounds.Left
        _rightMargin = e.MarginBounds.Right
        _topMargin = e.MarginBounds.Top
        _bottomMargin = e.MarginBounds.Bottom

        ' For example, 8.5 by 11 inch paper with 1-inch margins gives Left 100, Top 100, Right 750
        ' and Bottom 1000, so _pageWidth is 650 and _pageHeight 900.
        _pageHeight = _bottomMargin - _topMargin
        _pageWidth = _rightMargin - _leftMargin

        ' The fonts are in World units, so GetHeight() is their height in page units as well; Mono's
        ' GetHeight(e.Graphics) leaves out the page scale.
        _headerFontHeight = _headerFont.GetHeight()
        _bodyFontHeight = _bodyFont.GetHeight()

        ' The body fills what the header leaves, minus one body line, and ends at _bottomMargin -
        ' _bodyFontHeight; the footer starts there and is two body lines tall, so it reaches one
        ' body line past the bottom margin.
        _headerRect = New RectangleF(_leftMargin, _topMargin, _pageWidth, _headerFontHeight)
        _bodyRect = New RectangleF(_leftMargin, _headerRect.Bottom, _pageWidth, _pageHeight - _headerRect.Height - _bodyFontHeight)
        _footerRect = New RectangleF(_leftMargin, _bodyRect.Bottom, _pageWidth, _bodyFontHeight * 2)

        cText = ""

        '*  Write header
        centerText(e.Graphics, bodyText, _headerFont, _defaultBrush, _headerRect)

        ' determine how many lines of text will fit in the body
        _lastY = _bodyFontHeight
        ' _lastY here is the body line height, used as the step for getCurrentY; linesPerPage is
        ' the rounded count of body lines that fit, less one.
        linesPerPage = CInt(_bodyRect.Height / _lastY) - 1

        currentLine = 2
        _currentY = 0

        _currentY = getCurrentY(currentLine, _bodyRect.Top, _lastY)

        currentLine = currentLine + 4
        e.Graphics.DrawString((("Today's date is : ") & (DateTime.Today.ToString("MMM d yyyy"))), _bodyFont, _defaultBrush, _bodyRect.Left, _currentY)

        _currentY = getCurrentY(currentLine, _bodyRect.Top, _lastY)
        currentLine = currentLine + 2
        e.Graphics.DrawString("The Base diameter entered into the form was  " & txtConeDiameter.Text, _bodyFont, _defaultBrush, _bodyRect.Left + 25, _currentY)

        _currentY = getCurrentY(currentLine, _bodyRect.Top, _lastY)
        currentLine = currentLine + 2
        e.Graphics.DrawString("The hieght entered into the form was  " & txtConeHieght.Text, _bodyFont, _defaultBrush, _bodyRect.Left + 25, _currentY)

        _currentY = getCurrentY(currentLine, _bodyRect.Top, _lastY)
        currentLine = currentLine + 2
        e.Graphics.DrawString("The material selected was  " + Me.cboCone.SelectedItem, _bodyFont, _defaultBrush, _bodyRect.Left + 25, _currentY)

        _currentY = getCurrentY(currentLine, _bodyRect.Top, _lastY)
        currentLine = currentLine + 2
        ' Label24 is printed as it stands, so the report shows whatever the last calculation
        ' wrote, or the label's initial text if none ran.
        e.Graphics.DrawString("This form provided the following answer:  " & Label24.Text, _bodyFont, _defaultBrush, _bodyRect.Left + 25, _currentY)

        _currentY = getCurrentY(currentLine, _bodyRect.Top, _lastY)
        currentLine = currentLine + 4

        ' _currentPage is still 1 from BeginPrint, so the footer reads "Page 1".
        centerText(e.Graphics, "Page " & _currentPage.ToString, _bodyFont, _defaultBrush, _footerRect)

    End Sub

#Region "Text Function"
    Private Sub centerText(ByVal g As Graphics, ByVal t As String, ByVal f As Font, ByVal b As Brush, ByVal rect As RectangleF)
        ' With both alignments at Center, the point passed to DrawString becomes the middle of the
        ' drawn text both horizontally and vertically.
        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Center
        sf.LineAlignment = StringAlignment.Center
        ' Centred on the rectangle's middle point: Mono draws nothing into a layout rectangle once
        ' the page unit is inches.
        g.DrawString(t, f, b, New PointF(rect.X + rect.Width / 2, rect.Y + rect.Height / 2), sf)
        sf.Dispose()
    End Sub

    Private Function getCurrentY(ByVal currentLine As Integer, ByVal topMargin As Single, ByVal fontHeight As Single) As Single
        getCurrentY = topMargin + (CSng(currentLine) * fontHeight) ' First line of text
    End Function
#End Region

#Region "Drawing Function"
    Private Sub dumpRectF(ByVal rect As RectangleF)


    End Sub

    Private Sub drawRect(ByVal g As Graphics, ByVal p As Pen, ByVal left As Single, ByVal top As Single, ByVal width As Single, ByVal height As Single)
        ' CInt rounds each value to the nearest whole unit, a hundredth of an inch under
        ' PrintPage's scale, with halves going to the even number.
        g.DrawRectangle(_defaultPen, CInt(left), CInt(top), CInt(width), CInt(height))
    End Sub

#End Region

    ''' <summary>
    ''' Page setup runs first because it edits PrintDocument1's page settings, whose MarginBounds
    ''' PrintPage reads; cancelling it ends without printing. Any exception in the dialogs or in
    ''' printing is shown in a message box.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try

            Dim ppdForm As New PrintPreviewDialog
            Dim printpage As New PageSetupDialog
            Dim i As DialogResult
            printpage.Document = PrintDocument1
            i = printpage.ShowDialog
            printpage.Dispose()
            If i = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            ' Mono's preview and print dialog leave their own controller on the document: start afresh.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController

            Dim result As Long
            result = MessageBox.Show("Do you what to Preview the document? ", "Information", MessageBoxButtons.YesNo)
            ' result holds a DialogResult; DialogResult.Yes and No share the values 6 and 7 with
            ' MsgBoxResult.Yes and No, so the Case tests match.
            Select Case result
                Case MsgBoxResult.Yes
                    ' The preview raises PrintDocument1's BeginPrint, PrintPage and EndPrint
                    ' events, so the same drawing code serves both paths.
                    ppdForm.Document = PrintDocument1
                    ppdForm.PrintPreviewControl.Zoom = 1
                    ppdForm.WindowState = FormWindowState.Normal
                    ppdForm.ShowInTaskbar = True
                    ppdForm.ShowDialog()
                    ppdForm.Dispose()
                Case MsgBoxResult.No
                    PrintDialog1.Document = PrintDocument1
                    ' Printing starts only when the print dialog returns OK.
                    If PrintDialog1.ShowDialog = DialogResult.OK Then
                        PrintDocument1.Print()
                    End If
            End Select
        Catch ex As Exception

            MessageBox.Show(ex.Message & Environment.NewLine & ex.StackTrace, "JalbeVo",
                            MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
