''' <summary>
''' The linear expansion of a rectangular bar: each dimension at the final temperature.
''' </summary>
Public Class Rectangle

    Private Sub Rectangle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillMaterials(Materials)
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        ' In VB a string compared with Nothing is treated as "", so this catches empty boxes.
        If Wide.Text = Nothing Or Length.Text = Nothing Or Depth.Text = Nothing Or StartTemp.Text = Nothing Or FinalTemp.Text = Nothing Then
            MessageBox.Show("All fields MUST be filled with a numeric value")
            Exit Sub
        End If

        Dim growth As Double = ExpansionFactor(Materials.SelectedIndex, Val(StartTemp.Text), Val(FinalTemp.Text))
        lblWide.Text = (Val(Wide.Text) * growth).ToString("##,###.0000") & "  inches"
        lblLength.Text = (Val(Length.Text) * growth).ToString("##,###.0000") & "  inches"
        lblDepth.Text = (Val(Depth.Text) * growth).ToString("##,###.0000") & "  inches"
    End Sub

    Private Sub Dimension_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Wide.KeyPress, Length.KeyPress, Depth.KeyPress
        FilterKeys(e, False)
    End Sub

    Private Sub Temperature_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StartTemp.KeyPress, FinalTemp.KeyPress
        FilterKeys(e, True)
    End Sub
End Class
