''' <summary>
''' Stand-in for the devices that the configuration tools talk to; these hosts are not part of the
''' program and this machine has none. It reads and writes its end of a serial line as a byte
''' stream on standard input and output (stubs/dispositivo.sh joins it to a pty with socat) and
''' answers each request from the bytes it received:
''' - radio-modem (RadioModem.exe): "AT+++" CR gives CC 43 4F 4D; CC C0 a n gives CC a n and the n
'''   bytes of its memory from a; CC C1 a n d1..dn stores the bytes and gives a n dn; CC 41 54 4F 0D
'''   gives CC 44 41 54. Its 256-byte memory starts as the factory image and lives as long as it runs.
''' - a telemetry unit (see Tamanhos): each configuration byte is echoed as it arrives; the 8-byte
'''   commands FE 06 FA FA 00 7F CC CC (begin) and FE 06 FA FA 00 25 CC FA (end) get the one byte BA.
'''   Each complete frame is written as one line of hex to the file named second, else to stderr.
''' </summary>
Module Dispositivo

    ''' <summary>Frame length of each unit kind.</summary>
    ReadOnly Tamanhos As New Dictionary(Of String, Integer) From {
        {"modem-gprs", 340}, {"monitor-innet", 97}, {"telecomando-gsm", 256},
        {"utr-innet", 50}, {"utr-gsm", 207}, {"utr-connflex", 74}}

    ''' <summary>The radio modem's factory image.</summary>
    Const Fabrica As String = "41 45 52 4F 43 4F 4D 4D 20 49 4E 43 2E 0D 43 6F 70 79 72 69 67 68 74 20 32 30 30 36 0D 56 20 38 2E 37 2D 31 0D 41 90 FF FF FF FF FF FF FF FF FF 20 D9 0E 00 00 FF A0 0A F4 05 E3 03 18 48 02 FF 00 02 FC 00 02 14 01 0E 90 FF FF FF 10 04 09 40 02 03 00 D0 07 00 43 07 02 04 01 46 D2 AC 23 08 60 0F 00 0F A0 00 56 90 08 2F 6C F3 00 00 FF FF FF FF FF FF FF FF 01 FF FF FF FF E3 12 FF E3 FF 00 50 67 47 64 54 FF FF FF FF FF 10 FF FF 0F FF 34 34 39 30 41 43 31 30 30 30 54 54 4C 30 33 FF 01 02 03 04 05 06 07 08 09 0A 0B 0C 0E 0F 50 60 70 80 A0 C0 E0 F0 FF FF 00 05 FF FF FF FF FF FF FF FF FF FF FF FF F8 FF FF FF FF FF FF FF FF FF 0D 1D 2D 3D 4D 5D 6D 00 FF FF FF FF FF FF FF FF 12 18 20 07 FF FF FF FF FF FF FF FF FF FF FF FF F9 F9 FB FD FE FE FF 00 00 00 01 02 02 02 03 03 "

    Sub Main(ByVal args() As String)
        Dim entrada As IO.Stream = Console.OpenStandardInput()
        Dim saida As IO.Stream = Console.OpenStandardOutput()

        If args(0) = "radio-modem" Then
            RadioModem(entrada, saida)
        Else
            Unidade(Tamanhos(args(0)), If(args.Length > 1, args(1), Nothing), entrada, saida)
        End If
    End Sub

    Sub Responder(ByVal saida As IO.Stream, ByVal ParamArray bytes() As Byte)
        saida.Write(bytes, 0, bytes.Length)
        saida.Flush()
    End Sub

    Sub RadioModem(ByVal entrada As IO.Stream, ByVal saida As IO.Stream)
        Dim memoria() As Byte = Fabrica.Trim.Split(" "c).Select(Function(h) Convert.ToByte(h, 16)).ToArray()
        Dim pedido As New List(Of Byte)
        Dim b As Integer = entrada.ReadByte()

        Do While b >= 0
            pedido.Add(b)
            If pedido(0) = &H41 Then
                If pedido.Count = 6 Then
                    If pedido.SequenceEqual(New Byte() {&H41, &H54, &H2B, &H2B, &H2B, &HD}) Then Responder(saida, &HCC, &H43, &H4F, &H4D)
                    pedido.Clear()
                End If
            ElseIf pedido(0) <> &HCC Then
                pedido.Clear()
            ElseIf pedido.Count >= 2 Then
                Select Case pedido(1)
                    Case &HC0
                        If pedido.Count = 4 Then
                            Dim a As Byte = pedido(2), n As Byte = pedido(3)
                            Dim resposta As New List(Of Byte) From {&HCC, a, n}
                            For i As Integer = 0 To n - 1
                                resposta.Add(memoria((a + i) Mod 256))
                            Next
                            Responder(saida, resposta.ToArray())
                            pedido.Clear()
                        End If
                    Case &HC1
                        If pedido.Count >= 4 AndAlso pedido.Count = 4 + pedido(3) Then
                            Dim a As Byte = pedido(2), n As Byte = pedido(3)
                            For i As Integer = 0 To n - 1
                                memoria((a + i) Mod 256) = pedido(4 + i)
                            Next
                            Responder(saida, a, n, pedido(pedido.Count - 1))
                            pedido.Clear()
                        End If
                    Case &H41
                        If pedido.Count = 5 Then
                            If pedido.SequenceEqual(New Byte() {&HCC, &H41, &H54, &H4F, &HD}) Then Responder(saida, &HCC, &H44, &H41, &H54)
                            pedido.Clear()
                        End If
                    Case Else
                        pedido.Clear()
                End Select
            End If
            b = entrada.ReadByte()
        Loop
    End Sub

    Sub Unidade(ByVal tamanho As Integer, ByVal arquivo As String, ByVal entrada As IO.Stream, ByVal saida As IO.Stream)
        Dim quadro As New List(Of Byte)
        Dim comando As New List(Of Byte)
        Dim ultimo As Date = Now
        Dim b As Integer = entrada.ReadByte()

        Do While b >= 0
            ' A frame or command left unfinished for a second was given up by the tool.
            If (Now - ultimo).TotalSeconds > 1 Then
                quadro.Clear()
                comando.Clear()
            End If
            ultimo = Now
            If quadro.Count = 0 AndAlso (comando.Count > 0 OrElse b = &HFE) Then
                comando.Add(b)
                If comando.Count = 8 Then
                    If comando.Take(5).SequenceEqual(New Byte() {&HFE, &H6, &HFA, &HFA, 0}) AndAlso
                       ((comando(5) = &H7F AndAlso comando(6) = &HCC AndAlso comando(7) = &HCC) OrElse
                        (comando(5) = &H25 AndAlso comando(6) = &HCC AndAlso comando(7) = &HFA)) Then
                        Responder(saida, &HBA)
                    End If
                    comando.Clear()
                End If
            Else
                Responder(saida, b)
                quadro.Add(b)
                If quadro.Count = tamanho Then
                    Dim linha As String = String.Join(" ", quadro.Select(Function(x) x.ToString("X2")))
                    If arquivo Is Nothing Then
                        Console.Error.WriteLine(linha)
                    Else
                        IO.File.AppendAllText(arquivo, linha & vbLf)
                    End If
                    quadro.Clear()
                End If
            End If
            b = entrada.ReadByte()
        Loop
    End Sub

End Module
