' Converts a weight typed into any one of seven text boxes into all seven units and writes every
' result back into its box. Each box has its own KeyPress handler, and all seven follow the same
' steps. First a key filter passes only digits, the period, backspace and Enter. Pressing Enter
' parses the box, passes that value to ConvertWeight beside six zeroed variables, and refreshes
' all seven boxes. No state is kept between handlers; the boxes' text is the only shared state.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms
''' <summary>
''' A UserControl rather than a Form, so the seven boxes and their handlers can be placed on a host
''' form.
''' </summary>
Public Class Weight
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Grains is the source unit here. The other handlers differ only in which box is parsed and
    ''' which variable carries the parsed value.
    ''' </summary>
    Private Sub txtGrains_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGrains.KeyPress
        ' The key is copied into a Short so the filter below can zero it. The change only reaches
        ' the TextBox when it is written back to KeyChar after the Try block.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Grains As Double
        ' These Doubles start at zero. ConvertWeight therefore sees only the grains argument set
        ' by this handler.
        Dim Poun, Milgra, Ounc, Kilogra, Grams, Ton As Double

        Try

            Select Case KeyAscii
                ' The allowed keys are 8 (backspace), 13 (Enter), 46 (period) and 48 to 57 (digits
                ' '0' to '9'). The empty Case leaves these codes unchanged.
                Case 8, 13, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 46
                Case Else
                    ' Zero marks a rejected key, including Ctrl shortcuts such as Ctrl+V, which
                    ' arrive as control characters.
                    KeyAscii = 0
            End Select

            ' Only Enter triggers a conversion; digits, the period and backspace are simply typed
            ' into the box.
            If KeyAscii = 13 Then
                ' The filter blocks a typed minus sign, but pasted text can still carry one, so
                ' Abs drops it. For example, "-3.5" becomes 3.5. Blank text or text such as
                ' "1.2.3" makes CDbl throw, which goes to the Catch.
                Grains = System.Math.Abs(CDbl(txtGrains.Text))

                ' The argument order is the same in every handler: grams, kilograms, ounces,
                ' pounds, grains, tons, milligrams.
                ConvertWeight(Grams, Kilogra, Ounc, Poun, Grains, Ton, Milgra)
                txtGram.Text = CStr(Grams)
                txtKilogram.Text = CStr(Kilogra)
                txtOunc.Text = CStr(Ounc)
                txtPoun.Text = CStr(Poun)
                ' The source box is also rewritten, so it shows the absolute, re-formatted value,
                ' e.g. "007.50" becomes "7.5".
                txtGrains.Text = CStr(Grains)
                txtTon.Text = CStr(Ton)
                txtMilligram.Text = CStr(Milgra)

            End If

        Catch Ex As Exception
            ' The error is reported, but execution continues below. KeyAscii is still 13 there, so
            ' the Enter key is not suppressed.
            MessageBox.Show(Ex.Message + Microsoft.VisualBasic.vbCrLf + Ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' A rejected key becomes Chr(0) here.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Handled stops the TextBox from inserting the rejected character.
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same steps as the grains handler, with grams as the source unit.
    ''' </summary>
    Private Sub txtGram_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGram.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Grams As Double
        Dim Poun, Milgra, Ounc, Kilogra, Grains, Ton As Double

        Try

            Select Case KeyAscii
                Case 8, 13, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 46
                Case Else
                    KeyAscii = 0
            End Select

            If KeyAscii = 13 Then
                ' This is the only non-zero argument; the other six stay at their Double default
                ' of zero.
                Grams = System.Math.Abs(CDbl(txtGram.Text))

                ConvertWeight(Grams, Kilogra, Ounc, Poun, Grains, Ton, Milgra)
                txtGram.Text = CStr(Grams)
                txtKilogram.Text = CStr(Kilogra)
                txtOunc.Text = CStr(Ounc)
                txtPoun.Text = CStr(Poun)
                txtGrains.Text = CStr(Grains)
                txtTon.Text = CStr(Ton)
                txtMilligram.Text = CStr(Milgra)

            End If

        Catch Ex As Exception
            MessageBox.Show(Ex.Message + Microsoft.VisualBasic.vbCrLf + Ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same steps, with kilograms as the source unit.
    ''' </summary>
    Private Sub txtKilogram_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtKilogram.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Kilogra As Double
        Dim Poun, Milgra, Ounc, Grams, Grains, Ton As Double

        Try

            Select Case KeyAscii
                Case 8, 13, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 46 'NUMBERS AND BACKSPACE KEY
                Case Else
                    KeyAscii = 0
            End Select

            If KeyAscii = 13 Then
                ' Text such as "." alone cannot be parsed, so it goes to the error box.
                Kilogra = System.Math.Abs(CDbl(txtKilogram.Text))

                ConvertWeight(Grams, Kilogra, Ounc, Poun, Grains, Ton, Milgra)
                txtGram.Text = CStr(Grams)
                txtKilogram.Text = CStr(Kilogra)
                txtOunc.Text = CStr(Ounc)
                txtPoun.Text = CStr(Poun)
                txtGrains.Text = CStr(Grains)
                txtTon.Text = CStr(Ton)
                txtMilligram.Text = CStr(Milgra)

            End If

        Catch Ex As Exception
            MessageBox.Show(Ex.Message + Microsoft.VisualBasic.vbCrLf + Ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same steps, with pounds as the source unit.
    ''' </summary>
    Private Sub txtPoun_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPoun.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Poun As Double
        Dim Kilogra, Milgra, Ounc, Grams, Grains, Ton As Double

        Try

            Select Case KeyAscii
                Case 8, 13, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 46  'NUMBERS AND BACKSPACE KEY
                Case Else
                    KeyAscii = 0
            End Select

            If KeyAscii = 13 Then
                ' Abs turns a pasted "-2" into 2 before conversion.
                Poun = System.Math.Abs(CDbl(txtPoun.Text))

                ConvertWeight(Grams, Kilogra, Ounc, Poun, Grains, Ton, Milgra)
                txtGram.Text = CStr(Grams)
                txtKilogram.Text = CStr(Kilogra)
                txtOunc.Text = CStr(Ounc)
                txtPoun.Text = CStr(Poun)
                txtGrains.Text = CStr(Grains)
                txtTon.Text = CStr(Ton)
                txtMilligram.Text = CStr(Milgra)

            End If

        Catch Ex As Exception
            MessageBox.Show(Ex.Message + Microsoft.VisualBasic.vbCrLf + Ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same steps, with ounces as the source unit.
    ''' </summary>
    Private Sub txtOunc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtOunc.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Ounc As Double
        Dim Kilogra, Milgra, Grams, Grains, Ton, Poun As Double

        Try

            Select Case KeyAscii
                Case 8, 13, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 46  'NUMBERS AND BACKSPACE KEY
                Case Else
                    KeyAscii = 0
            End Select

            If KeyAscii = 13 Then
                ' The parsed ounces value is the only input set before the call.
                Ounc = System.Math.Abs(CDbl(txtOunc.Text))

                ConvertWeight(Grams, Kilogra, Ounc, Poun, Grains, Ton, Milgra)
                txtGram.Text = CStr(Grams)
                txtKilogram.Text = CStr(Kilogra)
                txtOunc.Text = CStr(Ounc)
                txtPoun.Text = CStr(Poun)
                txtGrains.Text = CStr(Grains)
                txtTon.Text = CStr(Ton)
                txtMilligram.Text = CStr(Milgra)

            End If

        Catch Ex As Exception
            MessageBox.Show(Ex.Message + Microsoft.VisualBasic.vbCrLf + Ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Same steps, with tons as the source unit. Here Ton is declared inside the Enter branch
    ''' rather than at the top.
    ''' </summary>
    Private Sub txtTon_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTon.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        Dim Poun, Milgra, Ounc, Kilogra, Grams, Grains As Double

        Try

            Select Case KeyAscii
                Case 8, 13, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 46
                Case Else
                    KeyAscii = 0
            End Select

            If KeyAscii = 13 Then
                ' Ton exists only within this If block. It is initialised from the box, while the
                ' six variables above stay zero.
                Dim Ton As Double = System.Math.Abs(CDbl(txtTon.Text))

                ConvertWeight(Grams, Kilogra, Ounc, Poun, Grains, Ton, Milgra)
                txtGram.Text = CStr(Grams)
                txtKilogram.Text = CStr(Kilogra)
                txtOunc.Text = CStr(Ounc)
                txtPoun.Text = CStr(Poun)
                txtGrains.Text = CStr(Grains)
                txtTon.Text = CStr(Ton)
                txtMilligram.Text = CStr(Milgra)

            End If

        Catch Ex As Exception
            ' Parse failures reach this box just as in the other handlers.
            MessageBox.Show(Ex.Message + Microsoft.VisualBasic.vbCrLf + Ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' Control keys and letters are still zeroed here.
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps, with milligrams as the source unit. All seven variables are declared together,
    ''' and Milgra is assigned only on Enter.
    ''' </summary>
    Private Sub txtMilligram_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMilligram.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        Dim Poun, Milgra, Ounc, Kilogra, Grams, Grains, Ton As Double

        Try

            Select Case KeyAscii
                Case 8, 13, 48, 49, 50, 51, 52, 53, 54, 55, 56, 57, 46
                Case Else
                    KeyAscii = 0
            End Select

            If KeyAscii = 13 Then
                ' A large value such as "5000000" still passes through Abs and CDbl unchanged
                ' before the call.
                Milgra = System.Math.Abs(CDbl(txtMilligram.Text))

                ConvertWeight(Grams, Kilogra, Ounc, Poun, Grains, Ton, Milgra)
                txtGram.Text = CStr(Grams)
                txtKilogram.Text = CStr(Kilogra)
                txtOunc.Text = CStr(Ounc)
                txtPoun.Text = CStr(Poun)
                txtGrains.Text = CStr(Grains)
                txtTon.Text = CStr(Ton)
                ' The milligram box is rewritten last, after the other six boxes.
                txtMilligram.Text = CStr(Milgra)

            End If

        Catch Ex As Exception
            MessageBox.Show(Ex.Message + Microsoft.VisualBasic.vbCrLf + Ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' As in every handler, the possibly zeroed key is written back before Handled is decided.
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub
End Class
