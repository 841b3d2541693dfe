Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.UTR_Config.frmUTRConfig
        End Sub
    End Class
End Namespace
