Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SydeLia.f_main_config
        End Sub
    End Class
End Namespace
