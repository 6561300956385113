' Turns five text boxes into a linked temperature converter, one box per scale. Each box's
' KeyPress handler lets through only digits, minus, period, backspace and Enter, and swallows
' every other key. On Enter it parses its own box, calls the matching Convert routine with five
' Double locals, and writes all five back into the boxes. Any parse or conversion error is shown
' in a message box, and the key is still processed. Option Strict Off is what lets each Double be
' assigned straight to a Text property.
Option Strict Off
Option Explicit On

Partial Public Class Temperture
	Inherits System.Windows.Forms.UserControl

	''' <summary>
	''' This handler and the four below differ only in which box they read and where the entered
	''' value sits in the argument list. The other locals start at zero, and whatever the Convert
	''' call leaves in them is displayed.
	''' </summary>
	Private Sub txtReaumur_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtReaumur.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Celsius As Double
        Dim Fahrenheit As Double
        Dim Kelvin As Double
        Dim Rankine As Double
        Dim Reaumur As Double

        Try
            Select Case KeyAscii
                ' The accepted codes are backspace (8), Enter (13), minus (45), period (46) and
                ' digits (48 to 57). Each character is checked alone, so text such as "1.2.3" or
                ' "5-" can still be typed and is only rejected when parsed.
                Case 8, 13, 45, 48 To 57, 46
                Case Else
                    KeyAscii = 0
            End Select
            If KeyAscii = 13 Then
                ' CDbl throws on empty or malformed text, which sends control to the Catch. The
                ' Str/Val/CStr round trip yields the same number, for example "12.5" becomes 12.5,
                ' then " 12.5", then 12.5 again.
                Dim SetReaumur As Double = CDbl(CStr(Val(Str(CDbl(txtReaumur.Text)))))
                ConvertReaumur(Celsius, Kelvin, Fahrenheit, Rankine, SetReaumur)
                txtCels.Text = Celsius
                txtFahr.Text = Fahrenheit
                txtKelv.Text = Kelvin
                ' Writing the parsed value back normalizes the entry, so "007" is redisplayed as
                ' "7".
                txtReaumur.Text = SetReaumur
                txtRankine.Text = Rankine
            End If
        Catch exp As Exception
            ' After the message box, execution continues below the Try. KeyAscii is still 13, so
            ' the Enter key is not suppressed.
            MessageBox.Show(exp.Message + vbCrLf + exp.StackTrace, "JalbeVo", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        ' For accepted keys this puts back the same character. For rejected keys it becomes
        ' Chr(0), which the next line marks as handled so the box ignores it.
        eventArgs.KeyChar = Chr(KeyAscii)

        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub txtRankine_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRankine.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Celsius As Double
        Dim Fahrenheit As Double
        Dim Kelvin As Double
        Dim Rankine As Double
        Dim Reaumur As Double

        Try
            Select Case KeyAscii
                Case 8, 13, 45, 48 To 57, 46
                Case Else
                    KeyAscii = 0
            End Select
            If KeyAscii = 13 Then
                Dim SetRankine As Double = CDbl(CStr(Val(Str(CDbl(txtRankine.Text)))))
                ' All five Convert calls share the argument order Celsius, Kelvin, Fahrenheit,
                ' Rankine, Reaumur. Here the typed value goes in the fourth position.
                ConvertRankine(Celsius, Kelvin, Fahrenheit, SetRankine, Reaumur)
                txtCels.Text = Celsius
                txtFahr.Text = Fahrenheit
                txtKelv.Text = Kelvin
                txtReaumur.Text = Reaumur
                txtRankine.Text = SetRankine
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message + vbCrLf + exp.StackTrace, "JalbeVo", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)

        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub txtCels_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCels.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Celsius As Double
        Dim Fahrenheit As Double
        Dim Kelvin As Double
        Dim Rankine As Double
        Dim Reaumur As Double

        Try
            Select Case KeyAscii
                Case 8, 13, 45, 48 To 57, 46
                Case Else
                    KeyAscii = 0
            End Select
            If KeyAscii = 13 Then
                Dim SetCelsius As Double = CDbl(CStr(Val(Str(CDbl(txtCels.Text)))))
                ' The typed Celsius value goes in the first position, and the other four locals
                ' receive the results.
                ConvertCelsius(SetCelsius, Kelvin, Fahrenheit, Rankine, Reaumur)
                txtCels.Text = SetCelsius
                txtFahr.Text = Fahrenheit
                txtKelv.Text = Kelvin
                txtReaumur.Text = Reaumur
                txtRankine.Text = Rankine
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message + vbCrLf + exp.StackTrace, "JalbeVo", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)

        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub txtFahr_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtFahr.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Celsius As Double
        Dim Fahrenheit As Double
        Dim Kelvin As Double
        Dim Rankine As Double
        Dim Reaumur As Double

        Try
            Select Case KeyAscii
                Case 8, 13, 45, 48 To 57, 46
                Case Else
                    KeyAscii = 0
            End Select
            If KeyAscii = 13 Then
                Dim SetFahrenheit As Double = CDbl(CStr(Val(Str(CDbl(txtFahr.Text)))))
                ' The typed Fahrenheit value takes the third position.
                ConvertFahrenheit(Celsius, Kelvin, SetFahrenheit, Rankine, Reaumur)
                txtCels.Text = Celsius
                txtFahr.Text = SetFahrenheit
                txtKelv.Text = Kelvin
                txtReaumur.Text = Reaumur
                txtRankine.Text = Rankine
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message + vbCrLf + exp.StackTrace, "JalbeVo", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)

        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub txtKelv_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtKelv.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Celsius As Double
        Dim Fahrenheit As Double
        Dim Kelvin As Double
        Dim Rankine As Double
        Dim Reaumur As Double

        Try
            Select Case KeyAscii
                Case 8, 13, 45, 48 To 57, 46
                Case Else
                    KeyAscii = 0
            End Select
            If KeyAscii = 13 Then
                Dim SetKelvin As Double = CDbl(CStr(Val(Str(CDbl(txtKelv.Text)))))
                ' The typed Kelvin value takes the second position.
                ConvertKelvin(Celsius, SetKelvin, Fahrenheit, Rankine, Reaumur)
                txtCels.Text = Celsius
                txtFahr.Text = Fahrenheit
                txtKelv.Text = SetKelvin
                txtReaumur.Text = Reaumur
                txtRankine.Text = Rankine
            End If
        Catch exp As Exception
            MessageBox.Show(exp.Message + vbCrLf + exp.StackTrace, "JalbeVo", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        eventArgs.KeyChar = Chr(KeyAscii)

        ' Only keys rejected by the filter above are marked handled. Enter reaches the box even
        ' after a successful conversion.
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

End Class
