''' <summary>
''' Converts an energy value typed into one of seven text boxes into the other six units and shows
''' all seven together. Each box has its own KeyPress handler that accepts only digits, the decimal
''' point, Backspace and Enter, and rejects every other key. On Enter, the handler parses its own
''' box, passes that value with six zero-valued companions to ConvertEnergy, and writes all seven
''' results back to the boxes. The first four handlers report a failed parse with the exception text
''' and stack trace. The last three clear the offending box and show a fixed message instead.
''' </summary>
Public Class Energy

    Private Sub txteWatts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txteWatts.KeyPress
        ' This holds the key's character code, or 0 once the key is rejected; it drives both the
        ' Enter check and the final accept-or-block step.
        Dim WhatWasPressed As Short
        ' Double locals start at 0, so only the unit read from this box carries a nonzero value
        ' into ConvertEnergy.
        Dim WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts As Double
        WhatWasPressed = Asc(e.KeyChar)
        Try

            Select Case WhatWasPressed
                ' Keys 8 (Backspace), 13 (Enter), 48–57 ('0'–'9') and 46 ('.') fall through
                ' unchanged; any other code becomes 0.
                Case 8, 13, 48 To 57, Asc(".")
                Case Else
                    WhatWasPressed = 0
            End Select
            ' Only Enter triggers a conversion; digits and '.' just go into the box.
            If WhatWasPressed = 13 Then
                ' CDbl throws on empty text or text such as "1.2.3", which lands in the Catch
                ' below. Abs turns a pasted "-5" into 5, because pasted text does not raise
                ' KeyPress and so skips the filter.
                WattHours = System.Math.Abs(CDbl(txteWatts.Text))

                ' All seven variables are passed, and whatever they hold after the call is shown
                ' below, including the source unit.
                ConvertEnergy(WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts)
                ' The source box is rewritten too, so an entry like "007." is shown as "7".
                txteWatts.Text = CStr(WattHours)
                txteKilowatt.Text = CStr(KiloWattHours)
                txteBTU.Text = CStr(BTU)
                txteHorsepower.Text = CStr(Horsepower)
                txtFootPounds.Text = CStr(FootPounds)
                txtInchOunce.Text = CStr(InchOunce)
                txtElectronVolts.Text = CStr(ElectronVolts)
            End If
        Catch ex As Exception

            ' Because this is inside the Try, the key filter above has already run, and the code
            ' after End Try still applies the filtered key.
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' An accepted key keeps its character, e.g. '5' stays Chr(53). A rejected 'a' (97) becomes
        ' Chr(0) and is marked handled below, so the box inserts nothing.
        e.KeyChar = Chr(WhatWasPressed)
        If WhatWasPressed = 0 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same filter-then-convert flow as the watt box, with kilowatt hours as the value read from
    ''' input.
    ''' </summary>
    Private Sub txteKilowatt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txteKilowatt.KeyPress
        Dim WhatWasPressed As Short
        Dim WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts As Double
        WhatWasPressed = Asc(e.KeyChar)
        Try
            Select Case WhatWasPressed
                Case 8, 13, 48 To 57, Asc(".")
                Case Else
                    WhatWasPressed = 0
            End Select
            If WhatWasPressed = 13 Then
                ' The other six variables are still 0 here, so only the kilowatt value is
                ' supplied.
                KiloWattHours = System.Math.Abs(CDbl(txteKilowatt.Text))
                ConvertEnergy(WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts)
                txteWatts.Text = CStr(WattHours)
                txteKilowatt.Text = CStr(KiloWattHours)
                txteBTU.Text = CStr(BTU)
                txteHorsepower.Text = CStr(Horsepower)
                txtFootPounds.Text = CStr(FootPounds)
                txtInchOunce.Text = CStr(InchOunce)
                txtElectronVolts.Text = CStr(ElectronVolts)
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' Enter leaves KeyChar as Chr(13) and Handled false, exactly like an accepted digit.
        e.KeyChar = Chr(WhatWasPressed)
        If WhatWasPressed = 0 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same flow, with BTU as the value read from input.
    ''' </summary>
    Private Sub txteBTU_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txteBTU.KeyPress
        Dim WhatWasPressed As Short
        Dim WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts As Double
        WhatWasPressed = Asc(e.KeyChar)
        Try
            Select Case WhatWasPressed
                Case 8, 13, 48 To 57, Asc(".")
                Case Else
                    WhatWasPressed = 0
            End Select
            If WhatWasPressed = 13 Then

                ' A non-numeric or empty box throws here, so no box is updated for that Enter
                ' press.
                BTU = System.Math.Abs(CDbl(txteBTU.Text))
                ConvertEnergy(WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts)
                txteWatts.Text = CStr(WattHours)
                txteKilowatt.Text = CStr(KiloWattHours)
                txteBTU.Text = CStr(BTU)
                txteHorsepower.Text = CStr(Horsepower)
                txtFootPounds.Text = CStr(FootPounds)
                txtInchOunce.Text = CStr(InchOunce)
                txtElectronVolts.Text = CStr(ElectronVolts)
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        e.KeyChar = Chr(WhatWasPressed)
        If WhatWasPressed = 0 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same flow, with horsepower as the value read from input.
    ''' </summary>
    Private Sub txteHorsepower_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txteHorsepower.KeyPress
        Dim WhatWasPressed As Short
        Dim WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts As Double
        WhatWasPressed = Asc(e.KeyChar)
        Try
            Select Case WhatWasPressed
                Case 8, 13, 48 To 57, Asc(".")
                Case Else
                    WhatWasPressed = 0
            End Select
            If WhatWasPressed = 13 Then
                ' Abs applies here as in the other handlers, so the value passed on is never
                ' negative.
                Horsepower = System.Math.Abs(CDbl(txteHorsepower.Text))
                ConvertEnergy(WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts)
                txteWatts.Text = CStr(WattHours)
                txteKilowatt.Text = CStr(KiloWattHours)
                txteBTU.Text = CStr(BTU)
                txteHorsepower.Text = CStr(Horsepower)
                txtFootPounds.Text = CStr(FootPounds)
                txtInchOunce.Text = CStr(InchOunce)
                txtElectronVolts.Text = CStr(ElectronVolts)
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        e.KeyChar = Chr(WhatWasPressed)
        If WhatWasPressed = 0 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Unlike the four handlers above, this one filters the key before the Try, and its Catch
    ''' clears the box instead of showing the exception details.
    ''' </summary>
    Private Sub txtFootPounds_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFootPounds.KeyPress
        Dim WhatWasPressed As Short
        Dim WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts As Double

        WhatWasPressed = Asc(e.KeyChar)
        ' The filter runs outside the Try, so a parse failure cannot skip it.
        Select Case WhatWasPressed
            Case 8, 13, 48 To 57, Asc(".")
            Case Else
                WhatWasPressed = 0
        End Select
        Try
            If WhatWasPressed = 13 Then

                ' An empty box or a second '.' makes CDbl throw, which sends control to the Catch.
                FootPounds = System.Math.Abs(CDbl(txtFootPounds.Text))
                ConvertEnergy(WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts)

                txteWatts.Text = CStr(WattHours)
                txteKilowatt.Text = CStr(KiloWattHours)
                txteBTU.Text = CStr(BTU)
                txteHorsepower.Text = CStr(Horsepower)
                txtFootPounds.Text = CStr(FootPounds)
                txtInchOunce.Text = CStr(InchOunce)
                txtElectronVolts.Text = CStr(ElectronVolts)


            End If
        Catch ex As Exception
            ' The box is cleared so the bad text does not stay for the next Enter; the other six
            ' boxes keep their previous values.
            txtFootPounds.Text = ""
            MessageBox.Show("Can't convert ! Enter numeric value only !", "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
        ' After the Catch runs, Enter still passes through here as Chr(13), unhandled.
        e.KeyChar = Chr(WhatWasPressed)
        If WhatWasPressed = 0 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same flow and error handling as the foot-pound box, with inch-ounce as the value read from
    ''' input.
    ''' </summary>
    Private Sub txtInchOunce_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInchOunce.KeyPress
        Dim WhatWasPressed As Short
        Dim WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts As Double

        WhatWasPressed = Asc(e.KeyChar)
        Select Case WhatWasPressed
            Case 8, 13, 48 To 57, Asc(".")
            Case Else
                WhatWasPressed = 0
        End Select
        Try
            If WhatWasPressed = 13 Then

                ' Only this box's text is parsed; the other boxes' current contents are ignored
                ' and replaced below.
                InchOunce = System.Math.Abs(CDbl(txtInchOunce.Text))
                ConvertEnergy(WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts)

                txteWatts.Text = CStr(WattHours)
                txteKilowatt.Text = CStr(KiloWattHours)
                txteBTU.Text = CStr(BTU)
                txteHorsepower.Text = CStr(Horsepower)
                txtFootPounds.Text = CStr(FootPounds)
                txtInchOunce.Text = CStr(InchOunce)
                txtElectronVolts.Text = CStr(ElectronVolts)


            End If
        Catch ex As Exception
            ' Only this box is cleared; earlier results in the other boxes remain on screen.
            txtInchOunce.Text = ""
            MessageBox.Show("Can't convert ! Enter numeric value only !", "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
        e.KeyChar = Chr(WhatWasPressed)
        If WhatWasPressed = 0 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same flow and error handling as the foot-pound box, with electron volts as the value read
    ''' from input.
    ''' </summary>
    Private Sub txtElectronVolts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtElectronVolts.KeyPress
        Dim WhatWasPressed As Short
        Dim WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts As Double

        WhatWasPressed = Asc(e.KeyChar)
        Select Case WhatWasPressed
            Case 8, 13, 48 To 57, Asc(".")
            Case Else
                WhatWasPressed = 0
        End Select
        Try
            If WhatWasPressed = 13 Then

                ' As in the other handlers, the six other units go in as 0, and all seven are
                ' refreshed from what ConvertEnergy leaves in them.
                ElectronVolts = System.Math.Abs(CDbl(txtElectronVolts.Text))
                ConvertEnergy(WattHours, KiloWattHours, BTU, Horsepower, FootPounds, InchOunce, ElectronVolts)

                txteWatts.Text = CStr(WattHours)
                txteKilowatt.Text = CStr(KiloWattHours)
                txteBTU.Text = CStr(BTU)
                txteHorsepower.Text = CStr(Horsepower)
                txtFootPounds.Text = CStr(FootPounds)
                txtInchOunce.Text = CStr(InchOunce)
                txtElectronVolts.Text = CStr(ElectronVolts)


            End If
        Catch ex As Exception
            ' Clearing this box leaves it empty, so pressing Enter again immediately fails the
            ' same way.
            txtElectronVolts.Text = ""
            MessageBox.Show("Can't convert ! Enter numeric value only !", "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
        ' Setting KeyChar to Chr(0) alone does not block the key; the Handled flag set below is
        ' what stops the insertion.
        e.KeyChar = Chr(WhatWasPressed)
        If WhatWasPressed = 0 Then
            e.Handled = True
        End If
    End Sub

End Class
