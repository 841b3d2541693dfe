' Collects settings on a form for the unit type chosen in cmbTipoDeUTR and sends them over a
' serial port. Load lists the serial ports and gives the combo boxes a starting selection, and
' cmbTipoDeUTR's handler shows the matching tab and limits numEnderecoUnidade. btnEnviar_Click
' opens the port through ProtocoloSerial1, starts the StatusComm1 display, calls the frame builder
' for the chosen type and then ends the display. SendFrameGSM and SendFrameInnet pack the controls
' into fixed-offset byte arrays, send them one byte at a time and close the port themselves. For
' that reason btnEnviar_Click opens the port before calling them and does not close it afterwards.
#Region " Imports "
Imports System
Imports System.IO.Ports
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
#End Region

Partial Public Class frmUTRConfig
    Inherits System.Windows.Forms.Form

#Region " Eventos do Formmulario"
    ''' <summary>
    ''' Gives the combo boxes that the frame builders read a defined selection. A SelectedIndex of
    ''' -1 copied into a Byte slot would raise OverflowException. Each assignment here also raises
    ''' the combo's SelectedIndexChanged handler, so the Innet numerics are enabled or disabled to
    ''' match their first entries. Each list must hold at least one item, or setting index 0 throws.
    ''' </summary>
    Private Sub frmUTRConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Ports are loaded first so that the later check on cmbPortas sees the real item count.
        CarregaPortas()
        ' Tabs are set directly because assigning a SelectedIndex equal to the current one raises
        ' no SelectedIndexChanged, so cmbTipoDeUTR's handler is not guaranteed to run here.
        tabInnet.Visible = True
        tabGSM.Visible = False
        tabConnflex.Visible = False
        Me.cmbTipoDeControleConnFlex1.SelectedIndex = 0
        Me.cmbTipoDeUTR.SelectedIndex = 0
        Me.cmbUnidadeInnet1.SelectedIndex = 0
        Me.cmbUnidadeInnet2.SelectedIndex = 0
        Me.cmbUnidadeInnet3.SelectedIndex = 0
        Me.cmbUnidadeInnet4.SelectedIndex = 0
        Me.cmbUnidadeInnet5.SelectedIndex = 0
        Me.cmbUnidadeInnet6.SelectedIndex = 0
        Me.cmbControleInnet1.SelectedIndex = 0
        Me.cmbControleInnet2.SelectedIndex = 0
        Me.cmbControleInnet3.SelectedIndex = 0
        Me.cmbControleInnet4.SelectedIndex = 0
        Me.cmbControleInnet5.SelectedIndex = 0
        Me.cmbControleInnet6.SelectedIndex = 0
        Me.cmbControleInnet7.SelectedIndex = 0
        Me.cmbControleInnet8.SelectedIndex = 0
        Me.cmbBandaOperacaoGSM.SelectedIndex = 0
        ' cmbBaudRate starts at its fourth entry rather than the first. Its Text is later handed
        ' to both ProtocoloSerial1 and StatusComm1 as the baud rate.
        Me.cmbBaudRate.SelectedIndex = 3
        Me.cmbControleGSM1.SelectedIndex = 0
        Me.cmbControleGSM2.SelectedIndex = 0
        Me.cmbControleGSM3.SelectedIndex = 0
        Me.cmbEntradaDigitalConnflex1.SelectedIndex = 0
        Me.cmbEntradaDigitalConnflex2.SelectedIndex = 0
        Me.cmbEntradaDigitalConnflex3.SelectedIndex = 0
        Me.cmbEntradaDigitalConnflex4.SelectedIndex = 0
        Me.cmbEntradaDigitalConnflex5.SelectedIndex = 0
        Me.cmbEntradaDigitalConnflex6.SelectedIndex = 0
        Me.cmbEntradaDigitalConnflex7.SelectedIndex = 0
        Me.cmbEntradaDigitalConnflex8.SelectedIndex = 0
        Me.cmbEnviarParaGSM1.SelectedIndex = 0
        Me.cmbEnviarParaGSM2.SelectedIndex = 0
        Me.cmbEnviarParaGSM3.SelectedIndex = 0
        Me.cmboOpcaoEnvioGSM1.SelectedIndex = 0
        Me.cmboOpcaoEnvioGSM2.SelectedIndex = 0
        Me.cmboOpcaoEnvioGSM3.SelectedIndex = 0
        Me.cmboOpcaoEnvioGSM4.SelectedIndex = 0
        Me.cmboOpcaoEnvioGSM5.SelectedIndex = 0
        Me.cmboOpcaoEnvioGSM6.SelectedIndex = 0
        ' Guarded because GetPortNames can return no names, and selecting index 0 in an empty list
        ' throws ArgumentOutOfRangeException.
        If cmbPortas.Items.Count > 0 Then Me.cmbPortas.SelectedIndex = 0
        Me.cmbProtocoloConnFlex.SelectedIndex = 0
        Me.cmbTipoControleAnConnFlex1.SelectedIndex = 0
        Me.cmbTipoControleAnConnFlex2.SelectedIndex = 0
        Me.cmbTipoControleGSM1.SelectedIndex = 0
        Me.cmbTipoControleGSM2.SelectedIndex = 0
        Me.cmbTipoControleGSM3.SelectedIndex = 0
        Me.cmbTipoControleGSM4.SelectedIndex = 0
        Me.cmbTipoControleGSM5.SelectedIndex = 0
        Me.cmbTipoControleGSM6.SelectedIndex = 0
        Me.cmbTipoControleGSM7.SelectedIndex = 0
        Me.cmbTipoControleGSM8.SelectedIndex = 0
        Me.cmbTipoControleInnet1.SelectedIndex = 0
        Me.cmbTipoDeControleConnFlex1.SelectedIndex = 0
        Me.cmbTipoDeControleConnFlex2.SelectedIndex = 0
        Me.cmbTipoDeControleConnFlex3.SelectedIndex = 0
        Me.cmbTipoDeControleConnFlex4.SelectedIndex = 0
        Me.cmbTipoDeControleConnFlex5.SelectedIndex = 0
        Me.cmbTipoDeControleConnFlex6.SelectedIndex = 0
        Me.cmbTipoDeControleConnFlex7.SelectedIndex = 0
        Me.cmbTipoDeControleConnFlex8.SelectedIndex = 0
        Me.cmbTipoDeControleEntradaGSM1.SelectedIndex = 0
        Me.cmbTipoDeControleEntradaGSM2.SelectedIndex = 0
        Me.cmbTipoDeUTR.SelectedIndex = 0
        Me.cmbUnidadeEngConnFlex1.SelectedIndex = 0
        Me.cmbUnidadeEngConnFlex2.SelectedIndex = 0
        Me.cmbUnidadeEngConnFlex3.SelectedIndex = 0
        Me.cmbUnidadeEngConnFlex4.SelectedIndex = 0
        Me.cmbUnidadeEngConnFlex5.SelectedIndex = 0
        Me.cmbUnidadeEngConnFlex6.SelectedIndex = 0
        Me.cmbUnidadeInnet1.SelectedIndex = 0
        Me.cmbUnidadeInnet2.SelectedIndex = 0
        Me.cmbUnidadeInnet3.SelectedIndex = 0
        Me.cmbUnidadeInnet4.SelectedIndex = 0
        Me.cmbUnidadeInnet5.SelectedIndex = 0
        Me.cmbUnidadeInnet6.SelectedIndex = 0
        Me.cmbVarControleGSM1.SelectedIndex = 0
        Me.cmbVarControleGSM2.SelectedIndex = 0
        Me.cmbVarControleGSM3.SelectedIndex = 0
        Me.cmbVarControleGSM4.SelectedIndex = 0
        Me.cmbVarControleGSM5.SelectedIndex = 0
        Me.cmbVarControleGSM6.SelectedIndex = 0
        Me.cmbVarControleGSM7.SelectedIndex = 0
        Me.cmbVarControleGSM8.SelectedIndex = 0
        Me.cmbProtocoloGSM.SelectedIndex = 0


    End Sub
    ''' <summary>
    ''' Appends the serial port names present at call time to cmbPortas without clearing it first,
    ''' so a second call would list each port twice. With no ports, tp is -1, the loop body never
    ''' runs and nothing is selected, which btnEnviar_Click then reports.
    ''' </summary>
    Sub CarregaPortas()
        Dim V_N_PortasSeriais As Array
        V_N_PortasSeriais = System.IO.Ports.SerialPort.GetPortNames()
        Dim i As Integer
        Dim tp As Integer = V_N_PortasSeriais.Length - 1
        For i = 0 To tp
            cmbPortas.Items.Add(V_N_PortasSeriais(i))
        Next
        If cmbPortas.Items.Count > 0 Then cmbPortas.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Uses exact, case-sensitive text matches to pick one of three tabs; any other text leaves the
    ''' tabs and the address range as they were. Value is reset to 1 before Maximum changes, so
    ''' every switch restarts the address inside both limits. The address becomes a single frame
    ''' byte: txdata(21) for INNET and txdata(62) for GSM.
    ''' </summary>
    Private Sub cmbTipoDeUTR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDeUTR.SelectedIndexChanged
        If cmbTipoDeUTR.Text = "INNET" Then
            tabInnet.Visible = True
            tabGSM.Visible = False
            tabConnflex.Visible = False
            numEnderecoUnidade.Value = 1
            numEnderecoUnidade.Maximum = 10
        ElseIf cmbTipoDeUTR.Text = "GSM/GPRS" Then
            tabInnet.Visible = False
            tabGSM.Visible = True
            tabConnflex.Visible = False
            numEnderecoUnidade.Value = 1
            ' 255 is the most one frame byte can carry.
            numEnderecoUnidade.Maximum = 255
        ElseIf cmbTipoDeUTR.Text = "Conn-FLEX" Then
            tabInnet.Visible = False
            tabGSM.Visible = False
            tabConnflex.Visible = True
            numEnderecoUnidade.Value = 1
            numEnderecoUnidade.Maximum = 255
        End If
    End Sub
    ''' <summary>
    ''' Disables numDesliga1 and numLigaInnet1 when the entry's text starts with "ED", using a
    ''' culture-aware, case-sensitive compare of the first two characters; an empty or one-character
    ''' Text compares unequal and leaves them enabled. SendFrameInnet zeroes the same two values by
    ''' SelectedIndex &gt; 4 instead. The handlers for combos 2 to 8 apply the same rule to their
    ''' own pair.
    ''' </summary>
    Private Sub cmbControleInnet1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControleInnet1.SelectedIndexChanged
        If String.Compare(cmbControleInnet1.Text, 0, "ED", 0, 2) = 0 Then
            numDesliga1.Enabled = False
            numLigaInnet1.Enabled = False
        Else
            numDesliga1.Enabled = True
            numLigaInnet1.Enabled = True
        End If
    End Sub
    Private Sub cmbControleInnet2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControleInnet2.SelectedIndexChanged
        If String.Compare(cmbControleInnet2.Text, 0, "ED", 0, 2) = 0 Then
            numDesliga2.Enabled = False
            numLigaInnet2.Enabled = False
        Else
            numDesliga2.Enabled = True
            numLigaInnet2.Enabled = True
        End If
    End Sub
    Private Sub cmbControleInnet3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControleInnet3.SelectedIndexChanged
        If String.Compare(cmbControleInnet3.Text, 0, "ED", 0, 2) = 0 Then
            numDesliga3.Enabled = False
            numLigaInnet3.Enabled = False
        Else
            numDesliga3.Enabled = True
            numLigaInnet3.Enabled = True
        End If
    End Sub
    Private Sub cmbControleInnet4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControleInnet4.SelectedIndexChanged
        If String.Compare(cmbControleInnet4.Text, 0, "ED", 0, 2) = 0 Then
            numDesliga4.Enabled = False
            numLigaInnet4.Enabled = False
        Else
            numDesliga4.Enabled = True
            numLigaInnet4.Enabled = True
        End If
    End Sub
    Private Sub cmbControleInnet5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControleInnet5.SelectedIndexChanged
        If String.Compare(cmbControleInnet5.Text, 0, "ED", 0, 2) = 0 Then
            numDesliga5.Enabled = False
            numLigaInnet5.Enabled = False
        Else
            numDesliga5.Enabled = True
            numLigaInnet5.Enabled = True
        End If
    End Sub
    Private Sub cmbControleInnet6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControleInnet6.SelectedIndexChanged
        If String.Compare(cmbControleInnet6.Text, 0, "ED", 0, 2) = 0 Then
            numDesliga6.Enabled = False
            numLigaInnet6.Enabled = False
        Else
            numDesliga6.Enabled = True
            numLigaInnet6.Enabled = True
        End If
    End Sub
    Private Sub cmbControleInnet7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControleInnet7.SelectedIndexChanged
        If String.Compare(cmbControleInnet7.Text, 0, "ED", 0, 2) = 0 Then
            numDesliga7.Enabled = False
            numLigaInnet7.Enabled = False
        Else
            numDesliga7.Enabled = True
            numLigaInnet7.Enabled = True
        End If
    End Sub
    Private Sub cmbControleInnet8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbControleInnet8.SelectedIndexChanged
        If String.Compare(cmbControleInnet8.Text, 0, "ED", 0, 2) = 0 Then
            numDesliga8.Enabled = False
            numLigaInnet8.Enabled = False
        Else
            numDesliga8.Enabled = True
            numLigaInnet8.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Validates the port choice, opens the port, runs the status display around one frame builder
    ''' and relies on that builder to close the port.
    ''' </summary>
    Private Sub btnEnviar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        ' -1 occurs when CarregaPortas found no port, since Load otherwise selects the first one.
        If cmbPortas.SelectedIndex = -1 Then
            MsgBox("Selecione a porta serial para comunicação", MsgBoxStyle.Information, "Erro")
        Else
            ' The port name and baud rate are set before AbrirPorta so that it opens with the
            ' current combo choices.
            ProtocoloSerial1.PortaSerial = cmbPortas.Text
            ProtocoloSerial1.BaudRate = cmbBaudRate.Text
            ' On failure the method ends here without starting StatusComm1.
            If ProtocoloSerial1.AbrirPorta = False Then
                MsgBox("Erro ao abrir a porta serial. Ela pode estar sendo utilizada por outro programa!", MsgBoxStyle.Information, "Erro")
            Else
                ' StatusComm1 receives the same port and baud rate text; it is started only once
                ' the frame type is known.
                StatusComm1.CommPort = cmbPortas.Text
                StatusComm1.BaudRate = cmbBaudRate.Text
                ' The type text must match the strings used in cmbTipoDeUTR_SelectedIndexChanged.
                ' For any other text no frame is sent, but EndStatus still runs.
                If cmbTipoDeUTR.Text = "Conn-FLEX" Then
                    StatusComm1.ShowStatus()
                    StatusComm1.Start()
                    SendFrameConnFlex()
                ElseIf cmbTipoDeUTR.Text = "INNET" Then
                    StatusComm1.ShowStatus()
                    StatusComm1.Start()
                    SendFrameInnet()
                ElseIf cmbTipoDeUTR.Text = "GSM/GPRS" Then
                    ' The mask text must hold twelve digits with no literal separators, because
                    ' each octet is read as three characters at offsets 0, 3, 6 and 9. This check
                    ' must run before SendFrameGSM: CByte there throws OverflowException on an
                    ' octet above 255. A blank or partly filled octet reads as zeros, since the
                    ' prompt character is '0' and the text includes prompts.
                    If CInt(mskIP.Text.Substring(0, 3)) > 255 Or CInt(mskIP.Text.Substring(3, 3)) > 255 Or CInt(mskIP.Text.Substring(6, 3)) > 255 Or CInt(mskIP.Text.Substring(9, 3)) > 255 Then
                        MsgBox("Endereço IP inválido!", MsgBoxStyle.Information, "Erro")
                        mskIP.Focus()
                        ' The port must be closed here because this path returns before
                        ' SendFrameGSM, which otherwise calls FecharPorta. ShowStatus has not run
                        ' yet, so no EndStatus is needed.
                        ProtocoloSerial1.FecharPorta()
                        Exit Sub
                    End If
                    StatusComm1.ShowStatus()
                    StatusComm1.Start()
                    SendFrameGSM()
                End If
                ' Runs after the chosen builder has returned, whether its send loop finished or
                ' stopped on an error.
                StatusComm1.EndStatus()
            End If
        End If
    End Sub
