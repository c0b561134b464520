Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.QuaveLix.Principal
        End Sub
    End Class
End Namespace
