''' <summary>The Monitor INNET tool, frmMonitorINNET, against the unit stand-in.</summary>
<TestFixture()>
Public Class TestesMonitorINNET

    ''' <summary>
    ''' Names for the ten identification boxes. They include a one-letter name, an empty one and two
    ''' of exactly eight characters, which is the width each name is padded to in the frame.
    ''' </summary>
    ReadOnly Nomes() As String = {"BOMBA1", "POCO", "RESERV01", "A", "", "TANQUE", "B2", "CAIXA", "FILTRO", "VALVULA8"}

    ''' <summary>Output n: its control (list index) and its on/off thresholds.</summary>
    Private Sub Saida(ByVal janela As Form, ByVal n As Integer, ByVal indice As Integer, ByVal liga As Integer, ByVal desliga As Integer)
        Controle(Of ComboBox)(janela, "cmbControle" & n).SelectedIndex = indice
        Controle(Of NumericUpDown)(janela, "numLiga" & n).Value = liga
        Controle(Of NumericUpDown)(janela, "numDesliga" & n).Value = desliga
    End Sub

    <Test()>
    Public Sub EnviarMandaNomesEnderecosEControlesNoQuadro()
        Using janela As Form = Mostrar(Of Monitor_INNET.frmMonitorINNET)()
            For i As Integer = 1 To 10
                Controle(Of TextBox)(janela, "txtIdentificacao" & i).Text = Nomes(i - 1)
            Next
            Controle(Of NumericUpDown)(janela, "numEnderecoOrigem").Value = 3
            Controle(Of NumericUpDown)(janela, "numEnderecoModbus").Value = 200
            ' Outputs 1 to 4 get control indices 1, 0, 6 and 4, each with its on and off
            ' thresholds.
            Saida(janela, 1, 1, 80, 20)
            Saida(janela, 2, 0, 50, 40)
            Saida(janela, 3, 6, 0, 0)
            Saida(janela, 4, 4, 90, 10)
            Dim quadro() As Byte = EnviarUmQuadro(janela, "monitor-innet")
            ' The expected frame is 97 bytes: &HCA &HCC, the ten names at 8 bytes each, the origin
            ' address, three bytes per output, the Modbus address and &HAA.
            Dim esperado As New List(Of Byte) From {&HCA, &HCC}
            esperado.AddRange(Bytes(String.Concat(Nomes.Select(Function(nome) nome.PadRight(8)))))
            ' Output 2, with index 0, is expected as 0, 0, 0 although 50 and 40 were entered.
            ' Output 3, with index 6, is expected as 6, 0, 0.
            esperado.AddRange(New Byte() {3, 1, 80, 20, 0, 0, 0, 6, 0, 0, 4, 90, 10, 200, &HAA})
            Assert.AreEqual(esperado, quadro)
        End Using
    End Sub

    <Test()>
    Public Sub EntradaDigitalDesligaOsLimitesDaquelaSaida()
        Using janela As Form = Mostrar(Of Monitor_INNET.frmMonitorINNET)()
            For n As Integer = 1 To 4
                ' Control indices 5 and 12 disable both thresholds of that output, while 0 and 3
                ' enable them. The order alternates, so every step changes the state.
                For Each caso In New Dictionary(Of Integer, Boolean) From {{5, False}, {0, True}, {12, False}, {3, True}}
                    Controle(Of ComboBox)(janela, "cmbControle" & n).SelectedIndex = caso.Key
                    Assert.AreEqual(caso.Value, Controle(Of NumericUpDown)(janela, "numLiga" & n).Enabled)
                    Assert.AreEqual(caso.Value, Controle(Of NumericUpDown)(janela, "numDesliga" & n).Enabled)
                Next
            Next
        End Using
    End Sub

    <Test()>
    Public Sub SemPortaEscolhidaAvisaENaoEnvia()
        Using janela As Form = Mostrar(Of Monitor_INNET.frmMonitorINNET)()
            ' With no port chosen, the form only warns and StatusComm1 stays hidden.
            Controle(Of ComboBox)(janela, "cmbPortas").SelectedIndex = -1
            Clicar(janela, "btnEnviar")
            Assert.AreEqual({"Selecione a porta serial para comunicação"}, Mensagens)
            Assert.IsFalse(Controle(Of Control)(janela, "StatusComm1").Visible)
        End Using
    End Sub

    <Test()>
    Public Sub UnidadeMudaOuPortaQueNaoAbreMostramOErro()
        ' A pseudo-terminal with nothing answering behind it: the port opens, but the unit never
        ' replies.
        Dim linha As Process = IniciarLinhaMuda()
        Try
            Using janela As Form = Mostrar(Of Monitor_INNET.frmMonitorINNET)()
                Controle(Of ComboBox)(janela, "cmbPortas").Text = Porta
                Clicar(janela, "btnEnviar")
                Assert.AreEqual({"Erro de comunicação com o dispositivo."}, Mensagens)
                Assert.IsFalse(Controle(Of Control)(janela, "StatusComm1").Visible)

                ' Once the line is stopped the port is gone, so the second attempt fails at
                ' opening, with its own message. Mensagens is cleared here because Responder
                ' cleared it only when the form was shown.
                PararDispositivo(linha)
                Mensagens.Clear()
                Clicar(janela, "btnEnviar")
                Assert.AreEqual({"Erro ao abrir a porta serial. Ela pode estar sendo utilizada por outro aplicativo!"}, Mensagens)
            End Using
        Finally
            ' Stops the line if an assert failed before the stop above, so the line does not
            ' outlive the test.
            If Not linha.HasExited Then PararDispositivo(linha)
        End Try
    End Sub

    <Test()>
    Public Sub SalvarEDepoisAbrirRestauraOs25Campos()
        Using janela As Form = Mostrar(Of Monitor_INNET.frmMonitorINNET)()
            ' A few of the 25 saved fields are set, saved and then overwritten, so Abrir must
            ' bring back the saved values.
            Controle(Of ComboBox)(janela, "cmbBaudRate").Text = "19200"
            Controle(Of TextBox)(janela, "txtIdentificacao1").Text = "PRI;MEI\"
            Controle(Of TextBox)(janela, "txtIdentificacao10").Text = "ULTIMO"
            Controle(Of NumericUpDown)(janela, "numEnderecoModbus").Value = 77
            Saida(janela, 2, 7, 0, 0)
            Saida(janela, 4, 2, 66, 33)
            Salvar(janela)
            Controle(Of ComboBox)(janela, "cmbBaudRate").Text = "9600"
            Controle(Of TextBox)(janela, "txtIdentificacao1").Text = ""
            Controle(Of TextBox)(janela, "txtIdentificacao10").Text = ""
            Controle(Of NumericUpDown)(janela, "numEnderecoModbus").Value = 1
            Saida(janela, 2, 0, 5, 5)
            Saida(janela, 4, 0, 5, 5)
            Clicar(janela, "btnAbrir")

            Assert.AreEqual("19200", Controle(Of ComboBox)(janela, "cmbBaudRate").Text)
            Assert.AreEqual("PRI;MEI\", Controle(Of TextBox)(janela, "txtIdentificacao1").Text)
            Assert.AreEqual("ULTIMO", Controle(Of TextBox)(janela, "txtIdentificacao10").Text)
            Assert.AreEqual(77, Controle(Of NumericUpDown)(janela, "numEnderecoModbus").Value)
            ' Output 2's restored index 7 must also leave numLiga2 disabled, not just restore the
            ' index.
            Assert.AreEqual(7, Controle(Of ComboBox)(janela, "cmbControle2").SelectedIndex)
            Assert.IsFalse(Controle(Of NumericUpDown)(janela, "numLiga2").Enabled)
            Assert.AreEqual(2, Controle(Of ComboBox)(janela, "cmbControle4").SelectedIndex)
            Assert.AreEqual(66, Controle(Of NumericUpDown)(janela, "numLiga4").Value)
            Assert.AreEqual(33, Controle(Of NumericUpDown)(janela, "numDesliga4").Value)
        End Using
    End Sub

End Class
