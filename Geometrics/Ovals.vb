''' <summary>
''' The area and circumference of an oval from its two radii, through PBmodule.Oval.
''' </summary>
Public Class Ovals

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        radiusA.Text = ""
        radiusB.Text = ""
        lblArea.Text = ""
        lblCircumference.Text = ""
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Dim a, b, area, circumference As Double
        ' Val reads the period as the decimal point whatever the culture, and empty text as 0.
        a = Val(radiusA.Text)
        b = Val(radiusB.Text)

        Call Oval(a, b, area, circumference)

        lblArea.Text = CStr(area.ToString("##,###.0000"))
        lblCircumference.Text = CStr(circumference.ToString("##,###.0000"))
    End Sub

    Private Sub Box_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles radiusA.KeyPress, radiusB.KeyPress
        NumericKeys(e)
    End Sub
End Class
