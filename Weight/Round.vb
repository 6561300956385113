Option Strict Off
Option Explicit On
Public Class Round

#Region " Code for Printing "
    ' *** NOTE: the following fields are also required
    ' *** for the print routine to work correctly.

    Public _currentPage As Integer = 0
    Public _headerFont As Font
    Public _bodyFont As Font
    Public _defaultBrush As Brush = Brushes.Black
    Public _defaultPen As Pen = New Pen(Brushes.Black, 0.25)

#End Region

    Private Sub Round_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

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
        ' Index 12 is "Steel Carbon", the default material. The order of the items above must stay
        ' in step with the Select Case in btnCalculate_Click.
        Materials.SelectedIndex = 12

    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        Dim RoundDiameter, RoundLength, RoundWeight As Double

        ' In Visual Basic a string compared with Nothing counts as equal when it is empty, so a
        ' blank field stops the calculation here.
        If Diameter.Text = Nothing Or Length.Text = Nothing Then

            MessageBox.Show(" Please fill all fields with a numeric value")
            Exit Sub

        End If

        Dim MaterialWeight As Double

        ' Each Case index matches the position of its material in the list filled at load. No Case
        ' covers -1, so with nothing selected MaterialWeight stays 0.
        Select Case Materials.SelectedIndex

            Case 0 : MaterialWeight = 0.09749999 : Case 1 : MaterialWeight = 0.3048
            Case 2 : MaterialWeight = 0.3171 : Case 3 : MaterialWeight = 0.321
            Case 4 : MaterialWeight = 0.09375 : Case 5 : MaterialWeight = 0.6969
            Case 6 : MaterialWeight = 0.25992 : Case 7 : MaterialWeight = 0.4096
            Case 8 : MaterialWeight = 0.0628 : Case 9 : MaterialWeight = 0.041876
            Case 10 : MaterialWeight = 0.378 : Case 11 : MaterialWeight = 0.29
            Case 12 : MaterialWeight = 0.284 : Case 13 : MaterialWeight = 0.1621
            Case 14 : MaterialWeight = 0.257

        End Select

        Label4.Text = ""

        ' Val always reads a period as the decimal point, whatever the culture, and stops at the
        ' first character it cannot read. So "1.5.2" gives 1.5 and "." gives 0.
        RoundDiameter = Val(Diameter.Text)
        RoundLength = Val(Length.Text)

        RoundWeight = PBmodule.RoundWieght(MaterialWeight, RoundDiameter, RoundLength)

        ' The # placeholders drop a leading zero. For example, 1234.5 shows as "1,234.50" and 0.5
        ' shows as ".50".
        Label4.Text = RoundWeight.ToString("##,###.00") & "  US pounds"

    End Sub

    Private Sub Diameter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Diameter.KeyPress

        Dim KeyAscii As Short = Asc(e.KeyChar)

        Try
            Select Case KeyAscii
                ' Only the digits 0 to 9, Backspace, Enter and the period get through. Any other
                ' key is turned into character 0 and marked handled, so it never reaches the box.
                Case 48 To 57, 8, 13, 46
                Case Else
                    KeyAscii = 0
            End Select
            e.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then
                e.Handled = True
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message & Environment.NewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    Private Sub Length_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Length.KeyPress

        Dim KeyAscii As Short = Asc(e.KeyChar)

        Try
            Select Case KeyAscii
                Case 48 To 57, 8, 13, 46
                Case Else
                    KeyAscii = 0
            End Select
            e.KeyChar = Chr(KeyAscii)
            If KeyAscii = 0 Then
                e.Handled = True
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message & Environment.NewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' PrintPage never sets HasMorePages, so each job prints one page, and the footer always
        ' reads "Page 1".
        _currentPage = 1
        ' GraphicsUnit.World makes the size follow the page units set in PrintPage, which are
        ' hundredths of an inch. So 24 here is about a quarter inch.
        _headerFont = New Font("Arial", 24, FontStyle.Underline, GraphicsUnit.World)
        _bodyFont = New Font("Arial", 12, GraphicsUnit.World)

    End Sub

    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' These fonts exist only between BeginPrint and EndPrint, and PrintPage relies on them
        ' being created first.
        _headerFont.Dispose()
        _bodyFont.Dispose()
    End Sub

