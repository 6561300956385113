' A UserControl of eight linked text boxes that converts one area value into seven others. Each
' box has its own KeyPress handler with the same shape. The handler lets only backspace, Enter,
' digits and the period through. When Enter is pressed, it normalises its own box to the absolute
' value of its number and then fills every other box with that value times a fixed factor. The
' only state the handlers share is the text of the eight boxes, so each result depends solely on
' the box where Enter was pressed last.
Partial Public Class Area
	Inherits System.Windows.Forms.UserControl
	
	''' <summary>
	''' Uses the ASCII codes 8 (backspace), 13 (Enter), 48–57 (digits 0–9) and 46 (period); any
	''' other key is turned into 0 so it is swallowed at the end of the handler.
	''' </summary>
	Private Sub txtAcre_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAcre.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii = 8) Or (KeyAscii = 13) Or (KeyAscii = 48) Or (KeyAscii = 49) Or (KeyAscii = 50) Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46) Then
			
		Else
			KeyAscii = 0
		End If
		' The key filter runs before this Try, so a rejected key can never trigger the conversion
		' block below.
		Try 
			If KeyAscii = 13 Then
				' Rewriting the box first means every product below reads a plain non-negative
				' number. An empty or non-numeric box makes CDbl throw here, so no other box is
				' changed.
				txtAcre.Text = Math.Abs(CDbl(txtAcre.Text))
				' Text * factor relies on late-bound conversion of the string to Double. Str then
				' Val round-trips the product through a period-decimal string before it is
				' assigned back as text. For example, 2 in txtAcre gives 8097.166 in txtSqme.
				txtSqce.Text = Val(Str(txtAcre.Text * 40485830.0#))
				txtSqme.Text = Val(Str(txtAcre.Text * 4048.583))
				txtSqki.Text = Val(Str(txtAcre.Text * 0.004048583))
				txtSqin.Text = Val(Str(txtAcre.Text * 6275899.595))
				txtSqfe.Text = Val(Str(txtAcre.Text * 43533.15))
				txtSqmi.Text = Val(Str(txtAcre.Text * 0.001563158))
				txtDunu.Text = Val(Str(txtAcre.Text * 4.0483))
			End If 
		Catch excep As Exception
			' Shows the exception message and stack trace in a blocking dialog. Execution then
			' continues, so the key is still passed on or swallowed as decided above.
			MessageBox.Show(excep.Message & vbCrLf & excep.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
		End Try
		' A KeyAscii of 0 marks a rejected key. Setting Handled stops the text box from inserting
		' it, while accepted keys, Enter included, go through unchanged.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtDunu_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDunu.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If (KeyAscii = 8) Or (KeyAscii = 13) Or (KeyAscii = 48) Or (KeyAscii = 49) Or (KeyAscii = 50) Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46) Then
			
		Else
			KeyAscii = 0
		End If
		Try 
			If KeyAscii = 13 Then
				' Same normalise-then-multiply order as the txtAcre handler. For example, 1 here
				' yields 1000 in txtSqme and 0.2471 in txtAcre.
				txtDunu.Text = Math.Abs(CDbl(txtDunu.Text))
				txtSqce.Text = Val(Str(txtDunu.Text * 10000000#))
				txtSqme.Text = Val(Str(txtDunu.Text * 1000#))
				txtSqki.Text = Val(Str(txtDunu.Text * 0.001))
				txtSqin.Text = Val(Str(txtDunu.Text * 1550147.0#))
				txtSqfe.Text = Val(Str(txtDunu.Text * 10752.688))
				txtSqmi.Text = Val(Str(txtDunu.Text * 0.0003861))
				txtAcre.Text = Val(Str(txtDunu.Text * 0.2471))
			End If 
		Catch excep As Exception
			MessageBox.Show(excep.Message & vbCrLf & excep.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
		End Try
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtSqce_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSqce.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Unlike the first two handlers, the key filter sits inside the Try. It only compares
		' integers and cannot throw, so the behaviour is the same.
		Try 
			If (KeyAscii = 8) Or (KeyAscii = 13) Or (KeyAscii = 48) Or (KeyAscii = 49) Or (KeyAscii = 50) Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46) Then
				
			Else
				KeyAscii = 0
			End If 
			If KeyAscii = 13 Then
				' The factors below are applied to this box's own rewritten text. For example,
				' 10000 gives 1 in txtSqme and 0.001 in txtDunu.
				txtSqce.Text = Math.Abs(CDbl(txtSqce.Text))
				txtSqme.Text = Val(Str(txtSqce.Text * 0.0001))
				txtSqki.Text = Val(Str(txtSqce.Text * 0.0000000001))
				txtSqin.Text = Val(Str(txtSqce.Text * 0.15500031))
				txtSqfe.Text = Val(Str(txtSqce.Text * 0.001076391042))
				txtSqmi.Text = Val(Str(txtSqce.Text * 0.00000000003861006141))
				txtDunu.Text = Val(Str(txtSqce.Text * 0.0000001))
				txtAcre.Text = Val(Str(txtSqce.Text * 0.0000000247104393))
			End If 
		Catch excep As Exception
			MessageBox.Show(excep.Message & vbCrLf & excep.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
		End Try
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtSqfe_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSqfe.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Try 
			If (KeyAscii = 8) Or (KeyAscii = 13) Or (KeyAscii = 48) Or (KeyAscii = 49) Or (KeyAscii = 50) Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46) Then
				
			Else
				KeyAscii = 0
			End If 
			If KeyAscii = 13 Then
				' For example, 1 here gives 144 in txtSqin and 929.0304 in txtSqce.
				txtSqfe.Text = Math.Abs(CDbl(txtSqfe.Text))
				txtSqce.Text = Val(Str(txtSqfe.Text * 929.0304))
				txtSqme.Text = Val(Str(txtSqfe.Text * 0.09290304))
				txtSqki.Text = Val(Str(txtSqfe.Text * 0.00000009290304))
				txtSqin.Text = Val(Str(txtSqfe.Text * 144))
				txtSqmi.Text = Val(Str(txtSqfe.Text * 0.00000003587006428))
				txtDunu.Text = Val(Str(txtSqfe.Text * 0.000092416))
				txtAcre.Text = Val(Str(txtSqfe.Text * 0.00002295674931))
			End If 
		Catch excep As Exception
			MessageBox.Show(excep.Message & vbCrLf & excep.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
		End Try
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtSqin_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSqin.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Try 
			If (KeyAscii = 8) Or (KeyAscii = 13) Or (KeyAscii = 48) Or (KeyAscii = 49) Or (KeyAscii = 50) Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46) Then
				
			Else
				KeyAscii = 0
			End If 
			If KeyAscii = 13 Then
				' For example, 100 here gives 645.16 in txtSqce and 0.0645163 in txtSqme.
				txtSqin.Text = Math.Abs(CDbl(txtSqin.Text))
				txtSqce.Text = Val(Str(txtSqin.Text * 6.4516))
				txtSqme.Text = Val(Str(txtSqin.Text * 0.000645163))
				txtSqki.Text = Val(Str(txtSqin.Text * 0.000000000645163))
				txtSqfe.Text = Val(Str(txtSqin.Text * 0.00694))
				' This factor is written as a quotient rather than a single constant. Traced,
				' 15501472 here gives 0.003861 in txtSqmi.
				txtSqmi.Text = Val(Str(txtSqin.Text * 0.003861 / 15501472.0#))
				txtDunu.Text = Val(Str(txtSqin.Text * 0.000000645))
				txtAcre.Text = Val(Str(txtSqin.Text * 0.00000015942))
			End If 
		Catch excep As Exception
			MessageBox.Show(excep.Message & vbCrLf & excep.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
		End Try
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtSqki_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSqki.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Try 
			If (KeyAscii = 8) Or (KeyAscii = 13) Or (KeyAscii = 48) Or (KeyAscii = 49) Or (KeyAscii = 50) Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46) Then
				
			Else
				KeyAscii = 0
			End If 
			If KeyAscii = 13 Then
				txtSqki.Text = Math.Abs(CDbl(txtSqki.Text))
				' For example, 1 here gives 10000000000 in txtSqce, 1000000 in txtSqme and 247.1
				' in txtAcre.
				txtSqce.Text = Val(Str(txtSqki.Text * 10000000000.0#))
				txtSqme.Text = Val(Str(txtSqki.Text * 1000000.0#))
				txtSqin.Text = Val(Str(txtSqki.Text * 1550147200.0#))
				txtSqfe.Text = Val(Str(txtSqki.Text * 10752688))
				txtSqmi.Text = Val(Str(txtSqki.Text * 0.3861))
				txtDunu.Text = Val(Str(txtSqki.Text * 1000))
				txtAcre.Text = Val(Str(txtSqki.Text * 247.1))
			End If 
		Catch excep As Exception
			MessageBox.Show(excep.Message & vbCrLf & excep.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
		End Try
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtSqme_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSqme.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Try 
			If (KeyAscii = 8) Or (KeyAscii = 13) Or (KeyAscii = 48) Or (KeyAscii = 49) Or (KeyAscii = 50) Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46) Then
				
			Else
				KeyAscii = 0
			End If 
			If KeyAscii = 13 Then
				txtSqme.Text = Math.Abs(CDbl(txtSqme.Text))
				' For example, 1 here gives 10000 in txtSqce, 1550.1472 in txtSqin and 0.0002471
				' in txtAcre.
				txtSqce.Text = Val(Str(txtSqme.Text * 10000))
				txtSqki.Text = Val(Str(txtSqme.Text * 0.000001))
				txtSqin.Text = Val(Str(txtSqme.Text * 1550.1472))
				txtSqfe.Text = Val(Str(txtSqme.Text * 10.752688))
				txtSqmi.Text = Val(Str(txtSqme.Text * 0.0000003861))
				txtDunu.Text = Val(Str(txtSqme.Text * 0.001))
				txtAcre.Text = Val(Str(txtSqme.Text * 0.0002471))
			End If 
		Catch excep As Exception
			MessageBox.Show(excep.Message & vbCrLf & excep.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
		End Try
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtSqmi_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSqmi.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Try 
			If (KeyAscii = 8) Or (KeyAscii = 13) Or (KeyAscii = 48) Or (KeyAscii = 49) Or (KeyAscii = 50) Or (KeyAscii = 51) Or (KeyAscii = 52) Or (KeyAscii = 53) Or (KeyAscii = 54) Or (KeyAscii = 55) Or (KeyAscii = 56) Or (KeyAscii = 57) Or (KeyAscii = 46) Then
				
			Else
				KeyAscii = 0
			End If 
			If KeyAscii = 13 Then
				txtSqmi.Text = Math.Abs(CDbl(txtSqmi.Text))
				' Several targets chain 2.5899 with the factor the txtSqki handler uses for the
				' same box. For example, 1 here gives 25899000000 in txtSqce.
				txtSqce.Text = Val(Str(txtSqmi.Text * 2.5899 * 10000000000.0#))
				txtSqme.Text = Val(Str(txtSqmi.Text * 2589900.0#))
				txtSqki.Text = Val(Str(txtSqmi.Text * 2.5899))
				txtSqin.Text = Val(Str(txtSqmi.Text * 2.5899 * 1550147200.0#))
				txtSqfe.Text = Val(Str(txtSqmi.Text * 2.5899 * 10752688))
				txtDunu.Text = Val(Str(txtSqmi.Text * 2589.9))
				' For example, 1 here gives 640 in txtAcre and 2589.9 in txtDunu.
				txtAcre.Text = Val(Str(txtSqmi.Text * 640))
			End If 
		Catch excep As Exception
			MessageBox.Show(excep.Message & vbCrLf & excep.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
		End Try
		' The same rejection step as in every other handler: a zeroed key is marked handled so it
		' never reaches the box.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
