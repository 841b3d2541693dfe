' Builds a fixed-length configuration frame from the form's fields and sends it one byte at a time
' over ProtocoloSerial1, while StatusComm1 shows progress. It also saves and restores the form's
' field values as a ';'-separated text file, and enables or disables dependent fields when certain
' combo boxes change. The save and load handlers gather controls from the same three group boxes
' and three tab pages in the same order. A value in the file is matched to its control only by
' that position, so both lists must stay identical. Loading sets SelectedIndex on combo boxes,
' which fires the SelectedIndexChanged handlers at the bottom, so enabled states follow the loaded
' values.
Imports System.IO

Partial Public Class frmUTRConfig
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The frame is 74 bytes (indices 0 to 73). It holds constants at 0, 1, 23 and 73, six 16-bit
    ''' values high byte first at 2 to 13, and single-byte indexes and counts at 14 to 22. Eight
    ''' 4-byte output blocks sit at 24 to 55, the unit number and eight digital-input indexes at 56
    ''' to 64, and two 4-byte analog blocks at 65 to 72. Every assigned value must fit in a Byte (0
    ''' to 255), so each combo needs a selection and each numeric field must stay in that range,
    ''' else the conversion throws.
    ''' </summary>
    Sub SendFrameConnFlex()

        Dim ByteSendSerial(73) As Byte
        Dim ParameterData(0) As Byte
        Dim ValueLoop As Integer
        Dim ResultRecFrame(0) As Byte
        ' The progress target equals the last frame index, which matches the final CommSimular(73)
        ' call after a complete send.
        StatusComm1.ValorFinal = 73

        ' Bytes 0, 1, 23 and 73 hold the same constants in every frame, whatever the form holds.
        ByteSendSerial(0) = 202
        ByteSendSerial(1) = 205
        ' Each 16-bit field is split high byte first: integer division by 256 gives the high byte
        ' and And &HFF gives the low byte. For 1000 that is 3 and 232 (3 * 256 + 232 = 1000). A
        ' value above 65535 gives a high byte over 255, which does not fit.
        ByteSendSerial(2) = numFEConnFlex1.Value \ &H100
        ByteSendSerial(3) = numFEConnFlex1.Value And &HFF
        ByteSendSerial(4) = numFEConnFlex2.Value \ &H100
        ByteSendSerial(5) = numFEConnFlex2.Value And &HFF
        ByteSendSerial(6) = numFEConnFlex3.Value \ &H100
        ByteSendSerial(7) = numFEConnFlex3.Value And &HFF
        ByteSendSerial(8) = numFEConnFlex4.Value \ &H100
        ByteSendSerial(9) = numFEConnFlex4.Value And &HFF
        ByteSendSerial(10) = numFEConnFlex5.Value \ &H100
        ByteSendSerial(11) = numFEConnFlex5.Value And &HFF
        ByteSendSerial(12) = numFEConnFlex6.Value \ &H100
        ByteSendSerial(13) = numFEConnFlex6.Value And &HFF
        ' Combo indexes are sent as the raw SelectedIndex, so the order of items in each combo
        ' list defines the number the device receives.
        ByteSendSerial(14) = cmbUnidadeEngConnFlex1.SelectedIndex
        ByteSendSerial(15) = cmbUnidadeEngConnFlex2.SelectedIndex
        ByteSendSerial(16) = cmbUnidadeEngConnFlex3.SelectedIndex
        ByteSendSerial(17) = cmbUnidadeEngConnFlex4.SelectedIndex
        ByteSendSerial(18) = cmbUnidadeEngConnFlex5.SelectedIndex
        ByteSendSerial(19) = cmbUnidadeEngConnFlex6.SelectedIndex
        ByteSendSerial(20) = cmbProtocoloConnFlex.SelectedIndex
        ByteSendSerial(21) = numLitrosPorPulsonConnFlex.Value
        ByteSendSerial(22) = numNumeroDePulsosConnFlex.Value
        ByteSendSerial(23) = 32
        ByteSendSerial(24) = cmbTipoDeControleConnFlex1.SelectedIndex
        ' When the control type index is 0, the next three bytes are sent as zeros whatever the
        ' variable, on and off fields hold. Otherwise they carry the variable index and the on and
        ' off values. The same 4-byte pattern repeats for all eight outputs, at 24, 28 and so on
        ' up to 52.
        If cmbTipoDeControleConnFlex1.SelectedIndex = 0 Then
            ByteSendSerial(25) = 0
            ByteSendSerial(26) = 0
            ByteSendSerial(27) = 0
        Else
            ByteSendSerial(25) = cmbVariavelControleConnFlex1.SelectedIndex
            ByteSendSerial(26) = numLigaConnFlex1.Value
            ByteSendSerial(27) = numDesligaConnFlex1.Value
        End If
        ByteSendSerial(28) = cmbTipoDeControleConnFlex2.SelectedIndex

        If cmbTipoDeControleConnFlex2.SelectedIndex = 0 Then
            ByteSendSerial(29) = 0
            ByteSendSerial(30) = 0
            ByteSendSerial(31) = 0
        Else
            ByteSendSerial(29) = cmbVariavelControleConnFlex2.SelectedIndex
            ByteSendSerial(30) = numLigaConnFlex2.Value
            ByteSendSerial(31) = numDesligaConnFlex2.Value
        End If
        ByteSendSerial(32) = cmbTipoDeControleConnFlex3.SelectedIndex

        If cmbTipoDeControleConnFlex3.SelectedIndex = 0 Then
            ByteSendSerial(33) = 0
            ByteSendSerial(34) = 0
            ByteSendSerial(35) = 0
        Else
            ByteSendSerial(33) = cmbVariavelControleConnFlex3.SelectedIndex
            ByteSendSerial(34) = numLigaConnFlex3.Value
            ByteSendSerial(35) = numDesligaConnFlex3.Value
        End If
        ByteSendSerial(36) = cmbTipoDeControleConnFlex4.SelectedIndex

        If cmbTipoDeControleConnFlex4.SelectedIndex = 0 Then
            ByteSendSerial(37) = 0
            ByteSendSerial(38) = 0
            ByteSendSerial(39) = 0
        Else
            ByteSendSerial(37) = cmbVariavelControleConnFlex4.SelectedIndex
            ByteSendSerial(38) = numLigaConnFlex4.Value
            ByteSendSerial(39) = numDesligaConnFlex4.Value
        End If
        ByteSendSerial(40) = cmbTipoDeControleConnFlex5.SelectedIndex

        If cmbTipoDeControleConnFlex5.SelectedIndex = 0 Then
            ByteSendSerial(41) = 0
            ByteSendSerial(42) = 0
            ByteSendSerial(43) = 0
        Else
            ByteSendSerial(41) = cmbVariavelControleConnFlex5.SelectedIndex
            ByteSendSerial(42) = numLigaConnFlex5.Value
            ByteSendSerial(43) = numDesligaConnFlex5.Value
        End If
        ByteSendSerial(44) = cmbTipoDeControleConnFlex6.SelectedIndex

        If cmbTipoDeControleConnFlex6.SelectedIndex = 0 Then
            ByteSendSerial(45) = 0
            ByteSendSerial(46) = 0
            ByteSendSerial(47) = 0
        Else
            ByteSendSerial(45) = cmbVariavelControleConnFlex6.SelectedIndex
            ByteSendSerial(46) = numLigaConnFlex6.Value
            ByteSendSerial(47) = numDesligaConnFlex6.Value
        End If
        ByteSendSerial(48) = cmbTipoDeControleConnFlex7.SelectedIndex

        If cmbTipoDeControleConnFlex7.SelectedIndex = 0 Then
            ByteSendSerial(49) = 0
            ByteSendSerial(50) = 0
            ByteSendSerial(51) = 0
        Else
            ByteSendSerial(49) = cmbVariavelControleConnFlex7.SelectedIndex
            ByteSendSerial(50) = numLigaConnFlex7.Value
            ByteSendSerial(51) = numDesligaConnFlex7.Value
        End If
        ByteSendSerial(52) = cmbTipoDeControleConnFlex8.SelectedIndex

        If cmbTipoDeControleConnFlex8.SelectedIndex = 0 Then
            ByteSendSerial(53) = 0
            ByteSendSerial(54) = 0
            ByteSendSerial(55) = 0
        Else
            ByteSendSerial(53) = cmbVariavelControleConnFlex8.SelectedIndex
            ByteSendSerial(54) = numLigaConnFlex8.Value
            ByteSendSerial(55) = numDesligaConnFlex8.Value
        End If
        ' The unit number shares the one-byte limit, 0 to 255.
        ByteSendSerial(56) = numEnderecoUnidade.Value
        ByteSendSerial(57) = cmbEntradaDigitalConnflex1.SelectedIndex
        ByteSendSerial(58) = cmbEntradaDigitalConnflex2.SelectedIndex
        ByteSendSerial(59) = cmbEntradaDigitalConnflex3.SelectedIndex
        ByteSendSerial(60) = cmbEntradaDigitalConnflex4.SelectedIndex
        ByteSendSerial(61) = cmbEntradaDigitalConnflex5.SelectedIndex
        ByteSendSerial(62) = cmbEntradaDigitalConnflex6.SelectedIndex
        ByteSendSerial(63) = cmbEntradaDigitalConnflex7.SelectedIndex
        ByteSendSerial(64) = cmbEntradaDigitalConnflex8.SelectedIndex
        ByteSendSerial(65) = cmbTipoControleAnConnFlex1.SelectedIndex
        ' The analog blocks follow the same rule as the output blocks: type index 0 zeroes the
        ' three gain bytes, and any other index sends the proportional, integral and derivative
        ' values.
        If cmbTipoControleAnConnFlex1.SelectedIndex = 0 Then
            ByteSendSerial(66) = 0
            ByteSendSerial(67) = 0
            ByteSendSerial(68) = 0
        Else
            ByteSendSerial(66) = numGanhoProporcionalConnFlex1.Value
            ByteSendSerial(67) = numGanhoIntegralConnFlex1.Value
            ByteSendSerial(68) = numGanhoDerivativo1.Value
        End If
        ByteSendSerial(69) = cmbTipoControleAnConnFlex2.SelectedIndex
        If cmbTipoControleAnConnFlex2.SelectedIndex = 0 Then
            ByteSendSerial(70) = 0
            ByteSendSerial(71) = 0
            ByteSendSerial(72) = 0
        Else
            ByteSendSerial(70) = numGanhoProporcionalConnFlex2.Value
            ByteSendSerial(71) = numGanhoIntegralConnFlex2.Value
            ByteSendSerial(72) = numGanhoDerivativo2.Value
        End If
        ' The frame length is set in three places: the array bound 73, this last index and the
        ' loop bound. They must change together.
        ByteSendSerial(73) = 170

        ' Each SendFrame call sends one byte, reusing the single-element arrays, and progress
        ' advances at indices 0, 15, 30, 45 and 60. On the first failed byte, CommError is
        ' reported and the loop stops, so the later bytes are never sent.
        For ValueLoop = 0 To 73 Step 1

            If ValueLoop Mod 15 = 0 Then
                StatusComm1.CommSimular(ValueLoop)
            End If

            ParameterData(0) = ByteSendSerial(ValueLoop)

            ResultRecFrame(0) = ByteSendSerial(ValueLoop)
            If Not ProtocoloSerial1.SendFrame(ParameterData, ResultRecFrame) Then
                StatusComm1.CommError()
                Exit For
            End If

        Next

        ' A loop that ran to the end leaves the For counter one past its limit, at 74 (&H4A). An
        ' Exit For at index k leaves it at k, so the final progress step is shown only when every
        ' byte was accepted.
        If ValueLoop = &H4A Then

            StatusComm1.CommSimular(73)

        End If
        ' This runs after both success and failure, so the port is closed after every send
        ' attempt.
        ProtocoloSerial1.FecharPorta()
    End Sub

    ''' <summary>
    ''' StatusComm1 raises Aparecer and Esconder to have the form show or hide it.
    ''' </summary>
    Private Sub StatusComm1_Aparecer() Handles StatusComm1.Aparecer
        StatusComm1.Visible = True
    End Sub

    Private Sub StatusComm1_Esconder() Handles StatusComm1.Esconder
        StatusComm1.Visible = False
    End Sub
 
    ''' <summary>
    ''' Cancelling the dialog returns before any control is read or any file is written.
    ''' </summary>
    Private Sub btnSalvar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSalvar.Click

        Dim strConteudo As String
        Dim listaControlesSerial As New Collection
        Dim strPath As String

        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            strPath = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If

        ' The group boxes contribute their direct children. Each tab page below contributes the
        ' children of its child containers, one level deeper, and never its own direct children.
        ' This order must match btnAbrir_Click exactly.
        For Each CurrentControl As System.Windows.Forms.Control In grpConfiguracoesPC.Controls
            listaControlesSerial.Add(CurrentControl)
            Debug.Print(CurrentControl.Name)
        Next
        For Each CurrentControl As System.Windows.Forms.Control In grpConfigUTR.Controls
            listaControlesSerial.Add(CurrentControl)
            Debug.Print(CurrentControl.Name)
        Next

        For Each CurrentControl As System.Windows.Forms.Control In grpSaidasAnalogicas.Controls
            listaControlesSerial.Add(CurrentControl)
            Debug.Print(CurrentControl.Name)
        Next


        For Each ctr As System.Windows.Forms.Control In tabGSM.Controls

            For Each CurrentControl As System.Windows.Forms.Control In ctr.Controls
                listaControlesSerial.Add(CurrentControl)
            Next
        Next

        For Each ctr As System.Windows.Forms.Control In tabInnet.Controls

            For Each CurrentControl As System.Windows.Forms.Control In ctr.Controls
                listaControlesSerial.Add(CurrentControl)
            Next
        Next


        For Each ctr As System.Windows.Forms.Control In tabConnflex.Controls

            For Each CurrentControl As System.Windows.Forms.Control In ctr.Controls
                listaControlesSerial.Add(CurrentControl)
            Next
        Next

        ' strConteudo starts as Nothing, which VB string concatenation treats as empty, and each
        ' value is added with a ';' in front.
        For Each currentControl As System.Windows.Forms.Control In listaControlesSerial

            ' Only these four exact types are written, compared by full type name, so subclasses
            ' and other controls are skipped. A ';' or '\' inside a text field is written with a
            ' '\' before it, so that it is not read back as a separator.
            If currentControl.GetType.ToString = "System.Windows.Forms.TextBox" Then
                Dim currentTextBox As System.Windows.Forms.TextBox
                currentTextBox = currentControl
                strConteudo = strConteudo + ";" + currentTextBox.Text.Replace("\", "\\").Replace(";", "\;")
            ElseIf currentControl.GetType.ToString = "System.Windows.Forms.MaskedTextBox" Then
                Dim currentTextBox As System.Windows.Forms.MaskedTextBox
                currentTextBox = currentControl
                strConteudo = strConteudo + ";" + currentTextBox.Text
            ElseIf currentControl.GetType.ToString = "System.Windows.Forms.ComboBox" Then
                Dim currentComboBox As System.Windows.Forms.ComboBox
                currentComboBox = currentControl
                ' A combo with no selection is written as -1, which clears the selection when it
                ' is loaded back.
                strConteudo = strConteudo + ";" + CStr(currentComboBox.SelectedIndex)
            ElseIf currentControl.GetType.ToString = "System.Windows.Forms.NumericUpDown" Then
                Dim currentNumericUpDown As System.Windows.Forms.NumericUpDown
                currentNumericUpDown = currentControl

                ' CStr uses the current culture, so a fractional value is written with that
                ' culture's decimal separator. btnAbrir_Click reads it back through the same
                ' culture's conversion.
                strConteudo = strConteudo + ";" + CStr(currentNumericUpDown.Value)
            End If

        Next
        ' Removing the first character drops the leading ';'. For a TextBox holding "a;b", a
        ' ComboBox at index 2 and a NumericUpDown at 5, the result is "a\;b;2;5".
        strConteudo = strConteudo.Remove(0, 1)
        Debug.Print(strConteudo)
        ' WriteAllText replaces any existing file at the chosen path.
        File.WriteAllText(strPath, strConteudo)


    End Sub

    Private Sub btnAbrir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAbrir.Click

        Dim allText As String

        ' Indices 0 to 200 give room for at most 201 fields from one file.
        Dim arrayAllText(200) As String
        Dim listaControlesSerial As New Collection
        Dim listNumber As Integer
        Dim strPath As String


        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            strPath = OpenFileDialog1.FileName
        Else
            Exit Sub
        End If


        allText = File.ReadAllText(strPath)

        ' Splits on ';' one character at a time. An empty field leaves its array slot unassigned.
        ' A ';' or '\' that btnSalvar_Click wrote with a '\' before it belongs to the text.
        For c = 0 To allText.Length - 1 Step 1
            ' The escape test needs c + 1 inside the string. Moving the loop counter past the
            ' escaped character appends it once and keeps it from acting as a separator. Tracing
            ' "a\;b;2;5" gives slot 0 "a;b", slot 1 "2" and slot 2 "5". A '\' at the end, or
            ' before any other character, is kept as a literal character.
            If allText(c) = "\" AndAlso c + 1 < allText.Length AndAlso (allText(c + 1) = ";" OrElse allText(c + 1) = "\") Then
                c += 1
                arrayAllText(listNumber) = arrayAllText(listNumber) + allText(c)
            ElseIf allText(c) <> ";" Then
                arrayAllText(listNumber) = arrayAllText(listNumber) + allText(c)
            Else
                listNumber += 1
            End If

        Next
        ' This builds the same control list in the same order as btnSalvar_Click, so field n of
        ' the file goes to the nth control of the four handled types in this list.
        For Each CurrentControl As System.Windows.Forms.Control In grpConfiguracoesPC.Controls
            listaControlesSerial.Add(CurrentControl)
            Debug.Print(CurrentControl.Name)
        Next
        For Each CurrentControl As System.Windows.Forms.Control In grpConfigUTR.Controls
            listaControlesSerial.Add(CurrentControl)
            Debug.Print(CurrentControl.Name)
        Next
        For Each CurrentControl As System.Windows.Forms.Control In grpSaidasAnalogicas.Controls
            listaControlesSerial.Add(CurrentControl)
            Debug.Print(CurrentControl.Name)
        Next


        For Each ctr As System.Windows.Forms.Control In tabGSM.Controls

            For Each CurrentControl As System.Windows.Forms.Control In ctr.Controls
                listaControlesSerial.Add(CurrentControl)
            Next
        Next

        For Each ctr As System.Windows.Forms.Control In tabInnet.Controls

            For Each CurrentControl As System.Windows.Forms.Control In ctr.Controls
                listaControlesSerial.Add(CurrentControl)
            Next
        Next


        For Each ctr As System.Windows.Forms.Control In tabConnflex.Controls

            For Each CurrentControl As System.Windows.Forms.Control In ctr.Controls
                listaControlesSerial.Add(CurrentControl)
            Next
        Next
        ' Assignment restarts at field 0, because the parse loop left listNumber at the number of
        ' separators.
        listNumber = 0

        For Each currentControl As System.Windows.Forms.Control In listaControlesSerial

            If currentControl.GetType.ToString = "System.Windows.Forms.TextBox" Then
                Dim currentTextBox As System.Windows.Forms.TextBox
                currentTextBox = currentControl
                ' Cut to MaxLength, as typing is, so that the senders' padding never goes negative.
                currentTextBox.Text = Mid(arrayAllText(listNumber), 1, currentTextBox.MaxLength)
                listNumber = listNumber + 1
            ElseIf currentControl.GetType.ToString = "System.Windows.Forms.MaskedTextBox" Then
                Dim currentTextBox As System.Windows.Forms.MaskedTextBox
                currentTextBox = currentControl
                currentTextBox.Text = arrayAllText(listNumber)
                listNumber = listNumber + 1
            ElseIf currentControl.GetType.ToString = "System.Windows.Forms.ComboBox" Then
                Dim currentComboBox As System.Windows.Forms.ComboBox
                currentComboBox = currentControl
                ' The string is converted to Integer implicitly, and it must be -1 or an index
                ' that exists among the combo's current items. Setting it raises
                ' SelectedIndexChanged, so the handlers below run during loading.
                currentComboBox.SelectedIndex = arrayAllText(listNumber)
                listNumber = listNumber + 1
            ElseIf currentControl.GetType.ToString = "System.Windows.Forms.NumericUpDown" Then
                Dim currentNumericUpDown As System.Windows.Forms.NumericUpDown
                currentNumericUpDown = currentControl
                ' The string is converted to Decimal implicitly. It must lie between the control's
                ' Minimum and Maximum, because NumericUpDown throws for a value outside that
                ' range.
                currentNumericUpDown.Value = arrayAllText(listNumber)
                listNumber = listNumber + 1
            End If

        Next

    End Sub

    ''' <summary>
    ''' The test compares the displayed text and not the index. Changing the wording of the "Status"
    ''' item changes which branch runs.
    ''' </summary>
    Private Sub cmbTipoControleInnet1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTipoControleInnet1.SelectedIndexChanged
        If (cmbTipoControleInnet1.Text = "Status") Then
            numLitrosPorPulsonInnet1.Enabled = False
            numNumeroPulsosInnet1.Enabled = False
        Else
            numLitrosPorPulsonInnet1.Enabled = True
            numNumeroPulsosInnet1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' All three GSM control combos call the same routine, so the enabled set always reflects all
    ''' three selections together.
    ''' </summary>
    Private Sub cmbControleGSM1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbControleGSM1.SelectedIndexChanged
        HabilitaSetPoitGSM()
    End Sub
    ''' <summary>
    ''' Each of the three GSM control combos selects one of six set-point pairs by index 1 to 6.
    ''' Everything is disabled first, then each combo's pair is enabled, so a pair stays enabled if
    ''' any combo chooses it. For example, indices 2, 2 and 5 enable pairs 2 and 5 and leave the
    ''' other four off. Index 0 or -1 enables nothing.
    ''' </summary>
    Public Sub HabilitaSetPoitGSM()

        Dim valor As Integer
        Dim aux1 As Integer
        Dim aux2 As Integer
        valor = cmbControleGSM1.SelectedIndex
        aux1 = cmbControleGSM2.SelectedIndex
        aux2 = cmbControleGSM3.SelectedIndex

        cmboOpcaoEnvioGSM1.Enabled = False
        cmboOpcaoEnvioGSM2.Enabled = False
        cmboOpcaoEnvioGSM3.Enabled = False
        cmboOpcaoEnvioGSM4.Enabled = False
        cmboOpcaoEnvioGSM5.Enabled = False
        cmboOpcaoEnvioGSM6.Enabled = False

        numSetPointGSM1.Enabled = False
        numSetPointGSM2.Enabled = False
        numSetPointGSM3.Enabled = False
        numSetPointGSM4.Enabled = False
        numSetPointGSM5.Enabled = False
        numSetPointGSM6.Enabled = False

        Select Case valor
            Case 1
                cmboOpcaoEnvioGSM1.Enabled = True
                numSetPointGSM1.Enabled = True

            Case 2
                cmboOpcaoEnvioGSM2.Enabled = True
                numSetPointGSM2.Enabled = True

            Case 3
                cmboOpcaoEnvioGSM3.Enabled = True
                numSetPointGSM3.Enabled = True

            Case 4
                cmboOpcaoEnvioGSM4.Enabled = True
                numSetPointGSM4.Enabled = True

            Case 5
                cmboOpcaoEnvioGSM5.Enabled = True
                numSetPointGSM5.Enabled = True

            Case 6
                cmboOpcaoEnvioGSM6.Enabled = True
                numSetPointGSM6.Enabled = True
        End Select

        Select Case aux1
            Case 1
                cmboOpcaoEnvioGSM1.Enabled = True
                numSetPointGSM1.Enabled = True

            Case 2
                cmboOpcaoEnvioGSM2.Enabled = True
                numSetPointGSM2.Enabled = True

            Case 3
                cmboOpcaoEnvioGSM3.Enabled = True
                numSetPointGSM3.Enabled = True

            Case 4
                cmboOpcaoEnvioGSM4.Enabled = True
                numSetPointGSM4.Enabled = True

            Case 5
                cmboOpcaoEnvioGSM5.Enabled = True
                numSetPointGSM5.Enabled = True

            Case 6
                cmboOpcaoEnvioGSM6.Enabled = True
                numSetPointGSM6.Enabled = True
        End Select

        Select Case aux2
            Case 1
                cmboOpcaoEnvioGSM1.Enabled = True
                numSetPointGSM1.Enabled = True

            Case 2
                cmboOpcaoEnvioGSM2.Enabled = True
                numSetPointGSM2.Enabled = True

            Case 3
                cmboOpcaoEnvioGSM3.Enabled = True
                numSetPointGSM3.Enabled = True

            Case 4
                cmboOpcaoEnvioGSM4.Enabled = True
                numSetPointGSM4.Enabled = True

            Case 5
                cmboOpcaoEnvioGSM5.Enabled = True
                numSetPointGSM5.Enabled = True

            Case 6
                cmboOpcaoEnvioGSM6.Enabled = True
                numSetPointGSM6.Enabled = True
        End Select
    End Sub

    Private Sub cmbControleGSM2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbControleGSM2.SelectedIndexChanged
        HabilitaSetPoitGSM()
    End Sub

    Private Sub cmbControleGSM3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbControleGSM3.SelectedIndexChanged
        HabilitaSetPoitGSM()
    End Sub

    ''' <summary>
    ''' This follows the same rule as the Innet handler: "Status" disables numLitrosPorPulsoGSM1 and
    ''' numNumeroDePulsosGSM1, and any other text enables them.
    ''' </summary>
    Private Sub cmbTipoDeControleEntradaGSM1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTipoDeControleEntradaGSM1.SelectedIndexChanged
        If (cmbTipoDeControleEntradaGSM1.Text = "Status") Then
            numLitrosPorPulsoGSM1.Enabled = False
            numNumeroDePulsosGSM1.Enabled = False
        Else
            numLitrosPorPulsoGSM1.Enabled = True
            numNumeroDePulsosGSM1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Only the "ON-OFF" text enables cmbVarControleGSM1. Any other choice disables it together
    ''' with numLigaGSM1 and numDesligaGMS1. The ON-OFF branch leaves the Enabled state of those two
    ''' numeric fields unchanged.
    ''' </summary>
    Private Sub cmbTipoControleGSM1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTipoControleGSM1.SelectedIndexChanged
        If (cmbTipoControleGSM1.Text = "ON-OFF") Then
            cmbVarControleGSM1.Enabled = True

        Else
            cmbVarControleGSM1.Enabled = False
            numLigaGSM1.Enabled = False
            numDesligaGMS1.Enabled = False
        End If
    End Sub
    Private Sub cmbTipoControleGSM2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTipoControleGSM2.SelectedIndexChanged
        If (cmbTipoControleGSM2.Text = "ON-OFF") Then
            cmbVarControleGSM2.Enabled = True

        Else
            cmbVarControleGSM2.Enabled = False
            numLigaGSM2.Enabled = False
            numDesligaGMS2.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The handlers for outputs 7, 6, 5, 4 and 3 follow in descending order and behave the same as
    ''' output 1, apart from the control numbers.
    ''' </summary>
    Private Sub cmbTipoControleGSM7_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTipoControleGSM7.SelectedIndexChanged
        If (cmbTipoControleGSM7.Text = "ON-OFF") Then
            cmbVarControleGSM7.Enabled = True

        Else
            cmbVarControleGSM7.Enabled = False
            numLigaGSM7.Enabled = False
            numDesligaGMS7.Enabled = False
        End If
    End Sub
    Private Sub cmbTipoControleGSM6_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTipoControleGSM6.SelectedIndexChanged
        If (cmbTipoControleGSM6.Text = "ON-OFF") Then
            cmbVarControleGSM6.Enabled = True

        Else
            cmbVarControleGSM6.Enabled = False
            numLigaGSM6.Enabled = False
            numDesligaGMS6.Enabled = False
        End If
    End Sub
    Private Sub cmbTipoControleGSM5_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTipoControleGSM5.SelectedIndexChanged
        If (cmbTipoControleGSM5.Text = "ON-OFF") Then
            cmbVarControleGSM5.Enabled = True

        Else
            cmbVarControleGSM5.Enabled = False
            numLigaGSM5.Enabled = False
            numDesligaGMS5.Enabled = False
        End If
    End Sub
    Private Sub cmbTipoControleGSM4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTipoControleGSM4.SelectedIndexChanged
        If (cmbTipoControleGSM4.Text = "ON-OFF") Then
            cmbVarControleGSM4.Enabled = True

        Else
            cmbVarControleGSM4.Enabled = False
            numLigaGSM4.Enabled = False
            numDesligaGMS4.Enabled = False
        End If
    End Sub
    Private Sub cmbTipoControleGSM3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbTipoControleGSM3.SelectedIndexChanged
        If (cmbTipoControleGSM3.Text = "ON-OFF") Then
            cmbVarControleGSM3.Enabled = True

        Else
            cmbVarControleGSM3.Enabled = False
            numLigaGSM3.Enabled = False
            numDesligaGMS3.Enabled = False
        End If
    End Sub
  
   End Class
