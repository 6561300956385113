' Turns fourteen text boxes on an angle user control into a linked converter. Each box has its own
' KeyPress handler that lets through only digits, the period, Backspace and Enter. On Enter, the
' handler parses that box's text, drops its sign and passes it to ConvertAngle together with
' thirteen zeroed locals. Whatever the fourteen locals hold after the call is written back, and
' argument position k always goes to the same box in every handler, so all handlers must keep one
' shared argument order. A failed parse or conversion is reported in an error message box before
' any box is rewritten.
Option Strict Off
Option Explicit On

Partial Public Class Angle
	Inherits System.Windows.Forms.UserControl
	
	''' <summary>
	''' Handles typing in the circle box. The box's own value enters the call as the first argument
	''' and is read back into this same box.
	''' </summary>
	Private Sub txtAngleCircle_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleCircle.KeyPress
        ' Asc returns the key's character code as an Integer. Storing it in a Short, and comparing
        ' that Short with Keys members below, compiles only because Option Strict is Off.
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' The Keys members used here equal the matching character codes: Back is 8 (backspace),
        ' Return is 13 (the carriage return that Enter produces), and D0 to D9 are 48 to 57 ('0'
        ' to '9'). The literal 46 is the code of the period. A minus sign, comma, letter or space
        ' falls through to the Else branch.
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' Zero marks the key as rejected. The same variable is tested again after the Try
            ' block to cancel the key, so it must stay 0 for every disallowed key.
            KeyAscii = 0
        End If
        ' All fourteen Double locals start at 0, and only the one matching this box is set before
        ' the call. So when the typed value is nonzero, the call receives exactly one nonzero
        ' argument.
        Dim CircleInput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        ' Parsing and the conversion call both sit inside this Try, so the key handling after End
        ' Try still runs when an error is shown.
        Try
            ' Only Enter triggers a conversion. Digits, periods and Backspace just edit the text
            ' and go straight to the key handling below.
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' CDbl raises an error for text that is not a number, such as an empty box or
                ' pasted letters. The filter also allows any number of periods, so this is the
                ' usual failure point. Math.Abs turns a negative value that arrived without
                ' passing the filter into its positive counterpart, e.g. -90 becomes 90.
                CircleInput = Math.Abs(CDbl(txtAngleCircle.Text))
                ' The argument order decides which box each local lands in: position 1 is the
                ' circle box and position 14 the turn box. Every handler passes its own input in
                ' its own position and keeps the same order for the rest.
                Call ConvertAngle(CircleInput, DegreesOutput, GradOutput, MilOutput, MinOutput, OctantOutput, _
                    QuadOutput, RadOutput, RevOutput, RightOutput, SecondOutput, SextantOutput, SignOutput, TurnOutput)
                ' Writing the parsed value back normalizes what was typed, e.g. 0042 comes back as
                ' 42. The box shows whatever CircleInput holds after the call.
                txtAngleCircle.Text = CStr(CircleInput)
                ' From here on, each box receives the local from its matching argument position.
                ' Any local the call leaves untouched shows as 0.
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            ' The message and stack trace are shown together, separated by a line break, in an
            ' error box with one OK button. When the failure comes from CDbl or ConvertAngle, no
            ' box has been updated yet.
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        ' Chr only ever receives 0 or one of the allowed codes, so an allowed key is put back
        ' unchanged and a rejected one becomes the null character.
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Handled is set only for rejected keys, so the text box never inserts them. Enter is
            ' left unhandled and passes on to the box like a digit would.
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Same flow as the circle handler, with the degree box's value passed as the second argument
	''' and read back into the degree box.
	''' </summary>
	Private Sub txtAngleDegree_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleDegree.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Typing 12.5 passes every character: the codes 49, 50, 46 and 53 all appear in this list.
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' A typed '-' (code 45) is dropped here, so keyboard entry in the degree box can only
            ' produce non-negative numbers.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        ' DegreesInput is the only local set before the call. The circle local in position 1 is
        ' passed as 0 from this handler.
        Dim DegreesInput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' Pressing Enter on an empty degree box makes CDbl fail, which jumps to the Catch
                ' and leaves every box as it was.
                DegreesInput = Math.Abs(CDbl(txtAngleDegree.Text))
                ' DegreesInput sits second, between CircleOutput and GradOutput. Moving it would
                ' route the typed value to another box's position.
                Call ConvertAngle(CircleOutput, DegreesInput, GradOutput, MilOutput, MinOutput, OctantOutput, _
                    QuadOutput, RadOutput, RevOutput, RightOutput, SecondOutput, SextantOutput, SignOutput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                ' The degree box is redrawn from DegreesInput, so a typed 0360 comes back as 360.
                txtAngleDegree.Text = CStr(DegreesInput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        ' For Enter this writes back Chr(13), the same carriage return that arrived.
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the grad box, whose value occupies the third argument position.
	''' </summary>
	Private Sub txtAngleGrad_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleGrad.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Thirteen codes are accepted: Backspace, Enter, the ten digits and the period. Everything
        ' else is rejected.
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' Letters such as 'g' (code 103) land here and are cancelled below.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradInput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' If the grad text reached the box without passing this filter and contains
                ' letters, CDbl throws and the conversion is skipped entirely.
                GradInput = Math.Abs(CDbl(txtAngleGrad.Text))
                ' GradInput is third; the two locals before it are the circle and degree values.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradInput, MilOutput, MinOutput, OctantOutput, _
                    QuadOutput, RadOutput, RevOutput, RightOutput, SecondOutput, SextantOutput, SignOutput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                ' The grad box shows GradInput as it stands after the call, formatted by CStr.
                txtAngleGrad.Text = CStr(GradInput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        ' Restores the original character for accepted keys; a rejected key becomes Chr(0) just
        ' before it is marked handled.
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the mil box; its value is the fourth argument and is read back into the mil
	''' box.
	''' </summary>
	Private Sub txtAngleMil_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleMil.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Each comparison uses the non-short-circuit Or, so all thirteen tests run for every key.
        ' The outcome is the same as a short-circuit test.
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' A comma (code 44) is rejected here, so a decimal fraction can only be typed with a
            ' period.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilInput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' Entering 0 gives 0 in the input position, so all fourteen arguments passed to
                ' the call are zero.
                MilInput = Math.Abs(CDbl(txtAngleMil.Text))
                ' MilInput is fourth, right after GradOutput and before MinOutput.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradOutput, MilInput, MinOutput, OctantOutput, _
                    QuadOutput, RadOutput, RevOutput, RightOutput, SecondOutput, SextantOutput, SignOutput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                ' The mil box is rewritten even though it was the source, so its text always ends
                ' up in CStr form after a successful Enter.
                txtAngleMil.Text = CStr(MilInput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        ' Always runs, including after an error box, because it sits outside the Try block.
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the minute box, which uses the fifth argument position.
	''' </summary>
	Private Sub txtAngleMinute_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleMinute.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' The space bar (code 32) is rejected here, as is any other key not in the list.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        ' MinInput is the local this handler fills; the other thirteen stay 0 until the call.
        Dim MinInput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' The minute text is read only on Enter, so partial entries typed before Enter are
                ' never converted.
                MinInput = Math.Abs(CDbl(txtAngleMinute.Text))
                ' MinInput goes fifth, after the four locals for the circle, degree, grad and mil
                ' boxes.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradOutput, MilOutput, MinInput, OctantOutput, _
                    QuadOutput, RadOutput, RevOutput, RightOutput, SecondOutput, SextantOutput, SignOutput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                ' Puts the parsed minute value back into the minute box, e.g. 060 is shown as 60.
                txtAngleMinute.Text = CStr(MinInput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            ' Any exception type is caught here, not only conversion errors, and all are shown the
            ' same way.
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Marking the event handled is what stops the null character from being inserted.
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the octant box, whose value is the sixth argument.
	''' </summary>
	Private Sub txtAngleOctant_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleOctant.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' '7' arrives as code 55, which equals Keys.D7, so it is accepted.
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' Clearing the code here does not change e.KeyChar yet; that happens after the Try
            ' block.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantInput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' A negative value cannot be typed here because '-' is filtered, but Math.Abs
                ' still drops the sign of one that reached the box another way.
                OctantInput = Math.Abs(CDbl(txtAngleOctant.Text))
                ' OctantInput is sixth, between MinOutput and QuadOutput.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradOutput, MilOutput, MinOutput, OctantInput, _
                    QuadOutput, RadOutput, RevOutput, RightOutput, SecondOutput, SextantOutput, SignOutput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                ' The octant box shows OctantInput as it stands after the call.
                txtAngleOctant.Text = CStr(OctantInput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            ' Shows the error instead of letting it escape the event handler.
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Only keys reset to 0 get here; Backspace, digits, the period and Enter leave Handled
            ' False.
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the quadrant box, which takes the seventh argument position.
	''' </summary>
	Private Sub txtAngleQuadrant_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleQuadrant.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' A letter such as 'q' (code 113) is dropped by this branch.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadInput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' The quadrant text is parsed as a Double, so 2 and 2.0 give the same value.
                QuadInput = Math.Abs(CDbl(txtAngleQuadrant.Text))
                ' QuadInput starts the second line of the argument list, in position seven.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradOutput, MilOutput, MinOutput, OctantOutput, _
                    QuadInput, RadOutput, RevOutput, RightOutput, SecondOutput, SextantOutput, SignOutput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                ' The parsed quadrant value replaces the typed text, e.g. 002 becomes 2.
                txtAngleQuadrant.Text = CStr(QuadInput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            ' After the error box closes, execution continues with the key handling below.
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Cancels the rejected key so the quadrant box text is left unchanged.
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the radian box, which takes the eighth argument position.
	''' </summary>
	Private Sub txtAngleRadian_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleRadian.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Backspace passes because its character code 8 equals Keys.Back, so the user can still
        ' delete text.
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' Non-numeric characters are dropped here, so radian values must be typed as plain
            ' decimals.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadInput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' CDbl parses the radian text and Math.Abs keeps only its magnitude.
                RadInput = Math.Abs(CDbl(txtAngleRadian.Text))
                ' RadInput is eighth, after QuadOutput and before RevOutput.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradOutput, MilOutput, MinOutput, OctantOutput, _
                    QuadOutput, RadInput, RevOutput, RightOutput, SecondOutput, SextantOutput, SignOutput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                ' The radian box is rewritten from RadInput after the call.
                txtAngleRadian.Text = CStr(RadInput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        ' Allowed keys are restored as typed, so the box receives the same character.
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the revolution box, which takes the ninth argument position.
	''' </summary>
	Private Sub txtAngleRevolution_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleRevolution.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Enter passes because its code 13 equals Keys.Return, and that is what triggers the
        ' conversion below.
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' Any key outside the list, including '+' (code 43), is rejected here.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevInput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' Reads the revolution text only when Enter was pressed.
                RevInput = Math.Abs(CDbl(txtAngleRevolution.Text))
                ' RevInput is ninth, between RadOutput and RightOutput.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradOutput, MilOutput, MinOutput, OctantOutput, _
                    QuadOutput, RadOutput, RevInput, RightOutput, SecondOutput, SextantOutput, SignOutput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                ' The revolution box is redrawn from RevInput after the call, e.g. 01 becomes 1.
                txtAngleRevolution.Text = CStr(RevInput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Prevents the rejected character from reaching the revolution box.
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the right-angle box, which takes the tenth argument position.
	''' </summary>
	Private Sub txtAngleRightAngle_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleRightAngle.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' A period (code 46) is accepted, and so is a second one, so text like 1..2 can be typed
        ' and only fails later in CDbl.
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' Rejected keys are marked with 0 here and cancelled after the Try block.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightInput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' Parses the right-angle text; a failure here jumps straight to the Catch before
                ' the call.
                RightInput = Math.Abs(CDbl(txtAngleRightAngle.Text))
                ' RightInput is tenth, between RevOutput and SecondOutput.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradOutput, MilOutput, MinOutput, OctantOutput, _
                    QuadOutput, RadOutput, RevOutput, RightInput, SecondOutput, SextantOutput, SignOutput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                ' The right-angle box shows RightInput in CStr form after the call.
                txtAngleRightAngle.Text = CStr(RightInput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Setting Handled is limited to rejected keys, so accepted characters still reach the
            ' box.
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the second box, which takes the eleventh argument position.
	''' </summary>
	Private Sub txtAngleSecond_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleSecond.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        ' Digits 0 to 9 arrive as codes 48 to 57 and match D0 to D9 here.
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' Keys such as ':' (code 58) are dropped, so values cannot be typed in colon-separated
            ' form.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondInput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' The second box's text is parsed and made non-negative.
                SecondInput = Math.Abs(CDbl(txtAngleSecond.Text))
                ' SecondInput is eleventh, between RightOutput and SextantOutput.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradOutput, MilOutput, MinOutput, OctantOutput, _
                    QuadOutput, RadOutput, RevOutput, RightOutput, SecondInput, SextantOutput, SignOutput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                ' The second box is redrawn from SecondInput, e.g. 3600 stays 3600 and 03600
                ' becomes 3600.
                txtAngleSecond.Text = CStr(SecondInput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' The event is handled only when the key was rejected above.
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the sextant box, which takes the twelfth argument position.
	''' </summary>
	Private Sub txtAngleSextant_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleSextant.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' A rejected key is zeroed so the check after the Try block can cancel it.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantInput As Double
        Dim SignOutput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' An empty sextant box makes CDbl throw, and the error box appears.
                SextantInput = Math.Abs(CDbl(txtAngleSextant.Text))
                ' SextantInput is twelfth, between SecondOutput and SignOutput.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradOutput, MilOutput, MinOutput, OctantOutput, _
                    QuadOutput, RadOutput, RevOutput, RightOutput, SecondOutput, SextantInput, SignOutput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                ' The sextant box shows SextantInput after the call.
                txtAngleSextant.Text = CStr(SextantInput)
                txtAngleSign.Text = CStr(SignOutput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Cancels the key so the sextant box keeps its current text.
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the sign box, which takes the thirteenth argument position.
	''' </summary>
	Private Sub txtAngleSign_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleSign.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' Any non-digit other than the period, Backspace and Enter is rejected.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignInput As Double
        Dim TurnOutput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' Parses the sign box text; its sign is removed by Math.Abs.
                SignInput = Math.Abs(CDbl(txtAngleSign.Text))
                ' SignInput is thirteenth, just before the last argument, TurnOutput.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradOutput, MilOutput, MinOutput, OctantOutput, _
                    QuadOutput, RadOutput, RevOutput, RightOutput, SecondOutput, SextantOutput, SignInput, TurnOutput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                ' The sign box shows SignInput in CStr form after the call.
                txtAngleSign.Text = CStr(SignInput)
                txtAngleTurn.Text = CStr(TurnOutput)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Only rejected keys are cancelled here.
            e.Handled = True
        End If
	End Sub
	
	''' <summary>
	''' Converts from the turn box, whose value is the fourteenth and last argument.
	''' </summary>
	Private Sub txtAngleTurn_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAngleTurn.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = System.Windows.Forms.Keys.Back Or KeyAscii = System.Windows.Forms.Keys.Return Or KeyAscii = System.Windows.Forms.Keys.D0 Or KeyAscii = System.Windows.Forms.Keys.D1 Or KeyAscii = System.Windows.Forms.Keys.D2 Or KeyAscii = System.Windows.Forms.Keys.D3 Or KeyAscii = System.Windows.Forms.Keys.D4 Or KeyAscii = System.Windows.Forms.Keys.D5 Or KeyAscii = System.Windows.Forms.Keys.D6 Or KeyAscii = System.Windows.Forms.Keys.D7 Or KeyAscii = System.Windows.Forms.Keys.D8 Or KeyAscii = System.Windows.Forms.Keys.D9 Or KeyAscii = 46 Then
        Else
            ' Rejected keys in the turn box are marked for cancellation below.
            KeyAscii = 0
        End If
        Dim CircleOutput As Double
        Dim DegreesOutput As Double
        Dim GradOutput As Double
        Dim MilOutput As Double
        Dim MinOutput As Double
        Dim OctantOutput As Double
        Dim QuadOutput As Double
        Dim RadOutput As Double
        Dim RevOutput As Double
        Dim RightOutput As Double
        Dim SecondOutput As Double
        Dim SextantOutput As Double
        Dim SignOutput As Double
        Dim TurnInput As Double
        Try
            If KeyAscii = System.Windows.Forms.Keys.Return Then
                ' Parses the turn box text and keeps its magnitude.
                TurnInput = Math.Abs(CDbl(txtAngleTurn.Text))
                ' TurnInput is last in the list, after SignOutput.
                Call ConvertAngle(CircleOutput, DegreesOutput, GradOutput, MilOutput, MinOutput, OctantOutput, _
                    QuadOutput, RadOutput, RevOutput, RightOutput, SecondOutput, SextantOutput, SignOutput, TurnInput)
                txtAngleCircle.Text = CStr(CircleOutput)
                txtAngleDegree.Text = CStr(DegreesOutput)
                txtAngleGrad.Text = CStr(GradOutput)
                txtAngleMil.Text = CStr(MilOutput)
                txtAngleMinute.Text = CStr(MinOutput)
                txtAngleOctant.Text = CStr(OctantOutput)
                txtAngleQuadrant.Text = CStr(QuadOutput)
                txtAngleRadian.Text = CStr(RadOutput)
                txtAngleRevolution.Text = CStr(RevOutput)
                txtAngleRightAngle.Text = CStr(RightOutput)
                txtAngleSecond.Text = CStr(SecondOutput)
                txtAngleSextant.Text = CStr(SextantOutput)
                txtAngleSign.Text = CStr(SignOutput)
                ' The turn box is redrawn from TurnInput after the call, e.g. 0001 becomes 1.
                txtAngleTurn.Text = CStr(TurnInput)
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            ' Cancels the rejected key, leaving the turn box text untouched.
            e.Handled = True
        End If
	End Sub
End Class
