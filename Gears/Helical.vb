' A Windows Forms window for helical gear sizing. It offers fixed diametral pitch and pressure
' angle choices, reads five text boxes, passes the values to PBmodule.HelicalGear, and writes the
' values left in the output variables back into the form as text. Printing runs through one
' PrintDocument: the print button shows page setup and then either a preview or a direct print,
' BeginPrint creates the fonts, PrintPage lays out the page from the boxes' current text, and
' EndPrint disposes the fonts. The printout shows whatever the boxes hold at print time, so
' Calculate must run first for the results to match the inputs. Five identical key filters limit
' the numeric boxes to digits, a dot, backspace and Enter.
Option Strict On
Option Explicit On 

Imports System.Runtime.InteropServices.Marshal

Public Class Helical
    ''' <summary>
    ''' BeginPrint resets _currentPage to 1 and PrintPage reads it for the footer. The two fonts
    ''' exist only between BeginPrint and EndPrint, so PrintPage depends on BeginPrint having run in
    ''' the same print job.
    ''' </summary>
    Public _currentPage As Integer = 0
    Public _headerFont As Font
    Public _bodyFont As Font
    Public _defaultBrush As Brush = Brushes.Black
    ''' <summary>
    ''' A thin pen of 0.25 units, used only by drawRect.
    ''' </summary>
    Public _defaultPen As New Pen(Brushes.Black, 0.25F)

    ''' <summary>
    ''' Fills the two combo boxes as text. The item order fixes the index-to-value mapping in
    ''' cmdCalculate_Click, so adding or reordering items means changing both Select Case blocks
    ''' there.
    ''' </summary>
    Private Sub Helical_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Pitch.Items.Add("32")
        Pitch.Items.Add("20")
        Pitch.Items.Add("18")
        Pitch.Items.Add("16")
        Pitch.Items.Add("14")
        Pitch.Items.Add("12")
        Pitch.Items.Add("10")
        Pitch.Items.Add("9")
        Pitch.Items.Add("8")
        Pitch.Items.Add("7")
        Pitch.Items.Add("6")
        Pitch.Items.Add("5")
        Pitch.Items.Add("4")
        Pitch.Items.Add("3")

        PressureAngle.Items.Add("30")
        PressureAngle.Items.Add("25")
        PressureAngle.Items.Add("20")
        PressureAngle.Items.Add("17 1/2")
        PressureAngle.Items.Add("14 1/2")

        ' Index 2 is "20" and index 6 is "10", so a fresh form starts at a 20 degree pressure
        ' angle and a diametral pitch of 10.
        PressureAngle.SelectedIndex = 2
        Pitch.SelectedIndex = 6
    End Sub

    ''' <summary>
    ''' Checks the text boxes, maps the two combo selections to numbers, calls PBmodule.HelicalGear
    ''' only when every required input is nonzero, and then overwrites the output boxes and the wire
    ''' and backlash boxes with four-decimal text. The overwrite runs even when the call is skipped.
    ''' </summary>
    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click
        Dim backlash As Double
        Dim HelixAngle As Double
        Dim DiametralPitch As Double
        Dim PressureAngleDeg As Double
        Dim NumTeeth As Double
        Dim PitchDia As Double
        Dim WDiameter As Double
        Dim OutsideDia As Double
        Dim OverWireDia As Double
        Dim RealNumTeeth As Double
        Dim RootDia As Double
        Dim RealPitchDia As Double

        ' Empty boxes and text CDbl can't read, such as "1..2" (the key filters allow more than one
        ' dot), are caught here. The wire diameter box is checked only when it is not blank.
        If Not IsNumeric(teeth.Text) Or Not IsNumeric(HAngle.Text) Or Not IsNumeric(PDiameter.Text) Or Not IsNumeric(txtbacklash.Text) _
            Or (WDiameterText.Text <> Nothing And Not IsNumeric(WDiameterText.Text)) Then
            MessageBox.Show("ALL fields MUST have a numeric value!")
            Exit Sub
        End If

        ' Index 0 to 13 must match the order of the Pitch items in Helical_Load. If the combo has
        ' no selection (-1), DiametralPitch stays 0 and the guard below skips the calculation.
        Select Case Pitch.SelectedIndex
            Case 0
                DiametralPitch = 32
            Case 1
                DiametralPitch = 20
            Case 2
                DiametralPitch = 18
            Case 3
                DiametralPitch = 16
            Case 4
                DiametralPitch = 14
            Case 5
                DiametralPitch = 12
            Case 6
                DiametralPitch = 10
            Case 7
                DiametralPitch = 9
            Case 8
                DiametralPitch = 8
            Case 9
                DiametralPitch = 7
            Case 10
                DiametralPitch = 6
            Case 11
                DiametralPitch = 5
            Case 12
                DiametralPitch = 4
            Case 13
                DiametralPitch = 3
        End Select

        ' Mapping by index avoids parsing the "17 1/2" and "14 1/2" items, which are not numbers.
        ' With no selection, PressureAngleDeg stays 0, and the guard below then skips the
        ' calculation.
        Select Case PressureAngle.SelectedIndex
            Case 0
                PressureAngleDeg = 30
            Case 1
                PressureAngleDeg = 25
            Case 2
                PressureAngleDeg = 20
            Case 3
                PressureAngleDeg = 17.5
            Case 4
                PressureAngleDeg = 14.5
        End Select

        ' The check above lets only numbers reach CDbl.
        NumTeeth = CDbl(teeth.Text)
        HelixAngle = CDbl(HAngle.Text)
        PitchDia = CDbl(PDiameter.Text)
        backlash = CDbl(txtbacklash.Text)
        ' A blank wire box leaves WDiameter at 0, and that 0 is still passed to HelicalGear.
        If WDiameterText.Text <> Nothing Then WDiameter = CDbl(WDiameterText.Text)

        ' Backlash and wire diameter may be 0, but the other five inputs may not. For example,
        ' teeth 0 skips the call, so every output keeps its initial value of 0.
        If NumTeeth <> 0 AndAlso DiametralPitch <> 0 AndAlso PressureAngleDeg <> 0 AndAlso HelixAngle <> 0 AndAlso PitchDia <> 0 Then
            PBmodule.HelicalGear(NumTeeth, DiametralPitch, PressureAngleDeg, HelixAngle, PitchDia, backlash, OutsideDia, WDiameter, OverWireDia, RealPitchDia, RealNumTeeth, RootDia)
        End If

        ' The "#,###.0000" pattern suppresses leading zeros. 1234.5 becomes "1,234.5000", 0.25
        ' becomes ".2500", and 0 becomes ".0000".
        ODiameter.Text = OutsideDia.ToString("#,###.0000")
        ' The wire box is overwritten with the value WDiameter holds after the call. A blank box
        ' therefore comes back as ".0000" if the value stays 0, and IsNumeric accepts that text on
        ' the next click.
        WDiameterText.Text = WDiameter.ToString("#,###.0000")
        OMeasurement.Text = OverWireDia.ToString("#,###.0000")
        Rpitch.Text = RealPitchDia.ToString("#,###.0000")
        ' The tooth count is shown with CStr, not the four-decimal pattern, so the format of any
        ' fraction is left to the default conversion.
        numberofteeth.Text = CStr(RealNumTeeth)

        Me.rootdia.Text = RootDia.ToString("#,###.0000")
        ' The backlash is written back in the same four-decimal form, which is the text the
        ' printout later reads.
        txtbacklash.Text = backlash.ToString("#,###.0000")

    End Sub

    ''' <summary>
    ''' Page setup comes first, and cancelling it ends the method before any print. Any exception
    ''' from the dialogs or the printing is reported in a message box and not rethrown.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click

        Try
            Dim PrintPre As New PrintPreviewDialog
            Dim pageSetup As New PageSetupDialog
            pageSetup.Document = PrintDocument1
            Dim pgResult As DialogResult
            pgResult = pageSetup.ShowDialog()
            ' The page settings remain on PrintDocument1's DefaultPageSettings after the dialog is
            ' disposed, so the later print or preview uses them.
            pageSetup.Dispose()
            If pgResult = DialogResult.Cancel Then Return
            ' Mono's preview and print dialog leave their own controller on the document: start afresh.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
            ' MsgBoxResult.Yes and No have the same numeric values as DialogResult.Yes and No, so
            ' the integer from MessageBox.Show matches the cases below.
            Dim PreviewD As Long = CInt(MessageBox.Show("Do you what to Preview the document? ", "Information", MessageBoxButtons.YesNo))

            Select Case PreviewD
                Case MsgBoxResult.No
                    PrintDialog1.Document = PrintDocument1
                    If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
                        PrintDocument1.Print()
                    End If
                Case MsgBoxResult.Yes
                    PrintPre.Document = PrintDocument1
                    ' A zoom of 1.0 shows the page at full size.
                    PrintPre.PrintPreviewControl.Zoom = 1.0
                    PrintPre.WindowState = FormWindowState.Normal
                    PrintPre.ShowInTaskbar = True
                    PrintPre.ShowDialog()
                    PrintPre.Dispose()
                Case Else
                    ' do nothing...
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message & Environment.NewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    ''' <summary>
    ''' Runs at the start of every print or preview job, so each job gets fresh fonts and restarts
    ''' the page count at 1. With GraphicsUnit.World, the sizes 24 and 12 become 0.24 and 0.12 inch
    ''' once PrintPage sets the page scale.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' initialize the global variables.
        Me._currentPage = 1
        Me._headerFont = New Font("Arial", 24, FontStyle.Underline, System.Drawing.GraphicsUnit.World)
        Me._bodyFont = New Font("Arial", 12, System.Drawing.GraphicsUnit.World)
    End Sub
    ''' <summary>
    ''' Disposes the fonts created by BeginPrint. The next job creates new ones.
    ''' </summary>
    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' clean up these global resources.
        Me._headerFont.Dispose()
        Me._bodyFont.Dispose()
    End Sub

    ''' <summary>
    ''' Draws a header, a fixed list of input and result lines read from the form's boxes, and a
    ''' page footer. HasMorePages is never set, so every job prints exactly one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim headerString As String = "LS Gear Calculator - Helical Gears"
        Dim leftMargin As Single = 0
        Dim nTopMargin As Single = 0
        Dim nBottomMargin As Single
        Dim nUsableHeight As Single
        Dim nUsableWidth As Single
        Dim nRightMargin As Single = 0
        Dim nHeaderHeight As Single
        Dim nBodyLineHeight As Single
        Dim nLines As Integer
        Dim nSingleLineHeight As Single
        Dim nCurrentLine As Integer

        nBottomMargin = 0
        nUsableHeight = 0
        nUsableWidth = 0
        ' stores the device context pointer...
        Dim hDC As IntPtr

        ' used to calculate the left margin accurately.
        Dim mi As MarginInfo
        ' The handle must be released before any other drawing call on e.Graphics, because the
        ' Graphics object is locked while the handle is held. The Finally block guarantees the
        ' release even if MarginInfo throws.
        hDC = e.Graphics.GetHdc()
        Try
            mi = New MarginInfo(hDC.ToInt32())
        Finally
            e.Graphics.ReleaseHdc(hDC)
        End Try

        ' set positon and scale on the graphics object.
        e.Graphics.PageUnit = GraphicsUnit.Inch
        e.Graphics.PageScale = 0.01F
        ' translate the area on the top left corner for consideration.
        e.Graphics.TranslateTransform(-mi.Left, -mi.Top)

        ' calculate the left margin (hard margin + soft margin until 1st byte of writable area).
        leftMargin = e.MarginBounds.Left
        nRightMargin = e.MarginBounds.Right
        nTopMargin = e.MarginBounds.Top
        nBottomMargin = e.MarginBounds.Bottom
        ' actual printable area rectangle (inside the soft margin)...
        nUsableHeight = nBottomMargin - nTopMargin
        nUsableWidth = nRightMargin - leftMargin
        ' the header area...
        ' The fonts are in World units, so GetHeight() is their height in page units as well; Mono's
        ' GetHeight(e.Graphics) leaves out the page scale.
        nHeaderHeight = _headerFont.GetHeight()
        nSingleLineHeight = _bodyFont.GetHeight()

        ' rectangle for the header
        Dim rectHeader As New System.Drawing.RectangleF(leftMargin, nTopMargin, nUsableWidth, nHeaderHeight)
        ' rectangle for the body
        Dim rectBody As New System.Drawing.RectangleF(leftMargin, rectHeader.Bottom, nUsableWidth, nUsableHeight - rectHeader.Height - nSingleLineHeight)
        ' rectangle for the footer
        Dim rectFooter As New System.Drawing.RectangleF(leftMargin, rectBody.Bottom, nUsableWidth, nSingleLineHeight * 2)

        centerText(e.Graphics, headerString, _headerFont, _defaultBrush, rectHeader)

        ' the line height comes from the GetHeight function...
        nBodyLineHeight = nSingleLineHeight
        ' Example: a body 850 high with a line height of 14 gives 60.7, which rounds to 61, minus
        ' 1, so nLines is 60.
        nLines = Convert.ToInt32(rectBody.Height / nBodyLineHeight) - 1
        ' start with 2 for the soft margin...
        nCurrentLine = 2

        Dim nCurrentY As Single = 0

        ' Each Y value is computed from nCurrentLine before the increment that follows it. Each
        ' text line is therefore drawn at the line number from before that step, and each += sets
        ' the position of the line after it.
        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 4

        e.Graphics.DrawString("Today's date is : " + DateTime.Today.ToString("MMM d yyyy"), _bodyFont, _defaultBrush, rectBody.Left, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 2

        ' The offset of 25 indents the input lines by 0.25 inch.
        e.Graphics.DrawString("The number of teeth entered into the form was  " + teeth.Text, _bodyFont, _defaultBrush, rectBody.Left + 25, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 2

        e.Graphics.DrawString("The diametral pitch entered into the form was  " + Pitch.Text, _bodyFont, _defaultBrush, rectBody.Left + 25, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 2

        e.Graphics.DrawString("The normal pressure angle entered into the form was  " + PressureAngle.Text, _bodyFont, _defaultBrush, rectBody.Left + 25, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 2

        e.Graphics.DrawString("The helix angle entered into the form was  " + HAngle.Text, _bodyFont, _defaultBrush, rectBody.Left + 25, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 2

        e.Graphics.DrawString("The pitch diameter entered into the form was  " + PDiameter.Text + " inches", _bodyFont, _defaultBrush, rectBody.Left + 25, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 4

        e.Graphics.DrawString("The backlash entered into the form was  " + txtbacklash.Text + " inches", _bodyFont, _defaultBrush, rectBody.Left + 25, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 2

        ' The result lines are indented by 0.5 inch, twice as far as the inputs.
        e.Graphics.DrawString("Outside diameter is  " + ODiameter.Text + " inches", _bodyFont, _defaultBrush, rectBody.Left + 50, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 2

        e.Graphics.DrawString("The wire diameter is  " + WDiameterText.Text + " inches", _bodyFont, _defaultBrush, rectBody.Left + 50, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 2

        e.Graphics.DrawString("The over wire diameter is  " + OMeasurement.Text + " inches", _bodyFont, _defaultBrush, rectBody.Left + 50, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 4

        e.Graphics.DrawString("The root diameter is  " + rootdia.Text + " inches", _bodyFont, _defaultBrush, rectBody.Left + 50, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 2

        e.Graphics.DrawString("The real pitch diameter using the information enter into the form  " + Rpitch.Text + " inches", _bodyFont, _defaultBrush, rectBody.Left + 25, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)

        nCurrentLine += 2

        e.Graphics.DrawString("The real number of teeth using the information enter into the form  " + numberofteeth.Text, _bodyFont, _defaultBrush, rectBody.Left + 25, nCurrentY)

        nCurrentY = getCurrentY(nCurrentLine, rectBody.Top, nBodyLineHeight)
        ' The footer always reads "Page 1", because _currentPage changes only in BeginPrint.
        centerText(e.Graphics, "Page " + (_currentPage).ToString, _bodyFont, _defaultBrush, rectFooter)
    End Sub
    ''' <summary>
    ''' With both alignments set to Center, the given point becomes the centre of the drawn text.
    ''' The StringFormat is disposed after the single draw.
    ''' </summary>
    Private Sub centerText(ByVal g As Graphics, ByVal t As String, ByVal f As Font, ByVal b As Brush, ByVal rect As RectangleF)
        Dim format As New StringFormat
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
    End Sub

    ''' <summary>
    ''' Draws with _defaultPen and rounds each coordinate to a whole unit with CInt.
    ''' </summary>
    Private Sub drawRect(ByVal g As Graphics, ByVal p As Pen, ByVal left As Single, ByVal top As Single, ByVal width As Single, ByVal height As Single)
        g.DrawRectangle(_defaultPen, CInt(left), CInt(top), CInt(width), CInt(height))
    End Sub

    ''' <summary>
    ''' Only backspace (8), Enter (13), the digits and the dot (46) pass through. Any other key is
    ''' turned into Chr(0) and marked handled, so the box ignores it. The other four KeyPress
    ''' handlers repeat this logic exactly, so a change here should be made in all five.
    ''' </summary>
    Private Sub teeth_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles teeth.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        Try
            Select Case KeyAscii
                Case 8, 13, CShort(Asc("0")) To CShort(Asc("9")), 46
                    ' allowed
                Case Else
                    ' disallowed
                    KeyAscii = 0
            End Select

            ' Allowed keys are written back unchanged, and rejected keys become Chr(0).
            e.KeyChar = Chr(KeyAscii)

            If KeyAscii = 0 Then
                e.Handled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & Environment.NewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    Private Sub HAngle_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HAngle.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        Try
            Select Case KeyAscii
                Case 8, 13, CShort(Asc("0")) To CShort(Asc("9")), 46
                    ' allowed
                Case Else
                    ' disallowed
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

    Private Sub PDiameter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PDiameter.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        Try
            Select Case KeyAscii
                Case 8, 13, CShort(Asc("0")) To CShort(Asc("9")), 46
                    ' allowed
                Case Else
                    ' disallowed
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

    Private Sub txtbacklash_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtbacklash.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        Try
            Select Case KeyAscii
                Case 8, 13, CShort(Asc("0")) To CShort(Asc("9")), 46
                    ' allowed
                Case Else
                    ' disallowed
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

    Private Sub WDiameterText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WDiameterText.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        Try
            Select Case KeyAscii
                Case 8, 13, CShort(Asc("0")) To CShort(Asc("9")), 46
                    ' allowed
                Case Else
                    ' disallowed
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

End Class
