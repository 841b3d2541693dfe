''' <summary>
''' Windows Forms screen that sends a block of GSM, GPRS and CSD settings to a device over a serial
''' port, and saves or loads those settings as a text file. On Send, the chosen port is opened
''' through ProtocoloSerial1 and the IP field is checked. CommStart, SendFrame and CommEnd then run
''' in that order while StatusComm1 shows progress. SendFrame packs the form's fields into one
''' 340-byte frame and sends it one byte at a time. The connection combo switches between the CSD
''' and the GPRS controls. Saving and opening walk the same containers in the same order, because a
''' file's values are matched to controls by position only.
''' </summary>
Public Class frmModemGPRS

    Private Sub frmModemGPRS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'carrega as portas
        CarregaPortas()

        'ajusta valores padroões
        cmbBandaOperacaoGSM.SelectedIndex = 0
        ' Picks the entry at index 6 of the baud-rate list, which btnEnviar_Click later passes as
        ' text to both ProtocoloSerial1 and StatusComm1.
        cmbBaudRate.SelectedIndex = 6
        ' When this changes the index, cmbConexão_SelectedIndexChanged runs, so the form opens
        ' with the GPRS controls enabled and the CSD ones disabled.
        cmbConexão.SelectedIndex = 0
        ' cmbPorta is a setting sent in byte 3 of the frame. cmbPortas lists the PC's serial ports
        ' and can be empty when none exist, hence the guard below.
        cmbPorta.SelectedIndex = 0
        If cmbPortas.Items.Count > 0 Then
            cmbPortas.SelectedIndex = 0
        End If
        cmbProtocolo.SelectedIndex = 0
        cmbVelocidade.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Adds each port name the system reports without clearing cmbPortas first, so a second call
    ''' appends duplicates. With no ports the list stays empty and SelectedIndex stays -1, which
    ''' btnEnviar_Click checks.
    ''' </summary>
    Public Sub CarregaPortas()
        Dim Portas As Array = IO.Ports.SerialPort.GetPortNames

        For cont1 As Integer = 0 To Portas.Length - 1
            'Carrega as Portas
            cmbPortas.Items.Add(Portas(cont1))
        Next
        If cmbPortas.Items.Count > 0 Then
            cmbPortas.SelectedIndex = 0 'Seleciona a primeira
        End If
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        If cmbPortas.SelectedIndex = -1 Then
            MsgBox("Selecione a porta serial para comunicação", MsgBoxStyle.Information, "Erro")
        Else
            ' The port is opened before the IP check, so both branches below close it again.
            ProtocoloSerial1.PortaSerial = cmbPortas.Text
            ProtocoloSerial1.BaudRate = cmbBaudRate.Text

            If Not ProtocoloSerial1.AbrirPorta() Then
                MsgBox("Erro ao abrir a porta serial. Ela pode estar sendo utilizada por outro programa!", MsgBoxStyle.Information, "Erro")
                Exit Sub
            End If

            StatusComm1.CommPort = cmbPortas.Text
            StatusComm1.BaudRate = cmbBaudRate.Text

            'valida ip
            If (CInt(mskIP.Text.Substring(0, 3)) > 255) Or (CInt(mskIP.Text.Substring(3, 3)) > 255) Or (CInt(mskIP.Text.Substring(6, 3)) > 255) Or (CInt(mskIP.Text.Substring(9, 3)) > 255) Then
                ' The check above reads four three-character groups at offsets 0, 3, 6 and 9 of
                ' mskIP.Text. For example, "192168001010" gives 192, 168, 1 and 10. A group that
                ' is not numeric makes CInt throw instead of reaching this message.
                MsgBox("Endereço IP inválido!", MsgBoxStyle.Information, "Erro")
                mskIP.Focus()
                ProtocoloSerial1.FecharPorta()
            Else
                StatusComm1.ShowStatus()
                StatusComm1.Start()
                ' SendFrame and CommEnd run only when CommStart returns True. A failure inside
                ' SendFrame is reported through StatusComm1 but does not stop CommEnd from
                ' running.
                If CommStart() Then
                    SendFrame()
                    CommEnd()
                End If
                StatusComm1.EndStatus()
                ' On the success path CommEnd has already called FecharPorta. When CommStart
                ' fails, this is the only close.
                ProtocoloSerial1.FecharPorta()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends one fixed eight-byte command and sets the status control's final value to 7.
    ''' FrameRecebido is set to &amp;HBA before the call and passed with the command. Returns False
    ''' and reports CommError when ProtocoloSerial1.SendFrame fails.
    ''' </summary>
    Private Function CommStart() As Boolean
        Dim FrameEnvio(7) As Byte
        Dim FrameRecebido(0) As Byte

        StatusComm1.ValorFinal = 7

        FrameEnvio(0) = &HFE
        FrameEnvio(1) = &H6
        FrameEnvio(2) = &HFA
        FrameEnvio(3) = &HFA
        FrameEnvio(4) = &H0
        FrameEnvio(5) = &H7F
        FrameEnvio(6) = &HCC
        FrameEnvio(7) = &HCC

        CommStart = True
        FrameRecebido(0) = &HBA
        If Not ProtocoloSerial1.SendFrame(FrameEnvio, FrameRecebido) Then
            CommStart = False
            StatusComm1.CommError()
        End If
        'Não enviar segundo comando
        Exit Function
    End Function

    ''' <summary>
    ''' Same exchange as CommStart, with byte 5 set to &amp;H25 and byte 7 to &amp;HFA. It also
    ''' closes the port, so nothing can be sent after it. btnEnviar_Click does not read its return
    ''' value.
    ''' </summary>
    Private Function CommEnd() As Boolean
        Dim FrameEnvio(7) As Byte
        Dim FrameRecebido(0) As Byte

        StatusComm1.ValorFinal = 7

        FrameEnvio(0) = &HFE
        FrameEnvio(1) = &H6
        FrameEnvio(2) = &HFA
        FrameEnvio(3) = &HFA
        FrameEnvio(4) = &H0
        FrameEnvio(5) = &H25
        FrameEnvio(6) = &HCC
        FrameEnvio(7) = &HFA

        CommEnd = True
        FrameRecebido(0) = &HBA
        If Not ProtocoloSerial1.SendFrame(FrameEnvio, FrameRecebido) Then
            CommEnd = False
            StatusComm1.CommError()
        End If

        ProtocoloSerial1.FecharPorta()

        Exit Function
    End Function

    ''' <summary>
    ''' Frame layout: bytes 0-1 header, 2 unit address, 3-9 combo indexes and check boxes, 10-13 IP,
    ''' 14-15 server port, 16-45 access point, 46-55 user, 56-65 password, 66-78 CSD phone, 79-138
    ''' six ten-character numbers, 139-338 ten 20-character messages, and 339 the end byte &amp;HAA.
    ''' </summary>
    Public Sub SendFrame()
        Dim FrameEnvio(339) As Byte
        Dim FrameRecebido(1) As Byte 'Ack ou Nack
        Dim kFrame(0) As Byte
        Dim Ack(0) As Byte

        ' ValorFinal equals the last byte index, the value passed to CommSimular once the whole
        ' frame has gone out.
        StatusComm1.ValorFinal = 339

        FrameEnvio(0) = &HCA
        FrameEnvio(1) = &HCF
        FrameEnvio(2) = Convert.ToByte(numEnderecoUnidade.Value)

        FrameEnvio(3) = CByte(cmbPorta.SelectedIndex)
        FrameEnvio(4) = CByte(cmbConexão.SelectedIndex)
        ' In VB, a Boolean stored into a Byte converts True to 255 and False to 0. Byte 9 below
        ' works the same way.
        FrameEnvio(5) = chkIniciarCSD.Checked
        FrameEnvio(6) = CByte(cmbVelocidade.SelectedIndex)

        FrameEnvio(7) = CByte(cmbProtocolo.SelectedIndex)
        FrameEnvio(8) = CByte(cmbBandaOperacaoGSM.SelectedIndex)
        FrameEnvio(9) = chkGPRSAutomatica.Checked

        ' These are the same offsets btnEnviar_Click checked, so each group is at most 255 and
        ' fits CByte.
        FrameEnvio(10) = CByte(mskIP.Text.Substring(0, 3))
        FrameEnvio(11) = CByte(mskIP.Text.Substring(3, 3))
        FrameEnvio(12) = CByte(mskIP.Text.Substring(6, 3))
        FrameEnvio(13) = CByte(mskIP.Text.Substring(9, 3))

        ' Splits the port high byte first. For example, 8080 \ 256 = 31 goes in byte 14 and 8080
        ' And 255 = 144 goes in byte 15.
        FrameEnvio(14) = numServerPortGSM.Value \ 256
        FrameEnvio(15) = numServerPortGSM.Value And 255

        Dim cont As Integer
        ' Pads the text with spaces to 30 characters so indexes 0-29 exist. A text longer than 30
        ' makes Space raise an ArgumentException, and any character above code 255 makes CByte
        ' overflow.
        Dim strAuxiliar As String = txtPontoDeAcessoGSM.Text + Space(30 - txtPontoDeAcessoGSM.Text.Length)
        For cont = 0 To 29
            FrameEnvio(16 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        ' User and password are padded to 15 characters, but only their first 10 go into the
        ' frame.
        strAuxiliar = txtUsuatioGSM.Text + Space(15 - txtUsuatioGSM.Text.Length)
        For cont = 0 To 9
            FrameEnvio(46 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = txtSenhaGSM.Text + Space(15 - txtSenhaGSM.Text.Length)
        For cont = 0 To 9
            FrameEnvio(56 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        ' Masked texts are not padded. mskTelefoneCSD.Text needs at least 13 characters, and each
        ' SMS and message-center text needs at least 10, or indexing throws.
        strAuxiliar = mskTelefoneCSD.Text
        For cont = 0 To 12
            FrameEnvio(66 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        '79 a 88'
        strAuxiliar = mskNumeroSMS1.Text
        For cont = 0 To 9
            FrameEnvio(79 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = mskNumeroSMS2.Text
        For cont = 0 To 9
            FrameEnvio(89 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = mskNumeroSMS3.Text
        For cont = 0 To 9
            FrameEnvio(99 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = mskNumeroSMS4.Text
        For cont = 0 To 9
            FrameEnvio(109 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = mskNumeroSMS5.Text
        For cont = 0 To 9
            FrameEnvio(119 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = mskCentromsgGSM.Text
        For cont = 0 To 9
            FrameEnvio(129 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        ' Each message takes 20 bytes starting at 139 + 20 * (n - 1). For example, txtMsg10 fills
        ' 319-338.
        strAuxiliar = txtMsg1.Text + Space(20 - txtMsg1.Text.Length)
        For cont = 0 To 19
            FrameEnvio(139 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = txtMsg2.Text + Space(20 - txtMsg2.Text.Length)
        For cont = 0 To 19
            FrameEnvio(159 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = txtMsg3.Text + Space(20 - txtMsg3.Text.Length)
        For cont = 0 To 19
            FrameEnvio(179 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = txtMsg4.Text + Space(20 - txtMsg4.Text.Length)
        For cont = 0 To 19
            FrameEnvio(199 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = txtMsg5.Text + Space(20 - txtMsg5.Text.Length)
        For cont = 0 To 19
            FrameEnvio(219 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = txtMsg6.Text + Space(20 - txtMsg6.Text.Length)
        For cont = 0 To 19
            FrameEnvio(239 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = txtMsg7.Text + Space(20 - txtMsg7.Text.Length)
        For cont = 0 To 19
            FrameEnvio(259 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = txtMsg8.Text + Space(20 - txtMsg8.Text.Length)
        For cont = 0 To 19
            FrameEnvio(279 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = txtMsg9.Text + Space(20 - txtMsg9.Text.Length)
        For cont = 0 To 19
            FrameEnvio(299 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        strAuxiliar = txtMsg10.Text + Space(20 - txtMsg10.Text.Length)
        For cont = 0 To 19
            FrameEnvio(319 + cont) = CByte(AscW(strAuxiliar(cont)))
        Next

        FrameEnvio(339) = &HAA

        '-----------------------------'
        '             Envio           '
        '-----------------------------'
        For cont = 0 To 339
            ' Progress is refreshed at indexes 0, 15, 30 … 330. Each byte goes out as its own
            ' one-byte frame, with Ack preset to that same byte.
            If cont Mod 15 = 0 Then StatusComm1.CommSimular(cont)
            'Identificando se o quadro foi enviado sem problemas?
            kFrame(0) = FrameEnvio(cont)
            Ack(0) = FrameEnvio(cont)
            If Not ProtocoloSerial1.SendFrame(kFrame, Ack) Then
                StatusComm1.CommError()
                Exit For
            End If
        Next
        ' cont reaches 340 only when the loop runs to the end. After Exit For it keeps the failing
        ' index, so progress is completed only on success.
        If cont = 340 Then StatusComm1.CommSimular(339)
    End Sub

    ''' <summary>
    ''' StatusComm1 raises Aparecer and Esconder, and the form responds by setting its Visible
    ''' property.
    ''' </summary>
    Private Sub StatusComm1_Aparecer() Handles StatusComm1.Aparecer
        'Abre o Form
        StatusComm1.Visible = True
    End Sub

    Private Sub StatusComm1_Esconder() Handles StatusComm1.Esconder
        StatusComm1.Visible = False
    End Sub

    Private Sub cmbConexão_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbConexão.SelectedIndexChanged
        ' Index 1 enables the CSD controls and disables the GPRS ones, and any other index does
        ' the reverse. SendFrame still packs every field, whether enabled or not.
        If cmbConexão.SelectedIndex = 1 Then
            'Habilita os controles CSD
            chkIniciarCSD.Enabled = True
            mskTelefoneCSD.Enabled = True
            'Desabilita os GPRS
            cmbProtocolo.Enabled = False
            chkGPRSAutomatica.Enabled = False
            mskIP.Enabled = False
            numServerPortGSM.Enabled = False
            txtPontoDeAcessoGSM.Enabled = False
            txtUsuatioGSM.Enabled = False
            txtSenhaGSM.Enabled = False
        Else
            'Desabilita controles CSD
            chkIniciarCSD.Enabled = False
            mskTelefoneCSD.Enabled = False
            'Habilita GPRS
            cmbProtocolo.Enabled = True
            chkGPRSAutomatica.Enabled = True
            mskIP.Enabled = True
            numServerPortGSM.Enabled = True
            txtPontoDeAcessoGSM.Enabled = True
            txtUsuatioGSM.Enabled = True
            txtSenhaGSM.Enabled = True
        End If
    End Sub

#Region "Arquivo"

    ''' <summary>
    ''' Writes all values as one string separated by ';'. The order is grpConfiguracoesPC's own
    ''' controls, then the controls inside each child of tabRedeGPRS, tabGSM and tabMensagens.
    ''' btnAbrir_Click reads values back in that same order, so adding, removing or reordering
    ''' controls shifts the fields of older files.
    ''' </summary>
    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Dim ListObjects As New Collection
        Dim TXT As TextBox
        Dim MskTXT As MaskedTextBox
        Dim CBX As ComboBox
        Dim NumUPDW As NumericUpDown
        Dim strCaminhoArquivo As String
        Dim strACSII As String

        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            strCaminhoArquivo = SaveFileDialog1.FileName
        Else
            'Sai do procedimento
            Exit Sub
        End If

        'coletando controles
        For Each obj As Control In grpConfiguracoesPC.Controls
            ListObjects.Add(obj)
            Debug.Print(obj.Name)
        Next

        ' Only two levels are walked here. A control nested deeper than a child of the tab is not
        ' saved.
        For Each Group As Control In tabRedeGPRS.Controls
            For Each obj As Control In Group.Controls
                ListObjects.Add(obj)
            Next
        Next

        For Each Group As Control In tabGSM.Controls
            For Each obj As Control In Group.Controls
                ListObjects.Add(obj)
            Next
        Next

        For Each Group As Control In tabMensagens.Controls
            For Each obj As Control In Group.Controls
                ListObjects.Add(obj)
            Next
        Next

        For Each obj As Control In ListObjects
            ' Matching on the exact type name leaves out subclasses of these controls. Combos are
            ' saved as SelectedIndex, not as text. A ';' or '\' typed in a text is written with a
            ' '\' before it, so that it is not read back as a separator.
            If obj.GetType.ToString = "System.Windows.Forms.TextBox" Then
                TXT = CType(obj, TextBox)
                strACSII += ";" + TXT.Text.Replace("\", "\\").Replace(";", "\;")
            ElseIf obj.GetType.ToString = "System.Windows.Forms.MaskedTextBox" Then
                MskTXT = CType(obj, MaskedTextBox)
                strACSII += ";" + MskTXT.Text
            ElseIf obj.GetType.ToString = "System.Windows.Forms.ComboBox" Then
                CBX = CType(obj, ComboBox)
                strACSII += ";" & CBX.SelectedIndex
            ElseIf obj.GetType.ToString = "System.Windows.Forms.NumericUpDown" Then
                NumUPDW = CType(obj, NumericUpDown)
                strACSII += ";" & NumUPDW.Value
            End If
        Next

        ' Drops the ';' written before the first value. For example, ";0;5;abc" becomes "0;5;abc".
        strACSII = strACSII.Remove(0, 1)
        Debug.Print(strACSII)
        IO.File.WriteAllText(strCaminhoArquivo, strACSII)
    End Sub

    ''' <summary>
    ''' Splits the file back into values and assigns them by position to controls gathered in the
    ''' same order as btnSalvar_Click. strValores has 201 slots, so a file with more than 200
    ''' unescaped separators overruns it.
    ''' </summary>
    Private Sub btnAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbrir.Click
        Dim strCaminhoArquivo As String
        Dim strTotalchar As String
        Dim strValores(200) As String
        Dim j As Integer
        Dim ListObjects As New Collection
        Dim TXT As TextBox
        Dim MskTXT As MaskedTextBox
        Dim CBX As ComboBox
        Dim NumUPDW As NumericUpDown

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            strCaminhoArquivo = OpenFileDialog1.FileName
        Else
            'Sai do procedimento
            Exit Sub
        End If

        strTotalchar = IO.File.ReadAllText(strCaminhoArquivo)

        'Classificando os dados pelo seu separador ";"
        For i As Integer = 0 To strTotalchar.Length - 1
            ' j counts the unescaped separators seen so far. For example, "ab\;c;7" gives
            ' strValores(0) = "ab;c" and strValores(1) = "7".
            If strTotalchar(i) = "\" AndAlso i + 1 < strTotalchar.Length AndAlso (strTotalchar(i + 1) = ";" OrElse strTotalchar(i + 1) = "\") Then
                ' A ';' or '\' that btnSalvar_Click wrote with a '\' before it belongs to the text.
                i += 1
                strValores(j) += strTotalchar(i)
            ElseIf strTotalchar(i) <> ";" Then
                strValores(j) += strTotalchar(i)
            Else
                j += 1
            End If
        Next

        'coletando controles
        For Each obj As Control In grpConfiguracoesPC.Controls
            ListObjects.Add(obj)
            Debug.Print(obj.Name)
        Next

        For Each Group As Control In tabRedeGPRS.Controls
            For Each obj As Control In Group.Controls
                ListObjects.Add(obj)
            Next
        Next

        For Each Group As Control In tabGSM.Controls
            For Each obj As Control In Group.Controls
                ListObjects.Add(obj)
            Next
        Next

        For Each Group As Control In tabMensagens.Controls
            For Each obj As Control In Group.Controls
                ListObjects.Add(obj)
            Next
        Next

        ' j restarts here and advances only on controls of the four saved types, matching how
        ' btnSalvar_Click wrote them.
        j = 0
        For Each obj As Control In ListObjects
            If obj.GetType.ToString = "System.Windows.Forms.TextBox" Then
                TXT = CType(obj, TextBox)
                ' Cut to MaxLength, as typing is, so that SendFrame's padding never goes negative.
                TXT.Text = Mid(strValores(j), 1, TXT.MaxLength)
                j += 1
            ElseIf obj.GetType.ToString = "System.Windows.Forms.MaskedTextBox" Then
                MskTXT = CType(obj, MaskedTextBox)
                MskTXT.Text = strValores(j)
                j += 1
            ElseIf obj.GetType.ToString = "System.Windows.Forms.ComboBox" Then
                CBX = CType(obj, ComboBox)
                ' The stored text converts implicitly to an Integer index. A non-numeric value
                ' throws, and so does an index outside the combo's items.
                CBX.SelectedIndex = strValores(j)
                j += 1
            ElseIf obj.GetType.ToString = "System.Windows.Forms.NumericUpDown" Then
                NumUPDW = CType(obj, NumericUpDown)
                ' The value converts implicitly from text. NumericUpDown raises an
                ' ArgumentOutOfRangeException when it lies outside Minimum to Maximum.
                NumUPDW.Value = strValores(j)
                j += 1
            End If
        Next
    End Sub

#End Region

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' These handlers, through the end of the class, have empty bodies and do nothing when their
    ''' events fire.
    ''' </summary>
    Private Sub txtPontoDeAcessoGSM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPontoDeAcessoGSM.TextChanged

    End Sub

    Private Sub cmbPorta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPorta.SelectedIndexChanged
    End Sub

    Private Sub cmbBandaOperacaoGSM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBandaOperacaoGSM.SelectedIndexChanged

    End Sub

    Private Sub numEnderecoUnidade_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numEnderecoUnidade.ValueChanged
    End Sub

    Private Sub grpConfiguracoesPC_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpConfiguracoesPC.Enter

    End Sub
End Class
