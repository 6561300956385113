''' <summary>
''' The linear expansion of a tube: each dimension at the final temperature.
''' </summary>
Public Class Tube

    ''' <summary>
    ''' Fills the shared material list; Steel Carbon is selected, so Expand has a coefficient before
    ''' the user picks one.
    ''' </summary>
    Private Sub Tube_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillMaterials(Materials)
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' The inside diameter scales by the same factor as the outside. For Steel Carbon cooled
        ' from 70 to -30, the factor is 1 - 0.00065 = 0.99935, so a 4-inch OD shows 3.9974.
        Expand(Materials, StartTemp, FinalTemp, {ODiameter, Inside, Length}, {lblODiameter, lblInside, lblLength})
    End Sub

    Private Sub Dimension_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ODiameter.KeyPress, Inside.KeyPress, Length.KeyPress
        FilterKeys(e, False)
    End Sub

    ''' <summary>
    ''' This handler lets '-' through, so a negative final temperature such as -30 can be entered.
    ''' </summary>
    Private Sub Temperature_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles StartTemp.KeyPress, FinalTemp.KeyPress
        FilterKeys(e, True)
    End Sub
End Class
