''' <summary>
''' The linear expansion of a round bar: each dimension at the final temperature.
''' </summary>
Public Class Round

    ''' <summary>
    ''' Loads the shared material list, with Steel Carbon preselected, so Expand always has a
    ''' SelectedIndex.
    ''' </summary>
    Private Sub Round_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillMaterials(Materials)
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Diameter and Length map to lblDiameter and lblLength by position. For example, a 2-inch
        ' diameter of Steel Carbon heated 100 degrees grows by 1.00065, to 2.0013.
        Expand(Materials, StartTemp, FinalTemp, {Diameter, Length}, {lblDiameter, lblLength})
    End Sub

    Private Sub Dimension_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Diameter.KeyPress, Length.KeyPress
        FilterKeys(e, False)
    End Sub

    Private Sub Temperature_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StartTemp.KeyPress, FinalTemp.KeyPress
        ' The minus sign is allowed only here, for temperatures below zero.
        FilterKeys(e, True)
    End Sub
End Class
