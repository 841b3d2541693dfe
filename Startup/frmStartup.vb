''' <summary>
''' Acts as a launcher menu: hovering a link shows that tool's preview picture, and clicking a link
''' hides the menu and starts the matching executable from the application folder. Every launch
''' handler stores the started process in the shared App field. Timer1 polls that field so the menu
''' reappears once the tool exits. A failed start shows the error text and brings the menu back at
''' once. The menu is hidden while a tool runs, so only one process is watched at a time.
''' </summary>
Public Class frmStartup

    ''' <summary>
    ''' Each hover handler sets all three pictures, so one or none is visible; leaving out an
    ''' assignment would keep the previous link's picture on screen.
    ''' </summary>
    Private Sub lnkRadioModem_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnkRadioModem.MouseMove
        pctRadioModem.Visible = True
        pctTelecomandoGSM.Visible = False
        pctUTR.Visible = False
    End Sub

    Private Sub lnkUTR_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnkUTR.MouseMove
        pctRadioModem.Visible = False
        pctTelecomandoGSM.Visible = False
        pctUTR.Visible = True
    End Sub

    Private Sub lnkTelecomando_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnkTelecomando.MouseMove
        pctRadioModem.Visible = False
        pctTelecomandoGSM.Visible = True
        pctUTR.Visible = False
    End Sub

    ''' <summary>
    ''' This link has no picture of its own, so hovering it hides all three.
    ''' </summary>
    Private Sub lnkMonitorInnet_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnkMonitorInnet.MouseMove
        pctRadioModem.Visible = False
        pctTelecomandoGSM.Visible = False
        pctUTR.Visible = False
    End Sub

    Private Sub lnkRadioModem_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRadioModem.LinkClicked
        Me.Hide()
        ' Tools are looked up in the launcher's own folder, so each executable must sit beside it.
        ' One that cannot be started is reported and the menu comes back at once.
        Try
            App = Process.Start(Application.StartupPath & "\RadioModem.exe")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Erro")
            Me.Show()
        End Try


    End Sub

    ''' <summary>
    ''' Shared by the launch handlers and Timer1, and Nothing whenever no started tool is being
    ''' watched.
    ''' </summary>
    Dim App As Process

    ''' <summary>
    ''' The menu is hidden before the start. The catch must show it again, because Timer1 gets no
    ''' process to wait for.
    ''' </summary>
    Private Sub lnkUTR_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkUTR.LinkClicked
        Me.Hide()
        Try
            App = Process.Start(Application.StartupPath & "\utrconfig.exe")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Erro")
            Me.Show()
        End Try
    End Sub

    Private Sub lnkTelecomando_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTelecomando.LinkClicked
        Me.Hide()
        Try
            App = Process.Start(Application.StartupPath & "\telecomandogsm.exe")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Erro")
            Me.Show()
        End Try
    End Sub

    Private Sub lnkMonitorInnet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMonitorInnet.LinkClicked
        Me.Hide()
        Try
            App = Process.Start(Application.StartupPath & "\monitorinnet.exe")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Erro")
            Me.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Closing the menu does not stop a tool it started, since that tool runs as a separate
    ''' process.
    ''' </summary>
    Private Sub lnkSair_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSair.LinkClicked
        Me.Close()
    End Sub



    Private Sub lnkModemGPRS_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkModemGPRS.LinkClicked
        Me.Hide()
        Try
            App = Process.Start(Application.StartupPath & "\modemgsmgprs.exe")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Erro")
            Me.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Polls every 500 ms, as set in the designer. App is Nothing while no tool has been started;
    ''' once the started tool has exited, the menu is shown again and the process is released.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The empty first branch avoids reading HasExited on Nothing, which would throw.
        If IsNothing(App) Then
        ElseIf App.HasExited Then
            Me.Show()
            ' Disposing releases the process handle. Clearing App afterwards sends later ticks
            ' down the empty branch, so Show runs once per exit.
            App.Dispose()
            App = Nothing
        End If

    End Sub
End Class
