''' <summary>The UTR tool, frmUTRConfig, against the unit stand-in of each UTR kind.</summary>
<TestFixture()>
Public Class TestesUTRConfig

    ''' <summary>
    ''' Builds the form under test and picks the UTR kind by the combo's item text, so the tab and
    ''' limit rules tied to that kind apply before the test sets any field.
    ''' </summary>
    Private Function Abrir(ByVal tipo As String) As UTR_Config.frmUTRConfig
        Dim janela As UTR_Config.frmUTRConfig = Mostrar(Of UTR_Config.frmUTRConfig)()
        Controle(Of ComboBox)(janela, "cmbTipoDeUTR").Text = tipo
        Return janela
    End Function

    ''' <summary>
    ''' NumericUpDown.Value throws ArgumentOutOfRangeException outside Minimum..Maximum, so values
    ''' must fit the limits of the current UTR kind: address 200 works only because the GSM test
    ''' opens as "GSM/GPRS", while INNET caps the address at 10.
    ''' </summary>
    Private Sub Valor(ByVal janela As Form, ByVal nome As String, ByVal numero As Decimal)
        Controle(Of NumericUpDown)(janela, nome).Value = numero
    End Sub

    ''' <summary>
    ''' An index past the item count throws ArgumentOutOfRangeException; -1 clears the selection.
    ''' </summary>
    Private Sub Indice(ByVal janela As Form, ByVal nome As String, ByVal i As Integer)
        Controle(Of ComboBox)(janela, nome).SelectedIndex = i
    End Sub

    ''' <summary>
    ''' Control.Enabled is also False when any parent is disabled, so this reports whether the user
    ''' can actually edit the control, not just its own flag.
    ''' </summary>
    Private Function Ligado(ByVal janela As Form, ByVal nome As String) As Boolean
        Return Controle(Of Control)(janela, nome).Enabled
    End Function

    <Test()>
    Public Sub TipoDeUTRMostraSuasAbasEAjustaOLimiteDoEndereco()
        ' Both arrays are indexed by kind: 0 is INNET, 1 is GSM/GPRS and 2 is Conn-FLEX.
        Dim abas() As String = {"tabInnet", "tabGSM", "tabConnflex"}
        Dim limites() As Integer = {10, 255, 255}
        Using janela As Form = Abrir("INNET")
            ' The form opens as INNET, so the test starts with GSM and ends back on INNET, so
            ' every step changes the kind and INNET's rules are checked after switching back.
            For Each i As Integer In {1, 2, 0}
                Controle(Of ComboBox)(janela, "cmbTipoDeUTR").Text = {"INNET", "GSM/GPRS", "Conn-FLEX"}(i)
                For j As Integer = 0 To 2
                    ' Only the tab of the selected kind may be visible; the tab name labels any
                    ' failure.
                    Assert.AreEqual(i = j, Controle(Of Control)(janela, abas(j)).Visible, abas(j))
                Next
                ' For example, with INNET (i = 0) the address maximum must be 10, and with either
                ' other kind it must be 255.
                Assert.AreEqual(limites(i), Controle(Of NumericUpDown)(janela, "numEnderecoUnidade").Maximum)
            Next
        End Using
    End Sub

    <Test()>
    Public Sub EnviarINNETMandaOQuadroDe50Bytes()
        Using janela As Form = Abrir("INNET")
            Valor(janela, "numEnderecoUnidade", 9)
            Valor(janela, "numFEInnet1", 500)
            Valor(janela, "numEnderecoOrigemInnet", 4)
            Indice(janela, "cmbControleInnet1", 2)
            Valor(janela, "numLigaInnet1", 70)
            Valor(janela, "numDesliga1", 30)
            Indice(janela, "cmbControleInnet2", 5)
            Dim q() As Byte = EnviarUmQuadro(janela, "utr-innet")
            Assert.AreEqual(50, q.Length)
            ' The header is 0xCA 0xCC, then the FE value in big-endian order: 500 gives 1 and 244.
            Assert.AreEqual(New Byte() {&HCA, &HCC, 500 \ 256, 500 Mod 256}, q.Take(4))
            ' Bytes 20 to 27 hold the source address 4, the unit address 9, control index 2, on
            ' 70, off 30 and the second control index 5; the last two stay 0 because the test
            ' leaves those fields at their defaults.
            Assert.AreEqual(New Byte() {4, 9, 2, 70, 30, 5, 0, 0}, q.Skip(20).Take(8))
            ' The frame ends with 0xAA at its last index, 49.
            Assert.AreEqual(&HAA, q(49))
        End Using
    End Sub

    <Test()>
    Public Sub EnviarGSMMandaOQuadroDe207Bytes()
        Using janela As Form = Abrir("GSM/GPRS")
            Valor(janela, "numEnderecoUnidade", 200)
            Controle(Of MaskedTextBox)(janela, "mskIP").Text = "010001002003"
            Valor(janela, "numServerPortGSM", 502)
            Controle(Of TextBox)(janela, "txtPontoDeAcessoGSM").Text = "apn.utr"
            Controle(Of MaskedTextBox)(janela, "mskNumerosmsGSM1").Text = "1112345678"
            Controle(Of TextBox)(janela, "txtMensagemGSM3").Text = "FALHA"
            Indice(janela, "cmbBandaOperacaoGSM", 1)
            Dim q() As Byte = EnviarUmQuadro(janela, "utr-gsm")
            Assert.AreEqual(207, q.Length)
            Assert.AreEqual(New Byte() {&HCA, &HCE}, q.Take(2))
            ' Byte 62 is the unit address, and the port 502 fills bytes 67 and 68 as 1 and 246.
            Assert.AreEqual(New Byte() {200, 10, 1, 2, 3, 502 \ 256, 502 Mod 256}, q.Skip(62).Take(7))
            ' The access point is space-padded to a fixed 30 bytes at offsets 69 to 98.
            Assert.AreEqual(Bytes("apn.utr".PadRight(30)), q.Skip(69).Take(30))
            Assert.AreEqual(Bytes("1112345678"), q.Skip(130).Take(10))
            ' Message 3 takes a 13-byte space-padded slot starting at offset 186.
            Assert.AreEqual(Bytes("FALHA".PadRight(13)), q.Skip(186).Take(13))
            ' The band index and the 0xAA end byte are the final two of the 207 bytes.
            Assert.AreEqual(New Byte() {1, &HAA}, q.Skip(205))
        End Using
    End Sub

    <Test()>
    Public Sub EnviarConnFLEXMandaOQuadroDe74Bytes()
        Using janela As Form = Abrir("Conn-FLEX")
            Valor(janela, "numEnderecoUnidade", 33)
            Valor(janela, "numFEConnFlex1", 300)
            Indice(janela, "cmbProtocoloConnFlex", 2)
            Indice(janela, "cmbTipoDeControleConnFlex1", 1)
            Indice(janela, "cmbVariavelControleConnFlex1", 3)
            Valor(janela, "numLigaConnFlex1", 60)
            Valor(janela, "numDesligaConnFlex1", 20)
            Dim q() As Byte = EnviarUmQuadro(janela, "utr-connflex")
            Assert.AreEqual(74, q.Length)
            ' Conn-FLEX uses 0xCD as its second header byte; FE 300 becomes 1 and 44.
            Assert.AreEqual(New Byte() {&HCA, &HCD, 300 \ 256, 300 Mod 256}, q.Take(4))
            Assert.AreEqual(2, q(20))
            ' With these settings, byte 23 must be 32, followed by the control type 1, the
            ' variable 3, on 60 and off 20.
            Assert.AreEqual(New Byte() {32, 1, 3, 60, 20}, q.Skip(23).Take(5))
            ' Conn-FLEX puts the unit address near the end, at byte 56.
            Assert.AreEqual(33, q(56))
            Assert.AreEqual(&HAA, q(73))
        End Using
    End Sub

    <Test()>
    Public Sub IPInvalidoNaoEnviaNadaEDepoisDeCorrigidoEnvia()
        Using janela As Form = Abrir("GSM/GPRS")
            ' The last octet 256 is above 255, so the send must yield no frame and exactly one
            ' warning.
            Controle(Of MaskedTextBox)(janela, "mskIP").Text = "010001002256"
            Assert.IsEmpty(Enviar(janela, "utr-gsm"))
            Assert.AreEqual({"Endereço IP inválido!"}, Mensagens)

            Controle(Of MaskedTextBox)(janela, "mskIP").Text = "010001002255"
            ' Raising no limit, 255 is accepted and exactly one frame goes out.
            Assert.AreEqual(1, Enviar(janela, "utr-gsm").Count)
        End Using
    End Sub

    <Test()>
    Public Sub SemPortaEscolhidaAvisaENaoEnvia()
        Using janela As Form = Abrir("INNET")
            ' Clearing the port selection makes the send click show a warning instead of sending.
            Controle(Of ComboBox)(janela, "cmbPortas").SelectedIndex = -1
            Clicar(janela, "btnEnviar")
            Assert.AreEqual({"Selecione a porta serial para comunicação"}, Mensagens)
        End Using
    End Sub

    <Test()>
    Public Sub RegrasDosCampos()
        Using janela As Form = Abrir("INNET")
            ' An ED input disables that output's limits.
            Indice(janela, "cmbControleInnet3", 6)
            ' Or means both limits must be disabled for the assert to pass.
            Assert.IsFalse(Ligado(janela, "numLigaInnet3") Or Ligado(janela, "numDesliga3"))
            Indice(janela, "cmbControleInnet3", 1)
            Assert.IsTrue(Ligado(janela, "numLigaInnet3") And Ligado(janela, "numDesliga3"))
            ' "Status" disables the pulse fields.
            Indice(janela, "cmbTipoControleInnet1", 1)
            Assert.IsTrue(Ligado(janela, "numLitrosPorPulsonInnet1") And Ligado(janela, "numNumeroPulsosInnet1"))
            Indice(janela, "cmbTipoControleInnet1", 0)
            Assert.IsFalse(Ligado(janela, "numLitrosPorPulsonInnet1") Or Ligado(janela, "numNumeroPulsosInnet1"))
            ' "ON-OFF" enables the variable; the other type disables it and the limits.
            Indice(janela, "cmbTipoControleGSM2", 1)
            Assert.IsTrue(Ligado(janela, "cmbVarControleGSM2"))
            Indice(janela, "cmbTipoControleGSM2", 0)
            Assert.IsFalse(Ligado(janela, "cmbVarControleGSM2") Or Ligado(janela, "numLigaGSM2") Or Ligado(janela, "numDesligaGMS2"))
            ' A GSM control on EA3 enables the third set point only.
            Indice(janela, "cmbControleGSM1", 3)
            ' Index 3 must enable set point 3 and leave the other five of the six disabled.
            Assert.AreEqual({False, False, True, False, False, False}, Enumerable.Range(1, 6).Select(Function(n) Ligado(janela, "numSetPointGSM" & n)))
            ' Hardware H1 enables inputs 3 to 6 and disables the analog outputs; H2 the reverse.
            Controle(Of ComboBox)(janela, "cmbVersaoHardwareConnFlex").Text = "H2"
            Assert.IsFalse(Ligado(janela, "numFEConnFlex3") Or Ligado(janela, "cmbUnidadeEngConnFlex6"))
            ' The gain checks below depend on this order: under H1 the analog outputs group is
            ' disabled, so its gains would read as disabled whatever the control type.
            Assert.IsTrue(Ligado(janela, "grpSaidasAnalogicas"))
            ' "Via rede" disables the gains.
            Indice(janela, "cmbTipoControleAnConnFlex1", 1)
            Assert.IsTrue(Ligado(janela, "numGanhoProporcionalConnFlex1") And Ligado(janela, "numGanhoIntegralConnFlex1") And Ligado(janela, "numGanhoDerivativo1"))
            Indice(janela, "cmbTipoControleAnConnFlex1", 0)
            Assert.IsFalse(Ligado(janela, "numGanhoProporcionalConnFlex1") Or Ligado(janela, "numGanhoIntegralConnFlex1") Or Ligado(janela, "numGanhoDerivativo1"))
            ' Going back to H1 must undo both effects of H2.
            Controle(Of ComboBox)(janela, "cmbVersaoHardwareConnFlex").Text = "H1"
            Assert.IsTrue(Ligado(janela, "numFEConnFlex3") And Ligado(janela, "cmbUnidadeEngConnFlex6"))
            Assert.IsFalse(Ligado(janela, "grpSaidasAnalogicas"))
        End Using
    End Sub

    <Test()>
    Public Sub SalvarEDepoisAbrirRestauraOsCampos()
        Using janela As Form = Abrir("GSM/GPRS")
            Valor(janela, "numEnderecoUnidade", 123)
            Controle(Of MaskedTextBox)(janela, "mskIP").Text = "192168000001"
            ' The semicolon and the backslash check that these characters come back unchanged
            ' after saving and opening.
            Controle(Of TextBox)(janela, "txtMensagemGSM1").Text = "ALARME;1\"
            ' INNET and Conn-FLEX fields are set on a GSM form to show that they are saved
            ' whatever the selected kind.
            Valor(janela, "numFEInnet2", 250)
            Indice(janela, "cmbControleInnet4", 7)
            Indice(janela, "cmbProtocoloConnFlex", 3)
            Salvar(janela)
            ' Every saved field is changed to another value so that opening the file has something
            ' visible to restore.
            Controle(Of ComboBox)(janela, "cmbTipoDeUTR").Text = "INNET"
            Controle(Of MaskedTextBox)(janela, "mskIP").Text = "000000000000"
            Controle(Of TextBox)(janela, "txtMensagemGSM1").Text = ""
            Valor(janela, "numFEInnet2", 1000)
            Indice(janela, "cmbControleInnet4", 0)
            Indice(janela, "cmbProtocoloConnFlex", 0)
            Clicar(janela, "btnAbrir")

            Assert.AreEqual("GSM/GPRS", Controle(Of ComboBox)(janela, "cmbTipoDeUTR").Text)
            Assert.AreEqual(123, Controle(Of NumericUpDown)(janela, "numEnderecoUnidade").Value)
            Assert.AreEqual("192168000001", Controle(Of MaskedTextBox)(janela, "mskIP").Text)
            Assert.AreEqual("ALARME;1\", Controle(Of TextBox)(janela, "txtMensagemGSM1").Text)
            Assert.AreEqual(250, Controle(Of NumericUpDown)(janela, "numFEInnet2").Value)
            Assert.AreEqual(7, Controle(Of ComboBox)(janela, "cmbControleInnet4").SelectedIndex)
            ' Index 7 is restored through the combo, so the rule that disables output 4's limit
            ' must run again after opening.
            Assert.IsFalse(Ligado(janela, "numLigaInnet4"))
            Assert.AreEqual(3, Controle(Of ComboBox)(janela, "cmbProtocoloConnFlex").SelectedIndex)
        End Using
    End Sub

End Class
