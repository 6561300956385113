' Converts one torque value among eight units. Each of eight text boxes has a KeyPress handler
' that lets through only digits, the period, Backspace and Enter. On Enter, the handler parses its
' own box, passes the value in that unit's slot to ConvertTorque, and writes all eight locals back
' to the eight boxes. The handlers share no state except the text boxes, and each starts from
' fresh zeroed locals, so a conversion depends only on the box where Enter was pressed. Option
' Strict Off is what allows the Double results to be assigned straight to Text and Asc's Integer
' to be stored in a Short.
Option Strict Off
Option Explicit On
Public Class Torque
#Region "PBConversions.vbp source"

    ''' <summary>
    ''' Handles keys typed in the lb-ft box. Enter converts from lb-ft; every other allowed key
    ''' passes through to the box unchanged.
    ''' </summary>
    Private Sub txt_lbft_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_lbft.KeyPress

        ' Holds the pressed key's character code, or zero once the key has been rejected below.
        Dim Readkey As Short
        ' All eight locals start at zero. Only the local for this box's unit is filled before the
        ' conversion call, and the others are read back after it.
        Dim lolbft As Double
        Dim lolbIn As Double
        Dim lodyneCm As Double
        Dim looznIn As Double
        Dim lonM As Double
        Dim lonCM As Double
        Dim lokgM As Double
        Dim logramCm As Double

        Readkey = Asc(e.KeyChar)
        Try

            Select Case Readkey
                ' Keys enum values are compared with character codes here: Back is 8, Enter is 13,
                ' D0 to D9 are 48 to 57 (the codes of '0' to '9'), and 46 is the period. For
                ' example, '7' gives 55 and is kept, while '-' (45), ',' (44) or 'a' (97) fall to
                ' Case Else.
                Case Keys.Back, Keys.Enter, Keys.D0, Keys.D1, Keys.D2, Keys.D3, Keys.D4, Keys.D5, Keys.D6, Keys.D7, Keys.D8, Keys.D9, 46
                Case Else
                    ' Marks the key as rejected; it is swallowed after the Try block.
                    Readkey = 0
            End Select

            ' Only Enter starts a conversion; digits, the period and Backspace just edit the text.
            If Readkey = Keys.Enter Then

                ' CDbl parses with the current culture's number format and throws on empty or
                ' malformed text such as "1..2", which lands in the Catch. Math.Abs drops any sign
                ' that reached the box other than through this key filter, so "-3" becomes 3.
                lolbft = Math.Abs(CDbl(txt_lbft.Text))
                ' The argument order is lb-ft, lb-in, oz-in, dyne-cm, N-m, N-cm, kg-m, g-cm, which
                ' differs from the order of the Dim lines. Each handler must put its parsed value
                ' in the matching slot. The boxes are then filled from whatever the locals hold
                ' after the call.
                ConvertTorque(lolbft, lolbIn, looznIn, lodyneCm, lonM, lonCM, lokgM, logramCm)

                '  lb-ft
                txt_lbft.Text = lolbft
                '  lb-In
                txt_LBIN.Text = lolbIn
                '  Dyne-cm
                txt_DyneCM.Text = lodyneCm
                '  Newton-M
                txt_NM.Text = lonM
                '  Oz-in
                txt_ozin.Text = looznIn
                '  Newton-Cm
                txt_NCM.Text = lonCM
                '  Kg-m
                txt_KGM.Text = lokgM
                '  g-cm
                txt_GRCM.Text = logramCm

            End If

        Catch ex As Exception
            ' Nothing is written to any box when CDbl or ConvertTorque throws, because every write
            ' comes after them. The error is shown with its stack trace instead of leaving the
            ' event handler.
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' Runs whether or not the Try failed. A rejected key becomes Chr(0) and is marked handled,
        ' so the box never receives it. An accepted key, Enter included, is handed back unchanged.
        e.KeyChar = Chr(Readkey)
        If Readkey = 0 Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Same filtering and flow as the lb-ft handler, with lb-in as the source unit.
    ''' </summary>
    Private Sub txt_LBIN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_LBIN.KeyPress

        Dim Readkey As Short
        Dim lolbft As Double
        Dim lolbIn As Double
        Dim lodyneCm As Double
        Dim looznIn As Double
        Dim lonM As Double
        Dim lonCM As Double
        Dim lokgM As Double
        Dim logramCm As Double

        Readkey = Asc(e.KeyChar)
        Try

            Select Case Readkey
                Case Keys.Back, Keys.Enter, Keys.D0, Keys.D1, Keys.D2, Keys.D3, Keys.D4, Keys.D5, Keys.D6, Keys.D7, Keys.D8, Keys.D9, 46
                Case Else
                    Readkey = 0
            End Select

            If Readkey = Keys.Enter Then
                '  lb-in
                lolbIn = Math.Abs(CDbl(txt_LBIN.Text))
                ' The parsed value travels in the second slot. For example, entering 24 here sends
                ' lolbIn = 24 with lolbft still 0 going in.
                ConvertTorque(lolbft, lolbIn, looznIn, lodyneCm, lonM, lonCM, lokgM, logramCm)

                '  lb-ft
                txt_lbft.Text = lolbft
                '  lb-In
                txt_LBIN.Text = lolbIn
                '  Dyne-cm
                txt_DyneCM.Text = lodyneCm
                '  Newton-M
                txt_NM.Text = lonM
                '  Oz-in
                txt_ozin.Text = looznIn
                '  Newton-Cm
                txt_NCM.Text = lonCM
                '  Kg-m
                txt_KGM.Text = lokgM
                '  g-cm
                txt_GRCM.Text = logramCm

            End If

        Catch ex As Exception
            ' Reached for a bad parse as well; the box keeps its malformed text, since no
            ' write-back has happened.
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        e.KeyChar = Chr(Readkey)
        If Readkey = 0 Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Same pattern, with dyne-cm as the source unit.
    ''' </summary>
    Private Sub txt_DyneCM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_DyneCM.KeyPress

        Dim Readkey As Short
        Dim lolbft As Double
        Dim lolbIn As Double
        Dim lodyneCm As Double
        Dim looznIn As Double
        Dim lonM As Double
        Dim lonCM As Double
        Dim lokgM As Double
        Dim logramCm As Double

        Readkey = Asc(e.KeyChar)
        Try

            Select Case Readkey
                Case Keys.Back, Keys.Enter, Keys.D0, Keys.D1, Keys.D2, Keys.D3, Keys.D4, Keys.D5, Keys.D6, Keys.D7, Keys.D8, Keys.D9, 46
                Case Else
                    Readkey = 0
            End Select

            If Readkey = Keys.Enter Then
                '  D/CM
                lodyneCm = Math.Abs(CDbl(txt_DyneCM.Text))
                ' The dyne-cm value goes in the fourth slot, after oz-in, even though its Dim sits
                ' third.
                ConvertTorque(lolbft, lolbIn, looznIn, lodyneCm, lonM, lonCM, lokgM, logramCm)

                '  lb-ft
                txt_lbft.Text = lolbft
                '  lb-In
                txt_LBIN.Text = lolbIn
                '  Dyne-cm
                txt_DyneCM.Text = lodyneCm
                '  Newton-M
                txt_NM.Text = lonM
                '  Oz-in
                txt_ozin.Text = looznIn
                '  Newton-Cm
                txt_NCM.Text = lonCM
                '  Kg-m
                txt_KGM.Text = lokgM
                '  g-cm
                txt_GRCM.Text = logramCm

            End If

        Catch ex As Exception
            ' Shown under the same caption as every other handler's errors.
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        e.KeyChar = Chr(Readkey)
        If Readkey = 0 Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Same pattern, with newton-metres as the source unit.
    ''' </summary>
    Private Sub txt_NM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_NM.KeyPress

        Dim Readkey As Short

        Dim lolbft As Double
        Dim lolbIn As Double
        Dim lodyneCm As Double
        Dim looznIn As Double
        Dim lonM As Double
        Dim lonCM As Double
        Dim lokgM As Double
        Dim logramCm As Double

        Readkey = Asc(e.KeyChar)
        Try

            Select Case Readkey
                Case Keys.Back, Keys.Enter, Keys.D0, Keys.D1, Keys.D2, Keys.D3, Keys.D4, Keys.D5, Keys.D6, Keys.D7, Keys.D8, Keys.D9, 46
                Case Else
                    Readkey = 0
            End Select

            If Readkey = Keys.Enter Then
                '  Newton-m
                lonM = Math.Abs(CDbl(txt_NM.Text))
                ' The N-m value goes in the fifth slot; all other slots go in as zero.
                ConvertTorque(lolbft, lolbIn, looznIn, lodyneCm, lonM, lonCM, lokgM, logramCm)

                '  lb-ft
                txt_lbft.Text = lolbft
                '  lb-In
                txt_LBIN.Text = lolbIn
                '  Dyne-cm
                txt_DyneCM.Text = lodyneCm
                '  Newton-M
                txt_NM.Text = lonM
                '  Oz-in
                txt_ozin.Text = looznIn
                '  Newton-Cm
                txt_NCM.Text = lonCM
                '  Kg-m
                txt_KGM.Text = lokgM
                '  g-cm
                txt_GRCM.Text = logramCm

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' Enter itself is passed back to the box after the conversion, because only a zero code is
        ' marked handled.
        e.KeyChar = Chr(Readkey)
        If Readkey = 0 Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Same pattern, with ounce-inches as the source unit.
    ''' </summary>
    Private Sub txt_ozin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_ozin.KeyPress

        Dim Readkey As Short
        Dim lolbft As Double
        Dim lolbIn As Double
        Dim lodyneCm As Double
        Dim looznIn As Double
        Dim lonM As Double
        Dim lonCM As Double
        Dim lokgM As Double
        Dim logramCm As Double

        Readkey = Asc(e.KeyChar)
        Try

            Select Case Readkey
                Case Keys.Back, Keys.Enter, Keys.D0, Keys.D1, Keys.D2, Keys.D3, Keys.D4, Keys.D5, Keys.D6, Keys.D7, Keys.D8, Keys.D9, 46
                Case Else
                    Readkey = 0
            End Select

            If Readkey = Keys.Enter Then
                '  Oz-in
                looznIn = Math.Abs(CDbl(txt_ozin.Text))
                ' The oz-in value goes in the third slot, ahead of dyne-cm, although it is
                ' declared fourth.
                ConvertTorque(lolbft, lolbIn, looznIn, lodyneCm, lonM, lonCM, lokgM, logramCm)

                '  lb-ft
                txt_lbft.Text = lolbft
                '  lb-In
                txt_LBIN.Text = lolbIn
                '  Dyne-cm
                txt_DyneCM.Text = lodyneCm
                '  Newton-M
                txt_NM.Text = lonM
                '  Oz-in
                txt_ozin.Text = looznIn
                '  Newton-Cm
                txt_NCM.Text = lonCM
                '  Kg-m
                txt_KGM.Text = lokgM
                '  g-cm
                txt_GRCM.Text = logramCm

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' Chr of an accepted code gives back the original character, so digits and the period
        ' appear in the box as typed.
        e.KeyChar = Chr(Readkey)
        If Readkey = 0 Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Same pattern, with newton-centimetres as the source unit.
    ''' </summary>
    Private Sub txt_NCM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_NCM.KeyPress

        Dim Readkey As Short
        Dim lolbft As Double
        Dim lolbIn As Double
        Dim lodyneCm As Double
        Dim looznIn As Double
        Dim lonM As Double
        Dim lonCM As Double
        Dim lokgM As Double
        Dim logramCm As Double


        Readkey = Asc(e.KeyChar)
        Try

            Select Case Readkey
                Case Keys.Back, Keys.Enter, Keys.D0, Keys.D1, Keys.D2, Keys.D3, Keys.D4, Keys.D5, Keys.D6, Keys.D7, Keys.D8, Keys.D9, 46
                Case Else
                    Readkey = 0
            End Select

            If Readkey = Keys.Enter Then

                '  Newton-Cm
                lonCM = Math.Abs(CDbl(txt_NCM.Text))
                ' The N-cm value goes in the sixth slot.
                ConvertTorque(lolbft, lolbIn, looznIn, lodyneCm, lonM, lonCM, lokgM, logramCm)

                '  lb-ft
                txt_lbft.Text = lolbft
                '  lb-In
                txt_LBIN.Text = lolbIn
                '  Dyne-cm
                txt_DyneCM.Text = lodyneCm
                '  Newton-M
                txt_NM.Text = lonM
                '  Oz-in
                txt_ozin.Text = looznIn
                '  Newton-Cm
                txt_NCM.Text = lonCM
                '  Kg-m
                txt_KGM.Text = lokgM
                '  g-cm
                txt_GRCM.Text = logramCm

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' A rejected key, such as a letter, leaves the box text unchanged.
        e.KeyChar = Chr(Readkey)
        If Readkey = 0 Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Same pattern, with kilogram-metres as the source unit.
    ''' </summary>
    Private Sub txt_KGM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_KGM.KeyPress

        Dim Readkey As Short
        Dim lolbft As Double
        Dim lolbIn As Double
        Dim lodyneCm As Double
        Dim looznIn As Double
        Dim lonM As Double
        Dim lonCM As Double
        Dim lokgM As Double
        Dim logramCm As Double

        Readkey = Asc(e.KeyChar)
        Try

            Select Case Readkey
                Case Keys.Back, Keys.Enter, Keys.D0, Keys.D1, Keys.D2, Keys.D3, Keys.D4, Keys.D5, Keys.D6, Keys.D7, Keys.D8, Keys.D9, 46
                Case Else
                    Readkey = 0
            End Select

            If Readkey = Keys.Enter Then

                '  Kg-m
                lokgM = Math.Abs(CDbl(txt_KGM.Text))
                ' The kg-m value goes in the seventh slot.
                ConvertTorque(lolbft, lolbIn, looznIn, lodyneCm, lonM, lonCM, lokgM, logramCm)

                '  lb-ft
                txt_lbft.Text = lolbft
                '  lb-In
                txt_LBIN.Text = lolbIn
                '  Dyne-cm
                txt_DyneCM.Text = lodyneCm
                '  Newton-M
                txt_NM.Text = lonM
                '  Oz-in
                txt_ozin.Text = looznIn
                '  Newton-Cm
                txt_NCM.Text = lonCM
                '  Kg-m
                txt_KGM.Text = lokgM
                '  g-cm
                txt_GRCM.Text = logramCm

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        e.KeyChar = Chr(Readkey)
        If Readkey = 0 Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Same pattern, with gram-centimetres as the source unit; it is the last of the eight boxes.
    ''' </summary>
    Private Sub txt_GRCM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_GRCM.KeyPress

        Dim Readkey As Short
        Dim lolbft As Double
        Dim lolbIn As Double
        Dim lodyneCm As Double
        Dim looznIn As Double
        Dim lonM As Double
        Dim lonCM As Double
        Dim lokgM As Double
        Dim logramCm As Double

        Readkey = Asc(e.KeyChar)
        Try

            Select Case Readkey
                Case Keys.Back, Keys.Enter, Keys.D0, Keys.D1, Keys.D2, Keys.D3, Keys.D4, Keys.D5, Keys.D6, Keys.D7, Keys.D8, Keys.D9, 46
                Case Else
                    Readkey = 0
            End Select

            If Readkey = Keys.Enter Then
                '  gm-cm
                logramCm = Math.Abs(CDbl(txt_GRCM.Text))
                ' The g-cm value goes in the eighth and final slot.
                ConvertTorque(lolbft, lolbIn, looznIn, lodyneCm, lonM, lonCM, lokgM, logramCm)

                '  lb-ft
                txt_lbft.Text = lolbft
                '  lb-In
                txt_LBIN.Text = lolbIn
                '  Dyne-cm
                txt_DyneCM.Text = lodyneCm
                '  Newton-M
                txt_NM.Text = lonM
                '  Oz-in
                txt_ozin.Text = looznIn
                '  Newton-Cm
                txt_NCM.Text = lonCM
                '  Kg-m
                txt_KGM.Text = lokgM
                '  g-cm
                txt_GRCM.Text = logramCm

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace, "JalbeVo", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' As in every handler, the filtered code is written back after the Try, so a failed
        ' conversion still lets the Enter key through.
        e.KeyChar = Chr(Readkey)
        If Readkey = 0 Then e.Handled = True

    End Sub
#End Region

End Class
