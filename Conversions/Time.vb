''' <summary>
''' Converts a time amount typed into any one of eight text boxes (years, months, days, hours,
''' minutes, seconds, milliseconds, nanoseconds) into the other seven units. Each box's KeyPress
''' handler lets through only digits, the period, Backspace and Enter. When Enter is pressed, that
''' box becomes the source: its text is rewritten as an absolute value and the other boxes are
''' overwritten. The boxes' text is the only shared state, and every conversion uses fixed factors
''' built on a 365-day year and a 30-day month. Any exception is shown in a message box with its
''' stack trace.
''' </summary>
Public Class Time

    Private Sub txt_Day_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_Day.KeyPress
        ' Asc gives the character code of the key; 8 is Backspace, 13 is Enter, 46 is the period
        ' and 48 to 57 are the digits 0 to 9.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                ' Any other key gets code 0, which later suppresses it; a typed minus sign is
                ' therefore blocked.
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                ' Val reads only the leading numeric part of the text, so "1.5.2" becomes 1.5 and
                ' an empty box becomes 0; Math.Abs turns a negative value, such as one pasted in,
                ' into a positive one.
                txt_Day.Text = Math.Abs(Val(txt_Day.Text))
                ' The string is implicitly converted to Double before the multiply, and the
                ' product goes back through Val into text; 0.002739726027 is 1/365, so 730 days
                ' gives about 2 years.
                txt_year.Text = Val(txt_Day.Text * 0.002739726027)
                ' 0.03333333333 is 1/30, matching the 30-day month used by the month handler's
                ' factor of 30.
                txt_Month.Text = Val(txt_Day.Text * 0.03333333333)
                txt_Hour.Text = Val(txt_Day.Text * 24)
                txt_Minute.Text = Val(txt_Day.Text * 1440)
                txt_Second.Text = Val(txt_Day.Text * 86400)
                ' 86400 seconds times 1e9 gives 8.64e13 nanoseconds per day.
                txt_Nano.Text = Val(txt_Day.Text * 8.64e13) 'is actually 8.64e+13
                txt_Milli.Text = Val(txt_Day.Text * 8.64e7) '8.64e+7
            End If
        Catch ex As Exception
            ' Because the exception is caught here, the key-suppression steps below still run.
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try
        ' Writing the code back passes the key through unchanged; code 0 becomes Chr(0), and
        ' Handled then stops it from reaching the box.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Enter keeps code 13, so it is not marked handled and still reaches the text box.
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txt_Hour_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_Hour.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                txt_Hour.Text = Math.Abs(Val(txt_Hour.Text))

                ' 1.141552511E-04 is 1/8760, the hours in a 365-day year.
                txt_year.Text = Val(txt_Hour.Text * 1.141552511E-04)
                txt_Month.Text = Val(txt_Hour.Text * 1.388888889E-03)
                ' The factor is rounded, so 48 hours gives about 2.0000000002 days instead of
                ' exactly 2, and the extra digits show in the box.
                txt_Day.Text = Val(txt_Hour.Text * 4.166666667E-02)
                txt_Minute.Text = Val(txt_Hour.Text * 60)
                txt_Second.Text = Val(txt_Hour.Text * 3600)
                txt_Nano.Text = Val(txt_Hour.Text * 3.6e12) '3.6e+12
                ' 3600 seconds times 1000 gives the milliseconds in one hour.
                txt_Milli.Text = Val(txt_Hour.Text * 3600000) '3.6e+6
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txt_Milli_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_Milli.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                txt_Milli.Text = Math.Abs(Val(txt_Milli.Text))

                ' 3.170979198E-11 is 1/3.1536e10, the milliseconds in a 365-day year.
                txt_year.Text = Val(txt_Milli.Text * 3.170979198E-11)
                txt_Day.Text = Val(txt_Milli.Text * 1.157407407E-08)
                txt_Hour.Text = Val(txt_Milli.Text * 2.777777778E-07)
                ' 2.592e9 is 30 × 86,400,000, the milliseconds in a 30-day month; this line
                ' divides by it, where the lines above multiply by a rounded reciprocal.
                txt_Month.Text = Val(txt_Milli.Text / 2.592e+9)
                txt_Minute.Text = Val(txt_Milli.Text / 60000)
                ' A millisecond is 1e6 nanoseconds, so large millisecond values can give results
                ' that Val shows in exponent form.
                txt_Nano.Text = Val(txt_Milli.Text * 1.0E+06)
                txt_Second.Text = Val(txt_Milli.Text * 0.001)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txt_Minute_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_Minute.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                txt_Minute.Text = Math.Abs(Val(txt_Minute.Text))

                ' 525600 is 365 × 1440, the minutes in a year.
                txt_year.Text = Val(txt_Minute.Text / 525600)
                txt_Day.Text = Val(txt_Minute.Text * 0.0006944444444)
                txt_Hour.Text = Val(txt_Minute.Text * 1.666666667E-02)
                ' 43200 is 30 × 1440, the minutes in a 30-day month.
                txt_Month.Text = Val(txt_Minute.Text / 43200)
                txt_Second.Text = Val(txt_Minute.Text * 60)
                ' 60 seconds times 1e9 gives 6.0E+10 nanoseconds per minute.
                txt_Nano.Text = Val(txt_Minute.Text * 6.0E+10)
                txt_Milli.Text = Val(txt_Minute.Text * 60000)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txt_Month_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_Month.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                txt_Month.Text = Math.Abs(Val(txt_Month.Text))

                ' 12.16666667 is 365/30, the number of 30-day months in a 365-day year, so 73
                ' months gives about 6 years.
                txt_year.Text = Val(txt_Month.Text / 12.16666667)
                txt_Day.Text = Val(txt_Month.Text * 30)
                txt_Hour.Text = Val(txt_Month.Text * 720)
                txt_Minute.Text = Val(txt_Month.Text * 43200)
                ' The second, nanosecond and millisecond factors are 30 days times 86400, 8.64e13
                ' and 8.64e7.
                txt_Second.Text = Val(txt_Month.Text * 2.592e+6)
                txt_Nano.Text = Val(txt_Month.Text * 2.592e+15)
                txt_Milli.Text = Val(txt_Month.Text * 2.592e+9)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txt_Nano_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_Nano.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                txt_Nano.Text = Math.Abs(Val(txt_Nano.Text))

                ' 3.170979198E-17 is 1/3.1536e16, the nanoseconds in a 365-day year; like the
                ' other reciprocals it is rounded to ten digits.
                txt_year.Text = Val(txt_Nano.Text * 3.170979198E-17)
                txt_Day.Text = Val(txt_Nano.Text * 1.157407407E-14)
                txt_Hour.Text = Val(txt_Nano.Text * 2.777777778E-13)
                ' 3.858024691E-16 is 1/2.592e15, the nanoseconds in a 30-day month.
                txt_Month.Text = Val(txt_Nano.Text * 3.858024691E-16)
                txt_Minute.Text = Val(txt_Nano.Text * 1.666666667E-11)
                txt_Milli.Text = Val(txt_Nano.Text * 1.0E-06)
                ' Seconds divide by 1e9 exactly instead of multiplying by a rounded reciprocal.
                txt_Second.Text = Val(txt_Nano.Text / 1.0E+09)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txt_Second_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_Second.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                txt_Second.Text = Math.Abs(Val(txt_Second.Text))

                ' 31536000 is 365 × 86400, the seconds in a year; dividing avoids the rounding of
                ' a reciprocal factor.
                txt_year.Text = Val(txt_Second.Text / 31536000)
                txt_Day.Text = Val(txt_Second.Text / 86400)
                ' 2.777777778E-04 is the rounded value of 1/3600.
                txt_Hour.Text = Val(txt_Second.Text * 2.777777778E-04)
                txt_Month.Text = Val(txt_Second.Text / 2.592E+6)
                txt_Minute.Text = Val(txt_Second.Text * 1.666666667E-02)
                txt_Nano.Text = Val(txt_Second.Text * 1.0E+09)
                txt_Milli.Text = Val(txt_Second.Text * 1000)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txt_year_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_year.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Try
            If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
            Else
                KeyAscii = 0
            End If
            If KeyAscii = 13 Then
                txt_year.Text = Math.Abs(Val(txt_year.Text))

                ' Uses the same 365/30 ratio as the month handler, so a conversion from years to
                ' months and back returns close to the starting value.
                txt_Month.Text = Val(txt_year.Text * 12.16666667)
                txt_Day.Text = Val(txt_year.Text * 365)
                txt_Hour.Text = Val(txt_year.Text * 8760)
                txt_Minute.Text = Val(txt_year.Text * 525600)
                txt_Second.Text = Val(txt_year.Text * 31536000)
                ' 31,536,000 seconds times 1e9 gives the nanoseconds in one year.
                txt_Nano.Text = Val(txt_year.Text * 3.1536E+16) '3.1536e+16
                ' The integer literal is too large for Integer, so Visual Basic types it as Long
                ' before the Double multiply.
                txt_Milli.Text = Val(txt_year.Text * 31536000000) '31536000000
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

End Class
