''' <summary>
''' Keeps six pressure text boxes in step. Each box's KeyPress handler lets through only digits, the
''' period, Backspace and Enter, and on Enter converts the box's value into the other units. The
''' handler reads its own box as an absolute Double and leaves the other five locals at zero. It
''' passes all six to PBmodule.ConvertPressure in one fixed argument order, then writes every result
''' back into all six boxes, its own included. The boxes share no state beyond their Text. A parse
''' or conversion failure is shown in a message box, and the key is still passed on or blocked by
''' the filter.
''' </summary>
Public Class Pressure
    ''' <summary>
    ''' Wired to KeyPress despite the TextChanged name. The same filter-then-convert body is
    ''' repeated in every handler below, so a change to one usually belongs in all six.
    ''' </summary>
    Private Sub txtAtmosphere_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAtmosphere.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            ' Key codes on the whitelist: 8 is Backspace, 13 is Enter, 48 to 57 are the digits 0
            ' to 9, and 46 is the period. The empty Then branch lets these through unchanged, and
            ' every other key, including a minus sign or a letter, falls to the Else.
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                ' Zero marks the key as rejected; after the Try block it becomes Handled, so the
                ' character never reaches the box.
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' CDbl throws on an empty box or on text like "1.2.3", which the filter allows
                ' because periods are not limited to one, and the Catch takes over. Math.Abs turns
                ' a negative value, which can only arrive by pasting, into its magnitude, so "-3"
                ' becomes 3.
                Dim TheAtmosphere As Double = Math.Abs(CDbl(txtAtmosphere.Text))
                ' Locals declared without a value start at 0, so the five other units enter the
                ' call as zero and only the typed unit carries input.
                Dim TheBar, TheKgsc, TheTorr, ThePa, ThePosi As Double
                ' The argument order (ThePosi, TheKgsc, TheBar, TheAtmosphere, TheTorr, ThePa)
                ' matches in all six handlers. Swapping two arguments here would put one unit's
                ' value into another unit's box.
                PBmodule.ConvertPressure(ThePosi, TheKgsc, TheBar, TheAtmosphere, TheTorr, ThePa)
                ' The source box is overwritten too, so its text is replaced by the number's
                ' string form, and "007" shows as "7".
                txtAtmosphere.Text = CStr(TheAtmosphere)
                txtTorr.Text = CStr(TheTorr)
                txtPa.Text = CStr(ThePa)
                txtPosi.Text = CStr(ThePosi)
                txtKgsc.Text = CStr(TheKgsc)
                bars.Text = CStr(TheBar)
            End If
        Catch exc As Exception
            ' Shows the message with its stack trace. The code after End Try still runs, so a
            ' failed Enter reaches the box just as a successful one does.
            MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' Writes back the key; for accepted keys this is the original character, and for rejected
        ' ones it is Chr(0).
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Handled = True keeps the TextBox from inserting the character, which is what
            ' actually blocks the filtered keys.
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtTorr_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTorr.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' Same flow as the Atmosphere handler, except the txtTorr text is the only input
                ' that can be nonzero.
                Dim TheTorr As Double = Math.Abs(CDbl(txtTorr.Text))
                Dim TheBar, TheKgsc, TheAtmosphere, ThePa, ThePosi As Double
                PBmodule.ConvertPressure(ThePosi, TheKgsc, TheBar, TheAtmosphere, TheTorr, ThePa)
                txtAtmosphere.Text = CStr(TheAtmosphere)
                txtTorr.Text = CStr(TheTorr)
                txtPa.Text = CStr(ThePa)
                txtPosi.Text = CStr(ThePosi)
                txtKgsc.Text = CStr(TheKgsc)
                bars.Text = CStr(TheBar)
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        ' Runs whether or not the conversion threw, because the Catch swallows the exception.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtPa_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPa.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' The txtPa text is the source here, and the five other values enter the call as
                ' zero.
                Dim ThePa As Double = Math.Abs(CDbl(txtPa.Text))
                Dim TheBar, TheKgsc, TheTorr, TheAtmosphere, ThePosi As Double
                PBmodule.ConvertPressure(ThePosi, TheKgsc, TheBar, TheAtmosphere, TheTorr, ThePa)
                txtAtmosphere.Text = CStr(TheAtmosphere)
                txtTorr.Text = CStr(TheTorr)
                txtPa.Text = CStr(ThePa)
                txtPosi.Text = CStr(ThePosi)
                txtKgsc.Text = CStr(TheKgsc)
                bars.Text = CStr(TheBar)
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtPosi_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPosi.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' The txtPosi text is the source, and it is still passed as the first argument, as
                ' in every other handler.
                Dim ThePosi As Double = Math.Abs(CDbl(txtPosi.Text))
                Dim TheBar, TheKgsc, TheTorr, TheAtmosphere, ThePa As Double
                PBmodule.ConvertPressure(ThePosi, TheKgsc, TheBar, TheAtmosphere, TheTorr, ThePa)
                txtAtmosphere.Text = CStr(TheAtmosphere)
                txtTorr.Text = CStr(TheTorr)
                txtPa.Text = CStr(ThePa)
                txtPosi.Text = CStr(ThePosi)
                txtKgsc.Text = CStr(TheKgsc)
                bars.Text = CStr(TheBar)
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtKgsc_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtKgsc.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' The txtKgsc text is the source. Its result is written back to txtKgsc like every
                ' other box.
                Dim TheKgsc As Double = Math.Abs(CDbl(txtKgsc.Text))
                Dim TheBar, ThePosi, TheTorr, TheAtmosphere, ThePa As Double
                PBmodule.ConvertPressure(ThePosi, TheKgsc, TheBar, TheAtmosphere, TheTorr, ThePa)
                txtAtmosphere.Text = CStr(TheAtmosphere)
                txtTorr.Text = CStr(TheTorr)
                txtPa.Text = CStr(ThePa)
                txtPosi.Text = CStr(ThePosi)
                txtKgsc.Text = CStr(TheKgsc)
                bars.Text = CStr(TheBar)
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub bars_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles bars.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' The bars box has no txt prefix but is handled the same way, with its text as the
                ' source value.
                Dim TheBar As Double = Math.Abs(CDbl(bars.Text))
                Dim TheKgsc, ThePosi, TheTorr, TheAtmosphere, ThePa As Double
                ' TheBar holds the third position, matching the other handlers' calls.
                PBmodule.ConvertPressure(ThePosi, TheKgsc, TheBar, TheAtmosphere, TheTorr, ThePa)
                txtAtmosphere.Text = CStr(TheAtmosphere)
                txtTorr.Text = CStr(TheTorr)
                txtPa.Text = CStr(ThePa)
                txtPosi.Text = CStr(ThePosi)
                txtKgsc.Text = CStr(TheKgsc)
                bars.Text = CStr(TheBar)
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        ' With Enter, KeyChar stays 13 and Handled stays False, so the box still receives the
        ' Enter key after its text has been replaced.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

End Class
