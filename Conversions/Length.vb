' Keeps ten text boxes, each showing one length in a different unit, in step with one another.
' Each box has its own KeyPress handler that lets through only digits, the decimal point,
' Backspace and Enter, and swallows every other key. On Enter, the handler reads its own box as a
' non-negative Double into the matching local, while the other nine locals stay at their default
' of 0. It then passes all ten locals to ConvertLength and writes every local back into its box. A
' parse or conversion error is shown in a message box instead of being raised, and the key still
' goes through to the box afterwards.
Partial Public Class Length

    ''' <summary>
    ''' Handles keys typed in the centimeter box. It filters the key first and converts only on
    ''' Enter. The same filtering, seeding and write-back steps appear in each of the ten handlers
    ''' below.
    ''' </summary>
    Private Sub txtCent_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCent.KeyPress
        ' KeyAscii is the key's character code. The handler sets it to 0 to reject the key and
        ' turns it back into a Char at the end.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim dblIncs As Double
        ' Each Double starts at 0, so every unit except the one read from this box reaches
        ' ConvertLength as 0. Typing 250 and Enter here sends dblCentimeters = 250 with the other
        ' nine at 0.
        Dim dblCentimeters As Double
        Dim dblFeet As Double
        Dim dblKilometer As Double
        Dim dblMeters As Double
        Dim dblMicroinch As Double
        Dim dblMicrons As Double
        Dim dblMilimeter As Double
        Dim dblYard As Double
        Dim dblMile As Double

        Try

            ' The accepted codes are 8 for Backspace, 13 for Enter, 48 to 57 for the digits 0 to
            ' 9, and 46 for the period. A minus sign, comma, space or letter matches none of them
            ' and falls to the Else branch. The empty Then branch leaves accepted codes unchanged.
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 _
                Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 _
                Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If

            ' Digits, the period and Backspace only edit the text. The whole set of boxes is
            ' recalculated only when Enter is pressed.
            If KeyAscii = 13 Then
                ' CDbl throws on text such as an empty box or "1.2.3", and the Catch below reports
                ' it. Math.Abs makes a value that arrived without the key filter, for example a
                ' pasted "-4", become 4.
                dblCentimeters = Math.Abs(CDbl(txtCent.Text))
                ' The argument order is inches, millimeters, microinches, microns, centimeters,
                ' meters, kilometers, feet, miles, yards, which differs from the order of the
                ' declarations above. Keep this order in every handler, because the call relies on
                ' position.
                ConvertLength(dblIncs, dblMilimeter, dblMicroinch, dblMicrons, dblCentimeters, dblMeters, dblKilometer, dblFeet, dblMile, dblYard)
                ' All ten locals are copied back, so any value ConvertLength wrote into its
                ' parameters reaches its box. No box is touched before this point, so a failure in
                ' CDbl or ConvertLength leaves all ten unchanged.
                txtIncs.Text = CStr(dblIncs)
                txtMili.Text = CStr(dblMilimeter)
                txtmicroinch.Text = CStr(dblMicroinch)
                txtMicron.Text = CStr(dblMicrons)
                ' This also rewrites the box the user typed in, in CStr's form of the number. For
                ' example, "007.50" comes back as "7.5".
                txtCent.Text = CStr(dblCentimeters)
                txtMete.Text = CStr(dblMeters)
                txtKilo.Text = CStr(dblKilometer)
                txtFeet.Text = CStr(dblFeet)
                txtMile.Text = CStr(dblMile)
                txtYard.Text = CStr(dblYard)
            End If

        Catch exp As Exception
            ' Shows the exception message and stack trace under a fixed caption. No exception
            ' leaves the handler, and KeyAscii still holds 13 here, so the code after the Try
            ' still runs for Enter.
            MessageBox.Show(exp.Message & vbNewLine & exp.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' Rejected keys become Chr(0). Accepted keys are written back as the same character they
        ' arrived as.
        eventArgs.KeyChar = Chr(KeyAscii)
        ' Marking the event handled stops the TextBox from inserting the rejected character.
        ' Accepted keys, including Enter, are passed on normally.
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Handles keys in the feet box. Apart from the source local, it matches the centimeter handler
    ''' step for step.
    ''' </summary>
    Private Sub txtFeet_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtFeet.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim dblFeet As Double
        Dim dblIncs As Double
        Dim dblCentimeters As Double
        Dim dblKilometer As Double
        Dim dblMeters As Double
        Dim dblMicroinch As Double
        Dim dblMicrons As Double
        Dim dblMilimeter As Double
        Dim dblYard As Double
        Dim dblMile As Double

        Try

            ' The same whitelist as in every handler: Backspace, Enter, the digits and the period.
            ' Any other code is replaced by 0.
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 _
                Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 _
                Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If

            If KeyAscii = 13 Then
                ' Seeds only dblFeet. For example, "12" and Enter gives dblFeet = 12 and leaves
                ' the other nine at 0 for ConvertLength.
                dblFeet = Math.Abs(CDbl(txtFeet.Text))
                ConvertLength(dblIncs, dblMilimeter, dblMicroinch, dblMicrons, dblCentimeters, dblMeters, dblKilometer, dblFeet, dblMile, dblYard)
                txtIncs.Text = CStr(dblIncs)
                txtMili.Text = CStr(dblMilimeter)
                txtmicroinch.Text = CStr(dblMicroinch)
                txtMicron.Text = CStr(dblMicrons)
                txtCent.Text = CStr(dblCentimeters)
                txtMete.Text = CStr(dblMeters)
                txtKilo.Text = CStr(dblKilometer)
                ' The feet box gets back its own value as returned in dblFeet after the call, not
                ' the text the user typed.
                txtFeet.Text = CStr(dblFeet)
                txtMile.Text = CStr(dblMile)
                txtYard.Text = CStr(dblYard)
            End If

        Catch exp As Exception
            ' A non-numeric feet entry such as "." followed by more periods fails in CDbl before
            ' any box is written.
            MessageBox.Show(exp.Message & vbNewLine & exp.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Handles keys in the inches box. Its local dblIncs is the first argument in the ConvertLength
    ''' call.
    ''' </summary>
    Private Sub txtIncs_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtIncs.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim dblIncs As Double
        Dim dblCentimeters As Double
        Dim dblFeet As Double
        Dim dblKilometer As Double
        Dim dblMeters As Double
        Dim dblMicroinch As Double
        Dim dblMicrons As Double
        Dim dblMilimeter As Double
        Dim dblYard As Double
        Dim dblMile As Double

        Try

            ' An unlisted key gets KeyAscii = 0 here. That code is what later makes the handler
            ' set Handled and drop the key.
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 _
             Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 _
                Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' The inches value is the only local set before the call. An empty inches box
                ' makes CDbl throw and the conversion is skipped.
                dblIncs = Math.Abs(CDbl(txtIncs.Text))
                ConvertLength(dblIncs, dblMilimeter, dblMicroinch, dblMicrons, dblCentimeters, dblMeters, dblKilometer, dblFeet, dblMile, dblYard)
                txtIncs.Text = CStr(dblIncs)
                txtMili.Text = CStr(dblMilimeter)
                txtmicroinch.Text = CStr(dblMicroinch)
                txtMicron.Text = CStr(dblMicrons)
                txtCent.Text = CStr(dblCentimeters)
                txtMete.Text = CStr(dblMeters)
                txtKilo.Text = CStr(dblKilometer)
                txtFeet.Text = CStr(dblFeet)
                txtMile.Text = CStr(dblMile)
                txtYard.Text = CStr(dblYard)
            End If
        Catch exp As Exception
            ' After this message, the typed Enter is still passed to the inches box, because
            ' KeyAscii was not reset.
            MessageBox.Show(exp.Message & vbNewLine & exp.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Handles keys in the kilometer box. Its value goes in as the seventh argument of
    ''' ConvertLength.
    ''' </summary>
    Private Sub txtKilo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtKilo.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim dblKilometer As Double
        Dim dblIncs As Double
        Dim dblCentimeters As Double
        Dim dblFeet As Double
        Dim dblMeters As Double
        Dim dblMicroinch As Double
        Dim dblMicrons As Double
        Dim dblMilimeter As Double
        Dim dblYard As Double
        Dim dblMile As Double

        Try

            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 _
                Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 _
                Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' Only dblKilometer is filled from text. For example, "3" and Enter sends 3 here
                ' and zeros everywhere else.
                dblKilometer = Math.Abs(CDbl(txtKilo.Text))
                ConvertLength(dblIncs, dblMilimeter, dblMicroinch, dblMicrons, dblCentimeters, dblMeters, dblKilometer, dblFeet, dblMile, dblYard)
                txtIncs.Text = CStr(dblIncs)
                txtMili.Text = CStr(dblMilimeter)
                txtmicroinch.Text = CStr(dblMicroinch)
                txtMicron.Text = CStr(dblMicrons)
                txtCent.Text = CStr(dblCentimeters)
                txtMete.Text = CStr(dblMeters)
                ' The kilometer box is rewritten from dblKilometer after the call, so it shows
                ' whatever value the call left in that local.
                txtKilo.Text = CStr(dblKilometer)
                txtFeet.Text = CStr(dblFeet)
                txtMile.Text = CStr(dblMile)
                txtYard.Text = CStr(dblYard)
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message & vbNewLine & exp.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Handles keys in the meter box. Its value goes in as the sixth argument of ConvertLength.
    ''' </summary>
    Private Sub txtMete_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMete.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim dblIncs As Double
        Dim dblCentimeters As Double
        Dim dblFeet As Double
        Dim dblKilometer As Double
        Dim dblMeters As Double
        Dim dblMicroinch As Double
        Dim dblMicrons As Double
        Dim dblMilimeter As Double
        Dim dblYard As Double
        Dim dblMile As Double

        Try

            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 _
                Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 _
                Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' Seeds dblMeters from the meter box. A period typed alone before Enter is passed
                ' through by the filter, so CDbl is what decides whether the text is a number.
                dblMeters = Math.Abs(CDbl(txtMete.Text))
                ConvertLength(dblIncs, dblMilimeter, dblMicroinch, dblMicrons, dblCentimeters, dblMeters, dblKilometer, dblFeet, dblMile, dblYard)
                txtIncs.Text = CStr(dblIncs)
                txtMili.Text = CStr(dblMilimeter)
                txtmicroinch.Text = CStr(dblMicroinch)
                txtMicron.Text = CStr(dblMicrons)
                txtCent.Text = CStr(dblCentimeters)
                ' The meter box is included in the write-back like every other box, so all ten
                ' show values from the same call.
                txtMete.Text = CStr(dblMeters)
                txtKilo.Text = CStr(dblKilometer)
                txtFeet.Text = CStr(dblFeet)
                txtMile.Text = CStr(dblMile)
                txtYard.Text = CStr(dblYard)
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message & vbNewLine & exp.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Handles keys in the microinch box. Its value goes in as the third argument of ConvertLength.
    ''' </summary>
    Private Sub txtmicroinch_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtmicroinch.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim dblMicroinch As Double
        Dim dblIncs As Double
        Dim dblCentimeters As Double
        Dim dblFeet As Double
        Dim dblKilometer As Double
        Dim dblMeters As Double
        Dim dblMicrons As Double
        Dim dblMilimeter As Double
        Dim dblYard As Double
        Dim dblMile As Double

        Try

            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 _
                Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 _
                Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' Only dblMicroinch carries input into the call. The other nine locals hold their
                ' default of 0 here.
                dblMicroinch = Math.Abs(CDbl(txtmicroinch.Text))
                ConvertLength(dblIncs, dblMilimeter, dblMicroinch, dblMicrons, dblCentimeters, dblMeters, dblKilometer, dblFeet, dblMile, dblYard)
                txtIncs.Text = CStr(dblIncs)
                txtMili.Text = CStr(dblMilimeter)
                txtmicroinch.Text = CStr(dblMicroinch)
                txtMicron.Text = CStr(dblMicrons)
                txtCent.Text = CStr(dblCentimeters)
                txtMete.Text = CStr(dblMeters)
                txtKilo.Text = CStr(dblKilometer)
                txtFeet.Text = CStr(dblFeet)
                txtMile.Text = CStr(dblMile)
                txtYard.Text = CStr(dblYard)
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message & vbNewLine & exp.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' A rejected key in the microinch box ends here as Chr(0) and is then marked handled.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Handles keys in the micron box. Its value goes in as the fourth argument of ConvertLength.
    ''' </summary>
    Private Sub txtMicron_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMicron.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim dblMicrons As Double
        Dim dblIncs As Double
        Dim dblCentimeters As Double
        Dim dblFeet As Double
        Dim dblKilometer As Double
        Dim dblMeters As Double
        Dim dblMicroinch As Double
        Dim dblMilimeter As Double
        Dim dblYard As Double
        Dim dblMile As Double

        Try

            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 _
                Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 _
                Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' Seeds dblMicrons from the micron box. Text the filter could not block, such as
                ' pasted text, is still checked by CDbl and made non-negative by Math.Abs.
                dblMicrons = Math.Abs(CDbl(txtMicron.Text))
                ConvertLength(dblIncs, dblMilimeter, dblMicroinch, dblMicrons, dblCentimeters, dblMeters, dblKilometer, dblFeet, dblMile, dblYard)
                txtIncs.Text = CStr(dblIncs)
                txtMili.Text = CStr(dblMilimeter)
                txtmicroinch.Text = CStr(dblMicroinch)
                txtMicron.Text = CStr(dblMicrons)
                txtCent.Text = CStr(dblCentimeters)
                txtMete.Text = CStr(dblMeters)
                txtKilo.Text = CStr(dblKilometer)
                txtFeet.Text = CStr(dblFeet)
                txtMile.Text = CStr(dblMile)
                txtYard.Text = CStr(dblYard)
            End If

        Catch exp As Exception
            ' A failed parse of the micron box reports the error and leaves every box as it was.
            MessageBox.Show(exp.Message & vbNewLine & exp.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Handles keys in the mile box. Its value goes in as the ninth argument of ConvertLength.
    ''' </summary>
    Private Sub txtMile_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMile.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim dblIncs As Double
        Dim dblCentimeters As Double
        Dim dblFeet As Double
        Dim dblKilometer As Double
        Dim dblMeters As Double
        Dim dblMicroinch As Double
        Dim dblMicrons As Double
        Dim dblMilimeter As Double
        Dim dblYard As Double
        Dim dblMile As Double

        Try

            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 _
                Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 _
                Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' Seeds dblMile. For example, "0.5" and Enter gives dblMile = 0.5, and every other
                ' local is 0 going into the call.
                dblMile = Math.Abs(CDbl(txtMile.Text))
                ConvertLength(dblIncs, dblMilimeter, dblMicroinch, dblMicrons, dblCentimeters, dblMeters, dblKilometer, dblFeet, dblMile, dblYard)
                txtIncs.Text = CStr(dblIncs)
                txtMili.Text = CStr(dblMilimeter)
                txtmicroinch.Text = CStr(dblMicroinch)
                txtMicron.Text = CStr(dblMicrons)
                txtCent.Text = CStr(dblCentimeters)
                txtMete.Text = CStr(dblMeters)
                txtKilo.Text = CStr(dblKilometer)
                txtFeet.Text = CStr(dblFeet)
                ' The mile box is refreshed from dblMile, so text such as "0.50" comes back as
                ' "0.5".
                txtMile.Text = CStr(dblMile)
                txtYard.Text = CStr(dblYard)
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message & vbNewLine & exp.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Handles keys in the millimeter box. Its value goes in as the second argument of
    ''' ConvertLength.
    ''' </summary>
    Private Sub txtMili_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtMili.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim dblMilimeter As Double
        Dim dblIncs As Double
        Dim dblCentimeters As Double
        Dim dblFeet As Double
        Dim dblKilometer As Double
        Dim dblMeters As Double
        Dim dblMicroinch As Double
        Dim dblMicrons As Double
        Dim dblYard As Double
        Dim dblMile As Double

        Try

            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 _
                Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 _
                Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' Only dblMilimeter is read from its box. An entry of "0" sends all ten locals
                ' into the call as 0.
                dblMilimeter = Math.Abs(CDbl(txtMili.Text))
                ConvertLength(dblIncs, dblMilimeter, dblMicroinch, dblMicrons, dblCentimeters, dblMeters, dblKilometer, dblFeet, dblMile, dblYard)
                txtIncs.Text = CStr(dblIncs)
                txtMili.Text = CStr(dblMilimeter)
                txtmicroinch.Text = CStr(dblMicroinch)
                txtMicron.Text = CStr(dblMicrons)
                txtCent.Text = CStr(dblCentimeters)
                txtMete.Text = CStr(dblMeters)
                txtKilo.Text = CStr(dblKilometer)
                txtFeet.Text = CStr(dblFeet)
                txtMile.Text = CStr(dblMile)
                txtYard.Text = CStr(dblYard)
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message & vbNewLine & exp.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        ' The key handling at the end of the millimeter handler is the same as in the others:
        ' rejected codes become Chr(0) and are then marked handled.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Handles keys in the yard box. Its value goes in as the last argument of ConvertLength.
    ''' </summary>
    Private Sub txtYard_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtYard.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim dblYard As Double
        Dim dblIncs As Double
        Dim dblCentimeters As Double
        Dim dblFeet As Double
        Dim dblKilometer As Double
        Dim dblMeters As Double
        Dim dblMicroinch As Double
        Dim dblMicrons As Double
        Dim dblMilimeter As Double
        Dim dblMile As Double

        Try

            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 _
                Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 _
                Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' Seeds dblYard from the yard box as a non-negative Double. The nine other locals
                ' go into the call at 0.
                dblYard = Math.Abs(CDbl(txtYard.Text))
                ConvertLength(dblIncs, dblMilimeter, dblMicroinch, dblMicrons, dblCentimeters, dblMeters, dblKilometer, dblFeet, dblMile, dblYard)
                txtIncs.Text = CStr(dblIncs)
                txtMili.Text = CStr(dblMilimeter)
                txtmicroinch.Text = CStr(dblMicroinch)
                txtMicron.Text = CStr(dblMicrons)
                txtCent.Text = CStr(dblCentimeters)
                txtMete.Text = CStr(dblMeters)
                txtKilo.Text = CStr(dblKilometer)
                txtFeet.Text = CStr(dblFeet)
                txtMile.Text = CStr(dblMile)
                ' The last write-back puts the yard result into its own box, which completes the
                ' refresh of all ten boxes from a single call.
                txtYard.Text = CStr(dblYard)
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message & vbNewLine & exp.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' Enter is left as code 13 and is not marked handled, so the yard box still receives it
        ' after the boxes are refreshed.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
End Class
