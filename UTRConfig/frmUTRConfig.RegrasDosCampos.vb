' Keeps the enabled state of the configuration form's inputs in step with the choices made in its
' combo boxes, so only fields that apply to the current selection can be edited. Each handler
' reacts to one combo's SelectedIndexChanged and compares either its Text with a fixed label or
' its SelectedIndex with fixed positions, then sets Enabled on the controls that depend on it; no
' values are read or written. Control-type combos and variable combos form a two-level chain: the
' type combo gates the variable combo, and the variable combo gates the on and off set-point
' fields. Disabling a control does not change its value, so values typed earlier stay in place.
Partial Public Class frmUTRConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Top of the chain for GSM channel 8: only the exact text "ON-OFF" makes the variable combo
    ''' usable, and any other text, including an empty one, disables the variable combo and both
    ''' set-point fields together.
    ''' </summary>
    Private Sub cmbTipoControleGSM8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoControleGSM8.SelectedIndexChanged
        If cmbTipoControleGSM8.Text = "ON-OFF" Then
            ' Only the combo is re-enabled here; numLigaGSM8 and numDesligaGMS8 keep their current
            ' state, which after the Else branch means disabled, until cmbVarControleGSM8 raises
            ' its own SelectedIndexChanged, because changing Enabled does not raise that event.
            cmbVarControleGSM8.Enabled = True
        Else
            cmbVarControleGSM8.Enabled = False
            ' The set-point fields are switched off here directly rather than through
            ' cmbVarControleGSM8's handler, since that handler runs only when the variable combo's
            ' selection changes.
            numLigaGSM8.Enabled = False
            numDesligaGMS8.Enabled = False
        End If
    End Sub

#Region "Cosméticos da tela"
    ''' <summary>
    ''' Switches the form between two hardware layouts by exact comparison with "H1", so any other
    ''' entry, including an empty text before a selection, takes the Else branch. Example: choosing
    ''' "H1" enables the scale and engineering-unit inputs of channels 3 to 6 and disables the
    ''' analog-output group, and choosing anything else does the opposite.
    ''' </summary>
    Private Sub cmbVersaoHardwareConnFlex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVersaoHardwareConnFlex.SelectedIndexChanged
        If cmbVersaoHardwareConnFlex.Text = "H1" Then
            numFEConnFlex3.Enabled = True
            numFEConnFlex4.Enabled = True
            numFEConnFlex5.Enabled = True
            numFEConnFlex6.Enabled = True
            cmbUnidadeEngConnFlex3.Enabled = True
            cmbUnidadeEngConnFlex4.Enabled = True
            cmbUnidadeEngConnFlex5.Enabled = True
            cmbUnidadeEngConnFlex6.Enabled = True
            ' Analog outputs and the extra channels 3 to 6 are exclusive in both branches:
            ' whenever one set is enabled the other is disabled.
            grpSaidasAnalogicas.Enabled = False
        Else
            numFEConnFlex3.Enabled = False
            numFEConnFlex4.Enabled = False
            numFEConnFlex5.Enabled = False
            numFEConnFlex6.Enabled = False
            cmbUnidadeEngConnFlex3.Enabled = False
            cmbUnidadeEngConnFlex4.Enabled = False
            cmbUnidadeEngConnFlex5.Enabled = False
            cmbUnidadeEngConnFlex6.Enabled = False
            grpSaidasAnalogicas.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Pulse-based flow calculation needs both litres per pulse and pulse count, so the two fields
    ''' are enabled together only when the first digital input shows "Cálculo de vazão" and disabled
    ''' for every other choice.
    ''' </summary>
    Private Sub cmbEntradaDigitalConnflex1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEntradaDigitalConnflex1.SelectedIndexChanged
        If cmbEntradaDigitalConnflex1.Text = "Cálculo de vazão" Then
            numLitrosPorPulsonConnFlex.Enabled = True
            numNumeroDePulsosConnFlex.Enabled = True
        Else
            numLitrosPorPulsonConnFlex.Enabled = False
            numNumeroDePulsosConnFlex.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same two-level rule as the GSM handler above, applied to ConnFlex channel 1: "ON-OFF"
    ''' enables the variable combo only, while any other type disables the combo and both set-point
    ''' fields at once.
    ''' </summary>
    Private Sub cmbTipoDeControleConnFlex1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDeControleConnFlex1.SelectedIndexChanged
        If cmbTipoDeControleConnFlex1.Text = "ON-OFF" Then
            ' Whether the set-point fields apply is left to
            ' cmbVariavelControleConnFlex1_SelectedIndexChanged, which decides from the selected
            ' variable.
            cmbVariavelControleConnFlex1.Enabled = True
        Else
            cmbVariavelControleConnFlex1.Enabled = False
            numLigaConnFlex1.Enabled = False
            numDesligaConnFlex1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Channels 2 to 8 repeat the channel 1 rule, and each handler touches only the controls
    ''' carrying its own channel number, so changing one channel's type never alters another
    ''' channel.
    ''' </summary>
    Private Sub cmbTipoDeControleConnFlex2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDeControleConnFlex2.SelectedIndexChanged
        If cmbTipoDeControleConnFlex2.Text = "ON-OFF" Then
            cmbVariavelControleConnFlex2.Enabled = True
        Else
            cmbVariavelControleConnFlex2.Enabled = False
            numLigaConnFlex2.Enabled = False
            numDesligaConnFlex2.Enabled = False
        End If

    End Sub

    Private Sub cmbTipoDeControleConnFlex3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDeControleConnFlex3.SelectedIndexChanged
        If cmbTipoDeControleConnFlex3.Text = "ON-OFF" Then
            cmbVariavelControleConnFlex3.Enabled = True
        Else
            cmbVariavelControleConnFlex3.Enabled = False
            numLigaConnFlex3.Enabled = False
            numDesligaConnFlex3.Enabled = False
        End If

    End Sub

    Private Sub cmbTipoDeControleConnFlex4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDeControleConnFlex4.SelectedIndexChanged
        If cmbTipoDeControleConnFlex4.Text = "ON-OFF" Then
            cmbVariavelControleConnFlex4.Enabled = True
        Else
            cmbVariavelControleConnFlex4.Enabled = False
            numLigaConnFlex4.Enabled = False
            numDesligaConnFlex4.Enabled = False
        End If

    End Sub

    Private Sub cmbTipoDeControleConnFlex5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDeControleConnFlex5.SelectedIndexChanged
        If cmbTipoDeControleConnFlex5.Text = "ON-OFF" Then
            cmbVariavelControleConnFlex5.Enabled = True
        Else
            cmbVariavelControleConnFlex5.Enabled = False
            numLigaConnFlex5.Enabled = False
            numDesligaConnFlex5.Enabled = False
        End If

    End Sub

    Private Sub cmbTipoDeControleConnFlex6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDeControleConnFlex6.SelectedIndexChanged
        If cmbTipoDeControleConnFlex6.Text = "ON-OFF" Then
            cmbVariavelControleConnFlex6.Enabled = True
        Else
            cmbVariavelControleConnFlex6.Enabled = False
            numLigaConnFlex6.Enabled = False
            numDesligaConnFlex6.Enabled = False
        End If

    End Sub

    Private Sub cmbTipoDeControleConnFlex7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDeControleConnFlex7.SelectedIndexChanged
        If cmbTipoDeControleConnFlex7.Text = "ON-OFF" Then
            cmbVariavelControleConnFlex7.Enabled = True
        Else
            cmbVariavelControleConnFlex7.Enabled = False
            numLigaConnFlex7.Enabled = False
            numDesligaConnFlex7.Enabled = False
        End If

    End Sub

    Private Sub cmbTipoDeControleConnFlex8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDeControleConnFlex8.SelectedIndexChanged
        If cmbTipoDeControleConnFlex8.Text = "ON-OFF" Then
            cmbVariavelControleConnFlex8.Enabled = True
        Else
            cmbVariavelControleConnFlex8.Enabled = False
            numLigaConnFlex8.Enabled = False
            numDesligaConnFlex8.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' For analog control of ConnFlex channel 1, "Via rede" disables the proportional, integral and
    ''' derivative gain fields, and every other choice, including an empty text, enables all three.
    ''' This is the inverse of the ON-OFF handlers: here the matched label disables instead of
    ''' enabling.
    ''' </summary>
    Private Sub cmbTipoControleAnConnFlex1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoControleAnConnFlex1.SelectedIndexChanged
        If cmbTipoControleAnConnFlex1.Text = "Via rede" Then
            numGanhoProporcionalConnFlex1.Enabled = False
            numGanhoIntegralConnFlex1.Enabled = False
            numGanhoDerivativo1.Enabled = False
        Else
            numGanhoProporcionalConnFlex1.Enabled = True
            numGanhoIntegralConnFlex1.Enabled = True
            numGanhoDerivativo1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Channel 2 follows the same rule with its own three gain fields, including
    ''' numGanhoDerivativo2.
    ''' </summary>
    Private Sub cmbTipoControleAnConnFlex2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoControleAnConnFlex2.SelectedIndexChanged
        If cmbTipoControleAnConnFlex2.Text = "Via rede" Then
            numGanhoProporcionalConnFlex2.Enabled = False
            numGanhoIntegralConnFlex2.Enabled = False
            numGanhoDerivativo2.Enabled = False
        Else
            numGanhoProporcionalConnFlex2.Enabled = True
            numGanhoIntegralConnFlex2.Enabled = True
            numGanhoDerivativo2.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Second level of the ConnFlex chain: index 0 disables both set-point fields and every other
    ''' index enables them. A SelectedIndex of -1, which a ComboBox reports when nothing is
    ''' selected, is not 0 and therefore enables the fields.
    ''' </summary>
    Private Sub cmbVariavelControleConnFlex1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVariavelControleConnFlex1.SelectedIndexChanged
        ' The test is on position, not text, so reordering or inserting items in
        ' cmbVariavelControleConnFlex1 changes which variable turns the set points off.
        If cmbVariavelControleConnFlex1.SelectedIndex = 0 Then
            numLigaConnFlex1.Enabled = False
            numDesligaConnFlex1.Enabled = False
        Else
            numLigaConnFlex1.Enabled = True
            numDesligaConnFlex1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Channels 2 to 8 use the same index-0 rule, each on its own Liga and Desliga fields.
    ''' </summary>
    Private Sub cmbVariavelControleConnFlex2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVariavelControleConnFlex2.SelectedIndexChanged
        If cmbVariavelControleConnFlex2.SelectedIndex = 0 Then
            numLigaConnFlex2.Enabled = False
            numDesligaConnFlex2.Enabled = False
        Else
            numLigaConnFlex2.Enabled = True
            numDesligaConnFlex2.Enabled = True
        End If
    End Sub

    Private Sub cmbVariavelControleConnFlex3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVariavelControleConnFlex3.SelectedIndexChanged
        If cmbVariavelControleConnFlex3.SelectedIndex = 0 Then
            numLigaConnFlex3.Enabled = False
            numDesligaConnFlex3.Enabled = False
        Else
            numLigaConnFlex3.Enabled = True
            numDesligaConnFlex3.Enabled = True
        End If
    End Sub

    Private Sub cmbVariavelControleConnFlex4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVariavelControleConnFlex4.SelectedIndexChanged
        If cmbVariavelControleConnFlex4.SelectedIndex = 0 Then
            numLigaConnFlex4.Enabled = False
            numDesligaConnFlex4.Enabled = False
        Else
            numLigaConnFlex4.Enabled = True
            numDesligaConnFlex4.Enabled = True
        End If
    End Sub


    Private Sub cmbVariavelControleConnFlex5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVariavelControleConnFlex5.SelectedIndexChanged
        If cmbVariavelControleConnFlex5.SelectedIndex = 0 Then
            numLigaConnFlex5.Enabled = False
            numDesligaConnFlex5.Enabled = False
        Else
            numLigaConnFlex5.Enabled = True
            numDesligaConnFlex5.Enabled = True
        End If
    End Sub

    Private Sub cmbVariavelControleConnFlex6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVariavelControleConnFlex6.SelectedIndexChanged
        If cmbVariavelControleConnFlex6.SelectedIndex = 0 Then
            numLigaConnFlex6.Enabled = False
            numDesligaConnFlex6.Enabled = False
        Else
            numLigaConnFlex6.Enabled = True
            numDesligaConnFlex6.Enabled = True
        End If
    End Sub

    Private Sub cmbVariavelControleConnFlex7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVariavelControleConnFlex7.SelectedIndexChanged
        If cmbVariavelControleConnFlex7.SelectedIndex = 0 Then
            numLigaConnFlex7.Enabled = False
            numDesligaConnFlex7.Enabled = False
        Else
            numLigaConnFlex7.Enabled = True
            numDesligaConnFlex7.Enabled = True
        End If
    End Sub


    Private Sub cmbVariavelControleConnFlex8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVariavelControleConnFlex8.SelectedIndexChanged
        If cmbVariavelControleConnFlex8.SelectedIndex = 0 Then
            numLigaConnFlex8.Enabled = False
            numDesligaConnFlex8.Enabled = False
        Else
            numLigaConnFlex8.Enabled = True
            numDesligaConnFlex8.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' GSM variable combos disable the set points at two positions instead of one. Example:
    ''' SelectedIndex 0 or 7 disables numLigaGSM1 and numDesligaGMS1, while index 3 or -1 enables
    ''' them.
    ''' </summary>
    Private Sub cmbVarControleGSM1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVarControleGSM1.SelectedIndexChanged
        ' Or evaluates both comparisons, which has no side effect here because each only reads
        ' SelectedIndex. Positions 0 and 7 are bound to the combo's item order, so those two
        ' entries must keep their places in the list.
        If cmbVarControleGSM1.SelectedIndex = 0 Or cmbVarControleGSM1.SelectedIndex = 7 Then
            numLigaGSM1.Enabled = False
            numDesligaGMS1.Enabled = False
        Else
            numLigaGSM1.Enabled = True
            numDesligaGMS1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Channels 2 to 8 repeat the 0-or-7 rule, each on its own pair of set-point fields.
    ''' </summary>
    Private Sub cmbVarControleGSM2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVarControleGSM2.SelectedIndexChanged
        If cmbVarControleGSM2.SelectedIndex = 0 Or cmbVarControleGSM2.SelectedIndex = 7 Then
            numLigaGSM2.Enabled = False
            numDesligaGMS2.Enabled = False
        Else
            numLigaGSM2.Enabled = True
            numDesligaGMS2.Enabled = True
        End If
    End Sub
    Private Sub cmbVarControleGSM3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVarControleGSM3.SelectedIndexChanged
        If cmbVarControleGSM3.SelectedIndex = 0 Or cmbVarControleGSM3.SelectedIndex = 7 Then
            numLigaGSM3.Enabled = False
            numDesligaGMS3.Enabled = False
        Else
            numLigaGSM3.Enabled = True
            numDesligaGMS3.Enabled = True
        End If
    End Sub

    Private Sub cmbVarControleGSM4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVarControleGSM4.SelectedIndexChanged
        If cmbVarControleGSM4.SelectedIndex = 0 Or cmbVarControleGSM4.SelectedIndex = 7 Then
            numLigaGSM4.Enabled = False
            numDesligaGMS4.Enabled = False
        Else
            numLigaGSM4.Enabled = True
            numDesligaGMS4.Enabled = True
        End If
    End Sub

    Private Sub cmbVarControleGSM5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVarControleGSM5.SelectedIndexChanged
        If cmbVarControleGSM5.SelectedIndex = 0 Or cmbVarControleGSM5.SelectedIndex = 7 Then
            numLigaGSM5.Enabled = False
            numDesligaGMS5.Enabled = False
        Else
            numLigaGSM5.Enabled = True
            numDesligaGMS5.Enabled = True
        End If
    End Sub

    Private Sub cmbVarControleGSM6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVarControleGSM6.SelectedIndexChanged
        If cmbVarControleGSM6.SelectedIndex = 0 Or cmbVarControleGSM6.SelectedIndex = 7 Then
            numLigaGSM6.Enabled = False
            numDesligaGMS6.Enabled = False
        Else
            numLigaGSM6.Enabled = True
            numDesligaGMS6.Enabled = True
        End If
    End Sub

    Private Sub cmbVarControleGSM7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVarControleGSM7.SelectedIndexChanged
        If cmbVarControleGSM7.SelectedIndex = 0 Or cmbVarControleGSM7.SelectedIndex = 7 Then
            numLigaGSM7.Enabled = False
            numDesligaGMS7.Enabled = False
        Else
            numLigaGSM7.Enabled = True
            numDesligaGMS7.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This is the variable combo that cmbTipoControleGSM8 enables and disables at the top, and
    ''' this handler is the only code shown that turns numLigaGSM8 and numDesligaGMS8 back on.
    ''' </summary>
    Private Sub cmbVarControleGSM8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cmbVarControleGSM8.SelectedIndexChanged
        If cmbVarControleGSM8.SelectedIndex = 0 Or cmbVarControleGSM8.SelectedIndex = 7 Then
            numLigaGSM8.Enabled = False
            numDesligaGMS8.Enabled = False
        Else
            numLigaGSM8.Enabled = True
            numDesligaGMS8.Enabled = True
        End If
    End Sub

    ' Sobre o Form
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Close raises FormClosing, where the close can still be cancelled, and then FormClosed;
        ' nothing in this handler stores the current field values before closing.
        Me.Close()
    End Sub
#End Region


End Class
