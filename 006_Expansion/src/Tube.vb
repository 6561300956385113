''' <summary>
''' The linear expansion of a tube: each dimension at the final temperature.
''' </summary>
Public Class Tube

    Private Sub Tube_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillMaterials(Materials)
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        ' In VB a string compared with Nothing is treated as "", so this catches empty boxes.
        If ODiameter.Text = Nothing Or Inside.Text = Nothing Or Length.Text = Nothing Or StartTemp.Text = Nothing Or FinalTemp.Text = Nothing Then
            MessageBox.Show("All fields MUST be filled with a numeric value")
            Exit Sub
        End If

        Dim growth As Double = ExpansionFactor(Materials.SelectedIndex, Val(StartTemp.Text), Val(FinalTemp.Text))
        lblODiameter.Text = (Val(ODiameter.Text) * growth).ToString("##,###.0000") & "  inches"
        lblInside.Text = (Val(Inside.Text) * growth).ToString("##,###.0000") & "  inches"
        lblLength.Text = (Val(Length.Text) * growth).ToString("##,###.0000") & "  inches"
    End Sub

    Private Sub Dimension_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ODiameter.KeyPress, Inside.KeyPress, Length.KeyPress
        FilterKeys(e, False)
    End Sub

    Private Sub Temperature_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StartTemp.KeyPress, FinalTemp.KeyPress
        FilterKeys(e, True)
    End Sub
End Class
