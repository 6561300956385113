''' <summary>
''' The linear expansion of a rectangular bar: each dimension at the final temperature.
''' </summary>
Public Class Rectangle

    ''' <summary>
    ''' Fills the material list and selects Steel Carbon, index 12, whose coefficient Expand then
    ''' reads by SelectedIndex.
    ''' </summary>
    Private Sub Rectangle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillMaterials(Materials)
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' The two arrays pair by index, box with label. With Steel Carbon, a 10-inch Wide and 70
        ' to 170 degrees, the growth is 1 + 6.5 / 1000000 x 100 = 1.00065, giving 10.0065.
        Expand(Materials, StartTemp, FinalTemp, {Wide, Length, Depth}, {lblWide, lblLength, lblDepth})
    End Sub

    Private Sub Dimension_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Wide.KeyPress, Length.KeyPress, Depth.KeyPress
        FilterKeys(e, False)
    End Sub

    Private Sub Temperature_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StartTemp.KeyPress, FinalTemp.KeyPress
        ' Temperatures accept '-', so a reading below zero can be typed, while dimensions reject
        ' it.
        FilterKeys(e, True)
    End Sub
End Class
