''' <summary>
''' Form that shows a fixed notice on load requiring Fahrenheit temperatures and inch dimensions,
''' and closes itself from its exit button.
''' </summary>
Public Class frmExpansion

    Private Sub Btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Exit.Click
        Me.Close()
    End Sub

    Private Sub frmExpansion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label7.Text = "Temperature MUST be entered in fahrenheit  All Dimensions MUST be in US inches"
    End Sub
End Class
