''' <summary>
''' Each of the seven boxes has its own KeyPress handler with the same key filter. Enter converts
''' from that box into the other six. Writing another box's Text raises TextChanged, not KeyPress,
''' so one conversion never triggers another.
''' </summary>
Public Class Volume

    ''' <summary>
    ''' A pint is 1/8 gallon, and 28.875 is 231/8. For example, 3 pints give 6 cups, 96 tablespoons,
    ''' 288 teaspoons and 86.625 cubic inches.
    ''' </summary>
    Private Sub txtPint_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPint.KeyPress
        ' The key code is copied here so the filter can zero it and the code after the Try can
        ' write it back.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            '---Allow only keys in the set "0123456789." and Backspace
            If KeyAscii = 8 Or KeyAscii = Keys.Return Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
                '---Key press ok, do not change keycode---

            Else
                ' Zero marks the key as rejected for the code after the Try.
                KeyAscii = 0
            End If
            '---Only do when user presses the 'Enter key ---
            '   backspace or other characters are trapped
            '   above.  The '.' or '' allow doubles to work
            If KeyAscii = Keys.Return Then
                ' CDbl throws on empty text or a second '.', like "1.2", which the filter lets
                ' through. The Catch then shows the message and no box changes. The source box is
                ' rewritten first, so the lines below read the normalized value. Math.Abs drops a
                ' minus sign that arrived by paste, since one cannot be typed.
                txtPint.Text = Math.Abs(CDbl(txtPint.Text))
                txtLite.Text = Val(Str(CDbl(txtPint.Text) * 0.473176473))
                txtGall.Text = Val(Str(CDbl(txtPint.Text) * 0.125))
                TxtCup.Text = Val(Str(CDbl(txtPint.Text) * 2))
                TxtTble.Text = Val(Str(CDbl(txtPint.Text) * 32))
                TxtTea.Text = Val(Str(CDbl(txtPint.Text) * 96))
                txt_cu_inch.Text = Val(Str(CDbl(txtPint.Text) * 28.875))
            End If
        Catch exc As System.Exception
            ' Conversion errors are caught and shown here rather than ending the program. Boxes
            ' written before the failing line keep their new values.
            MessageBox.Show(exc.Message & ControlChars.NewLine & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        ' On a rejected key this writes Chr(0), and Handled below stops it from being inserted.
        ' Enter still has code 13 here, even after a failure, so it passes through.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' There are 256 tablespoons per gallon, and 0.90234375 is 231/256. For example, 16 tablespoons
    ''' give 1 cup, 48 teaspoons and 14.4375 cubic inches.
    ''' </summary>
    Private Sub TxtTble_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtTble.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Try
            '---Allow only keys in the set "0123456789." and Backspace
            If KeyAscii = 8 Or KeyAscii = Keys.Return Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
                '---Key press ok, do not change keycode---

            Else
                KeyAscii = 0
            End If

            '---Only do when user presses the 'Enter key ---
            '   backspace or other characters are trapped
            '   above.  The '.' or '' allow doubles to work
            If KeyAscii = Keys.Return Then
                TxtTble.Text = Math.Abs(CDbl(TxtTble.Text))
                txtLite.Text = Val(Str(CDbl(TxtTble.Text) * 0.01478676478))
                txtGall.Text = Val(Str(CDbl(TxtTble.Text) / 256))
                TxtCup.Text = Val(Str(CDbl(TxtTble.Text) / 16))
                TxtTea.Text = Val(Str(CDbl(TxtTble.Text) * 3))
                txtPint.Text = Val(Str(CDbl(TxtTble.Text) / 32))
                txt_cu_inch.Text = Val(Str(CDbl(TxtTble.Text) * 0.90234375))
            End If
        Catch exc As System.Exception
            MessageBox.Show(exc.Message & ControlChars.NewLine & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' These factors are 1/768, 1/48, 1/3 and 1/96 cut to about ten digits, so 3 teaspoons show
    ''' 0.9999999999 tablespoons. 0.30078125 is 231/768 exactly.
    ''' </summary>
    Private Sub TxtTea_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtTea.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Try
            '---Allow only keys in the set "0123456789." and Backspace
            If KeyAscii = 8 Or KeyAscii = Keys.Return Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
                '---Key press ok, do not change keycode---

            Else
                KeyAscii = 0
            End If

            '---Only do when user presses the 'Enter key ---
            '   backspace or other characters are trapped
            '   above.  The '.' or '' allow doubles to work
            If KeyAscii = Keys.Return Then
                TxtTea.Text = Math.Abs(CDbl(TxtTea.Text))
                txtLite.Text = Val(Str(CDbl(TxtTea.Text) * 0.004928921594))
                txtGall.Text = Val(Str(CDbl(TxtTea.Text) * 0.001302083333))
                TxtCup.Text = Val(Str(CDbl(TxtTea.Text) * 0.02083333333))
                TxtTble.Text = Val(Str(CDbl(TxtTea.Text) * 0.3333333333))
                txtPint.Text = Val(Str(CDbl(TxtTea.Text) * 0.01041666667))
                txt_cu_inch.Text = Val(Str(CDbl(TxtTea.Text) * 0.30078125))

            End If
        Catch exc As System.Exception
            MessageBox.Show(exc.Message & ControlChars.NewLine & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' There are 231 cubic inches per gallon, so the factors are gallon counts over 231. For
    ''' example, 0.03463203463 is 8/231 pints and 0.004329004329 is 1/231 gallons.
    ''' </summary>
    Private Sub txt_cu_inch_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_cu_inch.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Try
            '---Allow only keys in the set "0123456789." and Backspace
            If KeyAscii = 8 Or KeyAscii = Keys.Return Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
                '---Key press ok, do not change keycode---

            Else
                KeyAscii = 0
            End If
            '---Only do when user presses the 'Enter key ---
            '   backspace or other characters are trapped
            '   above.  The '.' or '' allow doubles to work
            If KeyAscii = Keys.Return Then
                txt_cu_inch.Text = Math.Abs(CDbl(txt_cu_inch.Text))
                txtLite.Text = Val(Str(CDbl(txt_cu_inch.Text) * 0.016387064))
                txtGall.Text = Val(Str(CDbl(txt_cu_inch.Text) * 0.004329004329))
                TxtCup.Text = Val(Str(CDbl(txt_cu_inch.Text) * 0.06926406926))
                TxtTble.Text = Val(Str(CDbl(txt_cu_inch.Text) * 1.108225108))
                TxtTea.Text = Val(Str(CDbl(txt_cu_inch.Text) * 3.324675325))
                txtPint.Text = Val(Str(CDbl(txt_cu_inch.Text) * 0.03463203463))
            End If
        Catch exc As System.Exception
            MessageBox.Show(exc.Message & ControlChars.NewLine & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' There are 16 cups per gallon. For example, 2 cups give 1 pint, 32 tablespoons, 96 teaspoons
    ''' and 28.875 cubic inches.
    ''' </summary>
    Private Sub TxtCup_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtCup.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Try
            '---Allow only keys in the set "0123456789." and Backspace
            If KeyAscii = 8 Or KeyAscii = Keys.Return Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
                '---Key press ok, do not change keycode---

            Else
                KeyAscii = 0
            End If
            '---Only do when user presses the 'Enter key ---
            '   backspace or other characters are trapped
            '   above.  The '.' or '' allow doubles to work
            If KeyAscii = Keys.Return Then
                TxtCup.Text = Math.Abs(CDbl(TxtCup.Text))
                txtGall.Text = Val(Str(CDbl(TxtCup.Text) * 0.0625))
                txtLite.Text = Val(Str(CDbl(TxtCup.Text) * 0.2365882365))
                txtPint.Text = Val(Str(CDbl(TxtCup.Text) * 0.5))
                TxtTble.Text = Val(Str(CDbl(TxtCup.Text) * 16))
                TxtTea.Text = Val(Str(CDbl(TxtCup.Text) * 48))
                txt_cu_inch.Text = Val(Str(CDbl(TxtCup.Text) * 14.4375))
            End If
        Catch exc As System.Exception
            MessageBox.Show(exc.Message & ControlChars.NewLine & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The check below tests Keys.Enter, which has the same value, 13, as the Keys.Return the other
    ''' handlers use.
    ''' </summary>
    Private Sub txtGall_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGall.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            '---Allow only keys in the set "0123456789." and Backspace
            If KeyAscii = 8 Or KeyAscii = Keys.Return Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
                '---Key press ok, do not change keycode---

            Else
                KeyAscii = 0
            End If
            '---Only do when user presses the 'Enter key ---
            '   backspace or other characters are trapped
            '   above.  The '.' or '' allow doubles to work
            If KeyAscii = Keys.Enter Then
                ' One gallon gives 8 pints, 16 cups, 256 tablespoons, 768 teaspoons and 231 cubic
                ' inches.
                txtGall.Text = Math.Abs(CDbl(txtGall.Text))
                txtLite.Text = Val(Str(CDbl(txtGall.Text) * 3.785411784))
                txtPint.Text = Val(Str(CDbl(txtGall.Text) * 8))
                TxtCup.Text = Val(Str(CDbl(txtGall.Text) * 16))
                TxtTble.Text = Val(Str(CDbl(txtGall.Text) * 256))
                TxtTea.Text = Val(Str(CDbl(txtGall.Text) * 768))
                txt_cu_inch.Text = Val(Str(CDbl(txtGall.Text) * 231))
            End If
        Catch exc As System.Exception
            MessageBox.Show(exc.Message & ControlChars.NewLine & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' For example, 1 liter gives about 2.113 pints, 4.227 cups and 61.024 cubic inches.
    ''' </summary>
    Private Sub txtLite_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLite.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Try
            '---Allow only keys in the set "0123456789." and Backspace
            If KeyAscii = 8 Or KeyAscii = Keys.Return Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
                '---Key press ok, do not change keycode---

            Else
                KeyAscii = 0
            End If

            '---Only do when user presses the 'Enter key ---
            '   backspace or other characters are trapped
            '   above.  The '.' or '' allow doubles to work
            If KeyAscii = Keys.Return Then
                txtLite.Text = Math.Abs(CDbl(txtLite.Text))
                txtPint.Text = Val(Str(CDbl(txtLite.Text) * 2.113376419))
                txtGall.Text = Val(Str(CDbl(txtLite.Text) * 0.2641720524))
                TxtCup.Text = Val(Str(CDbl(txtLite.Text) * 4.226752838))
                TxtTble.Text = Val(Str(CDbl(txtLite.Text) * 67.6280454))
                TxtTea.Text = Val(Str(CDbl(txtLite.Text) * 202.8841362))
                txt_cu_inch.Text = Val(Str(CDbl(txtLite.Text) * 61.02374409))

            End If
        Catch exc As System.Exception
            MessageBox.Show(exc.Message & ControlChars.NewLine & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

End Class
