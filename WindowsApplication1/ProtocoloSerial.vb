''' <summary>
''' Only one exchange may run at a time. FrameRx, Estado and _FrameReceive are shared fields, and
''' DoEvents lets other UI handlers run while SendFrame waits.
''' </summary>
Public Class ProtocoloSerial

    ''' <summary>This event is raised when the a frame is received on the serial port. Must draw be associated to a procedure for proper operation of communication on the serial port, this procedure must indicate a Array with the contents of the frame received frame. For proper operation the Array can only be used dimensioned internally in the procedure, in the procedure, after assigning the Array to another Array Out of Procedure or any other Thread procedure may change the Array.</summary>
    ''' <param name="Frame">Byte Array with the contents of the received frame.</param>
    Public Event FrameRecebido(ByVal Frame() As Byte)

    ''' <summary>This procedure allows the opening of the serial port.</summary>
    ''' <returns>True if the port was opened or false if the port was not opened.</returns>
    Public Function AbrirPorta() As Boolean
        ' A failure, such as a port already in use, is shown in a message box and reported as
        ' False.
        On Error GoTo erro

        SerialPort.Open()
        Return True
erro:
        MsgBox(Err.Description)
        Return False
    End Function

    ''' <summary>This procedure closes the serial port.</summary>
    Public Sub FecharPorta()
        If SerialPort.IsOpen = True Then
            ' Bytes that arrived unread, such as a late reply, are discarded until BytesToRead
            ' reaches zero before closing, pumping messages while it waits.
            While SerialPort.BytesToRead > 0
                SerialPort.DiscardInBuffer()
                Application.DoEvents()
            End While
            SerialPort.Close()
        End If
    End Sub

    Dim _FrameReceive() As Byte

    Dim FrameRx() As Byte
    Dim Estado As Integer
    Dim _ByteRx As Byte

    ''' <summary>This function writes all the configuration addresses of the RF Module from the transmission buffer.</summary>
    ''' <returns>True if every address was written.</returns>
    Public Function Escrever() As Boolean
        Dim Retorno As Boolean = True
        Dim Dado(0) As Byte
        Dim Enderecos(25) As Byte

        ' Only these 26 addresses are sent. Any other byte set in bufferTX is never written to the
        ' modem. Multi-byte fields appear once per byte: 112 to 117 for the destination ID and 208
        ' to 214 for the key.
        Enderecos(0) = Control0
        Enderecos(1) = SystemID
        Enderecos(2) = ServerClientMode
        Enderecos(3) = ModemMode
        Enderecos(4) = Parity
        Enderecos(5) = APIControl
        Enderecos(6) = BaudRateLow
        Enderecos(7) = StopBitDelay
        Enderecos(8) = InterfaceTimeout
        Enderecos(9) = MaxPower
        Enderecos(10) = ChannelNumber
        Enderecos(11) = TransmitRetries
        Enderecos(12) = BroadCastAttemps
        Enderecos(13) = DestinationID
        Enderecos(14) = 113
        Enderecos(15) = 114
        Enderecos(16) = 115
        Enderecos(17) = 116
        Enderecos(18) = 117
        Enderecos(19) = DesKey
        Enderecos(20) = 209
        Enderecos(21) = 210
        Enderecos(22) = 211
        Enderecos(23) = 212
        Enderecos(24) = 213
        Enderecos(25) = 214

        ' Each address is written as its own one-byte frame. The first failed write stops the
        ' loop, leaving the remaining addresses unchanged in the modem.
        For i As Integer = 0 To 25
            Dado(0) = bufferTX(Enderecos(i))
            If Not E2pW(Enderecos(i), Dado) Then
                Retorno = False
                Exit For
            End If
            ' At least 1.3 s over 26 writes, on top of the reply waits.
            System.Threading.Thread.Sleep(50)
        Next

        Return Retorno
    End Function

    ''' <summary>This function reads the whole EEPROM of the RF Module into the reception buffer.</summary>
    ''' <returns>True if every block was read.</returns>
    Public Function Ler() As Boolean
        Dim i As Integer
        Dim Retorno As Boolean = True
        Dim Dados As System.Array = E2pR(0, 64)

        ' Four 64-byte blocks at 0, 64, 128 and 192 fill all 256 bytes of bufferRX. The first
        ' failed block stops the read, so later parts of bufferRX keep their previous contents.
        If Dados.Length > 0 Then
            For i = 0 To 63
                bufferRX(i) = Dados(i)
            Next
            Dados = E2pR(64, 64)
            If Dados.Length > 0 Then
                For i = 64 To 127
                    bufferRX(i) = Dados(i - 64)
                Next
                Dados = E2pR(128, 64)
                If Dados.Length > 0 Then
                    For i = 128 To 191
                        bufferRX(i) = Dados(i - 128)
                    Next
                    Dados = E2pR(192, 64)
                    If Dados.Length > 0 Then
                        For i = 192 To 255
                            bufferRX(i) = Dados(i - 192)
                        Next
                    Else
                        Retorno = False
                    End If
                Else
                    Retorno = False
                End If
            Else
                Retorno = False
            End If
        Else
            Retorno = False
        End If

        Return Retorno
    End Function

    ''' <summary>This function is used to send a procedure to read data via the serial port and receipt of data from the RF Module.</summary>
    ''' <param name="FrameSend">Byte Array with the content to be sent over the serial port.</param>
    ''' <param name="FrameReceive">Byte Array with the contents to be compared when the array content is wrong us to remove the start RF module indicated for continued reading and comparation of data received correctly.</param>
    ''' <returns>Return is returned an Array (variant type with a dimension) according to the frame received if the frame came wrong Array content is 0xFF</returns>
    Private Function SendFrame(ByVal FrameSend() As Byte, ByVal FrameReceive() As Byte) As System.Array
        On Error GoTo erro
        ReDim FrameRx(FrameReceive.Length - 1)
        _FrameReceive = FrameReceive
        SerialPort.Write(FrameSend, 0, FrameSend.Length)

        ' Only replies longer than one byte are waited for. A shorter one leaves the function
        ' without returning an array.
        If _FrameReceive.Length > 1 Then
            Estado = 0
            ' 500 ms for the whole reply, overriding the designer's 1000 ms.
            Timer.Interval = 500
            Timer.Start()
            ' 255 in the first slot marks a failed exchange, and every caller tests for it. A
            ' matching first byte overwrites it; a timeout sets it again.
            FrameRx(0) = 255
            ' The loop ends once Estado reaches one less than the expected length, so the last
            ' element of _FrameReceive is never waited for. E2pR sizes its array with one spare
            ' slot to cover this. Application.DoEvents is what lets the Windows Forms timer tick
            ' here; without it a missing reply would never end the loop.
            Do While (Estado < _FrameReceive.Length - 1) And (Timer.Enabled = True)
                Application.DoEvents()
                If SerialPort.BytesToRead Then
                    _ByteRx = SerialPort.ReadByte
                    ByteRx(_ByteRx)
                End If
            Loop
            ' Discards whatever arrived past the counted bytes, so it cannot be taken as the start
            ' of the next reply. Skipped when nothing is there, since Mono's ReadExisting then waits.
            If SerialPort.BytesToRead > 0 Then SerialPort.ReadExisting()
            ' Timer_Tick is the only place that stops the timer during the loop, so a disabled
            ' timer here means the reply timed out.
            If Timer.Enabled = False Then
                FrameRx(0) = 255
                MsgBox("Erro de comunicação serial. Sem resposta.", MsgBoxStyle.Critical, "Erro de comunicação")
            End If
            Timer.Enabled = False
            Estado = 0
            Return FrameRx
        End If
        Exit Function

erro:
        ' A failed write, such as on a closed port, is shown and marked as a failed exchange.
        MsgBox(Err.Description)
        FrameRx(0) = 255
        Return FrameRx
    End Function

    ''' <summary>This procedure serves to write the serial port into a byte, this procedure makes an event common to the protocol and the serial port reception.</summary>
    ''' <param name="_Byte">Byte read from the serial port as part of the reception protocol.</param>
    Public Sub ByteRx(ByVal _Byte As Byte)
        ' The first three bytes form a header that must match _FrameReceive exactly. A mismatch
        ' restarts matching at the next byte, so the byte that failed is not tested again as a
        ' possible first byte. After the header, bytes are stored without comparison.
        If Estado < 3 Then
            If _Byte = _FrameReceive(Estado) Then
                FrameRx(Estado) = _Byte
                Estado += 1
            Else
                Estado = 0
            End If
        Else
            FrameRx(Estado) = _Byte
            Estado += 1
        End If
    End Sub

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' Stopping the timer is the signal SendFrame polls for. ErroDeComunicacao is raised before
        ' SendFrame shows its message box.
        Timer.Stop()
        Estado = 0
        RaiseEvent ErroDeComunicacao()
    End Sub

    Public Event ErroDeComunicacao()

    ''' <summary>This function is used to make writes to the EEPROM of the RF Module.</summary>
    ''' <param name="Add">Address of the RF Module that will be recorded.</param>
    ''' <param name="Data">Data they will be recorded in succession from the address indicated in the RF Module.</param>
    ''' <returns>This procedure returns a boolean to indicate that if the write was successful true.</returns>
    Public Function E2pW(ByVal Add As Byte, ByVal Data As System.Array) As Boolean
        ' Data must hold 1 to 255 bytes. An empty array fails at Data(Data.Length - 1), and a
        ' longer one overflows the Byte length field.
        Dim FrameSend(Data.Length + 3) As Byte
        Dim FrameRead(2) As Byte
        Dim FrameReceive() As Byte

        FrameSend(0) = 204
        FrameSend(1) = 193
        FrameSend(2) = Add
        FrameSend(3) = Data.Length

        For i As Integer = 4 To Data.Length + 3
            FrameSend(i) = Data(i - 4)
        Next

        ' The reply is expected to echo the address and the length. Because SendFrame stops one
        ' byte short, the third byte, the last data byte, is never checked.
        FrameRead(0) = Add
        FrameRead(1) = Data.Length
        FrameRead(2) = Data(Data.Length - 1)

        E2pRead = False
        FrameReceive = SendFrame(FrameSend, FrameRead)
        If FrameReceive(0) = 255 Then
            Return False
        End If

        Return True
    End Function

    Dim E2pRead As Boolean
    ''' <summary>This function is used to readings the EEPROM of the RF Module.</summary>
    ''' <param name="Add">Address of the RF Module that will be read.</param>
    ''' <param name="Length">Length of the data to be read from the indicated address in the RF Module.</param>
    ''' <returns>This procedure returns an Array with the data read. This return type Array variant for each slot and a byte, if the reading was wrong Array and content is zero.</returns>
    Public Function E2pR(ByVal Add As Byte, ByVal Length As Byte) As System.Array
        Dim FrameSend(3) As Byte
        ' The array holds 3 header bytes, Length data bytes and one spare for the loop in
        ' SendFrame. For example, E2pR(64, 64) gives 68 elements and waits for 67 bytes. The zeros
        ' after the header are never compared.
        Dim FrameReceive(3 + Length) As Byte
        Dim FrameRead(Length - 1) As Byte

        FrameSend(0) = 204
        FrameSend(1) = 192
        FrameSend(2) = Add
        FrameSend(3) = Length

        FrameReceive(0) = 204
        FrameReceive(1) = Add
        FrameReceive(2) = Length

        For i As Integer = 3 To Length + 3
            FrameReceive(i) = 0
        Next

        E2pRead = True
        FrameReceive = SendFrame(FrameSend, FrameReceive)
        ' On failure a zero-length array is returned, which Ler tests with Length > 0.
        If FrameReceive(0) = 255 Then
            Array.Resize(FrameRead, 0)
            Return FrameRead
        End If

        ' Data starts after the three header bytes: FrameReceive(3) becomes FrameRead(0).
        For i As Integer = 3 To Length + 2
            FrameRead(i - 3) = FrameReceive(i)
        Next
        Return FrameRead
    End Function

    ''' <summary> This function allows to send a frame to the Network Device Drivers Server to command mode AT.</summary>
    ''' <returns>Returns true if the frame was sent successfully.</returns>
    Public Function EnterAtCommandMode() As Boolean
        Dim FrameSend(5) As Byte
        Dim FrameReceive(3) As Byte
        Dim FrameRead() As Byte
        Dim Retorno As Boolean

        FrameSend(0) = 65
        FrameSend(1) = 84
        FrameSend(2) = 43
        FrameSend(3) = 43
        FrameSend(4) = 43
        FrameSend(5) = 13

        ' The reply's first three bytes are matched; the fourth is never compared.
        ' ExitAtCommandMode works the same way.
        FrameReceive(0) = 204
        FrameReceive(1) = 67
        FrameReceive(2) = 79
        FrameReceive(3) = 77

        Retorno = True
        E2pRead = False
        FrameRead = SendFrame(FrameSend, FrameReceive)
        If FrameRead(0) = 255 Then
            Retorno = False
        End If

        Return Retorno
    End Function

    ''' <summary>This function is used to exit the mode of serial commands. After you have left the mode of serial commands the user can communicate with it.</summary>
    ''' <returns>Returns true if the command was successfully sent.</returns>
    Public Function ExitAtCommandMode() As Boolean
        Dim FrameSend(4) As Byte
        Dim FrameReceive(3) As Byte
        Dim FrameRead() As Byte
        Dim Retorno As Boolean

        FrameSend(0) = 204
        FrameSend(1) = 65
        FrameSend(2) = 84
        FrameSend(3) = 79
        FrameSend(4) = 13

        FrameReceive(0) = 204
        FrameReceive(1) = 68
        FrameReceive(2) = 65
        FrameReceive(3) = 84

        Retorno = True
        E2pRead = False
        FrameRead = SendFrame(FrameSend, FrameReceive)
        If FrameRead(0) = 255 Then
            Retorno = False
        End If

        Return Retorno
    End Function

    Public Sub Write_Baud_Rate(ByVal Baud As String)
        ' Baud must be one of the ten strings in BaudRates exactly, and Load_Default_Values must
        ' have run. Otherwise IndexOf returns -1 and the lookup fails. For example, "9600" is
        ' index 6, giving 232, a stop bit delay of 57 and an interface timeout of 5.
        bufferTX(BaudRateLow) = BaudL(Array.IndexOf(BaudRates, Baud))
        bufferTX(BaudRateHight) = 0
        bufferTX(StopBitDelay) = StopBitsDelays(Array.IndexOf(BaudRates, Baud))
        bufferTX(InterfaceTimeout) = InterfaceTimeouts(Array.IndexOf(BaudRates, Baud))
    End Sub

    Public Sub Write_Server(ByVal Server As Boolean)
        If Server Then
            bufferTX(ServerClientMode) = 1
        Else
            bufferTX(ServerClientMode) = 2
        End If
    End Sub

    Public Sub Write_Channel(ByVal Number As Byte)
        ' Values above 55 are ignored without notice.
        If Number >= 0 And Number <= 55 Then
            bufferTX(ChannelNumber) = Number
        End If
    End Sub

    Public Sub Write_Transmit_Retries(ByVal Number As Byte)
        ' A Byte is never above 255, so this only rejects 0.
        If Number >= 1 And Number <= 255 Then
            bufferTX(TransmitRetries) = Number
        End If
    End Sub

    Public Sub Write_Broadcast_Attempts(ByVal Number As Byte)
        If Number >= 1 And Number <= 255 Then
            bufferTX(BroadCastAttemps) = Number
        End If
    End Sub

    Public Sub Write_System_ID(ByVal ID As Byte)
        If ID >= 0 And ID <= 255 Then
            bufferTX(SystemID) = ID
        End If
    End Sub

    Public Sub Write_Destination_ID(ByVal DesID As System.Array)
        ' DesID needs at least six elements, stored at 112 to 117.
        bufferTX(DestinationID) = DesID(0)
        bufferTX(113) = DesID(1)
        bufferTX(114) = DesID(2)
        bufferTX(115) = DesID(3)
        bufferTX(116) = DesID(4)
        bufferTX(117) = DesID(5)
    End Sub

    Public Sub Write_DES_Key(ByVal Key As System.Array)
        ' Key needs at least seven elements, stored at 208 to 214.
        bufferTX(DesKey) = Key(0)
        bufferTX(209) = Key(1)
        bufferTX(210) = Key(2)
        bufferTX(211) = Key(3)
        bufferTX(212) = Key(4)
        bufferTX(213) = Key(5)
        bufferTX(214) = Key(6)
    End Sub

    Public Sub Write_Max_Power(ByVal Potencia As Byte)
        ' Values above 15 are ignored without notice.
        If Potencia >= 0 And Potencia <= 15 Then
            bufferTX(MaxPower) = Potencia
        End If
    End Sub

    Public Sub Write_API_Control(ByVal RTS_Enable As Boolean, ByVal Full_Duplex As Boolean)
        ' Starts from the factory byte, not the value read from the modem, so the other bits
        ' always come from defaultBuffer. 4 and its complement 251 set and clear RTS; 2 and its
        ' complement 253 set and clear full duplex.
        bufferTX(APIControl) = defaultBuffer(APIControl)
        If RTS_Enable Then
            bufferTX(APIControl) = bufferTX(APIControl) Or 4
        Else
            bufferTX(APIControl) = bufferTX(APIControl) And 251
        End If
        If Full_Duplex Then
            bufferTX(APIControl) = bufferTX(APIControl) Or 2
        Else
            bufferTX(APIControl) = bufferTX(APIControl) And 253
        End If
    End Sub

    Public Sub Write_Parity(ByVal Parity_ As Boolean)
        If Parity_ Then
            bufferTX(Parity) = 227
        Else
            bufferTX(Parity) = 255
        End If
    End Sub

    Public Sub Write_Control_0(ByVal Encrypt As Boolean, ByVal MultiPoint As Boolean)
        ' Starts from the factory byte as well. 64 and its complement 191 handle encryption; 2 and
        ' its complement 253 handle multipoint.
        bufferTX(Control0) = defaultBuffer(Control0)
        If Encrypt Then
            bufferTX(Control0) = bufferTX(Control0) Or 64
        Else
            bufferTX(Control0) = bufferTX(Control0) And 191
        End If
        If MultiPoint Then
            bufferTX(Control0) = bufferTX(Control0) Or 2
        Else
            bufferTX(Control0) = bufferTX(Control0) And 253
        End If
    End Sub

    Public Sub Write_Modem_Mode(ByVal ModemMode_ As Boolean)
        If ModemMode_ Then
            bufferTX(ModemMode) = 227
        Else
            bufferTX(ModemMode) = 255
        End If
    End Sub

    Public Function Read_Baud_Rate() As Leitura
        Dim Retorno As New Leitura
        Dim BaudLow As String = CStr(bufferRX(BaudRateLow))
        ' The stored byte is matched as text against BaudL. For example, 232 becomes "232", index
        ' 6, "9600". A byte not in the table makes IndexOf return -1 and the lookup fails.
        Retorno.Valor = BaudRates(Array.IndexOf(BaudL, BaudLow))
        Return Retorno
    End Function

    Public Function Read_Server() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(1) As Byte
        ' 1 reads as 255 and 2 as 0. Any other value also leaves 0. Only index 0 of Dados is
        ' filled.
        If bufferRX(ServerClientMode) = 1 Then
            Dados(0) = 255
        ElseIf bufferRX(ServerClientMode) = 2 Then
            Dados(0) = 0
        End If
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_Channel() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(1) As Byte
        Dados(0) = bufferRX(ChannelNumber)
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_Transmit_Retries() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(1) As Byte
        Dados(0) = bufferRX(TransmitRetries)
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_Broadcast_Attemps() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(1) As Byte
        Dados(0) = bufferRX(BroadCastAttemps)
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_System_ID() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(1) As Byte
        Dados(0) = bufferRX(SystemID)
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_Destination_ID() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(5) As Byte
        Dados(0) = bufferRX(DestinationID)
        Dados(1) = bufferRX(113)
        Dados(2) = bufferRX(114)
        Dados(3) = bufferRX(115)
        Dados(4) = bufferRX(116)
        Dados(5) = bufferRX(117)
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_DES_Key() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(6) As Byte
        Dados(0) = bufferRX(DesKey)
        Dados(1) = bufferRX(209)
        Dados(2) = bufferRX(210)
        Dados(3) = bufferRX(211)
        Dados(4) = bufferRX(212)
        Dados(5) = bufferRX(213)
        Dados(6) = bufferRX(214)
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_Max_Power() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(1) As Byte
        Dados(0) = bufferRX(MaxPower)
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_API_Control_Rts_FullD() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(1) As Byte
        Dados(0) = bufferRX(APIControl) And 4
        Dados(1) = bufferRX(APIControl) And 2
        If Dados(0) > 0 Then
            Dados(0) = 1
        End If
        If Dados(1) > 0 Then
            Dados(1) = 1
        End If
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_Parity() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(1) As Byte
        ' Only 227 counts as enabled, and any other stored value reads as disabled.
        ' Read_Modem_Mode follows the same rule.
        If bufferRX(Parity) = 227 Then
            Dados(0) = 255
        Else
            Dados(0) = 0
        End If
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_Control_Encryit_Multipoint() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(1) As Byte
        Dados(0) = bufferRX(Control0) And 64
        Dados(1) = bufferRX(Control0) And 2
        If Dados(0) > 0 Then
            Dados(0) = 1
        End If
        If Dados(1) > 0 Then
            Dados(1) = 1
        End If
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_Modem_Mode() As Leitura
        Dim Retorno As New Leitura
        Dim Dados(1) As Byte
        If bufferRX(ModemMode) = 227 Then
            Dados(0) = 255
        Else
            Dados(0) = 0
        End If
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Public Function Read_Product_ID() As Leitura
        Dim i As Integer
        Dim Retorno As New Leitura
        Dim Dados(63) As Byte
        For i = 0 To 63
            ' Copies 64 bytes from address 0, more than ProductIDLongLengt.
            Dados(i) = bufferRX(ProductIDLong + i)
        Next
        Retorno.Valores = Dados
        Return Retorno
    End Function

    Dim BaudRates(9) As String
    Dim BaudL(9) As String
    Dim StopBitsDelays(9) As Byte
    Dim InterfaceTimeouts(9) As Byte

    Dim bufferTX(255) As Byte
    Dim bufferRX(255) As Byte
    Dim defaultBuffer(255) As Byte

    Const ProductIDLongLengt As Integer = 40 ' Product ID Long,string with leading 20H inoperative, for instance, "RF400AC1101".

    Const RangeRefreshLengt As Integer = 1 ' Range Refresh, Multibyte (Low Order-High Order)
    Const StopBitDelayLengt As Integer = 1 ' Stop Bit Delay
    Const ChannerNumberLengt As Integer = 1 ' Channel Number
    Const ServerClientModeLengt As Integer = 1 ' Server Client Mode
    Const BaudRateLowLengt As Integer = 1
    Const BaudRateHighLengt As Integer = 1
    Const Control0Lengt As Integer = 1 ' Control 0
    Const FrequencyOffsetLengt As Integer = 1
    Const CMDDataRxDisableLengt As Integer = 1
    Const TransmitRetriesLengt As Integer = 1 ' (1-255)
    Const BroadCastAttempsLengt As Integer = 1 ' (1-255)
    Const APIControlLengt As Integer = 1 ' RTS Enable, Serial Data Rx Disable, Enhance API Enable and Full Duplex
    Const InfertfaceTimeoutLengt As Integer = 1
    Const SyncChannelLengt As Integer = 1 ' Sync channel
    Const RFPacketSizeLengt As Integer = 1 'RF Packet size
    Const CTSOnLengt As Integer = 1 ' CTS On
    Const CTsOffLengt As Integer = 1 ' CTS Off
    Const MaxPoxerLengt As Integer = 1 ' Max power
    Const ModemModeLengt As Integer = 1 ' Modem Mode
    Const ParityLengt As Integer = 1 ' Parity
    Const DestinationIDLengt As Integer = 6
    Const SystemIDLengt As Integer = 1
    Const LongRangeModeLengt As Integer = 1 ' Long Range Mode
    Const Rs485deLengt As Integer = 1
    Const MacIdLengt As Integer = 6 ' MAC_ID
    Const OriginalMaxPowerLengt As Integer = 1
    Const Rs485ModemModeLengt As Integer = 1
    Const ProductIdShortLengt As Integer = 15 ' Product ID Short, string with leading 20H inoperative, for instance, "RF400AC1101".
    Const ProtocolStatusLengt As Integer = 1 ' Protocol Status
    Const ReceiveAPILengt As Integer = 1 ' Receive API
    Const EnhancedAPIControlLengt As Integer = 1 ' Enhanced API Control
    Const AutoCalibrateLengt As Integer = 1 ' Auto Calibrate
    Const DesKeyLengt As Integer = 7 ' DES key, Only sending state information, as in the read the DES encryption is always disabled.

    ''' <summary>This field is used to write the base address in byte array bufferTX</summary>
    Const ProductIDLong As Integer = 0 ' Product ID Long, string with leading 20H inoperative, for instance, "RF400AC110 1".
    ''' <summary>
    ''' These are indexes both into the 256-byte buffers and into the modem memory that Escrever and
    ''' Ler address.
    ''' </summary>
    Const RangeRefresh As Integer = 61 ' Range Refresh, Multibyte (Low Order-High Order)
    Const StopBitDelay As Integer = 63 ' Stop Bit Delay
    Const ChannelNumber As Integer = 64 ' Channel Number
    Const ServerClientMode As Integer = 65 ' Server Client Mode
    Const BaudRateLow As Integer = 66
    Const BaudRateHight As Integer = 67
    Const Control0 As Integer = 69 ' Control 0
    Const FrequencyOffset As Integer = 70
    Const CMDDataRxDisable As Integer = 75
    Const TransmitRetries As Integer = 76 ' (1-255)
    Const BroadCastAttemps As Integer = 77 ' (1-255)
    Const APIControl As Integer = 86 'RTS Enable, Serial Data Rx Disable, Enhance API Enable and Full Duplex
    Const InterfaceTimeout As Integer = 88
    Const SyncChannel As Integer = 90 ' Sync channel
    Const RFPacketSize As Integer = 91 'RF Packet size
    Const CTSOn As Integer = 92 ' CTS On
    Const CTsOff As Integer = 93 ' CTS Off
    Const MaxPower As Integer = 99 ' Max power
    Const ModemMode As Integer = 110 ' Modem Mode
    Const Parity As Integer = 111 ' Parity
    Const DestinationID As Integer = 112
    Const SystemID As Integer = 118 ' Leitura a atualizar/File 0x76
    Const LongRangeMode As Integer = 125 ' Long Range Mode
    Const Rs485de As Integer = 127
    Const MacId As Integer = 128 ' MAC_ID
    Const OriginalMaxPower As Integer = 142
    Const Rs485ModemMode As Integer = 143
    Const ProductIdShort As Integer = 144 ' Product ID Short, string with leading 20H inoperative, for instance, "RF400AC1101".
    Const ProtocolStatus As Integer = 192 ' Protocol Status
    Const ReceiveAPI As Integer = 193 ' Receive API
    Const EnhancedAPIControl As Integer = 198 ' Enhanced API Control
    Const AutoCalibrate As Integer = 204 ' Auto Calibrate
    Const DesKey As Integer = 208 ' DES key, Only sending state information, as in the read the DES encryption is always disabled.

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub Load_Default_Values()
        ' BaudRates, BaudL, StopBitsDelays and InterfaceTimeouts are parallel by index, so an
        ' entry must be added or removed in all four together.
        BaudRates(0) = "115200"
        BaudRates(1) = "57600"
        BaudRates(2) = "38400"
        BaudRates(3) = "28800"
        BaudRates(4) = "19200"
        BaudRates(5) = "14400"
        BaudRates(6) = "9600"
        BaudRates(7) = "4800"
        BaudRates(8) = "2400"
        BaudRates(9) = "1200"

        BaudL(0) = "254"
        BaudL(1) = "252"
        BaudL(2) = "250"
        BaudL(3) = "248"
        BaudL(4) = "244"
        BaudL(5) = "240"
        BaudL(6) = "232"
        BaudL(7) = "208"
        BaudL(8) = "160"
        BaudL(9) = "64"

        StopBitsDelays(0) = 255
        StopBitsDelays(1) = 3
        StopBitsDelays(2) = 8
        StopBitsDelays(3) = 14
        StopBitsDelays(4) = 25
        StopBitsDelays(5) = 35
        StopBitsDelays(6) = 57
        StopBitsDelays(7) = 122
        StopBitsDelays(8) = 252
        StopBitsDelays(9) = 0

        InterfaceTimeouts(0) = 2
        InterfaceTimeouts(1) = 2
        InterfaceTimeouts(2) = 2
        InterfaceTimeouts(3) = 2
        InterfaceTimeouts(4) = 3
        InterfaceTimeouts(5) = 4
        InterfaceTimeouts(6) = 5
        InterfaceTimeouts(7) = 9
        InterfaceTimeouts(8) = 17
        InterfaceTimeouts(9) = 33

        ' buffer loading with the factory default settings
        Dim temp As String = "41 45 52 4F 43 4F 4D 4D 20 49 4E 43 2E 0D 43 6F 70 79 72 69 67 68 74 20 32 30 30 36 0D 56 20 38 2E 37 2D 31 0D 41 90 FF FF FF FF FF FF FF FF FF 20 D9 0E 00 00 FF A0 0A F4 05 E3 03 18 48 02 FF 00 02 FC 00 02 14 01 0E 90 FF FF FF 10 04 09 40 02 03 00 D0 07 00 43 07 02 04 01 46 D2 AC 23 08 60 0F 00 0F A0 00 56 90 08 2F 6C F3 00 00 FF FF FF FF FF FF FF FF 01 FF FF FF FF E3 12 FF E3 FF 00 50 67 47 64 54 FF FF FF FF FF 10 FF FF 0F FF 34 34 39 30 41 43 31 30 30 30 54 54 4C 30 33 FF 01 02 03 04 05 06 07 08 09 0A 0B 0C 0E 0F 50 60 70 80 A0 C0 E0 F0 FF FF 00 05 FF FF FF FF FF FF FF FF FF FF FF FF F8 FF FF FF FF FF FF FF FF FF 0D 1D 2D 3D 4D 5D 6D 00 FF FF FF FF FF FF FF FF 12 18 20 07 FF FF FF FF FF FF FF FF FF FF FF FF F9 F9 FB FD FE FE FF 00 00 00 01 02 02 02 03 03 "
        ' Each byte takes three characters, two hex digits and a space. The string must hold 256
        ' entries including the trailing space, or Substring(0, 3) fails on the last one.
        For i As Integer = 0 To 255
            defaultBuffer(i) = CType("&H" & temp.Substring(0, 3).Trim, Byte)
            temp = temp.Remove(0, 3)
        Next

    End Sub

    ''' <summary>This procedure is used to select the serial port to use the communication protocol between the MONITOR and the RF module.</summary>
    Public Property PortaSerial()
        Get
            Return SerialPort.PortName
        End Get
        Set(ByVal Value)

            On Error GoTo erro
            ' SerialPort refuses a new name while open. The error is shown and the name stays as
            ' it was.
            SerialPort.PortName = Value
            Return
erro:
            MsgBox(Err.Description)
        End Set
    End Property

    ''' <summary>This procedure is used to indicate the speed in a communication between the MONITOR and a DataRadio serial port.</summary>
    ''' <remarks>This variable contains only the following Baud rates:<br>
    ''' 115200<br>
    ''' 57600<br>
    ''' 38400<br>
    ''' 28800<br>
    ''' 19200<br>
    ''' 14400<br>
    ''' 9600<br>
    ''' 4800<br>
    ''' 2400<br>
    ''' 1200</br></remarks>
    Public Property BaudRate()
        Get
            Return SerialPort.BaudRate
        End Get
        Set(ByVal Value)
            SerialPort.BaudRate = Value
        End Set
    End Property

    ''' <summary>This procedure serves to verify that a given Array Vector1 is equal to the Array Vector2.</summary>
    ''' <param name="Vetor1">Arrays to be compared.</param>
    ''' <param name="Vetor2">Array to be compared.</param>
    ''' <returns>True if Vector1 and Vector2 are equals.</returns>
    Public Function Comparacao(ByRef Vetor1 As System.Array, ByRef Vetor2 As System.Array) As Boolean
        Dim Retorno As Boolean = True

        ' Arrays of different lengths are never equal. Otherwise the first differing element
        ' decides.
        If Not Vetor1.Length = Vetor2.Length Then
            Retorno = False
            Return False
        Else
            For i As Integer = 0 To Vetor1.Length - 1
                If Vetor1(i) <> Vetor2(i) Then
                    Retorno = False
                    Exit For
                End If
            Next
        End If

        Return Retorno
    End Function

    ''' <summary>
    ''' Fills the tables and defaultBuffer. Until the control has loaded, the baud lookups and the
    ''' API control and Control 0 writers have no data.
    ''' </summary>
    Private Sub ProtocoloSerial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Default_Values()
    End Sub
End Class
