Imports ControleSerial
Partial Public Class frmUTRConfig
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUTRConfig))
        Me.StatusComm1 = New StatusComm.StatusComm
        Me.numDesliga8 = New System.Windows.Forms.NumericUpDown
        Me.numDesliga7 = New System.Windows.Forms.NumericUpDown
        Me.cmbControleInnet8 = New System.Windows.Forms.ComboBox
        Me.numLigaInnet8 = New System.Windows.Forms.NumericUpDown
        Me.cmbControleInnet7 = New System.Windows.Forms.ComboBox
        Me.lbls8 = New System.Windows.Forms.Label
        Me.numLigaInnet7 = New System.Windows.Forms.NumericUpDown
        Me.lbls7 = New System.Windows.Forms.Label
        Me.numDesliga6 = New System.Windows.Forms.NumericUpDown
        Me.cmbControleInnet6 = New System.Windows.Forms.ComboBox
        Me.numLigaInnet6 = New System.Windows.Forms.NumericUpDown
        Me.lbls6 = New System.Windows.Forms.Label
        Me.numDesliga5 = New System.Windows.Forms.NumericUpDown
        Me.cmbControleInnet5 = New System.Windows.Forms.ComboBox
        Me.numLigaInnet5 = New System.Windows.Forms.NumericUpDown
        Me.lbls5 = New System.Windows.Forms.Label
        Me.numDesliga4 = New System.Windows.Forms.NumericUpDown
        Me.cmbControleInnet4 = New System.Windows.Forms.ComboBox
        Me.numLigaInnet4 = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.numDesliga3 = New System.Windows.Forms.NumericUpDown
        Me.cmbControleInnet3 = New System.Windows.Forms.ComboBox
        Me.numLigaInnet3 = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.numDesliga2 = New System.Windows.Forms.NumericUpDown
        Me.cmbControleInnet2 = New System.Windows.Forms.ComboBox
        Me.numLigaInnet2 = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.numDesliga1 = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbControleInnet1 = New System.Windows.Forms.ComboBox
        Me.numLigaInnet1 = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.numEnderecoOrigemInnet = New System.Windows.Forms.NumericUpDown
        Me.lblOrigem = New System.Windows.Forms.Label
        Me.tabInnet = New System.Windows.Forms.TabControl
        Me.tabEntradasInnet = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.numNumeroPulsosInnet1 = New System.Windows.Forms.NumericUpDown
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.cmbTipoControleInnet1 = New System.Windows.Forms.ComboBox
        Me.numLitrosPorPulsonInnet1 = New System.Windows.Forms.NumericUpDown
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbUnidadeInnet6 = New System.Windows.Forms.ComboBox
        Me.numFEInney6 = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbUnidadeInnet5 = New System.Windows.Forms.ComboBox
        Me.numFEInnet5 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbUnidadeInnet4 = New System.Windows.Forms.ComboBox
        Me.numFEInnet4 = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbUnidadeInnet3 = New System.Windows.Forms.ComboBox
        Me.numFEInnet3 = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbUnidadeInnet2 = New System.Windows.Forms.ComboBox
        Me.numFEInnet2 = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbUnidadeInnet1 = New System.Windows.Forms.ComboBox
        Me.numFEInnet1 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tabSaidasInnet = New System.Windows.Forms.TabPage
        Me.grpConfiguracoesPC = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmbBaudRate = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmbPortas = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.numEnderecoUnidade = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbTipoDeUTR = New System.Windows.Forms.ComboBox
        Me.grpConfigUTR = New System.Windows.Forms.GroupBox
        Me.ProtocoloSerial1 = New ControleSerial.ProtocoloSerial
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btnSalvar = New System.Windows.Forms.Button
        Me.btnAbrir = New System.Windows.Forms.Button
        Me.btnEnviar = New System.Windows.Forms.Button
        Me.tabConnflex = New System.Windows.Forms.TabControl
        Me.tabGeralConnflex = New System.Windows.Forms.TabPage
        Me.cmbProtocoloConnFlex = New System.Windows.Forms.ComboBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.cmbVersaoHardwareConnFlex = New System.Windows.Forms.ComboBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.tabEntradaDigitaisConnflex = New System.Windows.Forms.TabPage
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.cmbEntradaDigitalConnflex8 = New System.Windows.Forms.ComboBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.cmbEntradaDigitalConnflex7 = New System.Windows.Forms.ComboBox
        Me.numLitrosPorPulsonConnFlex = New System.Windows.Forms.NumericUpDown
        Me.Label110 = New System.Windows.Forms.Label
        Me.cmbEntradaDigitalConnflex1 = New System.Windows.Forms.ComboBox
        Me.cmbEntradaDigitalConnflex6 = New System.Windows.Forms.ComboBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.cmbEntradaDigitalConnflex5 = New System.Windows.Forms.ComboBox
        Me.numNumeroDePulsosConnFlex = New System.Windows.Forms.NumericUpDown
        Me.Label112 = New System.Windows.Forms.Label
        Me.cmbEntradaDigitalConnflex4 = New System.Windows.Forms.ComboBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.cmbEntradaDigitalConnflex2 = New System.Windows.Forms.ComboBox
        Me.cmbEntradaDigitalConnflex3 = New System.Windows.Forms.ComboBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.tabSaidasDigitaisConnflex = New System.Windows.Forms.TabPage
        Me.numDesligaConnFlex8 = New System.Windows.Forms.NumericUpDown
        Me.cmbTipoDeControleConnFlex1 = New System.Windows.Forms.ComboBox
        Me.numLigaConnFlex8 = New System.Windows.Forms.NumericUpDown
        Me.cmbVariavelControleConnFlex3 = New System.Windows.Forms.ComboBox
        Me.cmbTipoDeControleConnFlex8 = New System.Windows.Forms.ComboBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.cmbVariavelControleConnFlex8 = New System.Windows.Forms.ComboBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.cmbVariavelControleConnFlex2 = New System.Windows.Forms.ComboBox
        Me.numDesligaConnFlex7 = New System.Windows.Forms.NumericUpDown
        Me.cmbVariavelControleConnFlex4 = New System.Windows.Forms.ComboBox
        Me.numLigaConnFlex7 = New System.Windows.Forms.NumericUpDown
        Me.Label140 = New System.Windows.Forms.Label
        Me.cmbTipoDeControleConnFlex7 = New System.Windows.Forms.ComboBox
        Me.cmbVariavelControleConnFlex1 = New System.Windows.Forms.ComboBox
        Me.cmbVariavelControleConnFlex7 = New System.Windows.Forms.ComboBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.cmbTipoDeControleConnFlex2 = New System.Windows.Forms.ComboBox
        Me.numDesligaConnFlex6 = New System.Windows.Forms.NumericUpDown
        Me.Label138 = New System.Windows.Forms.Label
        Me.numLigaConnFlex6 = New System.Windows.Forms.NumericUpDown
        Me.cmbTipoDeControleConnFlex3 = New System.Windows.Forms.ComboBox
        Me.cmbTipoDeControleConnFlex6 = New System.Windows.Forms.ComboBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.cmbVariavelControleConnFlex6 = New System.Windows.Forms.ComboBox
        Me.cmbTipoDeControleConnFlex4 = New System.Windows.Forms.ComboBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.numDesligaConnFlex5 = New System.Windows.Forms.NumericUpDown
        Me.numLigaConnFlex1 = New System.Windows.Forms.NumericUpDown
        Me.numLigaConnFlex5 = New System.Windows.Forms.NumericUpDown
        Me.Label135 = New System.Windows.Forms.Label
        Me.cmbTipoDeControleConnFlex5 = New System.Windows.Forms.ComboBox
        Me.numDesligaConnFlex1 = New System.Windows.Forms.NumericUpDown
        Me.cmbVariavelControleConnFlex5 = New System.Windows.Forms.ComboBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.numLigaConnFlex2 = New System.Windows.Forms.NumericUpDown
        Me.numDesligaConnFlex4 = New System.Windows.Forms.NumericUpDown
        Me.numDesligaConnFlex2 = New System.Windows.Forms.NumericUpDown
        Me.numLigaConnFlex4 = New System.Windows.Forms.NumericUpDown
        Me.numLigaConnFlex3 = New System.Windows.Forms.NumericUpDown
        Me.numDesligaConnFlex3 = New System.Windows.Forms.NumericUpDown
        Me.tabEntradasAnalogicasConnflex = New System.Windows.Forms.TabPage
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.cmbUnidadeEngConnFlex6 = New System.Windows.Forms.ComboBox
        Me.numFEConnFlex1 = New System.Windows.Forms.NumericUpDown
        Me.numFEConnFlex6 = New System.Windows.Forms.NumericUpDown
        Me.cmbUnidadeEngConnFlex1 = New System.Windows.Forms.ComboBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.cmbUnidadeEngConnFlex5 = New System.Windows.Forms.ComboBox
        Me.numFEConnFlex2 = New System.Windows.Forms.NumericUpDown
        Me.numFEConnFlex5 = New System.Windows.Forms.NumericUpDown
        Me.cmbUnidadeEngConnFlex2 = New System.Windows.Forms.ComboBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.cmbUnidadeEngConnFlex4 = New System.Windows.Forms.ComboBox
        Me.numFEConnFlex3 = New System.Windows.Forms.NumericUpDown
        Me.numFEConnFlex4 = New System.Windows.Forms.NumericUpDown
        Me.cmbUnidadeEngConnFlex3 = New System.Windows.Forms.ComboBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.tabSaidasAnalogicasConnflex = New System.Windows.Forms.TabPage
        Me.grpSaidasAnalogicas = New System.Windows.Forms.GroupBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.numGanhoProporcionalConnFlex2 = New System.Windows.Forms.NumericUpDown
        Me.cmbTipoControleAnConnFlex1 = New System.Windows.Forms.ComboBox
        Me.numGanhoDerivativo2 = New System.Windows.Forms.NumericUpDown
        Me.Label59 = New System.Windows.Forms.Label
        Me.numGanhoIntegralConnFlex2 = New System.Windows.Forms.NumericUpDown
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.numGanhoIntegralConnFlex1 = New System.Windows.Forms.NumericUpDown
        Me.cmbTipoControleAnConnFlex2 = New System.Windows.Forms.ComboBox
        Me.numGanhoDerivativo1 = New System.Windows.Forms.NumericUpDown
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.numGanhoProporcionalConnFlex1 = New System.Windows.Forms.NumericUpDown
        Me.tabGSM = New System.Windows.Forms.TabControl
        Me.tabRedeGSM = New System.Windows.Forms.TabPage
        Me.mskIP = New System.Windows.Forms.MaskedTextBox
        Me.cmbProtocoloGSM = New System.Windows.Forms.ComboBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.numServerPortGSM = New System.Windows.Forms.NumericUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtSenhaGSM = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.cmbBandaOperacaoGSM = New System.Windows.Forms.ComboBox
        Me.txtUsuatioGSM = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.txtPontoDeAcessoGSM = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.tabGSMGPRS = New System.Windows.Forms.TabPage
        Me.cmbControleGSM3 = New System.Windows.Forms.ComboBox
        Me.cmbEnviarParaGSM3 = New System.Windows.Forms.ComboBox
        Me.txtMensagemGSM3 = New System.Windows.Forms.TextBox
        Me.cmbControleGSM2 = New System.Windows.Forms.ComboBox
        Me.cmbEnviarParaGSM2 = New System.Windows.Forms.ComboBox
        Me.txtMensagemGSM2 = New System.Windows.Forms.TextBox
        Me.cmbControleGSM1 = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.cmbEnviarParaGSM1 = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.txtMensagemGSM1 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.mskNumerosmsGSM2 = New System.Windows.Forms.MaskedTextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.mskCentromsgGSM = New System.Windows.Forms.MaskedTextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.mskNumerosmsGSM1 = New System.Windows.Forms.MaskedTextBox
        Me.tabEntradasGSM = New System.Windows.Forms.TabPage
        Me.cmbTipoDeControleEntradaGSM2 = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.numFEGSM1 = New System.Windows.Forms.NumericUpDown
        Me.numSetPointGSM6 = New System.Windows.Forms.NumericUpDown
        Me.cmboOpcaoEnvioGSM1 = New System.Windows.Forms.ComboBox
        Me.numSetPointGSM5 = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.numSetPointGSM4 = New System.Windows.Forms.NumericUpDown
        Me.numFEGSM2 = New System.Windows.Forms.NumericUpDown
        Me.numSetPointGSM3 = New System.Windows.Forms.NumericUpDown
        Me.cmboOpcaoEnvioGSM2 = New System.Windows.Forms.ComboBox
        Me.numSetPointGSM2 = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.numSetPointGSM1 = New System.Windows.Forms.NumericUpDown
        Me.numFEGSM3 = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmboOpcaoEnvioGSM3 = New System.Windows.Forms.ComboBox
        Me.numNumeroDePulsosGSM1 = New System.Windows.Forms.NumericUpDown
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.numFEGSM4 = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmboOpcaoEnvioGSM4 = New System.Windows.Forms.ComboBox
        Me.cmbTipoDeControleEntradaGSM1 = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.numLitrosPorPulsoGSM1 = New System.Windows.Forms.NumericUpDown
        Me.numFEGSM5 = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.cmboOpcaoEnvioGSM5 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.numFEGSM6 = New System.Windows.Forms.NumericUpDown
        Me.Label28 = New System.Windows.Forms.Label
        Me.cmboOpcaoEnvioGSM6 = New System.Windows.Forms.ComboBox
        Me.tabSaidasGSM = New System.Windows.Forms.TabPage
        Me.Label73 = New System.Windows.Forms.Label
        Me.cmbTipoControleGSM8 = New System.Windows.Forms.ComboBox
        Me.cmbTipoControleGSM4 = New System.Windows.Forms.ComboBox
        Me.cmbTipoControleGSM7 = New System.Windows.Forms.ComboBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.cmbTipoControleGSM6 = New System.Windows.Forms.ComboBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.cmbTipoControleGSM5 = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.numLigaGSM1 = New System.Windows.Forms.NumericUpDown
        Me.cmbTipoControleGSM3 = New System.Windows.Forms.ComboBox
        Me.cmbVarControleGSM1 = New System.Windows.Forms.ComboBox
        Me.cmbTipoControleGSM2 = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.cmbTipoControleGSM1 = New System.Windows.Forms.ComboBox
        Me.numDesligaGMS1 = New System.Windows.Forms.NumericUpDown
        Me.numDesligaGMS8 = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.numDesligaGMS7 = New System.Windows.Forms.NumericUpDown
        Me.numLigaGSM2 = New System.Windows.Forms.NumericUpDown
        Me.cmbVarControleGSM8 = New System.Windows.Forms.ComboBox
        Me.cmbVarControleGSM2 = New System.Windows.Forms.ComboBox
        Me.numLigaGSM8 = New System.Windows.Forms.NumericUpDown
        Me.numDesligaGMS2 = New System.Windows.Forms.NumericUpDown
        Me.cmbVarControleGSM7 = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.numLigaGSM3 = New System.Windows.Forms.NumericUpDown
        Me.numLigaGSM7 = New System.Windows.Forms.NumericUpDown
        Me.cmbVarControleGSM3 = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.numDesligaGMS3 = New System.Windows.Forms.NumericUpDown
        Me.numDesligaGMS6 = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.cmbVarControleGSM6 = New System.Windows.Forms.ComboBox
        Me.numLigaGSM4 = New System.Windows.Forms.NumericUpDown
        Me.numLigaGSM6 = New System.Windows.Forms.NumericUpDown
        Me.cmbVarControleGSM4 = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.numDesligaGMS4 = New System.Windows.Forms.NumericUpDown
        Me.numDesligaGMS5 = New System.Windows.Forms.NumericUpDown
        Me.Label39 = New System.Windows.Forms.Label
        Me.cmbVarControleGSM5 = New System.Windows.Forms.ComboBox
        Me.numLigaGSM5 = New System.Windows.Forms.NumericUpDown
        Me.btnExit = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.numDesliga8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesliga7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaInnet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaInnet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesliga6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaInnet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesliga5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaInnet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesliga4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaInnet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesliga3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaInnet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesliga2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaInnet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesliga1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaInnet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEnderecoOrigemInnet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInnet.SuspendLayout()
        Me.tabEntradasInnet.SuspendLayout()
        CType(Me.numNumeroPulsosInnet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLitrosPorPulsonInnet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEInney6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEInnet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEInnet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEInnet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEInnet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEInnet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSaidasInnet.SuspendLayout()
        Me.grpConfiguracoesPC.SuspendLayout()
        CType(Me.numEnderecoUnidade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpConfigUTR.SuspendLayout()
        Me.tabConnflex.SuspendLayout()
        Me.tabGeralConnflex.SuspendLayout()
        Me.tabEntradaDigitaisConnflex.SuspendLayout()
        CType(Me.numLitrosPorPulsonConnFlex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNumeroDePulsosConnFlex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSaidasDigitaisConnflex.SuspendLayout()
        CType(Me.numDesligaConnFlex8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaConnFlex8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaConnFlex7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaConnFlex7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaConnFlex6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaConnFlex6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaConnFlex5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaConnFlex1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaConnFlex5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaConnFlex1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaConnFlex2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaConnFlex4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaConnFlex2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaConnFlex4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaConnFlex3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaConnFlex3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEntradasAnalogicasConnflex.SuspendLayout()
        CType(Me.numFEConnFlex1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEConnFlex6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEConnFlex2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEConnFlex5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEConnFlex3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEConnFlex4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSaidasAnalogicasConnflex.SuspendLayout()
        Me.grpSaidasAnalogicas.SuspendLayout()
        CType(Me.numGanhoProporcionalConnFlex2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGanhoDerivativo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGanhoIntegralConnFlex2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGanhoIntegralConnFlex1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGanhoDerivativo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGanhoProporcionalConnFlex1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGSM.SuspendLayout()
        Me.tabRedeGSM.SuspendLayout()
        CType(Me.numServerPortGSM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGSMGPRS.SuspendLayout()
        Me.tabEntradasGSM.SuspendLayout()
        CType(Me.numFEGSM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetPointGSM6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetPointGSM5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetPointGSM4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEGSM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetPointGSM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetPointGSM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetPointGSM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEGSM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNumeroDePulsosGSM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEGSM4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLitrosPorPulsoGSM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEGSM5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFEGSM6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSaidasGSM.SuspendLayout()
        CType(Me.numLigaGSM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaGMS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaGMS8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaGMS7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaGSM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaGSM8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaGMS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaGSM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaGSM7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaGMS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaGMS6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaGSM4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaGSM6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaGMS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesligaGMS5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLigaGSM5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusComm1
        '
        Me.StatusComm1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusComm1.BackgroundImage = CType(resources.GetObject("StatusComm1.BackgroundImage"), System.Drawing.Image)
        Me.StatusComm1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusComm1.BaudRate = "9600"
        Me.StatusComm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusComm1.CommPort = "COM1"
        Me.StatusComm1.Location = New System.Drawing.Point(65, 157)
        Me.StatusComm1.Name = "StatusComm1"
        Me.StatusComm1.Size = New System.Drawing.Size(275, 272)
        Me.StatusComm1.TabIndex = 28
        Me.StatusComm1.ValorFinal = 100
        Me.StatusComm1.ValorInicial = 0
        Me.StatusComm1.Visible = False
        '
        'numDesliga8
        '
        Me.numDesliga8.Location = New System.Drawing.Point(260, 267)
        Me.numDesliga8.Name = "numDesliga8"
        Me.numDesliga8.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga8.TabIndex = 37
        Me.numDesliga8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'numDesliga7
        '
        Me.numDesliga7.Location = New System.Drawing.Point(260, 243)
        Me.numDesliga7.Name = "numDesliga7"
        Me.numDesliga7.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga7.TabIndex = 33
        Me.numDesliga7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmbControleInnet8
        '
        Me.cmbControleInnet8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControleInnet8.FormattingEnabled = True
        Me.cmbControleInnet8.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControleInnet8.Location = New System.Drawing.Point(115, 267)
        Me.cmbControleInnet8.Name = "cmbControleInnet8"
        Me.cmbControleInnet8.Size = New System.Drawing.Size(61, 21)
        Me.cmbControleInnet8.TabIndex = 35
        '
        'numLigaInnet8
        '
        Me.numLigaInnet8.Location = New System.Drawing.Point(205, 267)
        Me.numLigaInnet8.Name = "numLigaInnet8"
        Me.numLigaInnet8.Size = New System.Drawing.Size(41, 20)
        Me.numLigaInnet8.TabIndex = 36
        '
        'cmbControleInnet7
        '
        Me.cmbControleInnet7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControleInnet7.FormattingEnabled = True
        Me.cmbControleInnet7.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControleInnet7.Location = New System.Drawing.Point(115, 243)
        Me.cmbControleInnet7.Name = "cmbControleInnet7"
        Me.cmbControleInnet7.Size = New System.Drawing.Size(61, 21)
        Me.cmbControleInnet7.TabIndex = 31
        '
        'lbls8
        '
        Me.lbls8.AutoSize = True
        Me.lbls8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbls8.Location = New System.Drawing.Point(43, 270)
        Me.lbls8.Name = "lbls8"
        Me.lbls8.Size = New System.Drawing.Size(22, 15)
        Me.lbls8.TabIndex = 34
        Me.lbls8.Text = "S8"
        '
        'numLigaInnet7
        '
        Me.numLigaInnet7.Location = New System.Drawing.Point(205, 243)
        Me.numLigaInnet7.Name = "numLigaInnet7"
        Me.numLigaInnet7.Size = New System.Drawing.Size(41, 20)
        Me.numLigaInnet7.TabIndex = 32
        '
        'lbls7
        '
        Me.lbls7.AutoSize = True
        Me.lbls7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbls7.Location = New System.Drawing.Point(43, 246)
        Me.lbls7.Name = "lbls7"
        Me.lbls7.Size = New System.Drawing.Size(22, 15)
        Me.lbls7.TabIndex = 30
        Me.lbls7.Text = "S7"
        '
        'numDesliga6
        '
        Me.numDesliga6.Location = New System.Drawing.Point(260, 219)
        Me.numDesliga6.Name = "numDesliga6"
        Me.numDesliga6.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga6.TabIndex = 29
        Me.numDesliga6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmbControleInnet6
        '
        Me.cmbControleInnet6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControleInnet6.FormattingEnabled = True
        Me.cmbControleInnet6.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControleInnet6.Location = New System.Drawing.Point(115, 219)
        Me.cmbControleInnet6.Name = "cmbControleInnet6"
        Me.cmbControleInnet6.Size = New System.Drawing.Size(61, 21)
        Me.cmbControleInnet6.TabIndex = 27
        '
        'numLigaInnet6
        '
        Me.numLigaInnet6.Location = New System.Drawing.Point(205, 219)
        Me.numLigaInnet6.Name = "numLigaInnet6"
        Me.numLigaInnet6.Size = New System.Drawing.Size(41, 20)
        Me.numLigaInnet6.TabIndex = 28
        '
        'lbls6
        '
        Me.lbls6.AutoSize = True
        Me.lbls6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbls6.Location = New System.Drawing.Point(43, 222)
        Me.lbls6.Name = "lbls6"
        Me.lbls6.Size = New System.Drawing.Size(22, 15)
        Me.lbls6.TabIndex = 26
        Me.lbls6.Text = "S6"
        '
        'numDesliga5
        '
        Me.numDesliga5.Location = New System.Drawing.Point(260, 195)
        Me.numDesliga5.Name = "numDesliga5"
        Me.numDesliga5.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga5.TabIndex = 25
        Me.numDesliga5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmbControleInnet5
        '
        Me.cmbControleInnet5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControleInnet5.FormattingEnabled = True
        Me.cmbControleInnet5.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControleInnet5.Location = New System.Drawing.Point(115, 195)
        Me.cmbControleInnet5.Name = "cmbControleInnet5"
        Me.cmbControleInnet5.Size = New System.Drawing.Size(61, 21)
        Me.cmbControleInnet5.TabIndex = 23
        '
        'numLigaInnet5
        '
        Me.numLigaInnet5.Location = New System.Drawing.Point(205, 195)
        Me.numLigaInnet5.Name = "numLigaInnet5"
        Me.numLigaInnet5.Size = New System.Drawing.Size(41, 20)
        Me.numLigaInnet5.TabIndex = 24
        '
        'lbls5
        '
        Me.lbls5.AutoSize = True
        Me.lbls5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbls5.Location = New System.Drawing.Point(43, 198)
        Me.lbls5.Name = "lbls5"
        Me.lbls5.Size = New System.Drawing.Size(22, 15)
        Me.lbls5.TabIndex = 22
        Me.lbls5.Text = "S5"
        '
        'numDesliga4
        '
        Me.numDesliga4.Location = New System.Drawing.Point(260, 171)
        Me.numDesliga4.Name = "numDesliga4"
        Me.numDesliga4.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga4.TabIndex = 21
        Me.numDesliga4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmbControleInnet4
        '
        Me.cmbControleInnet4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControleInnet4.FormattingEnabled = True
        Me.cmbControleInnet4.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControleInnet4.Location = New System.Drawing.Point(115, 171)
        Me.cmbControleInnet4.Name = "cmbControleInnet4"
        Me.cmbControleInnet4.Size = New System.Drawing.Size(61, 21)
        Me.cmbControleInnet4.TabIndex = 19
        '
        'numLigaInnet4
        '
        Me.numLigaInnet4.Location = New System.Drawing.Point(205, 171)
        Me.numLigaInnet4.Name = "numLigaInnet4"
        Me.numLigaInnet4.Size = New System.Drawing.Size(41, 20)
        Me.numLigaInnet4.TabIndex = 20
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(43, 174)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 15)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "S4"
        '
        'numDesliga3
        '
        Me.numDesliga3.Location = New System.Drawing.Point(260, 147)
        Me.numDesliga3.Name = "numDesliga3"
        Me.numDesliga3.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga3.TabIndex = 17
        Me.numDesliga3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmbControleInnet3
        '
        Me.cmbControleInnet3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControleInnet3.FormattingEnabled = True
        Me.cmbControleInnet3.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControleInnet3.Location = New System.Drawing.Point(115, 147)
        Me.cmbControleInnet3.Name = "cmbControleInnet3"
        Me.cmbControleInnet3.Size = New System.Drawing.Size(61, 21)
        Me.cmbControleInnet3.TabIndex = 15
        '
        'numLigaInnet3
        '
        Me.numLigaInnet3.Location = New System.Drawing.Point(205, 147)
        Me.numLigaInnet3.Name = "numLigaInnet3"
        Me.numLigaInnet3.Size = New System.Drawing.Size(41, 20)
        Me.numLigaInnet3.TabIndex = 16
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(43, 150)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 15)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "S3"
        '
        'numDesliga2
        '
        Me.numDesliga2.Location = New System.Drawing.Point(260, 122)
        Me.numDesliga2.Name = "numDesliga2"
        Me.numDesliga2.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga2.TabIndex = 13
        Me.numDesliga2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmbControleInnet2
        '
        Me.cmbControleInnet2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControleInnet2.FormattingEnabled = True
        Me.cmbControleInnet2.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControleInnet2.Location = New System.Drawing.Point(115, 123)
        Me.cmbControleInnet2.Name = "cmbControleInnet2"
        Me.cmbControleInnet2.Size = New System.Drawing.Size(61, 21)
        Me.cmbControleInnet2.TabIndex = 11
        '
        'numLigaInnet2
        '
        Me.numLigaInnet2.Location = New System.Drawing.Point(205, 122)
        Me.numLigaInnet2.Name = "numLigaInnet2"
        Me.numLigaInnet2.Size = New System.Drawing.Size(41, 20)
        Me.numLigaInnet2.TabIndex = 12
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(43, 126)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 15)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "S2"
        '
        'numDesliga1
        '
        Me.numDesliga1.Location = New System.Drawing.Point(260, 99)
        Me.numDesliga1.Name = "numDesliga1"
        Me.numDesliga1.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga1.TabIndex = 9
        Me.numDesliga1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label17.Location = New System.Drawing.Point(258, 68)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 33)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Desliga em (%)"
        '
        'cmbControleInnet1
        '
        Me.cmbControleInnet1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControleInnet1.FormattingEnabled = True
        Me.cmbControleInnet1.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControleInnet1.Location = New System.Drawing.Point(115, 99)
        Me.cmbControleInnet1.Name = "cmbControleInnet1"
        Me.cmbControleInnet1.Size = New System.Drawing.Size(61, 21)
        Me.cmbControleInnet1.TabIndex = 7
        '
        'numLigaInnet1
        '
        Me.numLigaInnet1.Location = New System.Drawing.Point(205, 99)
        Me.numLigaInnet1.Name = "numLigaInnet1"
        Me.numLigaInnet1.Size = New System.Drawing.Size(41, 20)
        Me.numLigaInnet1.TabIndex = 8
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label12.Location = New System.Drawing.Point(113, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 33)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Variável de controle"
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label14.Location = New System.Drawing.Point(202, 68)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 33)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Liga em (%)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(43, 102)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(22, 15)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "S1"
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label16.Location = New System.Drawing.Point(39, 68)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 33)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Saídas Digitais"
        '
        'numEnderecoOrigemInnet
        '
        Me.numEnderecoOrigemInnet.Location = New System.Drawing.Point(116, 32)
        Me.numEnderecoOrigemInnet.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numEnderecoOrigemInnet.Name = "numEnderecoOrigemInnet"
        Me.numEnderecoOrigemInnet.Size = New System.Drawing.Size(60, 20)
        Me.numEnderecoOrigemInnet.TabIndex = 1
        Me.numEnderecoOrigemInnet.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblOrigem
        '
        Me.lblOrigem.Location = New System.Drawing.Point(14, 28)
        Me.lblOrigem.Name = "lblOrigem"
        Me.lblOrigem.Size = New System.Drawing.Size(96, 29)
        Me.lblOrigem.TabIndex = 0
        Me.lblOrigem.Text = "Endereço de origem dos dados"
        '
        'tabInnet
        '
        Me.tabInnet.Controls.Add(Me.tabEntradasInnet)
        Me.tabInnet.Controls.Add(Me.tabSaidasInnet)
        Me.tabInnet.Location = New System.Drawing.Point(11, 176)
        Me.tabInnet.Multiline = True
        Me.tabInnet.Name = "tabInnet"
        Me.tabInnet.SelectedIndex = 0
        Me.tabInnet.Size = New System.Drawing.Size(384, 333)
        Me.tabInnet.TabIndex = 2
        '
        'tabEntradasInnet
        '
        Me.tabEntradasInnet.Controls.Add(Me.Label13)
        Me.tabEntradasInnet.Controls.Add(Me.Label161)
        Me.tabEntradasInnet.Controls.Add(Me.numNumeroPulsosInnet1)
        Me.tabEntradasInnet.Controls.Add(Me.Label162)
        Me.tabEntradasInnet.Controls.Add(Me.Label163)
        Me.tabEntradasInnet.Controls.Add(Me.cmbTipoControleInnet1)
        Me.tabEntradasInnet.Controls.Add(Me.numLitrosPorPulsonInnet1)
        Me.tabEntradasInnet.Controls.Add(Me.Label164)
        Me.tabEntradasInnet.Controls.Add(Me.Label165)
        Me.tabEntradasInnet.Controls.Add(Me.Label11)
        Me.tabEntradasInnet.Controls.Add(Me.cmbUnidadeInnet6)
        Me.tabEntradasInnet.Controls.Add(Me.numFEInney6)
        Me.tabEntradasInnet.Controls.Add(Me.Label10)
        Me.tabEntradasInnet.Controls.Add(Me.cmbUnidadeInnet5)
        Me.tabEntradasInnet.Controls.Add(Me.numFEInnet5)
        Me.tabEntradasInnet.Controls.Add(Me.Label8)
        Me.tabEntradasInnet.Controls.Add(Me.cmbUnidadeInnet4)
        Me.tabEntradasInnet.Controls.Add(Me.numFEInnet4)
        Me.tabEntradasInnet.Controls.Add(Me.Label7)
        Me.tabEntradasInnet.Controls.Add(Me.cmbUnidadeInnet3)
        Me.tabEntradasInnet.Controls.Add(Me.numFEInnet3)
        Me.tabEntradasInnet.Controls.Add(Me.Label6)
        Me.tabEntradasInnet.Controls.Add(Me.cmbUnidadeInnet2)
        Me.tabEntradasInnet.Controls.Add(Me.numFEInnet2)
        Me.tabEntradasInnet.Controls.Add(Me.Label5)
        Me.tabEntradasInnet.Controls.Add(Me.cmbUnidadeInnet1)
        Me.tabEntradasInnet.Controls.Add(Me.numFEInnet1)
        Me.tabEntradasInnet.Controls.Add(Me.Label4)
        Me.tabEntradasInnet.Controls.Add(Me.Label3)
        Me.tabEntradasInnet.Location = New System.Drawing.Point(4, 22)
        Me.tabEntradasInnet.Name = "tabEntradasInnet"
        Me.tabEntradasInnet.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEntradasInnet.Size = New System.Drawing.Size(376, 307)
        Me.tabEntradasInnet.TabIndex = 1
        Me.tabEntradasInnet.Text = "Entradas"
        Me.tabEntradasInnet.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label13.Location = New System.Drawing.Point(190, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 28)
        Me.Label13.TabIndex = 46
        Me.Label13.Text = "Unidade de Engenharia"
        '
        'Label161
        '
        Me.Label161.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label161.Location = New System.Drawing.Point(272, 226)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(64, 28)
        Me.Label161.TabIndex = 71
        Me.Label161.Text = "Número de pulsos"
        '
        'numNumeroPulsosInnet1
        '
        Me.numNumeroPulsosInnet1.Enabled = False
        Me.numNumeroPulsosInnet1.Location = New System.Drawing.Point(274, 256)
        Me.numNumeroPulsosInnet1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numNumeroPulsosInnet1.Name = "numNumeroPulsosInnet1"
        Me.numNumeroPulsosInnet1.Size = New System.Drawing.Size(46, 20)
        Me.numNumeroPulsosInnet1.TabIndex = 67
        Me.numNumeroPulsosInnet1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label162
        '
        Me.Label162.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label162.Location = New System.Drawing.Point(222, 226)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(64, 28)
        Me.Label162.TabIndex = 70
        Me.Label162.Text = "Litros por pulso"
        '
        'Label163
        '
        Me.Label163.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label163.Location = New System.Drawing.Point(108, 225)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(72, 28)
        Me.Label163.TabIndex = 69
        Me.Label163.Text = "Tipo de controle"
        '
        'cmbTipoControleInnet1
        '
        Me.cmbTipoControleInnet1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTipoControleInnet1.FormattingEnabled = True
        Me.cmbTipoControleInnet1.Items.AddRange(New Object() {"Status", "Cálculo de vazão"})
        Me.cmbTipoControleInnet1.Location = New System.Drawing.Point(111, 256)
        Me.cmbTipoControleInnet1.Name = "cmbTipoControleInnet1"
        Me.cmbTipoControleInnet1.Size = New System.Drawing.Size(108, 21)
        Me.cmbTipoControleInnet1.TabIndex = 65
        Me.cmbTipoControleInnet1.Text = "Status"
        '
        'numLitrosPorPulsonInnet1
        '
        Me.numLitrosPorPulsonInnet1.Enabled = False
        Me.numLitrosPorPulsonInnet1.Location = New System.Drawing.Point(225, 256)
        Me.numLitrosPorPulsonInnet1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numLitrosPorPulsonInnet1.Name = "numLitrosPorPulsonInnet1"
        Me.numLitrosPorPulsonInnet1.Size = New System.Drawing.Size(43, 20)
        Me.numLitrosPorPulsonInnet1.TabIndex = 66
        Me.numLitrosPorPulsonInnet1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.Location = New System.Drawing.Point(42, 259)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(30, 15)
        Me.Label164.TabIndex = 72
        Me.Label164.Text = "ED1"
        '
        'Label165
        '
        Me.Label165.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label165.Location = New System.Drawing.Point(37, 226)
        Me.Label165.Name = "Label165"
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()

    End Sub
End Class
