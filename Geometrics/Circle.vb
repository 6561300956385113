''' <summary>
''' A circle from any one of its diameter, radius, circumference and area, through PBmodule.Circles.
''' </summary>
Public Class Circle

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        diameter.Text = ""
        radius.Text = ""
        circumference.Text = ""
        area.Text = ""
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        Dim d, r, c, a As Double
        ' Circles reads the first box that holds a value, so the fields are cleared before each new
        ' calculation.
        d = Val(diameter.Text)
        r = Val(radius.Text)
        c = Val(circumference.Text)
        a = Val(area.Text)

        Call Circles(d, r, c, a)

        diameter.Text = d.ToString("##,###.0000")
        radius.Text = r.ToString("##,###.0000")
        circumference.Text = c.ToString("##,###.0000")
        area.Text = a.ToString("##,###.0000")
    End Sub

    Private Sub Box_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles diameter.KeyPress, radius.KeyPress, circumference.KeyPress, area.KeyPress
        NumericKeys(e)
    End Sub
End Class