#End Region

#Region " Procedimento para montagem do protocolo "

    ''' <summary>
    ''' Builds the 207-byte GSM frame (indices 0 to 206) from the GSM tab and sends it. The first
    ''' two bytes are 202 and 206, and 170 closes the frame. Every field has a fixed offset, so
    ''' resizing one shifts all later ones. Values are narrowed to Byte with VB's overflow check, so
    ''' a value above 255, a negative value or a SelectedIndex of -1 throws OverflowException before
    ''' any byte goes out. Decimal values are rounded by the conversion.
    ''' </summary>
    Sub SendFrameGSM()
        Dim k As Integer
        Dim txdata(206) As Byte
        Dim str As String
        Dim digito(0) As Byte
        Dim txdatar(0) As Byte
        ' ValorFinal is the last index, 206, the same scale that the loop reports progress on.
        StatusComm1.ValorFinal = 206
        txdata(0) = 202
        txdata(1) = 206
        ' Six 16-bit values, high byte first. For example, 1000 gives 1000 \ 256 = 3 and 1000 And
        ' 255 = 232. Above 65535 the high part no longer fits a Byte and the assignment throws.
        txdata(2) = CLng(numFEGSM1.Value) \ 256
        txdata(3) = CLng(numFEGSM1.Value) And 255
        txdata(4) = CLng(numFEGSM2.Value) \ 256
        txdata(5) = CLng(numFEGSM2.Value) And 255
        txdata(6) = CLng(numFEGSM3.Value) \ 256
        txdata(7) = CLng(numFEGSM3.Value) And 255
        txdata(8) = CLng(numFEGSM4.Value) \ 256
        txdata(9) = CLng(numFEGSM4.Value) And 255
        txdata(10) = CLng(numFEGSM5.Value) \ 256
        txdata(11) = CLng(numFEGSM5.Value) And 255
        txdata(12) = CLng(numFEGSM6.Value) \ 256
        txdata(13) = CLng(numFEGSM6.Value) And 255
        ' Each of these fills one byte, so numSetPointGSM1 to 6 must stay within 0 to 255.
        txdata(14) = numSetPointGSM1.Value
        txdata(15) = numSetPointGSM2.Value
        txdata(16) = numSetPointGSM3.Value
        txdata(17) = numSetPointGSM4.Value
        txdata(18) = numSetPointGSM5.Value
        txdata(19) = numSetPointGSM6.Value
        ' Combo indices go out as raw numbers, so reordering a combo's items changes what is sent.
        txdata(20) = cmboOpcaoEnvioGSM1.SelectedIndex()
        txdata(21) = cmboOpcaoEnvioGSM2.SelectedIndex()
        txdata(22) = cmboOpcaoEnvioGSM3.SelectedIndex()
        txdata(23) = cmboOpcaoEnvioGSM4.SelectedIndex()
        txdata(24) = cmboOpcaoEnvioGSM5.SelectedIndex()
        txdata(25) = cmboOpcaoEnvioGSM6.SelectedIndex()

        ' The first entry's two following bytes are zeroed when its type index is 0, so the
        ' numerics' contents are not sent. The second entry at txdata(29) has only its type byte.
        txdata(26) = cmbTipoDeControleEntradaGSM1.SelectedIndex()
        If cmbTipoDeControleEntradaGSM1.SelectedIndex = 0 Then
            txdata(27) = 0
            txdata(28) = 0
        Else
            txdata(27) = numLitrosPorPulsoGSM1.Value
            txdata(28) = numNumeroDePulsosGSM1.Value
        End If
        txdata(29) = cmbTipoDeControleEntradaGSM2.SelectedIndex()
        '-------------------------------------------------
        txdata(30) = cmbTipoControleGSM1.SelectedIndex()
        ' Eight four-byte blocks start at 30 + 4 × (n − 1): the type index, the cmbVarControleGSMn
        ' index, numLigaGSMn and numDesligaGMSn. Block 3, for instance, fills bytes 38 to 41. A
        ' type index of 0 zeroes the other three bytes of the block.
        If cmbTipoControleGSM1.SelectedIndex = 0 Then
            txdata(31) = 0
            txdata(32) = 0
            txdata(33) = 0
        Else
            txdata(31) = cmbVarControleGSM1.SelectedIndex()
            txdata(32) = numLigaGSM1.Value
            txdata(33) = numDesligaGMS1.Value
        End If
        '-------------------------------------------------
        txdata(34) = cmbTipoControleGSM2.SelectedIndex()
        If cmbTipoControleGSM2.SelectedIndex = 0 Then
            txdata(35) = 0
            txdata(36) = 0
            txdata(37) = 0
        Else
            txdata(35) = cmbVarControleGSM2.SelectedIndex()
            txdata(36) = numLigaGSM2.Value
            txdata(37) = numDesligaGMS2.Value
        End If
        '-------------------------------------------------
        txdata(38) = cmbTipoControleGSM3.SelectedIndex()
        If cmbTipoControleGSM3.SelectedIndex = 0 Then
            txdata(39) = 0
            txdata(40) = 0
            txdata(41) = 0
        Else
            txdata(39) = cmbVarControleGSM3.SelectedIndex()
            txdata(40) = numLigaGSM3.Value
            txdata(41) = numDesligaGMS3.Value
        End If
        '-------------------------------------------------
        txdata(42) = cmbTipoControleGSM4.SelectedIndex()
        If cmbTipoControleGSM4.SelectedIndex = 0 Then
            txdata(43) = 0
            txdata(44) = 0
            txdata(45) = 0
        Else
            txdata(43) = cmbVarControleGSM4.SelectedIndex()
            txdata(44) = numLigaGSM4.Value
            txdata(45) = numDesligaGMS4.Value
        End If
        '-------------------------------------------------
        txdata(46) = cmbTipoControleGSM5.SelectedIndex()
        If cmbTipoControleGSM5.SelectedIndex = 0 Then
            txdata(47) = 0
            txdata(48) = 0
            txdata(49) = 0
        Else
            txdata(47) = cmbVarControleGSM5.SelectedIndex()
            txdata(48) = numLigaGSM5.Value
            txdata(49) = numDesligaGMS5.Value
        End If
        '-------------------------------------------------
        txdata(50) = cmbTipoControleGSM6.SelectedIndex()
        If cmbTipoControleGSM6.SelectedIndex = 0 Then
            txdata(51) = 0
            txdata(52) = 0
            txdata(53) = 0
        Else
            txdata(51) = cmbVarControleGSM6.SelectedIndex()
            txdata(52) = numLigaGSM6.Value
            txdata(53) = numDesligaGMS6.Value
        End If
        '-------------------------------------------------
        txdata(54) = cmbTipoControleGSM7.SelectedIndex()
        If cmbTipoControleGSM7.SelectedIndex = 0 Then
            txdata(55) = 0
            txdata(56) = 0
            txdata(57) = 0
        Else
            txdata(55) = cmbVarControleGSM7.SelectedIndex()
            txdata(56) = numLigaGSM7.Value
            txdata(57) = numDesligaGMS7.Value
        End If
        '-------------------------------------------------
        txdata(58) = cmbTipoControleGSM8.SelectedIndex()
        If cmbTipoControleGSM8.SelectedIndex = 0 Then
            txdata(59) = 0
            txdata(60) = 0
            txdata(61) = 0
        Else
            txdata(59) = cmbVarControleGSM8.SelectedIndex()
            txdata(60) = numLigaGSM8.Value
            txdata(61) = numDesligaGMS8.Value
        End If
        '-------------------------------------------------
        txdata(62) = numEnderecoUnidade.Value
        ' Octets go out in the order they are typed, with the first one at 63.
        txdata(63) = CByte(mskIP.Text.Substring(0, 3))
        txdata(64) = CByte(mskIP.Text.Substring(3, 3))
        txdata(65) = CByte(mskIP.Text.Substring(6, 3))
        txdata(66) = CByte(mskIP.Text.Substring(9, 3))
        ' Port number, high byte first: 8080 gives 31 and 144, since 31 × 256 = 7936 and 8080 −
        ' 7936 = 144.
        txdata(67) = CLng(numServerPortGSM.Value) \ 256
        txdata(68) = CLng(numServerPortGSM.Value) And 255

        ' Text is padded with Space to a fixed width so that every index the loop reads exists.
        ' Text longer than 30 characters gives Space a negative count, which throws
        ' ArgumentException. Each character's AscW code must be 255 or less to fit a Byte.
        str = txtPontoDeAcessoGSM.Text & Space(30 - txtPontoDeAcessoGSM.Text.Length)
        For k = 0 To 29
            txdata(69 + k) = AscW(str.Chars(k))
        Next
        ' Slot 99 sits between the 30-byte field at 69–98 and the text fields that follow.
        txdata(99) = cmbProtocoloGSM.SelectedIndex()
        ' Two 15-character fields are padded the same way: txtUsuatioGSM fills 100–114 and
        ' txtSenhaGSM fills 115–129.
        str = txtUsuatioGSM.Text & Space(15 - txtUsuatioGSM.Text.Length)
        For k = 0 To 14
            txdata(100 + k) = AscW(str.Chars(k))
        Next
        str = txtSenhaGSM.Text & Space(15 - txtSenhaGSM.Text.Length)
        For k = 0 To 14
            txdata(115 + k) = AscW(str.Chars(k))
        Next
        ' Masked text is not padded. The mask must yield at least 10 characters, or Chars(k)
        ' throws IndexOutOfRangeException, and characters past the tenth are dropped. Which
        ' characters appear depends on the mask's prompt and literal settings.
        str = mskNumerosmsGSM1.Text
        For k = 0 To 9
            txdata(130 + k) = AscW(str.Chars(k))
        Next
        str = mskNumerosmsGSM2.Text
        For k = 0 To 9
            txdata(140 + k) = AscW(str.Chars(k))
        Next
        str = mskCentromsgGSM.Text
        For k = 0 To 9
            txdata(150 + k) = AscW(str.Chars(k))
        Next
        ' Three 13-character texts start at 160, 173 and 186, each start being the previous one
        ' plus 13.
        str = txtMensagemGSM1.Text & Space(13 - txtMensagemGSM1.Text.Length)
        For k = 0 To 12
            txdata(160 + k) = AscW(str.Chars(k))
        Next
        str = txtMensagemGSM2.Text & Space(13 - txtMensagemGSM2.Text.Length)
        For k = 0 To 12
            txdata(173 + k) = AscW(str.Chars(k))
        Next
        str = txtMensagemGSM3.Text & Space(13 - txtMensagemGSM3.Text.Length)
        For k = 0 To 12
            txdata(186 + k) = AscW(str.Chars(k))
        Next
        ' Bytes 199 to 205 are raw combo indices, which leaves 206 for the closing 170.
        txdata(199) = cmbControleGSM1.SelectedIndex()
        txdata(200) = cmbControleGSM2.SelectedIndex()
        txdata(201) = cmbControleGSM3.SelectedIndex()

        txdata(202) = cmbEnviarParaGSM1.SelectedIndex()
        txdata(203) = cmbEnviarParaGSM2.SelectedIndex()
        txdata(204) = cmbEnviarParaGSM3.SelectedIndex()
        txdata(205) = cmbBandaOperacaoGSM.SelectedIndex()
        '-------------------------------------------------
        txdata(206) = 170
        ' Each SendFrame call sends one byte, placed in both one-element arrays. Progress is
        ' reported at k = 0, 15, 30 and so on up to 195. A False return reports CommError and
        ' stops the loop at once.
        For k = 0 To 206
            If k Mod 15 = 0 Then
                StatusComm1.CommSimular(k)
            End If
            digito(0) = txdata(k)
            txdatar(0) = txdata(k)
            If ProtocoloSerial1.SendFrame(digito, txdatar) = False Then
                StatusComm1.CommError()
                Exit For
            End If
        Next
        ' A For loop that runs to completion leaves k one past its upper bound, at 207, while Exit
        ' For leaves it at the failing index. The final 206 is therefore reported only after a
        ' full send.
        If k = 207 Then
            StatusComm1.CommSimular(206)
        End If
        ' Runs on both success and failure; btnEnviar_Click does not close the port after calling
        ' this method.
        ProtocoloSerial1.FecharPorta()
    End Sub

    ''' <summary>
    ''' Builds the 50-byte Innet frame (indices 0 to 49) from the Innet tab and sends it. It follows
    ''' the same pattern as SendFrameGSM: fixed offsets, 202 first and 170 last, Byte narrowing with
    ''' overflow checks, byte-by-byte sending and a port close at the end. The second byte is
    ''' &amp;HCC.
    ''' </summary>
    Sub SendFrameInnet()
        Dim k As Integer
        Dim txdata(49) As Byte
        Dim digito(0) As Byte
        Dim txdatar(0) As Byte
        ' ValorFinal 49 is the last index, which matches k in the send loop.
        StatusComm1.ValorFinal = 49

        txdata(0) = 202
        txdata(1) = &HCC
        ' Uses the same high/low split as SendFrameGSM; numFEInney6 supplies the sixth pair.
        txdata(2) = CLng(numFEInnet1.Value) \ 256
        txdata(3) = CLng(numFEInnet1.Value) And 255
        txdata(4) = CLng(numFEInnet2.Value) \ 256
        txdata(5) = CLng(numFEInnet2.Value) And 255
        txdata(6) = CLng(numFEInnet3.Value) \ 256
        txdata(7) = CLng(numFEInnet3.Value) And 255
        txdata(8) = CLng(numFEInnet4.Value) \ 256
        txdata(9) = CLng(numFEInnet4.Value) And 255
        txdata(10) = CLng(numFEInnet5.Value) \ 256
        txdata(11) = CLng(numFEInnet5.Value) And 255
        txdata(12) = CLng(numFEInney6.Value) \ 256
        txdata(13) = CLng(numFEInney6.Value) And 255
        ' Raw cmbUnidadeInnet indices, one byte each.
        txdata(14) = cmbUnidadeInnet1.SelectedIndex()
        txdata(15) = cmbUnidadeInnet2.SelectedIndex()
        txdata(16) = cmbUnidadeInnet3.SelectedIndex()
        txdata(17) = cmbUnidadeInnet4.SelectedIndex()
        txdata(18) = cmbUnidadeInnet5.SelectedIndex()
        txdata(19) = cmbUnidadeInnet6.SelectedIndex()
        ' Each value takes one byte; for INNET the type handler keeps numEnderecoUnidade at 10 or
        ' below.
        txdata(20) = numEnderecoOrigemInnet.Value
        txdata(21) = numEnderecoUnidade.Value

        ' Eight three-byte blocks start at 22 + 3 × (n − 1): the control index, numLigaInnetn and
        ' numDesligan. Block 8, for instance, fills bytes 43 to 45. An index above 4 zeroes the
        ' two numeric bytes. The handlers disable those numerics by an "ED" text prefix instead,
        ' so the two rules must agree for what the form shows to match what it sends.
        txdata(22) = cmbControleInnet1.SelectedIndex()
        If cmbControleInnet1.SelectedIndex > 4 Then
            txdata(23) = 0
            txdata(24) = 0
        Else
            txdata(23) = numLigaInnet1.Value
            txdata(24) = numDesliga1.Value
        End If
        txdata(25) = cmbControleInnet2.SelectedIndex()
        If cmbControleInnet2.SelectedIndex > 4 Then
            txdata(26) = 0
            txdata(27) = 0
        Else
            txdata(26) = numLigaInnet2.Value
            txdata(27) = numDesliga2.Value
        End If
        txdata(28) = cmbControleInnet3.SelectedIndex()
        If cmbControleInnet3.SelectedIndex > 4 Then
            txdata(29) = 0
            txdata(30) = 0
        Else
            txdata(29) = numLigaInnet3.Value
            txdata(30) = numDesliga3.Value
        End If
        txdata(31) = cmbControleInnet4.SelectedIndex()
        If cmbControleInnet4.SelectedIndex > 4 Then
            txdata(32) = 0
            txdata(33) = 0
        Else
            txdata(32) = numLigaInnet4.Value
            txdata(33) = numDesliga4.Value
        End If
        txdata(34) = cmbControleInnet5.SelectedIndex()
        If cmbControleInnet5.SelectedIndex > 4 Then
            txdata(35) = 0
            txdata(36) = 0
        Else
            txdata(35) = numLigaInnet5.Value
            txdata(36) = numDesliga5.Value
        End If
        txdata(37) = cmbControleInnet6.SelectedIndex()
        If cmbControleInnet6.SelectedIndex > 4 Then
            txdata(38) = 0
            txdata(39) = 0
        Else
            txdata(38) = numLigaInnet6.Value
            txdata(39) = numDesliga6.Value
        End If
        txdata(40) = cmbControleInnet7.SelectedIndex()
        If cmbControleInnet7.SelectedIndex > 4 Then
            txdata(41) = 0
            txdata(42) = 0
        Else
            txdata(41) = numLigaInnet7.Value
            txdata(42) = numDesliga7.Value
        End If
        txdata(43) = cmbControleInnet8.SelectedIndex()
        If cmbControleInnet8.SelectedIndex > 4 Then
            txdata(44) = 0
            txdata(45) = 0
        Else
            txdata(44) = numLigaInnet8.Value
            txdata(45) = numDesliga8.Value
        End If
        ' A single type index goes at 46. Index 0 zeroes bytes 47 and 48 instead of sending
        ' numLitrosPorPulsonInnet1 and numNumeroPulsosInnet1.
        txdata(46) = cmbTipoControleInnet1.SelectedIndex()
        If cmbTipoControleInnet1.SelectedIndex = 0 Then
            txdata(47) = 0
            txdata(48) = 0
        Else
            txdata(47) = numLitrosPorPulsonInnet1.Value
            txdata(48) = numNumeroPulsosInnet1.Value
        End If
        txdata(49) = 170
        ' Progress is reported at k = 0, 15, 30 and 45. As in SendFrameGSM, k is 50 after a full
        ' send and the failing index after Exit For.
        For k = 0 To 49
            If k Mod 15 = 0 Then
                StatusComm1.CommSimular(k)
            End If
            digito(0) = txdata(k)
            txdatar(0) = txdata(k)
            If ProtocoloSerial1.SendFrame(digito, txdatar) = False Then
                StatusComm1.CommError()
                Exit For
            End If
        Next
        If k = 50 Then
            StatusComm1.CommSimular(49)
        End If
        ' Closes the port whether or not every byte was sent.
        ProtocoloSerial1.FecharPorta()
    End Sub

#End Region

End Class