#Region " Printing Sample Page "

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim _header As String = "LS Gear Calculator - Weight Calculator for Round"

        Dim _leftMargin As Single = 0.0F
        Dim _topMargin As Single = 0.0F
        Dim _rightMargin As Single = 0.0F
        Dim _bottomMargin As Single = 0.0F
        Dim _mainBodyBounds As RectangleF
        Dim _maxTextWidth As Single = 0.0F
        Dim _headerFontHeight As Single
        Dim _maxBodyHeight As Single = 0.0F
        Dim _hdc As IntPtr
        Dim _bodyFontHieght As Single
        Dim _marginInfo As MarginInfo
        Dim _pageHeader As RectangleF
        Dim _pageFooter As RectangleF

        '' We want the font height in 1/100 of an inch which is the
        '' units that we are working in.
        '' The printer dc gives us the height in pixels
        '' So we use GetDeviceCaps to convert the pixels to 1/100" (not 1/1440 as listed in the MS Help file)
        _hdc = e.Graphics.GetHdc ' The graphic object returns it's dc
        Try
            _marginInfo = New MarginInfo(_hdc.ToInt32)
        Finally
            ' The dc has to be released before the Graphics object is used again. The Finally
            ' makes sure it is released even if reading it fails.
            e.Graphics.ReleaseHdc(_hdc) ' release the dc
        End Try

        '' Since we are using the measurement in 1/100 inch then we need
        '' to set the Graphics Page Unit property to inches and the scale
        '' to .01. This causes all of our drawing to be in 1/100 inch.
        e.Graphics.PageUnit = GraphicsUnit.Inch
        e.Graphics.PageScale = 0.01
        e.Graphics.TranslateTransform(-_marginInfo.Left, -_marginInfo.Top)

        ' MarginBounds is measured in hundredths of an inch from the paper edge, which matches the
        ' page unit set above.
        _leftMargin = e.MarginBounds.Left
        _rightMargin = e.MarginBounds.Right
        _topMargin = e.MarginBounds.Top
        _bottomMargin = e.MarginBounds.Bottom

        _maxBodyHeight = _bottomMargin - _topMargin
        _maxTextWidth = _rightMargin - _leftMargin

        '' Set the header height, body font size and the page areas.
        ' The fonts are in World units, so GetHeight() is their height in page units as well; Mono's
        ' GetHeight(e.Graphics) leaves out the page scale.
        _headerFontHeight = _headerFont.GetHeight()
        _bodyFontHieght = _bodyFont.GetHeight()

        _pageHeader = New RectangleF(_leftMargin, _topMargin, _maxTextWidth, _headerFontHeight)
        ' The body gets whatever height is left after the header and one body line. The footer
        ' sits below it and is two body lines tall.
        _mainBodyBounds = New RectangleF(_leftMargin, _pageHeader.Bottom, _maxTextWidth, _maxBodyHeight - _pageHeader.Height - _bodyFontHieght)
        _pageFooter = New RectangleF(_leftMargin, _mainBodyBounds.Bottom, _maxTextWidth, _bodyFontHieght * 2)

        'Write the Page Header , need to change for each printing.  
        centerText(e.Graphics, _header, _headerFont, _defaultBrush, _pageHeader)

        Dim _lineHeight As Single = _bodyFontHieght
        Dim _linesPerPage As Integer = CInt(_mainBodyBounds.Height / _lineHeight) - 1
        Dim line As Integer = 2
        Dim y As Single = 0

        ' get the current y position. parameters are (curLine#, topMargin, fontHeight)
        y = getCurrentY(line, _mainBodyBounds.Top, _lineHeight)
        line = line + 4

        e.Graphics.DrawString("Today's date is : " & DateTime.Today.ToString("MMM d yyyy"), _bodyFont, _defaultBrush, _mainBodyBounds.Left, y)
        y = getCurrentY(line, _mainBodyBounds.Top, _lineHeight)
        line = line + 2
        e.Graphics.DrawString("The outside diameter entered into the form was  " & Diameter.Text, _bodyFont, _defaultBrush, _mainBodyBounds.Left + 25, y)
        y = getCurrentY(line, _mainBodyBounds.Top, _lineHeight)
        line = line + 2
        e.Graphics.DrawString("The length entered into the form was  " & Length.Text, _bodyFont, _defaultBrush, _mainBodyBounds.Left + 25, y)
        y = getCurrentY(line, _mainBodyBounds.Top, _lineHeight)
        line = line + 2

        e.Graphics.DrawString("The material selected was  " + Materials.SelectedItem, _bodyFont, _defaultBrush, _mainBodyBounds.Left + 25, y)
        y = getCurrentY(line, _mainBodyBounds.Top, _lineHeight)
        line = line + 2
        ' This prints the last result shown on screen. It is not worked out again from the current
        ' field values.
        e.Graphics.DrawString("This form provided the following answer:  " & Label4.Text, _bodyFont, _defaultBrush, _mainBodyBounds.Left + 25, y)
        y = getCurrentY(line, _mainBodyBounds.Top, _lineHeight)
        line = line + 4

        '' Print the footer
        centerText(e.Graphics, "Page " & _currentPage.ToString, _bodyFont, _defaultBrush, _pageFooter)

    End Sub

