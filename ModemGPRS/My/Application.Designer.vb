Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Modem_GPRS.frmModemGPRS
        End Sub
    End Class
End Namespace
