Imports System.Reflection

''' <summary>The radio modem tool, frmSpreadSpectrum, against the radio modem stand-in.</summary>
<TestFixture()>
Public Class TestesRadioModem

    ''' <summary>
    ''' One flag drives both checkboxes and the packet choice. base sets the destination addresses
    ''' to base + 1 through base + 6 and the keys to base + 11 through base + 17; for example, base
    ''' 50 gives 51 to 56 and 61 to 67.
    ''' </summary>
    Private Sub Preencher(ByVal janela As Form, ByVal canal As Integer, ByVal potencia As Integer, ByVal baud As String, ByVal ligado As Boolean, ByVal base As Integer)
        Controle(Of NumericUpDown)(janela, "numCanal").Value = canal
        Controle(Of ComboBox)(janela, "cmbPotencia").SelectedIndex = potencia
        Controle(Of ComboBox)(janela, "cmbBaudRateUnidade").Text = baud
        Controle(Of CheckBox)(janela, "chkServidor").Checked = ligado
        Controle(Of CheckBox)(janela, "chkParidade").Checked = ligado
        Controle(Of ComboBox)(janela, "cmbPacotes").SelectedIndex = If(ligado, 1, 0)
        For i As Integer = 1 To 6
            Controle(Of NumericUpDown)(janela, "numEndDest" & i).Value = base + i
        Next
        For i As Integer = 1 To 7
            Controle(Of NumericUpDown)(janela, "numChave" & i).Value = base + 10 + i
        Next
    End Sub

    ''' <summary>
    ''' Asserts exactly the values that Preencher set when given the same arguments.
    ''' </summary>
    Private Sub Conferir(ByVal janela As Form, ByVal canal As Integer, ByVal potencia As Integer, ByVal baud As String, ByVal ligado As Boolean, ByVal base As Integer)
        Assert.AreEqual(canal, Controle(Of NumericUpDown)(janela, "numCanal").Value)
        Assert.AreEqual(potencia, Controle(Of ComboBox)(janela, "cmbPotencia").SelectedIndex)
        Assert.AreEqual(baud, Controle(Of ComboBox)(janela, "cmbBaudRateUnidade").Text)
        Assert.AreEqual(ligado, Controle(Of CheckBox)(janela, "chkServidor").Checked)
        Assert.AreEqual(ligado, Controle(Of CheckBox)(janela, "chkParidade").Checked)
        Assert.AreEqual(If(ligado, 1, 0), Controle(Of ComboBox)(janela, "cmbPacotes").SelectedIndex)
        For i As Integer = 1 To 6
            Assert.AreEqual(base + i, Controle(Of NumericUpDown)(janela, "numEndDest" & i).Value)
        Next
        For i As Integer = 1 To 7
            Assert.AreEqual(base + 10 + i, Controle(Of NumericUpDown)(janela, "numChave" & i).Value)
        Next
    End Sub

    <Test()>
    Public Sub EnviarEDepoisLerTrazDeVoltaOQueFoiEnviado()
        Dim modem As Process = IniciarDispositivo("radio-modem")
        Try
            Using janela As Form = Mostrar(Of WindowsApplication1.frmSpreadSpectrum)()
                Controle(Of ComboBox)(janela, "cmbPortas").Text = Porta
                Preencher(janela, 20, 2, "19200", True, 0)
                Clicar(janela, "btnEnviar")
                ' StatusComm1 is hidden again once the send is over.
                Assert.IsFalse(Controle(Of Control)(janela, "StatusComm1").Visible)

                Preencher(janela, 30, 0, "9600", False, 100)
                Clicar(janela, "btnLer")
                Conferir(janela, 20, 2, "19200", True, 0)
                Assert.IsEmpty(Mensagens)
            End Using
        Finally
            PararDispositivo(modem)
        End Try
    End Sub

    <Test()>
    Public Sub OEnlaceDizSeGravouDescartaOQueSobrouEFalhaComAPortaFechada()
        Dim modem As Process = IniciarDispositivo("radio-modem")
        Try
            Using janela As Form = Mostrar(Of WindowsApplication1.frmSpreadSpectrum)()
                ' ProtocoloSerial1 is driven directly, and its non-public SerialPort property is
                ' read so the test can write to the line and drain it itself.
                Dim enlace As WindowsApplication1.ProtocoloSerial = Controle(Of WindowsApplication1.ProtocoloSerial)(janela, "ProtocoloSerial1")
                Dim linha As IO.Ports.SerialPort = enlace.GetType().GetProperty("SerialPort", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(enlace)
                enlace.PortaSerial = Porta
                Assert.IsTrue(enlace.AbrirPorta())
                Assert.IsTrue(enlace.EnterAtCommandMode())
                Assert.IsTrue(enlace.Escrever())

                ' A reply that nobody reads; should FecharPorta wait on it, the watchdog drops it.
                linha.Write(New Byte() {&HCC, &HC0, 0, 4}, 0, 4)
                ' Gives those bytes half a second on the line before the port is closed.
                Threading.Thread.Sleep(500)
                Dim esperou As Boolean
                ' If FecharPorta is still running after 3 s and the timer gets to tick, the
                ' handler records that and drains the input. The test then fails on esperou
                ' instead of hanging.
                Dim vigia As New Timer With {.Interval = 3000}
                AddHandler vigia.Tick, Sub()
                                           esperou = True
                                           linha.ReadExisting()
                                       End Sub
                vigia.Start()
                enlace.FecharPorta()
                vigia.Dispose()
                Assert.IsFalse(esperou)
                Assert.IsFalse(linha.IsOpen)

                ' Reading with the port closed returns False and shows exactly one message.
                Assert.IsFalse(enlace.Ler())
                Assert.AreEqual(1, Mensagens.Count)
            End Using
        Finally
            PararDispositivo(modem)
        End Try
    End Sub

    <Test()>
    Public Sub SalvarEDepoisAbrirRestauraATela()
        ' This form's dialogs are answered with a .txt file that is set here directly, not through
        ' Salvar, which names a .cfg file.
        Dim arquivo As String = IO.Path.GetTempFileName() & ".txt"
        Using janela As Form = Mostrar(Of WindowsApplication1.frmSpreadSpectrum)()
            Preencher(janela, 40, 3, "4800", True, 50)
            ArquivoDoDialogo = arquivo
            Clicar(janela, "btnSalvar")
            Preencher(janela, 16, 0, "9600", False, 0)
            Clicar(janela, "btnAbrir")
            Conferir(janela, 40, 3, "4800", True, 50)
        End Using
    End Sub

    <Test()>
    Public Sub ModemQueNaoRespondeMostraOErroEOProgramaSegue()
        ' A line whose far end never answers, so sending shows the no-reply error and leaves
        ' StatusComm1 hidden.
        Dim linha As Process = IniciarLinhaMuda()
        Try
            Using janela As Form = Mostrar(Of WindowsApplication1.frmSpreadSpectrum)()
                Controle(Of ComboBox)(janela, "cmbPortas").Text = Porta
                Clicar(janela, "btnEnviar")
                ' Only the first message shown is checked. A second send must give the same error,
                ' so the failure leaves the form usable.
                Assert.AreEqual("Erro de comunicação serial. Sem resposta.", Mensagens.First())
                Assert.IsFalse(Controle(Of Control)(janela, "StatusComm1").Visible)
                Mensagens.Clear()
                Clicar(janela, "btnEnviar")
                Assert.AreEqual("Erro de comunicação serial. Sem resposta.", Mensagens.First())
            End Using
        Finally
            PararDispositivo(linha)
        End Try
    End Sub

End Class