#End Region

    ' ****************************
    ' You need to add these procedures to get everything working 
    ' correctly
    Private Sub centerText(ByVal g As Graphics, ByVal t As String, _
        ByVal f As Font, ByVal b As Brush, ByVal rect As RectangleF)

        Dim _sf As StringFormat = New StringFormat()
        _sf.Alignment = StringAlignment.Center
        _sf.LineAlignment = StringAlignment.Center
        ' Centred on the rectangle's middle point: Mono draws nothing into a layout rectangle once
        ' the page unit is inches.
        g.DrawString(t, f, b, New PointF(rect.X + rect.Width / 2, rect.Y + rect.Height / 2), _sf)
        _sf.Dispose()

    End Sub

    Private Function getCurrentY(ByVal currentLine As Integer, ByVal topMargin _
        As Single, ByVal fontHeight As Single) As Single

        Return topMargin + (currentLine * fontHeight)

    End Function

    Private Sub dumpRectF(ByVal rect As RectangleF)
    End Sub

    Private Sub drawRect(ByVal g As Graphics, ByVal p As Pen, ByVal left As Single, _
        ByVal top As Single, ByVal width As Single, ByVal height As Single)

        g.DrawRectangle(_defaultPen, CInt(left), CInt(top), CInt(width), CInt(height))

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Try

            ' These locals are new instances and take the place of the designer fields with the
            ' same names inside this method.
            Dim PrintPreviewDialog1 As New PrintPreviewDialog
            Dim PageSetupDialog1 As New PageSetupDialog
            PageSetupDialog1.Document = PrintDocument1
            Dim ddialog As DialogResult
            ddialog = PageSetupDialog1.ShowDialog
            PageSetupDialog1.Dispose()

            If ddialog = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            ' Mono's preview and print dialog leave their own controller on the document: start afresh.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController

            Dim l As Long
            ' DialogResult.Yes and No have the same numeric values as MsgBoxResult.Yes and No,
            ' which is why the Case tests below match.
            l = CInt(MessageBox.Show("Do you what to Preview the document? ", "Information", MessageBoxButtons.YesNo))

            Select Case l

                Case MsgBoxResult.Yes

                    'preview
                    PrintPreviewDialog1.Document = PrintDocument1
                    ' A zoom of 1.0 shows the page at 100 percent.
                    PrintPreviewDialog1.PrintPreviewControl.Zoom = 1.0
                    PrintPreviewDialog1.WindowState = FormWindowState.Normal
                    PrintPreviewDialog1.ShowInTaskbar = True
                    PrintPreviewDialog1.ShowDialog()
                    PrintPreviewDialog1.Dispose()

                Case MsgBoxResult.No

                    PrintDialog1.Document = PrintDocument1
                    If PrintDialog1.ShowDialog = DialogResult.OK Then
                        PrintDocument1.Print()
                    End If

            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message & Environment.NewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

 
End Class
