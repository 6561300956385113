' A user control with seven text boxes, one per power unit, each with its own KeyPress handler.
' Each handler lets through only digits, the period, backspace and Enter. On Enter it parses its
' own box and passes that value to ConvertPower alongside six locals that start at zero. It then
' writes all seven values back to the boxes. The handlers share no fields: the text boxes are the
' only shared state, and each successful Enter overwrites every box. A parse failure clears only
' the box being typed in and shows the exception in a message box.
Partial Public Class Power
    Inherits System.Windows.Forms.UserControl
    Private Sub txtpWatts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpWatts.KeyPress
        ' KeyAscii holds the character code so the filter can compare numbers; it is later set to
        ' 0 to mark a rejected key and turned back into a Char with Chr.
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Code 8 is backspace and 13 is Enter; besides those, only the digits and the period pass.
        ' The minus sign and letters fall to the Else. Nothing limits the period to one, so text
        ' such as "1.5.2" can be typed and reaches CDbl on Enter.
        If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = Asc("0") Or KeyAscii = Asc("1") Or KeyAscii = Asc("2") Or KeyAscii = Asc("3") Or KeyAscii = Asc("4") Or KeyAscii = Asc("5") Or KeyAscii = Asc("6") Or KeyAscii = Asc("7") Or KeyAscii = Asc("8") Or KeyAscii = Asc("9") Or KeyAscii = Asc(".") Then
            'do nothing    
        Else
            ' Zero marks the key as rejected; the last steps of the handler turn it into Chr(0)
            ' and set Handled so the box does not show it.
            KeyAscii = 0
        End If

        ' These locals start at 0 on every keystroke, so when Enter is pressed the only non-zero
        ' value going into ConvertPower is the one parsed from this box.
        Dim pWatts, pKilowatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute As Double

        Try
            ' Conversion runs only on Enter; digits, the period and backspace just edit the text.
            If KeyAscii = 13 Then
                ' Math.Abs keeps the value non-negative even when pasted text carries a minus
                ' sign, since the key filter only sees typed characters. For example, a pasted
                ' "-3" becomes 3. Empty text or "1.2.3" makes CDbl throw, which lands in the
                ' Catch.
                pWatts = Math.Abs(CDbl(txtpWatts.Text))
                ' ConvertPower takes kilowatts first and watts second, the reverse of the order
                ' the boxes are written below, so keep that argument order when changing the call.
                ConvertPower(pKilowatts, pWatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute)

                ' Each Double becomes text by implicit conversion. The source box is rewritten
                ' too, so a pasted "-3" reappears as "3".
                txtpWatts.Text = pWatts
                txtpKilowatts.Text = pKilowatts
                txtpBTU.Text = pBTU
                txtpHorsepower.Text = pHorsepower
                txtGigaJoule.Text = pGigaJoule
                txtTonRefrig.Text = pTonRefrig
                txtJouleMinute.Text = pJouleMinute
            End If
        Catch ex As Exception
            ' Only this box is cleared; the other six keep their earlier results, so the form can
            ' show values from different conversions until Enter succeeds again.
            txtpWatts.Text = ""
            ' The message shows the exception text with its stack trace on the next line, in a
            ' modal error box with a single OK button.
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        ' Accepted keys are written back unchanged, while rejected ones become Chr(0).
        e.KeyChar = Chr(KeyAscii)
        ' Handled stops the text box from processing the rejected key.
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same filter-and-convert steps as the watts handler, with the kilowatts box as the single
    ''' non-zero input.
    ''' </summary>
    Private Sub txtpKilowatts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpKilowatts.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = Asc("0") Or KeyAscii = Asc("1") Or KeyAscii = Asc("2") Or KeyAscii = Asc("3") Or KeyAscii = Asc("4") Or KeyAscii = Asc("5") Or KeyAscii = Asc("6") Or KeyAscii = Asc("7") Or KeyAscii = Asc("8") Or KeyAscii = Asc("9") Or KeyAscii = Asc(".") Then
            'do nothing    
        Else
            KeyAscii = 0
        End If

        Dim pWatts, pKilowatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute As Double

        Try
            If KeyAscii = 13 Then
                ' Example: typing "1.5" then Enter puts 1.5 into pKilowatts while the other six
                ' locals stay 0 for ConvertPower.
                pKilowatts = Math.Abs(CDbl(txtpKilowatts.Text))
                ConvertPower(pKilowatts, pWatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute)

                txtpWatts.Text = pWatts
                txtpKilowatts.Text = pKilowatts
                txtpBTU.Text = pBTU
                txtpHorsepower.Text = pHorsepower
                txtGigaJoule.Text = pGigaJoule
                txtTonRefrig.Text = pTonRefrig
                txtJouleMinute.Text = pJouleMinute
            End If
        Catch ex As Exception
            ' A lone "." fails CDbl and clears the kilowatts box, then the handler still continues
            ' to write the Enter key back to e.KeyChar.
            txtpKilowatts.Text = ""
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The BTU box follows the same pattern; a parse failure clears only the BTU box.
    ''' </summary>
    Private Sub txtpBTU_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpBTU.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = Asc("0") Or KeyAscii = Asc("1") Or KeyAscii = Asc("2") Or KeyAscii = Asc("3") Or KeyAscii = Asc("4") Or KeyAscii = Asc("5") Or KeyAscii = Asc("6") Or KeyAscii = Asc("7") Or KeyAscii = Asc("8") Or KeyAscii = Asc("9") Or KeyAscii = Asc(".") Then
            'do nothing    
        Else
            KeyAscii = 0
        End If

        Dim pWatts, pKilowatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute As Double

        Try
            If KeyAscii = 13 Then
                pBTU = Math.Abs(CDbl(txtpBTU.Text))
                ConvertPower(pKilowatts, pWatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute)

                txtpWatts.Text = pWatts
                txtpKilowatts.Text = pKilowatts
                ' The BTU box is overwritten with its own parsed and Abs-normalized value along
                ' with the six results.
                txtpBTU.Text = pBTU
                txtpHorsepower.Text = pHorsepower
                txtGigaJoule.Text = pGigaJoule
                txtTonRefrig.Text = pTonRefrig
                txtJouleMinute.Text = pJouleMinute
            End If
        Catch ex As Exception
            txtpBTU.Text = ""

            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The horsepower box follows the same pattern; on Enter it supplies the only non-zero input.
    ''' </summary>
    Private Sub txtpHorsepower_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtpHorsepower.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = Asc("0") Or KeyAscii = Asc("1") Or KeyAscii = Asc("2") Or KeyAscii = Asc("3") Or KeyAscii = Asc("4") Or KeyAscii = Asc("5") Or KeyAscii = Asc("6") Or KeyAscii = Asc("7") Or KeyAscii = Asc("8") Or KeyAscii = Asc("9") Or KeyAscii = Asc(".") Then
            'do nothing    
        Else
            KeyAscii = 0
        End If

        Dim pWatts, pKilowatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute As Double

        Try
            If KeyAscii = 13 Then
                ' Backspacing the box to empty and pressing Enter makes CDbl throw, so the Catch
                ' runs with an already empty box.
                pHorsepower = Math.Abs(CDbl(txtpHorsepower.Text))
                ConvertPower(pKilowatts, pWatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute)

                txtpWatts.Text = pWatts
                txtpKilowatts.Text = pKilowatts
                txtpBTU.Text = pBTU
                txtpHorsepower.Text = pHorsepower
                txtGigaJoule.Text = pGigaJoule
                txtTonRefrig.Text = pTonRefrig
                txtJouleMinute.Text = pJouleMinute
            End If
        Catch ex As Exception
            txtpHorsepower.Text = ""
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The gigajoule box follows the same pattern, with txtGigaJoule as both the input and one of
    ''' the seven outputs.
    ''' </summary>
    Private Sub txtGigaJoule_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtGigaJoule.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = Asc("0") Or KeyAscii = Asc("1") Or KeyAscii = Asc("2") Or KeyAscii = Asc("3") Or KeyAscii = Asc("4") Or KeyAscii = Asc("5") Or KeyAscii = Asc("6") Or KeyAscii = Asc("7") Or KeyAscii = Asc("8") Or KeyAscii = Asc("9") Or KeyAscii = Asc(".") Then
            'do nothing    
        Else
            KeyAscii = 0
        End If

        Dim pWatts, pKilowatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute As Double

        Try
            If KeyAscii = 13 Then
                pGigaJoule = Math.Abs(CDbl(txtGigaJoule.Text))
                ConvertPower(pKilowatts, pWatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute)

                txtpWatts.Text = pWatts
                txtpKilowatts.Text = pKilowatts
                txtpBTU.Text = pBTU
                txtpHorsepower.Text = pHorsepower
                txtGigaJoule.Text = pGigaJoule
                txtTonRefrig.Text = pTonRefrig
                txtJouleMinute.Text = pJouleMinute
            End If
        Catch ex As Exception
            txtGigaJoule.Text = ""
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        ' This runs after the Try block whether or not the conversion failed, so a failed Enter
        ' keeps code 13 and is not marked Handled.
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The txtTonRefrig box follows the same pattern; a bad entry clears only txtTonRefrig.
    ''' </summary>
    Private Sub txtTonRefrig_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTonRefrig.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = Asc("0") Or KeyAscii = Asc("1") Or KeyAscii = Asc("2") Or KeyAscii = Asc("3") Or KeyAscii = Asc("4") Or KeyAscii = Asc("5") Or KeyAscii = Asc("6") Or KeyAscii = Asc("7") Or KeyAscii = Asc("8") Or KeyAscii = Asc("9") Or KeyAscii = Asc(".") Then
            'do nothing    
        Else
            KeyAscii = 0
        End If

        Dim pWatts, pKilowatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute As Double

        Try
            If KeyAscii = 13 Then
                ' The parsed value is the only non-zero argument, so ConvertPower gets
                ' txtTonRefrig's value with all other units at 0.
                pTonRefrig = Math.Abs(CDbl(txtTonRefrig.Text))
                ConvertPower(pKilowatts, pWatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute)

                txtpWatts.Text = pWatts
                txtpKilowatts.Text = pKilowatts
                txtpBTU.Text = pBTU
                txtpHorsepower.Text = pHorsepower
                txtGigaJoule.Text = pGigaJoule
                txtTonRefrig.Text = pTonRefrig
                txtJouleMinute.Text = pJouleMinute
            End If
        Catch ex As Exception
            txtTonRefrig.Text = ""
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The txtJouleMinute box follows the same pattern and is the last of the seven handlers
    ''' sharing it.
    ''' </summary>
    Private Sub txtJouleMinute_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtJouleMinute.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = Asc("0") Or KeyAscii = Asc("1") Or KeyAscii = Asc("2") Or KeyAscii = Asc("3") Or KeyAscii = Asc("4") Or KeyAscii = Asc("5") Or KeyAscii = Asc("6") Or KeyAscii = Asc("7") Or KeyAscii = Asc("8") Or KeyAscii = Asc("9") Or KeyAscii = Asc(".") Then
            'do nothing    
        Else
            KeyAscii = 0
        End If

        Dim pWatts, pKilowatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute As Double

        Try
            If KeyAscii = 13 Then
                pJouleMinute = Math.Abs(CDbl(txtJouleMinute.Text))
                ConvertPower(pKilowatts, pWatts, pBTU, pHorsepower, pGigaJoule, pTonRefrig, pJouleMinute)

                txtpWatts.Text = pWatts
                txtpKilowatts.Text = pKilowatts
                txtpBTU.Text = pBTU
                txtpHorsepower.Text = pHorsepower
                txtGigaJoule.Text = pGigaJoule
                txtTonRefrig.Text = pTonRefrig
                ' Every handler writes all seven boxes, its own included, so pressing Enter in one
                ' box replaces what was typed in the other six.
                txtJouleMinute.Text = pJouleMinute
            End If
        Catch ex As Exception
            txtJouleMinute.Text = ""
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        ' The key code goes back to the event, so rejected characters arrive as Chr(0) and
        ' accepted ones pass through unchanged.
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub
End Class
