''' <summary>The GSM/GPRS modem tool, frmModemGPRS, against the unit stand-in.</summary>
<TestFixture()>
Public Class TestesModemGPRS

    ''' <summary>
    ''' Fills the fields that the frame and save tests check. texto is appended to the APN, user,
    ''' password and two messages, so a second fill with another texto can be told apart from the
    ''' first. Port 8080, unit address 7 and both ten-digit phone numbers are the same on every
    ''' fill.
    ''' </summary>
    Private Sub Preencher(ByVal janela As Form, ByVal ip As String, ByVal texto As String)
        Controle(Of MaskedTextBox)(janela, "mskIP").Text = ip
        Controle(Of NumericUpDown)(janela, "numServerPortGSM").Value = 8080
        Controle(Of NumericUpDown)(janela, "numEnderecoUnidade").Value = 7
        Controle(Of TextBox)(janela, "txtPontoDeAcessoGSM").Text = "apn." & texto
        Controle(Of TextBox)(janela, "txtUsuatioGSM").Text = "u" & texto
        Controle(Of TextBox)(janela, "txtSenhaGSM").Text = "s" & texto
        Controle(Of MaskedTextBox)(janela, "mskNumeroSMS1").Text = "1198765432"
        Controle(Of MaskedTextBox)(janela, "mskCentromsgGSM").Text = "1191234567"
        Controle(Of TextBox)(janela, "txtMsg1").Text = "alarme " & texto
        Controle(Of TextBox)(janela, "txtMsg10").Text = "fim " & texto
    End Sub

    <Test()>
    Public Sub EnviarMandaOsValoresDaTelaNoQuadro()
        Using janela As Form = Mostrar(Of Modem_GPRS.frmModemGPRS)()
            Preencher(janela, "192168001010", "x")
            Dim q() As Byte = EnviarUmQuadro(janela, "modem-gprs")
            ' The frame opens with &HCA &HCF and then the unit address, 7 from numEnderecoUnidade.
            Assert.AreEqual(New Byte() {&HCA, &HCF, 7}, q.Take(3))
            ' The twelve mask digits 192168001010 become the octets 192, 168, 1, 10 at offset 10,
            ' followed by port 8080 high byte first: 8080 \ 256 = 31 and 8080 Mod 256 = 144.
            Assert.AreEqual(New Byte() {192, 168, 1, 10, 8080 \ 256, 8080 Mod 256}, q.Skip(10).Take(6))
            ' APN, user and password are space-padded to 30, 10 and 10 bytes and fill offsets 16
            ' to 65 with no separators between them.
            Assert.AreEqual(Bytes("apn.x".PadRight(30) & "ux".PadRight(10) & "sx".PadRight(10)), q.Skip(16).Take(50))
            Assert.AreEqual(Bytes("1198765432"), q.Skip(79).Take(10))
            Assert.AreEqual(Bytes("1191234567"), q.Skip(129).Take(10))
            ' Messages take 20 bytes each from offset 139, so message 10 starts at 139 + 9 × 20 =
            ' 319, and the closing &HAA sits right after it at 339.
            Assert.AreEqual(Bytes("alarme x".PadRight(20)), q.Skip(139).Take(20))
            Assert.AreEqual(Bytes("fim x".PadRight(20)), q.Skip(319).Take(20))
            Assert.AreEqual(&HAA, q(339))
        End Using
    End Sub

    <Test()>
    Public Sub IPInvalidoNaoEnviaNadaEDepoisDeCorrigidoEnvia()
        Using janela As Form = Mostrar(Of Modem_GPRS.frmModemGPRS)()
            Preencher(janela, "192300001010", "x")
            Assert.IsEmpty(Enviar(janela, "modem-gprs"))
            Assert.AreEqual({"Endereço IP inválido!"}, Mensagens)

            ' Correcting only the IP on the same form is enough for one frame to go out.
            Controle(Of MaskedTextBox)(janela, "mskIP").Text = "192168001010"
            Assert.AreEqual(1, Enviar(janela, "modem-gprs").Count)
        End Using
    End Sub

    <Test()>
    Public Sub TipoDeConexaoLigaOsCamposDoTipoEDesligaOsDoOutro()
        Dim csd() As String = {"chkIniciarCSD", "mskTelefoneCSD"}
        Dim gprs() As String = {"cmbProtocolo", "chkGPRSAutomatica", "mskIP", "numServerPortGSM", "txtPontoDeAcessoGSM", "txtUsuatioGSM", "txtSenhaGSM"}
        Using janela As Form = Mostrar(Of Modem_GPRS.frmModemGPRS)()
            ' Index 1 must enable the CSD fields and disable the GPRS ones, and index 0 must do
            ' the reverse.
            For Each tipo As Integer In {1, 0}
                Controle(Of ComboBox)(janela, "cmbConexão").SelectedIndex = tipo
                For Each nome As String In csd
                    Assert.AreEqual(tipo = 1, Controle(Of Control)(janela, nome).Enabled, nome)
                Next
                For Each nome As String In gprs
                    Assert.AreEqual(tipo = 0, Controle(Of Control)(janela, nome).Enabled, nome)
                Next
            Next
        End Using
    End Sub

    <Test()>
    Public Sub SalvarEDepoisAbrirRestauraTodosOsCampos()
        Using janela As Form = Mostrar(Of Modem_GPRS.frmModemGPRS)()
            ' The ';' and '\' in the texts must come back from the save file unchanged.
            Preencher(janela, "010000000001", "a;\")
            Controle(Of ComboBox)(janela, "cmbVelocidade").SelectedIndex = 4
            ' ArquivoDoDialogo keeps the saved file's name, so the dialog that btnAbrir opens is
            ' answered with that same file.
            Salvar(janela)
            ' Every field is overwritten with other values, so the asserts below pass only if
            ' Abrir restores the saved ones.
            Preencher(janela, "192168001010", "b")
            Controle(Of ComboBox)(janela, "cmbVelocidade").SelectedIndex = 0
            Clicar(janela, "btnAbrir")

            Assert.AreEqual("010000000001", Controle(Of MaskedTextBox)(janela, "mskIP").Text)
            Assert.AreEqual("apn.a;\", Controle(Of TextBox)(janela, "txtPontoDeAcessoGSM").Text)
            Assert.AreEqual("sa;\", Controle(Of TextBox)(janela, "txtSenhaGSM").Text)
            Assert.AreEqual(4, Controle(Of ComboBox)(janela, "cmbVelocidade").SelectedIndex)
            Assert.AreEqual("alarme a;\", Controle(Of TextBox)(janela, "txtMsg1").Text)
            Assert.AreEqual("fim a;\", Controle(Of TextBox)(janela, "txtMsg10").Text)
        End Using
    End Sub

End Class
