''' <summary>
''' Serial link of the configuration tools: opens the chosen port and sends frames, each answered
''' by the bytes the caller expects (the echo of a byte, or a handshake reply).
''' </summary>
Public Class ProtocoloSerial
    Inherits UserControl

    Private SerialPort As New IO.Ports.SerialPort

    ''' <summary>How long SendFrame waits for the whole reply, in milliseconds.</summary>
    Const TempoResposta As Integer = 1000

    Public Property PortaSerial() As String
        Get
            Return SerialPort.PortName
        End Get
        Set(ByVal Value As String)
            SerialPort.PortName = Value
        End Set
    End Property

    Public Property BaudRate() As Integer
        Get
            Return SerialPort.BaudRate
        End Get
        Set(ByVal Value As Integer)
            SerialPort.BaudRate = Value
        End Set
    End Property

    ''' <summary>Opens the port; False when it cannot be opened. The callers show the message.</summary>
    Public Function AbrirPorta() As Boolean
        Try
            SerialPort.Open()
            Return True
        Catch
            Return False
        End Try
    End Function

    Public Sub FecharPorta()
        If SerialPort.IsOpen Then
            SerialPort.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes FrameEnvio and waits for as many bytes as FrameRecebido holds. True only when they all
    ''' arrived in time and equal FrameRecebido.
    ''' </summary>
    Public Function SendFrame(ByVal FrameEnvio() As Byte, ByVal FrameRecebido() As Byte) As Boolean
        Dim Resposta(FrameRecebido.Length - 1) As Byte
        Dim Recebidos As Integer

        Try
            ' Bytes left from an earlier exchange would be taken as this reply. With none there it is
            ' skipped, as Mono's ReadExisting would wait for one.
            If SerialPort.BytesToRead > 0 Then SerialPort.ReadExisting()
            SerialPort.Write(FrameEnvio, 0, FrameEnvio.Length)
            SerialPort.ReadTimeout = TempoResposta
            Do While Recebidos < Resposta.Length
                Recebidos += SerialPort.Read(Resposta, Recebidos, Resposta.Length - Recebidos)
            Loop
        Catch
            Return False
        End Try

        For i As Integer = 0 To Resposta.Length - 1
            If Resposta(i) <> FrameRecebido(i) Then
                Return False
            End If
        Next
        Return True
    End Function

End Class
