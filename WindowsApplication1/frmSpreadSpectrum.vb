''' <summary>
''' Edits the settings of a radio modem on a serial port, writes them to the modem or reads them
''' back, and saves or loads them as a semicolon-separated text file. For a send, each Write_ method
''' of ProtocoloSerial1 is called with a control value, then the port is opened, AT command mode is
''' entered, Escrever sends, and command mode is exited. For a read, Ler is called inside command
''' mode, and after the port is closed the Read_ methods fill the controls. Port name and baud rate
''' must be given to ProtocoloSerial1 and StatusComm1 before AbrirPorta, and StatusComm1 shows
''' progress or the error for each exchange. Save and open share one fixed field order.
''' </summary>
Public Class frmSpreadSpectrum

    ''' <summary>
    ''' Fills the port list first, so the later index choices apply to a populated list; selecting
    ''' port 0 again repeats what CarregaPortas already did.
    ''' </summary>
    Private Sub frmSpreadSpectrum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CarregaPortas()

        cmbBaudRate.SelectedIndex = 6
        cmbBaudRateUnidade.SelectedIndex = 6
        If cmbPortas.Items.Count > 0 Then
            cmbPortas.SelectedIndex = 0
        End If
        cmbPotencia.SelectedIndex = 0
        cmbPacotes.SelectedIndex = 0

    End Sub
    ''' <summary>
    ''' Names are appended without clearing the list, so this expects one call, as from Load; the
    ''' first port found becomes the selection.
    ''' </summary>
    Public Sub CarregaPortas()
        Dim arrPortas As Array
        Dim x As Integer

        arrPortas = System.IO.Ports.SerialPort.GetPortNames

        For x = 0 To arrPortas.Length - 1
            cmbPortas.Items.Add(arrPortas(x))
        Next

        If cmbPortas.Items.Count > 0 Then
            cmbPortas.SelectedIndex = 0
        End If

    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click

        'Byte 0

        'Bit 7 corresponde ao campo encriptacao de dados

        'Bit 6 corresponde ao campo Tipos de pacotes

        ProtocoloSerial1.Write_Control_0(chkEncriptarDados.Checked, cmbPacotes.SelectedIndex <> 0)


        ProtocoloSerial1.Write_System_ID(numSenhaDeRede.Value)

        ProtocoloSerial1.Write_Server(chkServidor.Checked)

        ProtocoloSerial1.Write_Modem_Mode(chkModoModem.Checked)

        ProtocoloSerial1.Write_Parity(chkParidade.Checked)

        ProtocoloSerial1.Write_API_Control(chkHabilitarRTS.Checked, chkFullDuplex.Checked)

        ' The modem's own rate comes from cmbBaudRateUnidade, while cmbBaudRate is only the PC
        ' port speed used further down.
        ProtocoloSerial1.Write_Baud_Rate(cmbBaudRateUnidade.Text)

        ' Maps the power list position to the value written: 0 or nothing selected (-1) gives 15,
        ' 1 gives 10, 2 gives 7, 3 gives 1; any other index writes no power. The read handler
        ' applies the inverse.
        Select Case cmbPotencia.SelectedIndex
            Case -1
                ProtocoloSerial1.Write_Max_Power(15)
            Case 0
                ProtocoloSerial1.Write_Max_Power(15)
            Case 1
                ProtocoloSerial1.Write_Max_Power(10)
            Case 2
                ProtocoloSerial1.Write_Max_Power(7)
            Case 3
                ProtocoloSerial1.Write_Max_Power(1)
            Case Else

        End Select

        ProtocoloSerial1.Write_Channel(numCanal.Value)

        ProtocoloSerial1.Write_Transmit_Retries(numTentativasTrans.Value)
        ProtocoloSerial1.Write_Broadcast_Attempts(numTentativasBroad.Value)

        ' Six bytes (indices 0 to 5); each Decimal from the up-down control is narrowed to Byte
        ' implicitly, so a value above 255 would raise an overflow.
        Dim arr(5) As Byte
        arr(0) = numEndDest1.Value
        arr(1) = numEndDest2.Value
        arr(2) = numEndDest3.Value
        arr(3) = numEndDest4.Value
        arr(4) = numEndDest5.Value
        arr(5) = numEndDest6.Value
        ProtocoloSerial1.Write_Destination_ID(arr)


        ' Seven key bytes (indices 0 to 6), converted from Decimal the same way as the address.
        Dim Chave(6) As Byte
        Chave(0) = numChave1.Value
        Chave(1) = numChave2.Value
        Chave(2) = numChave3.Value
        Chave(3) = numChave4.Value
        Chave(4) = numChave5.Value
        Chave(5) = numChave6.Value
        Chave(6) = numChave7.Value
        ProtocoloSerial1.Write_DES_Key(Chave)


        ' The port and speed are set on both objects before AbrirPorta, because opening the port
        ' and the status display both use them.
        ProtocoloSerial1.BaudRate = Me.cmbBaudRate.Text
        ProtocoloSerial1.PortaSerial = Me.cmbPortas.Text

        StatusComm1.CommPort = Me.cmbPortas.Text
        StatusComm1.BaudRate = Me.cmbBaudRate.Text

        'Inicializando parametros controle visual da comunicao
        StatusComm1.ValorFinal = 20


        ' ValorFinal was set to 20 to match SimulaComm, which steps the display from 0 to 20.
        StatusComm1.ShowStatus()
        StatusComm1.Start()

        'abertura porta
        If ProtocoloSerial1.AbrirPorta = True Then

            'Envio de comando enter AT command mode
            'caso haja erro nao retorna mensagem de OK
            If ProtocoloSerial1.EnterAtCommandMode = True Then

                'Logica de escrita serial 

                ProtocoloSerial1.Escrever()

                'envio de comando ExitAtCommandMode

                ProtocoloSerial1.ExitAtCommandMode()

                'simulacao da comunicacao serial (envio e retorno com sucesso)                
                SimulaComm()

            Else

                'Atualiza barra de status mostrando erro ao abrir porta serial

                StatusComm1.CommError()

                StatusComm1.EndStatus()


                ProtocoloSerial1.FecharPorta()


            End If

            ' Runs after either inner outcome, so when EnterAtCommandMode fails FecharPorta is
            ' called once there and again here.
            ProtocoloSerial1.FecharPorta()

        Else

            'Atualiza barra de status mostrando erro ao abrir porta serial

            StatusComm1.CommError()

            StatusComm1.EndStatus()

            ProtocoloSerial1.FecharPorta()

        End If


    End Sub
    ''' <summary>
    ''' Advances the status display through steps 0 to 20 (21 steps), sleeping 20 ms each, about 420
    ''' ms in all. DoEvents lets the form repaint between steps, because this runs on the UI thread.
    ''' EndStatus finishes the display.
    ''' </summary>
    Private Sub SimulaComm()

        For x = 0 To 20

            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(20)
            StatusComm1.CommSimular(x)

        Next

        StatusComm1.EndStatus()

    End Sub

    Dim thrSimulador As New Threading.Thread(AddressOf SimulaComm)


    ''' <summary>
    ''' Cancelling the dialog returns without writing. The file holds 28 values joined by ";" in the
    ''' order btnAbrir reads them back, with check boxes written as True or False and combo boxes as
    ''' their text.
    ''' </summary>
    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click

        Dim File, Resultado As String

        Dim Result As DialogResult = SaveFileDialog1.ShowDialog
        If Result = Windows.Forms.DialogResult.OK Then
            File = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If

        Resultado = cmbPortas.Text & ";" & cmbBaudRate.Text & ";" & cmbPacotes.Text & ";" & numSenhaDeRede.Value & ";" & chkServidor.Checked & ";" & chkModoModem.Checked & ";" _
        & chkFullDuplex.Checked & ";" & chkParidade.Checked & ";" & chkHabilitarRTS.Checked & ";" & cmbBaudRateUnidade.Text & ";" & cmbPotencia.Text & ";" _
        & numCanal.Value & ";" & numTentativasTrans.Value & ";" & numTentativasBroad.Value & ";" & numEndDest1.Value & ";" & numEndDest2.Value & ";" _
        & numEndDest3.Value & ";" & numEndDest4.Value & ";" & numEndDest5.Value & ";" & numEndDest6.Value & ";" & chkEncriptarDados.Checked & ";" & numChave1.Value & ";" _
        & numChave2.Value & ";" & numChave3.Value & ";" & numChave4.Value & ";" & numChave5.Value & ";" & numChave6.Value & ";" & numChave7.Value

        ' Replaces any existing file content.
        IO.File.WriteAllText(File, Resultado)

    End Sub

    ''' <summary>
    ''' Splits the file on ";" by hand: each character is appended to the current slot, and each
    ''' separator moves to the next one. Example: "COM1;9600;..." gives Resp(0) = "COM1" and Resp(1)
    ''' = "9600". A slot with no characters stays Nothing. Fields are then assigned by position,
    ''' with implicit conversion from text to Decimal or Boolean.
    ''' </summary>
    Private Sub btnAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbrir.Click

        Dim File, Read As String
        Dim cont, str As Integer

        Dim Result As DialogResult = OpenFileDialog1.ShowDialog
        If Result = Windows.Forms.DialogResult.OK Then
            File = OpenFileDialog1.FileName
        Else
            Exit Sub
        End If

        Dim Resp(85) As String

        Read = IO.File.ReadAllText(File)

        For cont = 0 To Read.Length - 1
            If Read.Chars(cont) <> ";" Then
                Resp(str) = Resp(str) + Read.Chars(cont)
            Else
                str += 1
            End If
        Next


        ' Position in Resp matches the order written by btnSalvar; a file with a different order
        ' or field count would put values in the wrong controls or fail on conversion.
        cmbPortas.Text = Resp(0)
        cmbBaudRate.Text = Resp(1)
        cmbPacotes.Text = Resp(2)
        numSenhaDeRede.Value = Resp(3)
        chkServidor.Checked = Resp(4)
        chkModoModem.Checked = Resp(5)
        chkFullDuplex.Checked = Resp(6)
        chkParidade.Checked = Resp(7)
        chkHabilitarRTS.Checked = Resp(8)
        cmbBaudRateUnidade.Text = Resp(9)
        cmbPotencia.Text = Resp(10)
        numCanal.Value = Resp(11)
        numTentativasTrans.Value = Resp(12)
        numTentativasBroad.Value = Resp(13)
        numEndDest1.Value = Resp(14)
        numEndDest2.Value = Resp(15)
        numEndDest3.Value = Resp(16)
        numEndDest4.Value = Resp(17)
        numEndDest5.Value = Resp(18)
        numEndDest6.Value = Resp(19)
        chkEncriptarDados.Checked = Resp(20)
        numChave1.Value = Resp(21)
        numChave2.Value = Resp(22)
        numChave3.Value = Resp(23)
        numChave4.Value = Resp(24)
        numChave5.Value = Resp(25)
        numChave6.Value = Resp(26)
        numChave7.Value = Resp(27)


    End Sub

    ''' <summary>
    ''' blnOperacaoOK becomes True only when the port opens, command mode is entered, and Ler
    ''' succeeds. The controls are filled afterwards from the values ProtocoloSerial1 returns, after
    ''' the port has been closed.
    ''' </summary>
    Private Sub btnLer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLer.Click

        Dim blnOperacaoOK As Boolean = False

        'Iniciando leitura das portas seriais

        ProtocoloSerial1.BaudRate = Me.cmbBaudRate.Text
        ProtocoloSerial1.PortaSerial = Me.cmbPortas.Text


        StatusComm1.CommPort = Me.cmbPortas.Text
        StatusComm1.BaudRate = Me.cmbBaudRate.Text

        'Inicializando parametros controle visual da comunicao
        StatusComm1.ValorFinal = 20

        StatusComm1.ShowStatus()
        StatusComm1.Start()


        'abertura porta
        If ProtocoloSerial1.AbrirPorta = True Then

            'Envio de comando enter AT command mode
            'caso haja erro nao retorna mensagem de OK
            If ProtocoloSerial1.EnterAtCommandMode = True Then


                'ler com sucesso do modem
                If ProtocoloSerial1.Ler = True Then

                    blnOperacaoOK = True

                    'simula retorno
                    SimulaComm()

                Else

                    StatusComm1.CommError()

                    StatusComm1.EndStatus()

                End If

                ' Command mode is left whether Ler succeeded or not, before the port is closed.
                ProtocoloSerial1.ExitAtCommandMode()

            Else

                'Atualiza barra de status mostrando erro ao abrir porta serial

                StatusComm1.CommError()

                StatusComm1.EndStatus()

            End If

            ProtocoloSerial1.FecharPorta()

        Else

            'Atualiza barra de status mostrando erro ao abrir porta serial

            StatusComm1.CommError()

            StatusComm1.EndStatus()

            ProtocoloSerial1.FecharPorta()

        End If

        'popular tela
        If blnOperacaoOK = True Then


            ' Each Read_ call returns a Leitura whose Valores array holds the values in a set
            ' order; the baud rate is read through Valor as text.
            Dim retorno As Leitura

            'CONTROL 0
            retorno = ProtocoloSerial1.Read_Control_Encryit_Multipoint
            'Encriptacao de dados
            chkEncriptarDados.Checked = retorno.Valores(0)
            'pacotes
            cmbPacotes.SelectedIndex = retorno.Valores(1)


            'SYSTEM ID
            retorno = ProtocoloSerial1.Read_System_ID
            numSenhaDeRede.Value = retorno.Valores(0)


            'Write_Server
            retorno = ProtocoloSerial1.Read_Server
            chkServidor.Checked = retorno.Valores(0)

            'Write_Modem_Mode
            retorno = ProtocoloSerial1.Read_Modem_Mode
            chkModoModem.Checked = retorno.Valores(0)

            'WriteParity
            retorno = ProtocoloSerial1.Read_Parity
            chkParidade.Checked = retorno.Valores(0)

            'Write_API_Control
            retorno = ProtocoloSerial1.Read_API_Control_Rts_FullD
            chkHabilitarRTS.Checked = retorno.Valores(0)
            chkFullDuplex.Checked = retorno.Valores(1)


            'Write_Baud_Raet
            retorno = ProtocoloSerial1.Read_Baud_Rate
            cmbBaudRateUnidade.Text = retorno.Valor


            'Write_Max_Power
            retorno = ProtocoloSerial1.Read_Max_Power

            ' Inverse of the power mapping in btnEnviar: 15 selects 0, 10 selects 1, 7 selects 2,
            ' 1 selects 3. Any other value leaves the current selection.
            Select Case retorno.Valores(0)
                Case 1
                    cmbPotencia.SelectedIndex = 3
                Case 7
                    cmbPotencia.SelectedIndex = 2
                Case 10
                    cmbPotencia.SelectedIndex = 1
                Case 15
                    cmbPotencia.SelectedIndex = 0
            End Select

            'Write_Channel
            retorno = ProtocoloSerial1.Read_Channel
            numCanal.Value = retorno.Valores(0)

            'Write_Transmit_Retries
            retorno = ProtocoloSerial1.Read_Transmit_Retries
            numTentativasTrans.Value = retorno.Valores(0)

            'Write_Broadcast_Attempts
            retorno = ProtocoloSerial1.Read_Broadcast_Attemps
            numTentativasBroad.Value = retorno.Valores(0)


            'Write_Destination_ID
            retorno = ProtocoloSerial1.Read_Destination_ID
            ' Order matches the six-byte array built for Write_Destination_ID.
            numEndDest1.Value = retorno.Valores(0)
            numEndDest2.Value = retorno.Valores(1)
            numEndDest3.Value = retorno.Valores(2)
            numEndDest4.Value = retorno.Valores(3)
            numEndDest5.Value = retorno.Valores(4)
            numEndDest6.Value = retorno.Valores(5)


            'Write_DES_Key
            retorno = ProtocoloSerial1.Read_DES_Key
            ' Order matches the seven-byte array built for Write_DES_Key.
            numChave1.Value = retorno.Valores(0)
            numChave2.Value = retorno.Valores(1)
            numChave3.Value = retorno.Valores(2)
            numChave4.Value = retorno.Valores(3)
            numChave5.Value = retorno.Valores(4)
            numChave6.Value = retorno.Valores(5)
            numChave7.Value = retorno.Valores(6)


        End If


    End Sub

    ''' <summary>
    ''' Closes the serial port before closing the form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ProtocoloSerial1.FecharPorta()
        Me.Close()
    End Sub

    ''' <summary>
    ''' StatusComm1 raises Aparecer and Esconder, and the form shows or hides the control in
    ''' response.
    ''' </summary>
    Private Sub StatusComm1_Aparecer() Handles StatusComm1.Aparecer
        Me.StatusComm1.Visible = True
    End Sub

    Private Sub StatusComm1_Esconder() Handles StatusComm1.Esconder
        Me.StatusComm1.Visible = False
    End Sub

End Class
