Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Startup.frmStartup
        End Sub
    End Class
End Namespace
