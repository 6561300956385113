''' <summary>
''' Trangle's key filter, shared by Rect, Ovals and Circle.
''' </summary>
Module KeyFilter
    ''' <summary>
    ''' Digits, the decimal point, Backspace and Enter pass; any other key is turned into Chr(0) and
    ''' marked handled, so the box never inserts it.
    ''' </summary>
    Sub NumericKeys(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim keyascii As Short = Asc(e.KeyChar)

        If (keyascii = Keys.Back) OrElse _
           (keyascii = Keys.Enter) OrElse _
           (keyascii >= Keys.D0 AndAlso keyascii <= Keys.D9) OrElse _
           (keyascii = 46) Then 'a digit, the decimal point or an editing key.
        Else
            keyascii = 0
        End If

        e.KeyChar = Chr(keyascii)

        If (keyascii = 0) Then e.Handled = True
    End Sub
End Module
