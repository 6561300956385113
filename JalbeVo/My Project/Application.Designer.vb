Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.JalbeVo.frmmain
        End Sub
    End Class
End Namespace
