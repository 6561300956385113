''' <summary>
''' The area and circumference of an oval from its two radii, through PBmodule.Oval.
''' </summary>
Public Class Ovals

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        radiusA.Text = ""
        radiusB.Text = ""
        lblArea.Text = ""
        lblCircumference.Text = ""
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        Dim a, b, area, circumference As Double
        ' Val reads the period as the decimal point whatever the culture, and empty text as 0.
        a = Val(radiusA.Text)
        b = Val(radiusB.Text)

        Call Oval(a, b, area, circumference)

        lblArea.Text = area.ToString("##,###.0000")
        lblCircumference.Text = circumference.ToString("##,###.0000")
    End Sub

    Private Sub Box_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles radiusA.KeyPress, radiusB.KeyPress
        NumericKeys(e)
    End Sub
End Class
