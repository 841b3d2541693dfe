Imports System.Reflection

''' <summary>The launcher, frmStartup: previews, starting each tool, and leaving.</summary>
<TestFixture()>
Public Class TestesStartup

    ''' <summary>
    ''' The three preview pictures. In each case only the one for the hovered link may be visible.
    ''' </summary>
    ReadOnly Previas() As String = {"pctRadioModem", "pctUTR", "pctTelecomandoGSM"}

    <Test()>
    Public Sub PassarOMouseMostraSoAPreviaDaquelaFerramenta()
        ' lnkMonitorInnet has no preview, so hovering over it must leave all three hidden.
        Dim casos As New Dictionary(Of String, String) From {
            {"lnkRadioModem", "pctRadioModem"}, {"lnkUTR", "pctUTR"},
            {"lnkTelecomando", "pctTelecomandoGSM"}, {"lnkMonitorInnet", ""}}
        Using menu As New Startup.frmStartup
            menu.Show()
            For Each caso In casos
                ' The protected OnMouseMove is raised with a point inside the link, as a real
                ' mouse move would raise it.
                Disparar(Controle(Of LinkLabel)(menu, caso.Key), "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                For Each previa As String In Previas
                    Assert.AreEqual(previa = caso.Value, Controle(Of PictureBox)(menu, previa).Visible, caso.Key & ": " & previa)
                Next
            Next
        End Using
    End Sub

    <Test()>
    Public Sub CadaLinkIniciaSuaFerramentaEOMenuVoltaQuandoElaTermina()
        ' Each link and the executable, under the program's folder, that it must start.
        Dim casos As New Dictionary(Of String, String) From {
            {"lnkRadioModem", "RadioModem.exe"}, {"lnkUTR", "utrconfig.exe"}, {"lnkTelecomando", "telecomandogsm.exe"},
            {"lnkMonitorInnet", "monitorinnet.exe"}, {"lnkModemGPRS", "modemgsmgprs.exe"}}
        Using menu As New Startup.frmStartup
            menu.Show()
            For Each caso In casos
                Dim link As LinkLabel = Controle(Of LinkLabel)(menu, caso.Key)
                Disparar(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
                ' The menu hides as soon as a tool starts.
                Assert.IsFalse(menu.Visible, caso.Key)

                ' The private field App holds the started process, so the test can check it and
                ' kill it.
                Dim ferramenta As Process = menu.GetType().GetField("App", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(menu)
                Threading.Thread.Sleep(1500)
                Assert.IsFalse(ferramenta.HasExited, caso.Value & " should be running")
                ' /proc cmdline separates arguments with NUL. With backslashes turned into slashes
                ' and trailing NULs trimmed, it must end in the tool's path under the program's
                ' folder.
                Dim linhaDeComando As String = IO.File.ReadAllText("/proc/" & ferramenta.Id & "/cmdline").Replace("\", "/")
                StringAssert.EndsWith(Application.StartupPath & "/" & caso.Value, linhaDeComando.TrimEnd(ChrW(0)))

                ferramenta.Kill()
                ferramenta.WaitForExit()
                ' DoEvents is pumped for up to 5 s so the menu can react to the tool's exit.
                Dim limite As Date = Now.AddSeconds(5)
                Do Until menu.Visible OrElse Now > limite
                    Application.DoEvents()
                Loop
                Assert.IsTrue(menu.Visible, "menu back after " & caso.Value)
            Next
        End Using
    End Sub

    <Test()>
    Public Sub FerramentaQueNaoIniciaMostraOErroEOMenuFica()
        Dim ferramenta As String = IO.Path.Combine(Application.StartupPath, "monitorinnet.exe")
        ' Moving the executable aside makes its start fail, and the Finally moves it back for the
        ' other tests.
        IO.File.Move(ferramenta, ferramenta & ".fora")
        Try
            Using menu As New Startup.frmStartup
                menu.Show()
                ' Responder is called here because the menu is not created through Mostrar.
                Responder()
                Dim link As LinkLabel = Controle(Of LinkLabel)(menu, "lnkMonitorInnet")
                Disparar(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
                Assert.AreEqual(1, Mensagens.Count)
                Assert.IsTrue(menu.Visible)
            End Using
        Finally
            IO.File.Move(ferramenta & ".fora", ferramenta)
        End Try
    End Sub

    <Test()>
    Public Sub SairFechaOMenu()
        ' There is no Using here because lnkSair is expected to dispose the menu itself.
        Dim menu As New Startup.frmStartup
        menu.Show()
        Dim sair As LinkLabel = Controle(Of LinkLabel)(menu, "lnkSair")
        Disparar(sair, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(sair.Links(0)))
        Assert.IsTrue(menu.IsDisposed)
    End Sub

End Class
