''' <summary>The Telecomando GSM tool, frmTelecomandoGSM, against the unit stand-in.</summary>
<TestFixture()>
Public Class TestesTelecomandoGSM

    ''' <summary>
    ''' The three SMS numbers and the message centre, in the same order as the warnings below.
    ''' </summary>
    ReadOnly Numeros() As String = {"mskNumerosms1", "mskNumerosms2", "mskNumerosms3", "mskCentromsg"}

    ''' <summary>
    ''' Shows the form with the valid ten-digit numbers 1198765430 to 1198765433, so each test only
    ''' has to change what it checks.
    ''' </summary>
    Private Function Abrir() As Telecomando_GSM.frmTelecomandoGSM
        Dim janela As Telecomando_GSM.frmTelecomandoGSM = Mostrar(Of Telecomando_GSM.frmTelecomandoGSM)()
        For i As Integer = 0 To 3
            Controle(Of MaskedTextBox)(janela, Numeros(i)).Text = "119876543" & i
        Next
        Return janela
    End Function

    <Test()>
    Public Sub EnviarMandaNumerosMensagensBandaEDestinatariosNoQuadro()
        Using janela As Form = Abrir()
            Controle(Of TextBox)(janela, "txtMensagemE1").Text = "PORTA ABERTA"
            Controle(Of TextBox)(janela, "txtMensagemS8").Text = "BOMBA"
            Controle(Of ComboBox)(janela, "cmbBandaOperacao").SelectedIndex = 1
            For i As Integer = 1 To 8
                ' (i - 1) Mod 7 picks indices 0 to 6 for combos 1 to 7, and then 0 again for combo
                ' 8.
                Controle(Of ComboBox)(janela, "cmbNumeros" & i).SelectedIndex = (i - 1) Mod 7
            Next
            Dim quadro() As Byte = EnviarUmQuadro(janela, "telecomando-gsm")
            ' Sixteen 13-byte messages, with E1 first, fourteen blank and S8 last. That is 208
            ' bytes in all, after the 40 digits of the four numbers.
            Dim textos As String = "PORTA ABERTA".PadRight(13) & New String(" "c, 13 * 14) & "BOMBA".PadRight(13)
            Dim esperado As New List(Of Byte) From {&HCA, &HCC}
            esperado.AddRange(Bytes("1198765430" & "1198765431" & "1198765432" & "1198765433" & textos))
            ' Band index 1 comes first. The eight destination choices follow, packed two per byte
            ' with the high nibble first, each stored as index + 1: indices 0 and 1 give &H12, and
            ' the last pair, 6 and 0, gives &H71.
            esperado.AddRange(New Byte() {1, &H12, &H34, &H56, &H71, &HAA})
            Assert.AreEqual(esperado, quadro)
        End Using
    End Sub

    <Test()>
    Public Sub NumeroCurtoOuSemBandaAvisaENaoEnvia()
        Dim avisos() As String = {"Número SMS 1 inválido!", "Número SMS 2 inválido!", "Número SMS 3 inválido!", "Número da central de mensagens inválido!"}
        Using janela As Form = Abrir()
            For i As Integer = 0 To 3
                ' Nine digits make each number invalid in turn, with its own warning and no frame.
                ' The number is put back afterwards, so only one field is wrong at a time.
                Controle(Of MaskedTextBox)(janela, Numeros(i)).Text = "119876543"
                Mensagens.Clear()
                Assert.IsEmpty(Enviar(janela, "telecomando-gsm"))
                Assert.AreEqual({avisos(i)}, Mensagens)
                Controle(Of MaskedTextBox)(janela, Numeros(i)).Text = "1198765430"
            Next

            ' No band selected gives its own warning. Choosing index 0 then lets exactly one frame
            ' through.
            Controle(Of ComboBox)(janela, "cmbBandaOperacao").SelectedIndex = -1
            Mensagens.Clear()
            Assert.IsEmpty(Enviar(janela, "telecomando-gsm"))
            Assert.AreEqual({"Selecione a banda de operação"}, Mensagens)
            Controle(Of ComboBox)(janela, "cmbBandaOperacao").SelectedIndex = 0
            Assert.AreEqual(1, Enviar(janela, "telecomando-gsm").Count)
        End Using
    End Sub

    <Test()>
    Public Sub SalvarEDepoisAbrirRestauraOs31Campos()
        Using janela As Form = Abrir()
            Controle(Of TextBox)(janela, "txtMensagemE3").Text = "NIVEL BAIXO"
            Controle(Of TextBox)(janela, "txtMensagemS1").Text = "LIGADA"
            Controle(Of ComboBox)(janela, "cmbBandaOperacao").SelectedIndex = 1
            Controle(Of ComboBox)(janela, "cmbNumeros5").SelectedIndex = 4
            Salvar(janela)
            For i As Integer = 0 To 3
                Controle(Of MaskedTextBox)(janela, Numeros(i)).Text = "0000000000"
            Next
            Controle(Of TextBox)(janela, "txtMensagemE3").Text = ""
            Controle(Of TextBox)(janela, "txtMensagemS1").Text = ""
            Controle(Of ComboBox)(janela, "cmbBandaOperacao").SelectedIndex = 0
            Controle(Of ComboBox)(janela, "cmbNumeros5").SelectedIndex = 0
            Clicar(janela, "btnAbrir")

            For i As Integer = 0 To 3
                Assert.AreEqual("119876543" & i, Controle(Of MaskedTextBox)(janela, Numeros(i)).Text)
            Next
            Assert.AreEqual("NIVEL BAIXO", Controle(Of TextBox)(janela, "txtMensagemE3").Text)
            Assert.AreEqual("LIGADA", Controle(Of TextBox)(janela, "txtMensagemS1").Text)
            Assert.AreEqual(1, Controle(Of ComboBox)(janela, "cmbBandaOperacao").SelectedIndex)
            Assert.AreEqual(4, Controle(Of ComboBox)(janela, "cmbNumeros5").SelectedIndex)
        End Using
    End Sub

End Class
