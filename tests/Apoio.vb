Imports System.Reflection

''' <summary>
''' What the tests share: a device stand-in on a serial line, answers to the message boxes and
''' file dialogs that the forms open, and a form's controls by name.
''' </summary>
Module Apoio

    ''' <summary>The serial port that the stand-ins of the tests appear on.</summary>
    Public Const Porta As String = "/dev/ttyUSB9"

    ''' <summary>Texts of the message boxes answered since the last Responder.</summary>
    Public Mensagens As New List(Of String)
    ''' <summary>The file that the next file dialog is answered with.</summary>
    Public ArquivoDoDialogo As String

    Private WithEvents Relogio As New Timer With {.Interval = 50}
    Private Const Oculto As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Starts the stand-in of the given kind as stubs/dispositivo.sh does; frames go to quadros.</summary>
    Public Function IniciarDispositivo(ByVal tipo As String, Optional ByVal quadros As String = "") As Process
        Dim info As New ProcessStartInfo("sh", IO.Path.Combine(Application.StartupPath, "../stubs/dispositivo.sh") & " " & tipo & " " & quadros)
        info.UseShellExecute = False
        info.EnvironmentVariables("PORTA") = Porta
        Dim linha As Process = Process.Start(info)
        Dim limite As Date = Now.AddSeconds(10)
        Do Until IO.File.Exists(Porta) OrElse Now > limite
            Threading.Thread.Sleep(50)
        Loop
        ' Gives mono time to start the stand-in behind the line.
        Threading.Thread.Sleep(1500)
        Return linha
    End Function

    ''' <summary>A serial line with nothing behind it that answers.</summary>
    Public Function IniciarLinhaMuda() As Process
        Dim linha As Process = Process.Start("socat", "pty,rawer,link=" & Porta & " EXEC:'sleep 60'")
        Threading.Thread.Sleep(1000)
        Return linha
    End Function

    Public Sub PararDispositivo(ByVal linha As Process)
        Process.Start("kill", linha.Id.ToString()).WaitForExit()
        linha.WaitForExit(5000)
    End Sub

    ''' <summary>
    ''' Starts the unit stand-in of the given kind, shows the form on its port, presses Enviar and
    ''' returns the frames the unit received, each as its bytes.
    ''' </summary>
    Public Function Enviar(ByVal janela As Form, ByVal tipo As String) As List(Of Byte())
        Dim quadros As String = IO.Path.GetTempFileName()
        Dim unidade As Process = IniciarDispositivo(tipo, quadros)
        Try
            Controle(Of ComboBox)(janela, "cmbPortas").Text = Porta
            Clicar(janela, "btnEnviar")
        Finally
            PararDispositivo(unidade)
        End Try
        Return IO.File.ReadAllLines(quadros).Select(Function(linha) linha.Split(" "c).Select(Function(h) Convert.ToByte(h, 16)).ToArray()).ToList()
    End Function

    ''' <summary>Enviar that must succeed: no message shown and exactly one frame received, returned.</summary>
    Public Function EnviarUmQuadro(ByVal janela As Form, ByVal tipo As String) As Byte()
        Dim quadros As List(Of Byte()) = Enviar(janela, tipo)
        Assert.IsEmpty(Mensagens)
        Assert.AreEqual(1, quadros.Count)
        Return quadros(0)
    End Function

    ''' <summary>The bytes of text, as the tools put a text into a frame.</summary>
    Public Function Bytes(ByVal texto As String) As Byte()
        Return texto.Select(Function(c) CByte(AscW(c))).ToArray()
    End Function

    ''' <summary>Saves the form's screen to a new file with Salvar, and returns the file.</summary>
    Public Function Salvar(ByVal janela As Form) As String
        ArquivoDoDialogo = IO.Path.GetTempFileName() & ".cfg"
        Clicar(janela, "btnSalvar")
        Return ArquivoDoDialogo
    End Function

    ''' <summary>Creates and shows a form as the program does, and answers its dialogs.</summary>
    Public Function Mostrar(Of T As {Form, New})() As T
        Dim janela As New T
        janela.Show()
        Responder()
        Return janela
    End Function

    ''' <summary>Answers, until the test ends, every message box and file dialog that opens.</summary>
    Public Sub Responder()
        Mensagens.Clear()
        Relogio.Start()
    End Sub

    Private Sub Relogio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Relogio.Tick
        For Each janela As Form In Application.OpenForms.Cast(Of Form).ToList()
            Select Case janela.GetType().Name
                Case "MessageBoxForm"
                    Mensagens.Add(janela.GetType().GetField("msgbox_text", Oculto).GetValue(janela))
                    janela.Close()
                Case "DialogForm"
                    Dim dialogo As Object = janela.GetType().GetField("owner", Oculto).GetValue(janela)
                    Dim tipo As Type = GetType(FileDialog)
                    CType(tipo.GetField("fileNameComboBox", Oculto).GetValue(dialogo), ComboBox).Text = ArquivoDoDialogo
                    CType(tipo.GetField("openSaveButton", Oculto).GetValue(dialogo), Button).PerformClick()
            End Select
        Next
    End Sub

    Public Function Controle(Of T As Control)(ByVal janela As Form, ByVal nome As String) As T
        Return CType(janela.Controls.Find(nome, True)(0), T)
    End Function

    Public Sub Clicar(ByVal janela As Form, ByVal botao As String)
        Controle(Of Button)(janela, botao).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Raises a protected event method of a control, as the user's mouse would.</summary>
    Public Sub Disparar(ByVal controle As Control, ByVal metodo As String, ByVal argumento As EventArgs)
        controle.GetType().GetMethod(metodo, Oculto).Invoke(controle, New Object() {argumento})
    End Sub

End Module
