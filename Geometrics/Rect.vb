''' <summary>
''' The diagonal and area of a rectangle from its two sides, through PBmodule.Rectangle.
''' </summary>
Public Class Rect

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        sideA.Text = ""
        sideB.Text = ""
        lblDiagonal.Text = ""
        lblArea.Text = ""
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        Dim a, b, diagonal, area As Double
        ' Val reads the period as the decimal point whatever the culture, and empty text as 0.
        a = Val(sideA.Text)
        b = Val(sideB.Text)

        Call Rectangle(a, b, diagonal, area)

        lblDiagonal.Text = diagonal.ToString("##,###.0000")
        lblArea.Text = area.ToString("##,###.0000")
    End Sub

    Private Sub Box_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles sideA.KeyPress, sideB.KeyPress
        NumericKeys(e)
    End Sub
End Class
