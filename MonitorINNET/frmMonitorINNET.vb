' A form that sets up a unit over a serial port, and saves and loads those settings as a text
' file. Loading fills the port list, and each control combo enables or disables its own pair of on
' and off values. Sending sets the port and baud rate on ProtocoloSerial1, opens the port, and
' builds a 97-byte frame: header, ten names, addresses, and four sets of mode, on and off. It
' sends the frame one byte at a time while StatusComm1 shows progress, then closes the port.
' Saving writes the same settings as ';'-separated fields, and opening reads them back by
' position.
Imports System
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.VisualBasic.FileIO
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.IO

Public Class frmMonitorINNET
    Inherits System.Windows.Forms.Form

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtIdentificacao_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' If the second character of the selected text is "D", unit 1's on and off values are
    ''' disabled. The combo text must have at least two characters, or Substring throws.
    ''' </summary>
    Private Sub cmbControle1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControle1.SelectedIndexChanged
        If cmbControle1.Text.Substring(1, 1) = "D" Then
            numLiga1.Enabled = False
            numDesliga1.Enabled = False
        Else
            numLiga1.Enabled = True
            numDesliga1.Enabled = True
        End If
    End Sub

    Private Sub cmbControle2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControle2.SelectedIndexChanged
        If cmbControle2.Text.Substring(1, 1) = "D" Then
            numLiga2.Enabled = False
            numDesliga2.Enabled = False
        Else
            numLiga2.Enabled = True
            numDesliga2.Enabled = True
        End If
    End Sub

    Private Sub cmbControle3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControle3.SelectedIndexChanged
        If cmbControle3.Text.Substring(1, 1) = "D" Then
            numLiga3.Enabled = False
            numDesliga3.Enabled = False
        Else
            numLiga3.Enabled = True
            numDesliga3.Enabled = True
        End If
    End Sub

    Private Sub cmbControle4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControle4.SelectedIndexChanged
        If cmbControle4.Text.Substring(1, 1) = "D" Then
            numLiga4.Enabled = False
            numDesliga4.Enabled = False
        Else
            numLiga4.Enabled = True
            numDesliga4.Enabled = True
        End If
    End Sub

    Private Sub cmbControle5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbControle6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbControle7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbControle8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmMonitorINNET_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Carrega a portas
        CarregaPortas()
        ' Carrega o controle da unidade 1 com a opção de controle automático
        cmbControle1.SelectedIndex = 0
        ' Each assignment raises that combo's SelectedIndexChanged handler. This sets the starting
        ' enabled state of the on and off fields to match item 0.
        cmbControle2.SelectedIndex = 0
        cmbControle3.SelectedIndex = 0
        cmbControle4.SelectedIndex = 0
        If cmbPortas.Items.Count > 0 Then cmbPortas.SelectedIndex = 0
    End Sub

    'Rotina para carregamento das portas seriais instaladas:
    Sub CarregaPortas()

        Dim lPortas As Array : Dim lp As Integer

        ' GetPortNames returns the serial port names present on this machine. If it is empty, the
        ' list stays empty with nothing selected, and btnEnviar_Click then stops at its port
        ' check.
        lPortas = System.IO.Ports.SerialPort.GetPortNames
        For lp = 0 To lPortas.Length - 1
            cmbPortas.Items.Add(lPortas(lp))
        Next
        If cmbPortas.Items.Count > 0 Then cmbPortas.SelectedIndex = 0
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        ' ldata(96) holds 97 bytes, indices 0 to 96, which is the whole frame. data and data2 hold
        ' one byte each, so every frame byte is sent by its own SendFrame call.
        Dim i As Integer, a As String, ldata(96) As Byte, data(0) As Byte, data2(0) As Byte

        If cmbPortas.SelectedIndex = -1 Then
            MsgBox("Selecione a porta serial para comunicação", MsgBoxStyle.Information, "Erro")
            Exit Sub
        End If

        ProtocoloSerial1.PortaSerial = cmbPortas.Text
        ProtocoloSerial1.BaudRate = cmbBaudRate.Text

        ' Tenta abrir a porta sendo usada:
        If ProtocoloSerial1.AbrirPorta() = False Then
            MsgBox("Erro ao abrir a porta serial. Ela pode estar sendo utilizada por outro aplicativo!", MsgBoxStyle.Information, "Erro")
            Exit Sub
        End If

        ' CommSimular gets 96 only after all 97 bytes have gone out, so progress reaches this
        ' value only when the send completes.
        StatusComm1.ValorFinal = 96
        StatusComm1.CommPort = cmbPortas.Text
        StatusComm1.BaudRate = cmbBaudRate.Text
        StatusComm1.ShowStatus()
        StatusComm1.Start()

        ' Troca os nomes da memória 
        a = txtIdentificacao1.Text & Space(8 - txtIdentificacao1.Text.Length)
        ' Each name is padded with spaces to exactly 8 characters, so the ten names total 80
        ' characters and name n starts at byte 2 + 8*(n-1). For example, "PUMP" becomes "PUMP
        ' ". MaxLength 8 on the text boxes, and the cut in btnAbrir_Click, keep the space count
        ' from going negative.
        a = a & txtIdentificacao2.Text & Space(8 - txtIdentificacao2.Text.Length)
        a = a & txtIdentificacao3.Text & Space(8 - txtIdentificacao3.Text.Length)
        a = a & txtIdentificacao4.Text & Space(8 - txtIdentificacao4.Text.Length)
        a = a & txtIdentificacao5.Text & Space(8 - txtIdentificacao5.Text.Length)
        a = a & txtIdentificacao6.Text & Space(8 - txtIdentificacao6.Text.Length)
        a = a & txtIdentificacao7.Text & Space(8 - txtIdentificacao7.Text.Length)
        a = a & txtIdentificacao8.Text & Space(8 - txtIdentificacao8.Text.Length)
        a = a & txtIdentificacao9.Text & Space(8 - txtIdentificacao9.Text.Length)
        a = a & txtIdentificacao10.Text & Space(8 - txtIdentificacao10.Text.Length)

        ldata(0) = &HCA
        ldata(1) = &HCC
        ' Copies the 80 padded name characters into bytes 2 to 81. For example, byte 10 takes
        ' a.Chars(8), the first character of the second name. An Asc code above 255 makes the Byte
        ' assignment throw an OverflowException.
        For i = 2 To 81
            ldata(i) = Asc(a.Chars(i - 2))
        Next
        ' NumericUpDown.Value is a Decimal and is rounded into the byte, so it must stay within 0
        ' to 255.
        ldata(82) = numEnderecoOrigem.Value
        ' Each unit uses three bytes starting at 83 + 3*(n-1): mode index, on value and off value.
        ' For example, index 2 with on 30 and off 10 gives 2, 30, 10. Index 0 sends zeros whatever
        ' the fields hold. This test is separate from the "D" text test that disables the fields.
        ldata(83) = cmbControle1.SelectedIndex
        If ldata(83) = 0 Then
            ldata(84) = 0
            ldata(85) = 0
        Else
            ldata(84) = numLiga1.Value
            ldata(85) = numDesliga1.Value
        End If
        ldata(86) = cmbControle2.SelectedIndex
        If ldata(86) = 0 Then
            ldata(87) = 0
            ldata(88) = 0
        Else
            ldata(87) = numLiga2.Value
            ldata(88) = numDesliga2.Value
        End If
        ldata(89) = cmbControle3.SelectedIndex
        If ldata(89) = 0 Then
            ldata(90) = 0
            ldata(91) = 0
        Else
            ldata(90) = numLiga3.Value
            ldata(91) = numDesliga3.Value
        End If
        ldata(92) = cmbControle4.SelectedIndex
        If ldata(92) = 0 Then
            ldata(93) = 0
            ldata(94) = 0
        Else
            ldata(93) = numLiga4.Value
            ldata(94) = numDesliga4.Value
        End If
        ' Byte 95 carries the Modbus address and byte 96 the closing &HAA.
        ldata(95) = numEnderecoModbus.Value
        ldata(96) = &HAA

        ' Progress is reported at i = 0, 15, 30, 45, 60, 75 and 90. The first failed byte reports
        ' an error and stops the loop, leaving i at that byte's index.
        For i = 0 To 96
            If i Mod 15 = 0 Then StatusComm1.CommSimular(i)
            data(0) = ldata(i)
            data2(0) = ldata(i)
            If ProtocoloSerial1.SendFrame(data, data2) = False Then
                StatusComm1.CommError()
                Exit For
            End If
        Next

        ' A full pass leaves i at 97, so the final progress step of 96 is reported only when every
        ' byte was sent.
        If i = 97 Then StatusComm1.CommSimular(i - 1)

        ' The status display and the port are closed on both success and failure.
        StatusComm1.EndStatus()
        ProtocoloSerial1.FecharPorta()
    End Sub

    ''' <summary>
    ''' StatusComm1 raises Aparecer and Esconder, and the form answers by showing or hiding that
    ''' control.
    ''' </summary>
    Private Sub StatusComm1_Aparecer() Handles StatusComm1.Aparecer
        StatusComm1.Visible = True
    End Sub

    Private Sub StatusComm1_Esconder() Handles StatusComm1.Esconder
        StatusComm1.Visible = False
    End Sub

    ''' <summary>A name as the file holds it: ';' and '\' get a '\' before them, which btnAbrir_Click takes away.</summary>
    Private Function EscapaSeparador(ByVal texto As String) As String
        ' Backslashes are doubled first, so the '\' added before ';' is not doubled again. For
        ' example, "a;b\c" becomes "a\;b\\c".
        Return texto.Replace("\", "\\").Replace(";", "\;")
    End Function

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Dim a As String
        Dim fileToSave As String

        ' Cancelling the dialog writes nothing.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fileToSave = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If

        ' The file holds 25 fields separated by ";". The Modbus address sits at position 3,
        ' between the first and second names. The loader reads fields by position, so this order
        ' must match it exactly. A ';' or '\' in a name is written with a '\' before it.
        a = cmbPortas.Text & ";" & _
            cmbBaudRate.Text & ";" & _
            EscapaSeparador(txtIdentificacao1.Text) & ";" & _
            numEnderecoModbus.Value & ";" & _
            EscapaSeparador(txtIdentificacao2.Text) & ";" & _
            EscapaSeparador(txtIdentificacao3.Text) & ";" & _
            EscapaSeparador(txtIdentificacao4.Text) & ";" & _
            EscapaSeparador(txtIdentificacao5.Text) & ";" & _
            EscapaSeparador(txtIdentificacao6.Text) & ";" & _
            EscapaSeparador(txtIdentificacao7.Text) & ";" & _
            EscapaSeparador(txtIdentificacao8.Text) & ";" & _
            EscapaSeparador(txtIdentificacao9.Text) & ";" & _
            EscapaSeparador(txtIdentificacao10.Text) & ";" & _
            cmbControle1.Text & ";" & _
            cmbControle2.Text & ";" & _
            cmbControle3.Text & ";" & _
            cmbControle4.Text & ";" & _
            numLiga1.Value & ";" & _
            numLiga2.Value & ";" & _
            numLiga3.Value & ";" & _
            numLiga4.Value & ";" & _
            numDesliga1.Value & ";" & _
            numDesliga2.Value & ";" & _
            numDesliga3.Value & ";" & _
            numDesliga4.Value

        ' Write the string to the file.
        System.IO.File.WriteAllText(fileToSave, a)
    End Sub

    Private Sub btnAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbrir.Click
        ' param has 86 slots, of which 25 are read. Slots that get no characters stay Nothing,
        ' which concatenation treats as empty text.
        Dim i As Integer, j As Integer, a As String, fileToOpen As String, param(85) As String

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fileToOpen = OpenFileDialog1.FileName
        Else
            Exit Sub
        End If

        ' Open the file to read from.
        a = System.IO.File.ReadAllText(fileToOpen)
        ' Fields are split on ";". A ';' or '\' that btnSalvar_Click wrote with a '\' before it
        ' belongs to the name.
        j = 0
        ' Example: "A\;B;C" gives param(0) = "A;B" and param(1) = "C". A '\' followed by any other
        ' character is kept as it is.
        For i = 0 To a.Length - 1
            If a(i) = "\" AndAlso i + 1 < a.Length AndAlso (a(i + 1) = ";" OrElse a(i + 1) = "\") Then
                ' Moving i forward skips the escaped character, so an escaped ';' never reaches
                ' the separator branch.
                i = i + 1
                param(j) = param(j) & a(i)
            ElseIf a(i) <> ";" Then
                param(j) = param(j) & a(i)
            Else
                j = j + 1
            End If
        Next

        ' Fields are read by position, so this order must match the one btnSalvar_Click writes.
        cmbPortas.Text = param(0)
        cmbBaudRate.Text = param(1)
        ' Names are cut to the 8 characters that typing allows, which btnEnviar_Click relies on.
        txtIdentificacao1.Text = Mid(param(2), 1, 8)
        ' The text is converted to Decimal. A number outside the control's Minimum and Maximum
        ' makes NumericUpDown throw an ArgumentOutOfRangeException.
        numEnderecoModbus.Value = param(3)
        txtIdentificacao2.Text = Mid(param(4), 1, 8)
        txtIdentificacao3.Text = Mid(param(5), 1, 8)
        txtIdentificacao4.Text = Mid(param(6), 1, 8)
        txtIdentificacao5.Text = Mid(param(7), 1, 8)
        txtIdentificacao6.Text = Mid(param(8), 1, 8)
        txtIdentificacao7.Text = Mid(param(9), 1, 8)
        txtIdentificacao8.Text = Mid(param(10), 1, 8)
        txtIdentificacao9.Text = Mid(param(11), 1, 8)
        txtIdentificacao10.Text = Mid(param(12), 1, 8)
        ' When the text matches an item, the combo selects it and its handler updates which on and
        ' off fields are enabled.
        cmbControle1.Text = param(13)
        cmbControle2.Text = param(14)
        cmbControle3.Text = param(15)
        cmbControle4.Text = param(16)
        ' On and off values are loaded even into disabled fields, so they are kept if the mode
        ' changes later.
        numLiga1.Value = param(17)
        numLiga2.Value = param(18)
        numLiga3.Value = param(19)
        numLiga4.Value = param(20)
        numDesliga1.Value = param(21)
        numDesliga2.Value = param(22)
        numDesliga3.Value = param(23)
        numDesliga4.Value = param(24)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

End Class
