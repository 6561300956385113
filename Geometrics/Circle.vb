''' <summary>
''' A circle from any one of its diameter, radius, circumference and area, through PBmodule.Circles.
''' </summary>
Public Class Circle

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        diameter.Text = ""
        radius.Text = ""
        circumference.Text = ""
        area.Text = ""
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Dim d, r, c, a As Double
        ' Circles reads the first box that holds a value, so the fields are cleared before each new
        ' calculation.
        d = Val(diameter.Text)
        r = Val(radius.Text)
        c = Val(circumference.Text)
        a = Val(area.Text)

        Call Circles(d, r, c, a)

        diameter.Text = CStr(d.ToString("##,###.0000"))
        radius.Text = CStr(r.ToString("##,###.0000"))
        circumference.Text = CStr(c.ToString("##,###.0000"))
        area.Text = CStr(a.ToString("##,###.0000"))
    End Sub

    Private Sub Box_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles diameter.KeyPress, radius.KeyPress, circumference.KeyPress, area.KeyPress
        NumericKeys(e)
    End Sub
End Class
