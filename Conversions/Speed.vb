' Keeps six speed text boxes in step. Whichever box the user presses Enter in becomes the source,
' and the other five are overwritten with its value converted to their unit. Every handler follows
' the same pattern: it filters the key, and on Enter it writes the absolute value back into its
' own box, then fills the five targets from that box's text. The text boxes are the only shared
' state, so no handler reads a target it has just written. Any exception during conversion is
' shown in a message box, and the key is still accepted or rejected afterwards.
Imports System.Windows.Forms
Public Class Speed

	''' <summary>
	''' The source here is feet per second: 10 ft/s gives 6.818181818 mph, 10.9728 km/h and 3.048
	''' m/s.
	''' </summary>
	Private Sub txt_foot_second_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_foot_second.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Try

			' Only backspace (8), Enter (13), the digits 48 to 57 and the period (46) pass. More
			' than one period can be typed, and on Enter CDbl then throws and control goes to the
			' Catch.
			If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 _
			Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 _
			Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
			Else
				' Zero marks the key as rejected. The code after the Try turns it into Handled =
				' True, so the box never receives letters, minus signs or other characters.
				KeyAscii = 0
			End If

			If KeyAscii = 13 Then

				' Writing the absolute value back first means every conversion below reads a
				' non-negative number. An empty box makes CDbl throw here, so no target changes.
				txt_foot_second.Text = Math.Abs(CDbl(txt_foot_second.Text))
				' Str then Val turns the product into text and back into a Double, with the period
				' as the decimal separator. The assignment then renders it as text again.
				txt_Miles_hour.Text = Val(Str(CDbl(txt_foot_second.Text) * 0.6818181818)) 'mph 0.6818181818 1/1.4666666666666667
				txt_Kilo_hour.Text = Val(Str(CDbl(txt_foot_second.Text) * 1.09728)) 'kmh 1.09728
				txt_meters_second.Text = Val(Str(CDbl(txt_foot_second.Text) * 0.3048)) 'm/s 0.3048
				txt_Knot.Text = Val(Str(CDbl(txt_foot_second.Text) * 0.5924838013)) 'kn 0.5924838013
				' The light box holds the fraction of the speed of light, with 983571056.4 ft/s as
				' one unit, so 1 ft/s shows about 1.0167E-09.
				txt_light.Text = Val(Str(CDbl(txt_foot_second.Text) / 983571056.4))

			End If

		Catch exc As Exception
			' The message includes the stack trace. The Try ends here, so the key filter result
			' below is applied even after an error.
			MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
		End Try

		' Chr(0) together with Handled suppresses the key, and an accepted key is written back
		' unchanged.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' The source here is km/h. The factors are rounded to ten decimals, so 36 km/h gives about
	''' 10.0000000008 m/s (36 × 0.2777777778) rather than exactly 10.
	''' </summary>
	Private Sub txt_Kilo_hour_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_Kilo_hour.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Try

			If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 _
			Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 _
			Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
			Else
				KeyAscii = 0
			End If

			If KeyAscii = 13 Then

				txt_Kilo_hour.Text = Math.Abs(CDbl(txt_Kilo_hour.Text))
				txt_Miles_hour.Text = Val(Str(CDbl(txt_Kilo_hour.Text) * 0.6213711922)) 'mph 0.6213711922
				txt_foot_second.Text = Val(Str(CDbl(txt_Kilo_hour.Text) * 0.9113444153)) 'f/s .9113444153
				txt_meters_second.Text = Val(Str(CDbl(txt_Kilo_hour.Text) * 0.2777777778)) 'm/s 0.2777777778
				txt_Knot.Text = Val(Str(CDbl(txt_Kilo_hour.Text) * 0.5399568035)) 'kn 0.5399568035
				txt_light.Text = Val(Str(CDbl(txt_Kilo_hour.Text) / 1079252849))

			End If

		Catch exc As Exception
			MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
		End Try

		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' The source here is knots: 1 knot gives exactly 1.852 km/h and 0.5144444444 m/s.
	''' </summary>
	Private Sub txt_Knot_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_Knot.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Try

			If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 _
			Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 _
			Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
			Else
				KeyAscii = 0
			End If

			If KeyAscii = 13 Then

				txt_Knot.Text = Math.Abs(CDbl(txt_Knot.Text))
				txt_Kilo_hour.Text = Val(Str(CDbl(txt_Knot.Text) * 1.852)) 'kmh 1.852
				txt_foot_second.Text = Val(Str(CDbl(txt_Knot.Text) * 1.687809857)) 'f/s 1.687809857
				txt_Miles_hour.Text = Val(Str(CDbl(txt_Knot.Text) * 1.150779448)) 'mph 1.150779448
				txt_meters_second.Text = Val(Str(CDbl(txt_Knot.Text) * 0.5144444444)) 'm/s 0.5144444444
				txt_light.Text = Val(Str(CDbl(txt_Knot.Text) / 582749918.4))

			End If

		Catch exc As Exception
			MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
		End Try

		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' The source here is the fraction of light speed. Each target multiplies it by the speed of
	''' light in that unit, so 0.5 gives 149896229 m/s.
	''' </summary>
	Private Sub txt_light_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_light.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Try

			If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 _
			Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 _
			Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
			Else
				KeyAscii = 0
			End If

			If KeyAscii = 13 Then

				txt_light.Text = Math.Abs(CDbl(txt_light.Text))
				txt_Kilo_hour.Text = Val(Str(CDbl(txt_light.Text) * 1079252849)) 'kmh 1079252849
				txt_foot_second.Text = Val(Str(CDbl(txt_light.Text) * 983571056.4)) 'f/s 983571056.4
				txt_Miles_hour.Text = Val(Str(CDbl(txt_light.Text) * 670616629.4)) 'mph 670616629.4
				txt_Knot.Text = Val(Str(CDbl(txt_light.Text) * 582749918.4)) 'kn
				txt_meters_second.Text = Val(Str(CDbl(txt_light.Text) * 299792458)) 'm/s 299792458

			End If

		Catch exc As Exception
			MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
		End Try

		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' The source here is metres per second. The other handlers' factors are reciprocals of these,
	''' for example 3.6 here against 0.2777777778 in the km/h handler.
	''' </summary>
	Private Sub txt_meters_second_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_meters_second.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Try

			If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 _
			Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 _
			Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
			Else
				KeyAscii = 0
			End If

			If KeyAscii = 13 Then

				txt_meters_second.Text = Math.Abs(CDbl(txt_meters_second.Text))
				'1 m/s = 3.6 km/h
				txt_Kilo_hour.Text = Val(Str(CDbl(txt_meters_second.Text) * 3.6)) 'kh
				'1 m/s = 3.280839895 f/s
				txt_foot_second.Text = Val(Str(CDbl(txt_meters_second.Text) * 3.280839895)) 'fs
				'1 m/s = 2.236936292 mph
				txt_Miles_hour.Text = Val(Str(CDbl(txt_meters_second.Text) * 2.236936292)) 'mph
				'1 m/s = 1.943844492 Kts
				txt_Knot.Text = Val(Str(CDbl(txt_meters_second.Text) * 1.943844492)) 'kn
				'1 s = 1/(2.99792458*10^8 m/s)
				txt_light.Text = Val(Str(CDbl(txt_meters_second.Text) / 299792458)) 'ls

			End If

		Catch exc As Exception
			MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
		End Try

		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

	''' <summary>
	''' The source here is miles per hour. Unlike the other handlers, this one divides by the
	''' factors the others multiply by, so 60 mph gives 60 / 0.6213711922, about 96.56 km/h.
	''' </summary>
	Private Sub txt_Miles_hour_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_Miles_hour.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Try

			If KeyAscii = 8 Or KeyAscii = 13 Or KeyAscii = 48 Or KeyAscii = 49 Or KeyAscii = 50 _
			Or KeyAscii = 51 Or KeyAscii = 52 Or KeyAscii = 53 Or KeyAscii = 54 _
			Or KeyAscii = 55 Or KeyAscii = 56 Or KeyAscii = 57 Or KeyAscii = 46 Then
			Else
				KeyAscii = 0
			End If

			If KeyAscii = 13 Then

				txt_Miles_hour.Text = Math.Abs(CDbl(txt_Miles_hour.Text))
				txt_Kilo_hour.Text = Val(Str(CDbl(txt_Miles_hour.Text) / 0.6213711922)) 'kh
				txt_foot_second.Text = Val(Str(CDbl(txt_Miles_hour.Text) / 0.6818181818)) ' fs
				txt_meters_second.Text = Val(Str(CDbl(txt_Miles_hour.Text) / 2.236936292)) ' m/s
				'1 MPH = 1/1.150779448 Kn
				txt_Knot.Text = Val(Str(CDbl(txt_Miles_hour.Text) / 1.150779448)) 'kn
				' Dividing by 670616629.4, the speed of light in mph, gives the fraction of light
				' speed shown in the light box.
				txt_light.Text = Val(Str(CDbl(txt_Miles_hour.Text) / 670616629.4)) 'light

			End If

		Catch exc As Exception
			MessageBox.Show(exc.Message & vbCrLf & exc.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
		End Try

		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
