''' <summary>
''' The Weight tabs' material list, with each material's coefficient of linear thermal expansion,
''' and the calculation and key filter the three tabs share.
''' </summary>
Module Materials
    Private ReadOnly Names() As String = {"Aluminum", "Brass", "Bronze", "Copper", "Glass", "Gold", "Iron", "Lead", _
        "Magnesium", "Nylon", "Silver", "Stainless Steel", "Steel Carbon", "Titanium", "Zinc"}

    ' Millionths of an inch per inch and degree F, in the order of Names.
    Private ReadOnly Coefficients() As Double = {12.8, 10.4, 10.0, 9.3, 5.0, 7.9, 6.8, 15.1, _
        14.0, 45.0, 10.7, 9.6, 6.5, 4.8, 19.0}

    Sub FillMaterials(ByVal list As ComboBox)
        list.Items.AddRange(Names)
        ' Index 12 is "Steel Carbon", the default material.
        list.SelectedIndex = 12
    End Sub

    ''' <summary>
    ''' Shows each dimension at the final temperature, d x (1 + coefficient x (final - starting)),
    ''' in inches, beside its box; an empty box gets the message instead.
    ''' </summary>
    Sub Expand(ByVal material As ComboBox, ByVal starting As TextBox, ByVal final As TextBox, ByVal dimensions() As TextBox, ByVal results() As Label)
        ' In VB a string compared with Nothing is treated as "", so this catches empty boxes.
        If dimensions.Concat({starting, final}).Any(Function(box) box.Text = Nothing) Then
            MessageBox.Show("All fields MUST be filled with a numeric value")
            Exit Sub
        End If

        Dim growth As Double = 1 + Coefficients(material.SelectedIndex) / 1000000 * (Val(final.Text) - Val(starting.Text))
        For i As Integer = 0 To dimensions.Length - 1
            results(i).Text = (Val(dimensions(i).Text) * growth).ToString("##,###.0000") & "  inches"
        Next
    End Sub

    ''' <summary>
    ''' Only the digits 0 to 9, Backspace, Enter and the period get through, and '-' where
    ''' allowMinus is set. Any other key is turned into character 0 and marked handled.
    ''' </summary>
    Sub FilterKeys(ByVal e As KeyPressEventArgs, ByVal allowMinus As Boolean)
        Dim KeyAscii As Short = Asc(e.KeyChar)
        Select Case KeyAscii
            Case 48 To 57, 8, 13, 46
            Case 45
                If Not allowMinus Then KeyAscii = 0
            Case Else
                KeyAscii = 0
        End Select
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub
End Module
