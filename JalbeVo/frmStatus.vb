''' <summary>
''' The trial status dialog that frmmain's Trialware fills and shows before the launcher.
''' </summary>
Public Class frmStatus
    ''' <summary>The launcher that opened this dialog.</summary>
    Public MainForm As Form

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Me.Close()
    End Sub
End Class
