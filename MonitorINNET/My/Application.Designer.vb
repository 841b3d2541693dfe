Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Monitor_INNET.frmMonitorINNET
        End Sub
    End Class
End Namespace
