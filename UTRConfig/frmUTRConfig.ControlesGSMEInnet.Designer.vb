Partial Class frmUTRConfig
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbEnviarParaGSM1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtMensagemGSM1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbProtocoloGSM As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents cmbControleGSM1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents cmbControleGSM3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEnviarParaGSM3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtMensagemGSM3 As System.Windows.Forms.TextBox
    Friend WithEvents cmbControleGSM2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEnviarParaGSM2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtMensagemGSM2 As System.Windows.Forms.TextBox
    Friend WithEvents cmbTipoDeControleEntradaGSM2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents cmbTipoControleGSM8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTipoControleGSM7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTipoControleGSM6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTipoControleGSM5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents cmbTipoControleGSM4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTipoControleGSM3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTipoControleGSM2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTipoControleGSM1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents numNumeroPulsosInnet1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents cmbTipoControleInnet1 As System.Windows.Forms.ComboBox
    Friend WithEvents numLitrosPorPulsonInnet1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbUnidadeInnet6 As System.Windows.Forms.ComboBox
    Friend WithEvents numFEInney6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbUnidadeInnet5 As System.Windows.Forms.ComboBox
    Friend WithEvents numFEInnet5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbUnidadeInnet4 As System.Windows.Forms.ComboBox
    Friend WithEvents numFEInnet4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbUnidadeInnet3 As System.Windows.Forms.ComboBox
    Friend WithEvents numFEInnet3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbUnidadeInnet2 As System.Windows.Forms.ComboBox
    Friend WithEvents numFEInnet2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbUnidadeInnet1 As System.Windows.Forms.ComboBox
    Friend WithEvents numFEInnet1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' This group is switched as a whole by the hardware version handler and is never toggled per
    ''' control.
    ''' </summary>
    Friend WithEvents grpSaidasAnalogicas As System.Windows.Forms.GroupBox
    Friend WithEvents mskIP As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
