' Collects four phone numbers, sixteen 13-character messages, a band choice and eight list choices
' from the form, then packs them into a 256-byte frame and sends it one byte at a time through
' ProtocoloSerial1, while StatusComm1 shows progress. The port is opened only after every check
' passes, and it is closed at the end whether or not the sending succeeded. The same fields can be
' saved to a text file of ';'-separated values and loaded back in the same fixed order. Loading
' assumes the layout that saving writes.
Imports System.IO.Ports.SerialPort
Imports System.IO


Public Class frmTelecomandoGSM

    Private Sub frmTelecomandoGSM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CarregaPortas()
    End Sub

    ''' <summary>
    ''' Fills the port list from SerialPort.GetPortNames and selects the first entry. If no ports
    ''' are found, SelectedIndex stays -1, and btnEnviar_Click then refuses to send.
    ''' </summary>
    Public Sub CarregaPortas()
        Dim Portas As Array = GetPortNames()
        For i As Integer = 0 To Portas.Length - 1
            cmbPortas.Items.Add(Portas(i))
        Next
        If cmbPortas.Items.Count > 0 Then
            cmbPortas.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Frame layout: bytes 0-1 are &amp;HCA &amp;HCC, 2-11 are SMS number 1, 12-21 are number 2,
    ''' 22-31 are number 3, 32-41 are the message centre, 42-249 are the sixteen messages, 250 is
    ''' the band index, 251-254 are the packed list choices, and 255 is &amp;HAA.
    ''' </summary>
    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        Dim BufferGCD(255) As Byte
        Dim FrameGCD(), FrameHeader() As Byte
        Dim mensagem As String
        Dim end1 As Int32
        Dim end2 As Int32
        Dim end3 As Int32
        Dim end4 As Int32
        Dim Count As Int32

        ' These are one-element arrays, reused for each byte in the send loop below.
        ReDim FrameGCD(0)
        ReDim FrameHeader(0)

        Dim mensagemcentro As String = mskCentromsg.Text
        Dim mensagemSMS1 As String = mskNumerosms1.Text
        Dim mensagemSMS2 As String = mskNumerosms2.Text
        Dim mensagemSMS3 As String = mskNumerosms3.Text

        ' Each number needs at least 10 characters because the copy loops read Chars(0) through
        ' Chars(9). Anything beyond the tenth character is not sent.
        If mensagemcentro.Length < 10 Then
            MsgBox("Número da central de mensagens inválido!", MsgBoxStyle.Information, "Erro")
            Exit Sub
        End If
        If mensagemSMS1.Length < 10 Then
            MsgBox("Número SMS 1 inválido!", MsgBoxStyle.Information, "Erro")
            Exit Sub
        End If
        If mensagemSMS2.Length < 10 Then
            MsgBox("Número SMS 2 inválido!", MsgBoxStyle.Information, "Erro")
            Exit Sub
        End If
        If mensagemSMS3.Length < 10 Then
            MsgBox("Número SMS 3 inválido!", MsgBoxStyle.Information, "Erro")
            Exit Sub
        End If

        'Se nao foi selecionado uma das portas:
        If cmbPortas.SelectedIndex = -1 Then
            MsgBox("Selecione a porta serial para comunicação", MsgBoxStyle.Information, "Erro")
            Exit Sub
        End If
        ' The band goes into the frame as its list index, so one must be chosen before the port opens.
        If cmbBandaOperacao.SelectedIndex = -1 Then
            MsgBox("Selecione a banda de operação", MsgBoxStyle.Information, "Erro")
            Exit Sub
        End If

        'Configura e abre a porta serial
        With ProtocoloSerial1
            .PortaSerial = cmbPortas.Text
            .BaudRate = cmbBaudRate.Text

            If .AbrirPorta = False Then
                MsgBox("Erro ao abrir a porta serial. Ela pode estar sendo utilizada por outro aplicativo!", MsgBoxStyle.Information, "Erro")
                Exit Sub
            End If
        End With
        With StatusComm1
            ' 256 matches the number of frame bytes sent below.
            .ValorFinal = 256
            .CommPort = cmbPortas.Text
            .BaudRate = cmbBaudRate.Text

            .ShowStatus()
            .Start()
        End With

        BufferGCD(0) = &HCA
        BufferGCD(1) = &HCC

        ' Count 2 reads Chars(0) and Count 11 reads Chars(9), so each number fills exactly ten
        ' bytes. The same offset pattern is used for the next three loops.
        For Count = 2 To 11
            BufferGCD(Count) = Asc(mensagemSMS1.Chars(Count - 2))
        Next

        For Count = 12 To 21
            BufferGCD(Count) = Asc(mensagemSMS2.Chars(Count - 12))
        Next

        For Count = 22 To 31
            BufferGCD(Count) = Asc(mensagemSMS3.Chars(Count - 22))
        Next

        For Count = 32 To 41
            BufferGCD(Count) = Asc(mensagemcentro.Chars(Count - 32))
        Next

        'Monta mensagem das entradas e saidas dos 8 dispositivos
        mensagem = txtMensagemE1.Text & Space(13 - (txtMensagemE1.Text.Length))
        ' Each message is padded with spaces to exactly 13 characters. This relies on no box
        ' holding more than 13, since Space with a negative count raises an error.
        mensagem &= txtMensagemE2.Text & Space(13 - (txtMensagemE2.Text.Length))
        mensagem &= txtMensagemE3.Text & Space(13 - (txtMensagemE3.Text.Length))
        mensagem &= txtMensagemE4.Text & Space(13 - (txtMensagemE4.Text.Length))
        mensagem &= txtMensagemE5.Text & Space(13 - (txtMensagemE5.Text.Length))
        mensagem &= txtMensagemE6.Text & Space(13 - (txtMensagemE6.Text.Length))
        mensagem &= txtMensagemE7.Text & Space(13 - (txtMensagemE7.Text.Length))
        mensagem &= txtMensagemE8.Text & Space(13 - (txtMensagemE8.Text.Length))
        mensagem &= txtMensagemS1.Text & Space(13 - (txtMensagemS1.Text.Length))
        mensagem &= txtMensagemS2.Text & Space(13 - (txtMensagemS2.Text.Length))
        mensagem &= txtMensagemS3.Text & Space(13 - (txtMensagemS3.Text.Length))
        mensagem &= txtMensagemS4.Text & Space(13 - (txtMensagemS4.Text.Length))
        mensagem &= txtMensagemS5.Text & Space(13 - (txtMensagemS5.Text.Length))
        mensagem &= txtMensagemS6.Text & Space(13 - (txtMensagemS6.Text.Length))
        mensagem &= txtMensagemS7.Text & Space(13 - (txtMensagemS7.Text.Length))
        mensagem &= txtMensagemS8.Text & Space(13 - (txtMensagemS8.Text.Length))

        ' Sixteen messages of 13 characters make 208 characters, so Count - 42 runs from 0 to 207
        ' and fills bytes 42 through 249.
        For Count = 42 To 249
            BufferGCD(Count) = Asc(mensagem.Chars(Count - 42))
        Next

        BufferGCD(250) = cmbBandaOperacao.SelectedIndex

        ' Each byte packs two list choices, one per 4-bit half, as (index + 1) * 16 + (index + 1).
        ' For example, indexes 2 and 0 give 3 * 16 + 1 = 49. An unselected list (-1) contributes 0
        ' to its half.
        end1 = ((cmbNumeros1.SelectedIndex + 1) * 16) + (cmbNumeros2.SelectedIndex + 1)
        end2 = ((cmbNumeros3.SelectedIndex + 1) * 16) + (cmbNumeros4.SelectedIndex + 1)
        end3 = ((cmbNumeros5.SelectedIndex + 1) * 16) + (cmbNumeros6.SelectedIndex + 1)
        end4 = ((cmbNumeros7.SelectedIndex + 1) * 16) + (cmbNumeros8.SelectedIndex + 1)

        BufferGCD(251) = end1
        BufferGCD(252) = end2
        BufferGCD(253) = end3
        BufferGCD(254) = end4
        BufferGCD(255) = &HAA

        ' Progress is reported every 15 bytes, at Count 0, 15, 30 and so on up to 255. The same
        ' byte is placed in both arrays for each SendFrame call.
        For Count = 0 To 255
            If Count Mod 15 = 0 Then
                StatusComm1.CommSimular(Count + 1)
            End If
            FrameHeader(0) = BufferGCD(Count)
            FrameGCD(0) = BufferGCD(Count)

            ' If a send fails, the error is shown and the remaining bytes are not sent. The code
            ' still goes on to end the status display and close the port.
            If ProtocoloSerial1.SendFrame(FrameHeader, FrameGCD) = False Then
                StatusComm1.CommError()
                Exit For
            End If
        Next
        'Se simulou todos os dados anteriormente, deve simular o ultimo
        'que e saltado no for anterior
        If Count = 256 Then
            StatusComm1.CommSimular(255)
        End If
        ' Both the success path and the failure path reach these two calls, so the port opened
        ' above is always closed here.
        StatusComm1.EndStatus()
        ProtocoloSerial1.FecharPorta()
    End Sub

    Private Sub StatusComm1_Aparecer() Handles StatusComm1.Aparecer
        ' StatusComm1 raises this event and Esconder to have its own visibility switched by the
        ' form.
        StatusComm1.Visible = True
    End Sub

    Private Sub StatusComm1_Esconder() Handles StatusComm1.Esconder
        StatusComm1.Visible = False
    End Sub

    ''' <summary>A message as the file holds it: ';' and '\' get a '\' before them, which btnAbrir_Click takes away.</summary>
    Private Function EscapaSeparador(ByVal texto As String) As String
        ' Backslashes are doubled first; if ';' were escaped first, its new '\' would then be
        ' doubled too. Example: a;b\c becomes a\;b\\c.
        Return texto.Replace("\", "\\").Replace(";", "\;")
    End Function

    ''' <summary>
    ''' Saves all fields to a file the user chooses; cancelling the dialog writes nothing. Port,
    ''' rate, numbers and list indexes are written as they are, without escaping.
    ''' </summary>
    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Dim conteudo As String
        Dim FilePath As String
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            FilePath = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If
        ' Fields are written in a fixed order that btnAbrir_Click reads back by position, with
        ' numbers 2 and 3 placed after the band index. A ';' or '\' inside a message is written
        ' with a '\' before it, so that it is not read back as a separator.
        conteudo = cmbPortas.Text & ";" & cmbBaudRate.Text & ";" & mskCentromsg.Text & ";" & mskNumerosms1.Text & ";" & _
                 EscapaSeparador(txtMensagemE1.Text) & ";" & EscapaSeparador(txtMensagemE2.Text) & ";" & EscapaSeparador(txtMensagemE3.Text) & ";" & _
                 EscapaSeparador(txtMensagemE4.Text) & ";" & EscapaSeparador(txtMensagemE5.Text) & ";" & EscapaSeparador(txtMensagemE6.Text) & ";" & _
                 EscapaSeparador(txtMensagemE7.Text) & ";" & EscapaSeparador(txtMensagemE8.Text) & ";" & EscapaSeparador(txtMensagemS1.Text) & ";" & _
                 EscapaSeparador(txtMensagemS2.Text) & ";" & EscapaSeparador(txtMensagemS3.Text) & ";" & EscapaSeparador(txtMensagemS4.Text) & ";" & _
                 EscapaSeparador(txtMensagemS5.Text) & ";" & EscapaSeparador(txtMensagemS6.Text) & ";" & EscapaSeparador(txtMensagemS7.Text) & ";" & _
                 EscapaSeparador(txtMensagemS8.Text) & ";" & cmbBandaOperacao.SelectedIndex & ";" & mskNumerosms2.Text & ";" & _
                 mskNumerosms3.Text & ";" & cmbNumeros1.SelectedIndex & ";" & _
                 cmbNumeros2.SelectedIndex & ";" & cmbNumeros3.SelectedIndex & ";" & _
                 cmbNumeros4.SelectedIndex & ";" & cmbNumeros5.SelectedIndex & ";" & _
                 cmbNumeros6.SelectedIndex & ";" & cmbNumeros7.SelectedIndex & ";" & _
                 cmbNumeros8.SelectedIndex

        ' WriteAllText replaces any existing content of the chosen file.
        File.WriteAllText(FilePath, conteudo)
    End Sub

    ''' <summary>
    ''' Reads a file written by btnSalvar_Click back into the form. Index starts at 0, and only
    ''' slots 0 to 30 are read, matching the 31 fields that are saved.
    ''' </summary>
    Private Sub btnAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbrir.Click
        Dim FilePath As String
        Dim conteudo As String
        Dim Count, Index As Int32
        Dim camposarquivo(86) As String
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            FilePath = OpenFileDialog1.FileName
        Else
            Exit Sub
        End If
        conteudo = File.ReadAllText(FilePath)
        ' Each separator moves to the next slot. Slots the file does not reach stay Nothing. A ';'
        ' or '\' that btnSalvar_Click wrote with a '\' before it belongs to the message.
        For Count = 0 To conteudo.Length - 1
            ' Example: for a\;b;c, the '\' at position 1 is followed by ';', so Count jumps to the
            ' ';' and appends it. Slot 0 becomes a;b and slot 1 becomes c. A '\' followed by any
            ' other character is kept as written.
            If conteudo(Count) = "\" AndAlso Count + 1 < conteudo.Length AndAlso (conteudo(Count + 1) = ";" OrElse conteudo(Count + 1) = "\") Then
                Count += 1
                camposarquivo(Index) = camposarquivo(Index) & conteudo(Count)
            ElseIf conteudo(Count) <> ";" Then
                camposarquivo(Index) = camposarquivo(Index) & conteudo(Count)
            Else
                Index += 1
            End If
        Next
        cmbPortas.Text = camposarquivo(0)
        cmbBaudRate.Text = camposarquivo(1)
        mskCentromsg.Text = camposarquivo(2)
        mskNumerosms1.Text = camposarquivo(3)
        ' Messages are cut to the 13 characters that typing allows, which btnEnviar_Click relies on.
        txtMensagemE1.Text = Mid(camposarquivo(4), 1, 13)
        txtMensagemE2.Text = Mid(camposarquivo(5), 1, 13)
        txtMensagemE3.Text = Mid(camposarquivo(6), 1, 13)
        txtMensagemE4.Text = Mid(camposarquivo(7), 1, 13)
        txtMensagemE5.Text = Mid(camposarquivo(8), 1, 13)
        txtMensagemE6.Text = Mid(camposarquivo(9), 1, 13)
        txtMensagemE7.Text = Mid(camposarquivo(10), 1, 13)
        txtMensagemE8.Text = Mid(camposarquivo(11), 1, 13)
        txtMensagemS1.Text = Mid(camposarquivo(12), 1, 13)
        txtMensagemS2.Text = Mid(camposarquivo(13), 1, 13)
        txtMensagemS3.Text = Mid(camposarquivo(14), 1, 13)
        txtMensagemS4.Text = Mid(camposarquivo(15), 1, 13)
        txtMensagemS5.Text = Mid(camposarquivo(16), 1, 13)
        txtMensagemS6.Text = Mid(camposarquivo(17), 1, 13)
        txtMensagemS7.Text = Mid(camposarquivo(18), 1, 13)
        txtMensagemS8.Text = Mid(camposarquivo(19), 1, 13)
        ' Indexes are stored as text and converted on assignment, so a saved -1 restores the list
        ' with nothing selected.
        cmbBandaOperacao.SelectedIndex = camposarquivo(20)
        mskNumerosms2.Text = camposarquivo(21)
        mskNumerosms3.Text = camposarquivo(22)
        cmbNumeros1.SelectedIndex = camposarquivo(23)
        cmbNumeros2.SelectedIndex = camposarquivo(24)
        cmbNumeros3.SelectedIndex = camposarquivo(25)
        cmbNumeros4.SelectedIndex = camposarquivo(26)
        cmbNumeros5.SelectedIndex = camposarquivo(27)
        cmbNumeros6.SelectedIndex = camposarquivo(28)
        cmbNumeros7.SelectedIndex = camposarquivo(29)
        cmbNumeros8.SelectedIndex = camposarquivo(30)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Closing the form does not touch the serial port, which btnEnviar_Click has already
        ' closed.
        Me.Close()
    End Sub

End Class
