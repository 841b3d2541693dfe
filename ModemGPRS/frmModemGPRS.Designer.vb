<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModemGPRS
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmModemGPRS))
        Me.grpConfiguracoesPC = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmbBaudRate = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmbPortas = New System.Windows.Forms.ComboBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label2 = New System.Windows.Forms.Label
        Me.numEnderecoUnidade = New System.Windows.Forms.NumericUpDown
        Me.tabGSM = New System.Windows.Forms.TabControl
        Me.tabRedeGPRS = New System.Windows.Forms.TabPage
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmbProtocolo = New System.Windows.Forms.ComboBox
        Me.cmbVelocidade = New System.Windows.Forms.ComboBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.mskTelefoneCSD = New System.Windows.Forms.MaskedTextBox
        Me.chkGPRSAutomatica = New System.Windows.Forms.CheckBox
        Me.chkIniciarCSD = New System.Windows.Forms.CheckBox
        Me.cmbConexão = New System.Windows.Forms.ComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.mskIP = New System.Windows.Forms.MaskedTextBox
        Me.cmbPorta = New System.Windows.Forms.ComboBox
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
        Me.tabSMS = New System.Windows.Forms.TabPage
        Me.Label15 = New System.Windows.Forms.Label
        Me.mskNumeroSMS5 = New System.Windows.Forms.MaskedTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.mskNumeroSMS4 = New System.Windows.Forms.MaskedTextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.mskNumeroSMS3 = New System.Windows.Forms.MaskedTextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.mskNumeroSMS2 = New System.Windows.Forms.MaskedTextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.mskCentromsgGSM = New System.Windows.Forms.MaskedTextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.mskNumeroSMS1 = New System.Windows.Forms.MaskedTextBox
        Me.tabMensagens = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMsg10 = New System.Windows.Forms.TextBox
        Me.txtMsg9 = New System.Windows.Forms.TextBox
        Me.txtMsg8 = New System.Windows.Forms.TextBox
        Me.txtMsg7 = New System.Windows.Forms.TextBox
        Me.txtMsg6 = New System.Windows.Forms.TextBox
        Me.txtMsg5 = New System.Windows.Forms.TextBox
        Me.txtMsg4 = New System.Windows.Forms.TextBox
        Me.txtMsg3 = New System.Windows.Forms.TextBox
        Me.txtMsg2 = New System.Windows.Forms.TextBox
        Me.txtMsg1 = New System.Windows.Forms.TextBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnEnviar = New System.Windows.Forms.Button
        Me.btnSalvar = New System.Windows.Forms.Button
        Me.btnAbrir = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ProtocoloSerial1 = New ControleSerial.ProtocoloSerial
        Me.StatusComm1 = New StatusComm.StatusComm
        Me.grpConfiguracoesPC.SuspendLayout()
        CType(Me.numEnderecoUnidade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGSM.SuspendLayout()
        Me.tabRedeGPRS.SuspendLayout()
        CType(Me.numServerPortGSM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSMS.SuspendLayout()
        Me.tabMensagens.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpConfiguracoesPC
        '
        Me.grpConfiguracoesPC.BackColor = System.Drawing.Color.Transparent
        Me.grpConfiguracoesPC.Controls.Add(Me.Label25)
        Me.grpConfiguracoesPC.Controls.Add(Me.cmbBaudRate)
        Me.grpConfiguracoesPC.Controls.Add(Me.Label26)
        Me.grpConfiguracoesPC.Controls.Add(Me.cmbPortas)
        Me.grpConfiguracoesPC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.grpConfiguracoesPC.Location = New System.Drawing.Point(12, 60)
        Me.grpConfiguracoesPC.Name = "grpConfiguracoesPC"
        Me.grpConfiguracoesPC.Size = New System.Drawing.Size(381, 53)
        Me.grpConfiguracoesPC.TabIndex = 0
        Me.grpConfiguracoesPC.TabStop = False
        Me.grpConfiguracoesPC.Text = "Configurações do computador"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(219, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 13)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Baud Rate"
        '
        'cmbBaudRate
        '
        Me.cmbBaudRate.AutoCompleteCustomSource.AddRange(New String() {"115.200", "57.600", "38.400", "28.800", "19.200", "14.400", "9.600", "4.800", "2.400", "1.200"})
        Me.cmbBaudRate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbBaudRate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbBaudRate.FormattingEnabled = True
        Me.cmbBaudRate.Items.AddRange(New Object() {"115200", "57600", "38400", "28800", "19200", "14400", "9600", "4800", "2400", "1200"})
        Me.cmbBaudRate.Location = New System.Drawing.Point(283, 20)
        Me.cmbBaudRate.Name = "cmbBaudRate"
        Me.cmbBaudRate.Size = New System.Drawing.Size(73, 21)
        Me.cmbBaudRate.TabIndex = 3
        Me.cmbBaudRate.Text = "9600"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(44, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Porta Serial"
        '
        'cmbPortas
        '
        Me.cmbPortas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbPortas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPortas.FormattingEnabled = True
        Me.cmbPortas.Location = New System.Drawing.Point(111, 20)
        Me.cmbPortas.Name = "cmbPortas"
        Me.cmbPortas.Size = New System.Drawing.Size(73, 21)
        Me.cmbPortas.TabIndex = 1
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Arquivo Modem Programável (*.mpr)|*.mpr"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Arquivo Modem Programável (*.mpr)|*.mpr"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(48, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Endereço"
        '
        'numEnderecoUnidade
        '
        Me.numEnderecoUnidade.Location = New System.Drawing.Point(107, 24)
        Me.numEnderecoUnidade.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numEnderecoUnidade.Name = "numEnderecoUnidade"
        Me.numEnderecoUnidade.Size = New System.Drawing.Size(107, 20)
        Me.numEnderecoUnidade.TabIndex = 0
        Me.numEnderecoUnidade.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'tabGSM
        '
        Me.tabGSM.Controls.Add(Me.tabRedeGPRS)
        Me.tabGSM.Controls.Add(Me.tabSMS)
        Me.tabGSM.Controls.Add(Me.tabMensagens)
        Me.tabGSM.Location = New System.Drawing.Point(12, 119)
        Me.tabGSM.Multiline = True
        Me.tabGSM.Name = "tabGSM"
        Me.tabGSM.SelectedIndex = 0
        Me.tabGSM.Size = New System.Drawing.Size(384, 333)
        Me.tabGSM.TabIndex = 1
        '
        'tabRedeGPRS
        '
        Me.tabRedeGPRS.Controls.Add(Me.Label13)
        Me.tabRedeGPRS.Controls.Add(Me.Label12)
        Me.tabRedeGPRS.Controls.Add(Me.cmbProtocolo)
        Me.tabRedeGPRS.Controls.Add(Me.cmbVelocidade)
        Me.tabRedeGPRS.Controls.Add(Me.Label81)
        Me.tabRedeGPRS.Controls.Add(Me.mskTelefoneCSD)
        Me.tabRedeGPRS.Controls.Add(Me.chkGPRSAutomatica)
        Me.tabRedeGPRS.Controls.Add(Me.chkIniciarCSD)
        Me.tabRedeGPRS.Controls.Add(Me.cmbConexão)
        Me.tabRedeGPRS.Controls.Add(Me.Label80)
        Me.tabRedeGPRS.Controls.Add(Me.mskIP)
        Me.tabRedeGPRS.Controls.Add(Me.cmbPorta)
        Me.tabRedeGPRS.Controls.Add(Me.Label2)
        Me.tabRedeGPRS.Controls.Add(Me.Label48)
        Me.tabRedeGPRS.Controls.Add(Me.numEnderecoUnidade)
        Me.tabRedeGPRS.Controls.Add(Me.numServerPortGSM)
        Me.tabRedeGPRS.Controls.Add(Me.Label49)
        Me.tabRedeGPRS.Controls.Add(Me.Label50)
        Me.tabRedeGPRS.Controls.Add(Me.txtSenhaGSM)
        Me.tabRedeGPRS.Controls.Add(Me.Label51)
        Me.tabRedeGPRS.Controls.Add(Me.cmbBandaOperacaoGSM)
        Me.tabRedeGPRS.Controls.Add(Me.txtUsuatioGSM)
        Me.tabRedeGPRS.Controls.Add(Me.Label52)
        Me.tabRedeGPRS.Controls.Add(Me.Label64)
        Me.tabRedeGPRS.Controls.Add(Me.txtPontoDeAcessoGSM)
        Me.tabRedeGPRS.Controls.Add(Me.Label53)
        Me.tabRedeGPRS.Location = New System.Drawing.Point(4, 22)
        Me.tabRedeGPRS.Name = "tabRedeGPRS"
        Me.tabRedeGPRS.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRedeGPRS.Size = New System.Drawing.Size(376, 307)
        Me.tabRedeGPRS.TabIndex = 3
        Me.tabRedeGPRS.Text = "Geral"
        Me.tabRedeGPRS.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(216, 98)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 20)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Baud Rate"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(3, 99)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 17)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Protocolo"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbProtocolo
        '
        Me.cmbProtocolo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProtocolo.FormattingEnabled = True
        Me.cmbProtocolo.Items.AddRange(New Object() {"UDP/IP", "TCP/IP"})
        Me.cmbProtocolo.Location = New System.Drawing.Point(107, 98)
        Me.cmbProtocolo.Name = "cmbProtocolo"
        Me.cmbProtocolo.Size = New System.Drawing.Size(107, 21)
        Me.cmbProtocolo.TabIndex = 4
        '
        'cmbVelocidade
        '
        Me.cmbVelocidade.AutoCompleteCustomSource.AddRange(New String() {"115.200", "57.600", "38.400", "28.800", "19.200", "14.400", "9.600", "4.800", "2.400", "1.200"})
        Me.cmbVelocidade.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVelocidade.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbVelocidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVelocidade.FormattingEnabled = True
        Me.cmbVelocidade.Items.AddRange(New Object() {"1200", "2400", "4800", "9600", "19200", "38400", "57600"})
        Me.cmbVelocidade.Location = New System.Drawing.Point(279, 98)
        Me.cmbVelocidade.Name = "cmbVelocidade"
        Me.cmbVelocidade.Size = New System.Drawing.Size(73, 21)
        Me.cmbVelocidade.TabIndex = 5
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(31, 127)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(74, 13)
        Me.Label81.TabIndex = 35
        Me.Label81.Text = "Telefone CSD"
        '
        'mskTelefoneCSD
        '
        Me.mskTelefoneCSD.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskTelefoneCSD.Location = New System.Drawing.Point(107, 124)
        Me.mskTelefoneCSD.Mask = "(09999) 0000-0000"
        Me.mskTelefoneCSD.Name = "mskTelefoneCSD"
        Me.mskTelefoneCSD.Size = New System.Drawing.Size(107, 20)
        Me.mskTelefoneCSD.TabIndex = 6
        Me.mskTelefoneCSD.Text = "0000000000000"
        Me.mskTelefoneCSD.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'chkGPRSAutomatica
        '
        Me.chkGPRSAutomatica.AutoSize = True
        Me.chkGPRSAutomatica.Location = New System.Drawing.Point(107, 149)
        Me.chkGPRSAutomatica.Name = "chkGPRSAutomatica"
        Me.chkGPRSAutomatica.Size = New System.Drawing.Size(156, 17)
        Me.chkGPRSAutomatica.TabIndex = 8
        Me.chkGPRSAutomatica.Text = "Conexão GPRS automática"
        Me.chkGPRSAutomatica.UseVisualStyleBackColor = True
        '
        'chkIniciarCSD
        '
        Me.chkIniciarCSD.AutoSize = True
        Me.chkIniciarCSD.Location = New System.Drawing.Point(220, 126)
        Me.chkIniciarCSD.Name = "chkIniciarCSD"
        Me.chkIniciarCSD.Size = New System.Drawing.Size(104, 17)
        Me.chkIniciarCSD.TabIndex = 7
        Me.chkIniciarCSD.Text = "Inicia a conexão"
        Me.chkIniciarCSD.UseVisualStyleBackColor = True
        '
        'cmbConexão
        '
        Me.cmbConexão.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConexão.FormattingEnabled = True
        Me.cmbConexão.Items.AddRange(New Object() {"GPRS", "CSD"})
        Me.cmbConexão.Location = New System.Drawing.Point(107, 73)
        Me.cmbConexão.Name = "cmbConexão"
        Me.cmbConexão.Size = New System.Drawing.Size(107, 21)
        Me.cmbConexão.TabIndex = 2
        '
        'Label80
        '
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(3, 74)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(102, 17)
        Me.Label80.TabIndex = 30
        Me.Label80.Text = "Conexão"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mskIP
        '
        Me.mskIP.BeepOnError = True
        Me.mskIP.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me.mskIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mskIP.HideSelection = False
        Me.mskIP.Location = New System.Drawing.Point(107, 241)
        Me.mskIP.Mask = "000,000,000,000"
        Me.mskIP.Name = "mskIP"
        Me.mskIP.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.mskIP.Size = New System.Drawing.Size(107, 20)
        Me.mskIP.TabIndex = 12
        Me.mskIP.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        '
        'cmbPorta
        '
        Me.cmbPorta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPorta.FormattingEnabled = True
        Me.cmbPorta.Items.AddRange(New Object() {"RS-232", "RS-485"})
        Me.cmbPorta.Location = New System.Drawing.Point(279, 73)
        Me.cmbPorta.Name = "cmbPorta"
        Me.cmbPorta.Size = New System.Drawing.Size(73, 21)
        Me.cmbPorta.TabIndex = 3
        '
        'Label48
        '
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(229, 76)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 17)
        Me.Label48.TabIndex = 28
        Me.Label48.Text = "Porta"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numServerPortGSM
        '
        Me.numServerPortGSM.Location = New System.Drawing.Point(107, 266)
        Me.numServerPortGSM.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numServerPortGSM.Name = "numServerPortGSM"
        Me.numServerPortGSM.Size = New System.Drawing.Size(107, 20)
        Me.numServerPortGSM.TabIndex = 13
        Me.numServerPortGSM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(17, 269)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 17)
        Me.Label49.TabIndex = 26
        Me.Label49.Text = "Server Port"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(17, 241)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(88, 17)
        Me.Label50.TabIndex = 21
        Me.Label50.Text = "IP Server"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSenhaGSM
        '
        Me.txtSenhaGSM.Location = New System.Drawing.Point(107, 217)
        Me.txtSenhaGSM.MaxLength = 10
        Me.txtSenhaGSM.Name = "txtSenhaGSM"
        Me.txtSenhaGSM.Size = New System.Drawing.Size(107, 20)
        Me.txtSenhaGSM.TabIndex = 11
        '
        'Label51
        '
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(17, 217)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(88, 17)
        Me.Label51.TabIndex = 19
        Me.Label51.Text = "Senha"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbBandaOperacaoGSM
        '
        Me.cmbBandaOperacaoGSM.AutoCompleteCustomSource.AddRange(New String() {"115.200", "57.600", "38.400", "28.800", "19.200", "14.400", "9.600", "4.800", "2.400", "1.200"})
        Me.cmbBandaOperacaoGSM.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbBandaOperacaoGSM.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbBandaOperacaoGSM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBandaOperacaoGSM.FormattingEnabled = True
        Me.cmbBandaOperacaoGSM.Items.AddRange(New Object() {"900/1800 MHz", "850/1900 MHz"})
        Me.cmbBandaOperacaoGSM.Location = New System.Drawing.Point(107, 48)
        Me.cmbBandaOperacaoGSM.Name = "cmbBandaOperacaoGSM"
        Me.cmbBandaOperacaoGSM.Size = New System.Drawing.Size(107, 21)
        Me.cmbBandaOperacaoGSM.TabIndex = 1
        '
        'txtUsuatioGSM
        '
        Me.txtUsuatioGSM.Location = New System.Drawing.Point(107, 192)
        Me.txtUsuatioGSM.MaxLength = 10
        Me.txtUsuatioGSM.Name = "txtUsuatioGSM"
        Me.txtUsuatioGSM.Size = New System.Drawing.Size(107, 20)
        Me.txtUsuatioGSM.TabIndex = 10
        '
        'Label52
        '
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(17, 193)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(88, 17)
        Me.Label52.TabIndex = 17
        Me.Label52.Text = "Usuário"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(4, 51)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(101, 13)
        Me.Label64.TabIndex = 24
        Me.Label64.Text = "Banda de operação"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPontoDeAcessoGSM
        '
        Me.txtPontoDeAcessoGSM.Location = New System.Drawing.Point(107, 168)
        Me.txtPontoDeAcessoGSM.MaxLength = 30
        Me.txtPontoDeAcessoGSM.Name = "txtPontoDeAcessoGSM"
        Me.txtPontoDeAcessoGSM.Size = New System.Drawing.Size(243, 20)
        Me.txtPontoDeAcessoGSM.TabIndex = 9
        '
        'Label53
        '
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(17, 169)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(88, 17)
        Me.Label53.TabIndex = 15
        Me.Label53.Text = "Ponto de acesso"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabSMS
        '
        Me.tabSMS.Controls.Add(Me.Label15)
        Me.tabSMS.Controls.Add(Me.mskNumeroSMS5)
        Me.tabSMS.Controls.Add(Me.Label14)
        Me.tabSMS.Controls.Add(Me.mskNumeroSMS4)
        Me.tabSMS.Controls.Add(Me.Label82)
        Me.tabSMS.Controls.Add(Me.mskNumeroSMS3)
        Me.tabSMS.Controls.Add(Me.Label65)
        Me.tabSMS.Controls.Add(Me.Label66)
        Me.tabSMS.Controls.Add(Me.Label67)
        Me.tabSMS.Controls.Add(Me.mskNumeroSMS2)
        Me.tabSMS.Controls.Add(Me.Label68)
        Me.tabSMS.Controls.Add(Me.mskCentromsgGSM)
        Me.tabSMS.Controls.Add(Me.Label69)
        Me.tabSMS.Controls.Add(Me.mskNumeroSMS1)
        Me.tabSMS.Location = New System.Drawing.Point(4, 22)
        Me.tabSMS.Name = "tabSMS"
        Me.tabSMS.Size = New System.Drawing.Size(376, 307)
        Me.tabSMS.TabIndex = 4
        Me.tabSMS.Text = "SMS"
        Me.tabSMS.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(48, 217)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 13)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Telefone 5"
        '
        'mskNumeroSMS5
        '
        Me.mskNumeroSMS5.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskNumeroSMS5.Location = New System.Drawing.Point(107, 214)
        Me.mskNumeroSMS5.Mask = "(99) 0000-0000"
        Me.mskNumeroSMS5.Name = "mskNumeroSMS5"
        Me.mskNumeroSMS5.Size = New System.Drawing.Size(80, 20)
        Me.mskNumeroSMS5.TabIndex = 5
        Me.mskNumeroSMS5.Text = "0000000000"
        Me.mskNumeroSMS5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(48, 191)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 13)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Telefone 4"
        '
        'mskNumeroSMS4
        '
        Me.mskNumeroSMS4.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskNumeroSMS4.Location = New System.Drawing.Point(107, 188)
        Me.mskNumeroSMS4.Mask = "(99) 0000-0000"
        Me.mskNumeroSMS4.Name = "mskNumeroSMS4"
        Me.mskNumeroSMS4.Size = New System.Drawing.Size(80, 20)
        Me.mskNumeroSMS4.TabIndex = 4
        Me.mskNumeroSMS4.Text = "0000000000"
        Me.mskNumeroSMS4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(48, 165)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(58, 13)
        Me.Label82.TabIndex = 32
        Me.Label82.Text = "Telefone 3"
        '
        'mskNumeroSMS3
        '
        Me.mskNumeroSMS3.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskNumeroSMS3.Location = New System.Drawing.Point(107, 162)
        Me.mskNumeroSMS3.Mask = "(99) 0000-0000"
        Me.mskNumeroSMS3.Name = "mskNumeroSMS3"
        Me.mskNumeroSMS3.Size = New System.Drawing.Size(80, 20)
        Me.mskNumeroSMS3.TabIndex = 3
        Me.mskNumeroSMS3.Text = "0000000000"
        Me.mskNumeroSMS3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(48, 139)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(58, 13)
        Me.Label65.TabIndex = 19
        Me.Label65.Text = "Telefone 2"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label66.Location = New System.Drawing.Point(40, 92)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(78, 13)
        Me.Label66.TabIndex = 16
        Me.Label66.Text = "Envio de SMS:"
        '
        'Label67
        '
        Me.Label67.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label67.Location = New System.Drawing.Point(40, 42)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(186, 16)
        Me.Label67.TabIndex = 13
        Me.Label67.Text = "Centro de mensagens:"
        '
        'mskNumeroSMS2
        '
        Me.mskNumeroSMS2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskNumeroSMS2.Location = New System.Drawing.Point(107, 136)
        Me.mskNumeroSMS2.Mask = "(99) 0000-0000"
        Me.mskNumeroSMS2.Name = "mskNumeroSMS2"
        Me.mskNumeroSMS2.Size = New System.Drawing.Size(80, 20)
        Me.mskNumeroSMS2.TabIndex = 2
        Me.mskNumeroSMS2.Text = "0000000000"
        Me.mskNumeroSMS2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(57, 65)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(49, 13)
        Me.Label68.TabIndex = 14
        Me.Label68.Text = "Telefone"
        '
        'mskCentromsgGSM
        '
        Me.mskCentromsgGSM.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskCentromsgGSM.Location = New System.Drawing.Point(107, 62)
        Me.mskCentromsgGSM.Mask = "(99) 0000-0000"
        Me.mskCentromsgGSM.Name = "mskCentromsgGSM"
        Me.mskCentromsgGSM.Size = New System.Drawing.Size(80, 20)
        Me.mskCentromsgGSM.TabIndex = 0
        Me.mskCentromsgGSM.Text = "0000000000"
        Me.mskCentromsgGSM.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(48, 113)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(58, 13)
        Me.Label69.TabIndex = 17
        Me.Label69.Text = "Telefone 1"
        '
        'mskNumeroSMS1
        '
        Me.mskNumeroSMS1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskNumeroSMS1.Location = New System.Drawing.Point(107, 110)
        Me.mskNumeroSMS1.Mask = "(99) 0000-0000"
        Me.mskNumeroSMS1.Name = "mskNumeroSMS1"
        Me.mskNumeroSMS1.Size = New System.Drawing.Size(80, 20)
        Me.mskNumeroSMS1.TabIndex = 1
        Me.mskNumeroSMS1.Text = "0000000000"
        Me.mskNumeroSMS1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'tabMensagens
        '
        Me.tabMensagens.Controls.Add(Me.Label11)
        Me.tabMensagens.Controls.Add(Me.Label10)
        Me.tabMensagens.Controls.Add(Me.Label9)
        Me.tabMensagens.Controls.Add(Me.Label8)
        Me.tabMensagens.Controls.Add(Me.Label7)
        Me.tabMensagens.Controls.Add(Me.Label6)
        Me.tabMensagens.Controls.Add(Me.Label5)
        Me.tabMensagens.Controls.Add(Me.Label4)
        Me.tabMensagens.Controls.Add(Me.Label3)
        Me.tabMensagens.Controls.Add(Me.Label1)
        Me.tabMensagens.Controls.Add(Me.txtMsg10)
        Me.tabMensagens.Controls.Add(Me.txtMsg9)
        Me.tabMensagens.Controls.Add(Me.txtMsg8)
        Me.tabMensagens.Controls.Add(Me.txtMsg7)
        Me.tabMensagens.Controls.Add(Me.txtMsg6)
        Me.tabMensagens.Controls.Add(Me.txtMsg5)
        Me.tabMensagens.Controls.Add(Me.txtMsg4)
        Me.tabMensagens.Controls.Add(Me.txtMsg3)
        Me.tabMensagens.Controls.Add(Me.txtMsg2)
        Me.tabMensagens.Controls.Add(Me.txtMsg1)
        Me.tabMensagens.Location = New System.Drawing.Point(4, 22)
        Me.tabMensagens.Name = "tabMensagens"
        Me.tabMensagens.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMensagens.Size = New System.Drawing.Size(376, 307)
        Me.tabMensagens.TabIndex = 1
        Me.tabMensagens.Text = "Mensagens"
        Me.tabMensagens.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(61, 269)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 17)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "SMS 10"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(66, 216)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 17)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "SMS 8"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(66, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 17)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "SMS 6"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(66, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 17)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "SMS 4"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(66, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 17)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "SMS 2"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(66, 243)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 17)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "SMS 9"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(66, 189)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 17)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "SMS 7"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(66, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 17)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "SMS 5"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(66, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 17)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "SMS 3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(66, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 17)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "SMS 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMsg10
        '
        Me.txtMsg10.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsg10.Location = New System.Drawing.Point(107, 267)
        Me.txtMsg10.MaxLength = 20
        Me.txtMsg10.Name = "txtMsg10"
        Me.txtMsg10.Size = New System.Drawing.Size(150, 21)
        Me.txtMsg10.TabIndex = 11
        '
        'txtMsg9
        '
        Me.txtMsg9.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsg9.Location = New System.Drawing.Point(107, 241)
        Me.txtMsg9.MaxLength = 20
        Me.txtMsg9.Name = "txtMsg9"
        Me.txtMsg9.Size = New System.Drawing.Size(150, 21)
        Me.txtMsg9.TabIndex = 10
        '
        'txtMsg8
        '
        Me.txtMsg8.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsg8.Location = New System.Drawing.Point(107, 214)
        Me.txtMsg8.MaxLength = 20
        Me.txtMsg8.Name = "txtMsg8"
        Me.txtMsg8.Size = New System.Drawing.Size(150, 21)
        Me.txtMsg8.TabIndex = 9
        '
        'txtMsg7
        '
        Me.txtMsg7.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsg7.Location = New System.Drawing.Point(107, 187)
        Me.txtMsg7.MaxLength = 20
        Me.txtMsg7.Name = "txtMsg7"
        Me.txtMsg7.Size = New System.Drawing.Size(150, 21)
        Me.txtMsg7.TabIndex = 8
        '
        'txtMsg6
        '
        Me.txtMsg6.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsg6.Location = New System.Drawing.Point(107, 160)
        Me.txtMsg6.MaxLength = 20
        Me.txtMsg6.Name = "txtMsg6"
        Me.txtMsg6.Size = New System.Drawing.Size(150, 21)
        Me.txtMsg6.TabIndex = 7
        '
        'txtMsg5
        '
        Me.txtMsg5.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsg5.Location = New System.Drawing.Point(107, 131)
        Me.txtMsg5.MaxLength = 20
        Me.txtMsg5.Name = "txtMsg5"
        Me.txtMsg5.Size = New System.Drawing.Size(150, 21)
        Me.txtMsg5.TabIndex = 6
        '
        'txtMsg4
        '
        Me.txtMsg4.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsg4.Location = New System.Drawing.Point(107, 104)
        Me.txtMsg4.MaxLength = 20
        Me.txtMsg4.Name = "txtMsg4"
        Me.txtMsg4.Size = New System.Drawing.Size(150, 21)
        Me.txtMsg4.TabIndex = 5
        '
        'txtMsg3
        '
        Me.txtMsg3.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsg3.Location = New System.Drawing.Point(107, 77)
        Me.txtMsg3.MaxLength = 20
        Me.txtMsg3.Name = "txtMsg3"
        Me.txtMsg3.Size = New System.Drawing.Size(150, 21)
        Me.txtMsg3.TabIndex = 4
        '
        'txtMsg2
        '
        Me.txtMsg2.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsg2.Location = New System.Drawing.Point(107, 50)
        Me.txtMsg2.MaxLength = 20
        Me.txtMsg2.Name = "txtMsg2"
        Me.txtMsg2.Size = New System.Drawing.Size(150, 21)
        Me.txtMsg2.TabIndex = 3
        '
        'txtMsg1
        '
        Me.txtMsg1.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMsg1.Location = New System.Drawing.Point(107, 23)
        Me.txtMsg1.MaxLength = 20
        Me.txtMsg1.Name = "txtMsg1"
        Me.txtMsg1.Size = New System.Drawing.Size(150, 21)
        Me.txtMsg1.TabIndex = 2
        '
        'btnExit
        '
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExit.ImageIndex = 0
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(344, 461)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(48, 57)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "Sair"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Exit.png")
        Me.ImageList1.Images.SetKeyName(1, "salvar vista cópia.png")
        Me.ImageList1.Images.SetKeyName(2, "abrir vista cópia.png")
        Me.ImageList1.Images.SetKeyName(3, "Enviar cópia2.png")
        '
        'btnEnviar
        '
        Me.btnEnviar.BackColor = System.Drawing.Color.White
        Me.btnEnviar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnviar.ImageIndex = 3
        Me.btnEnviar.ImageList = Me.ImageList1
        Me.btnEnviar.Location = New System.Drawing.Point(252, 461)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(86, 57)
        Me.btnEnviar.TabIndex = 2
        Me.btnEnviar.Text = "  Enviar"
        Me.btnEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnviar.UseVisualStyleBackColor = False
        '
        'btnSalvar
        '
        Me.btnSalvar.BackColor = System.Drawing.Color.White
        Me.btnSalvar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSalvar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSalvar.ImageIndex = 1
        Me.btnSalvar.ImageList = Me.ImageList1
        Me.btnSalvar.Location = New System.Drawing.Point(104, 6)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(86, 51)
        Me.btnSalvar.TabIndex = 5
        Me.btnSalvar.Text = " Salvar"
        Me.btnSalvar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSalvar.UseVisualStyleBackColor = False
        '
        'btnAbrir
        '
        Me.btnAbrir.BackColor = System.Drawing.Color.White
        Me.btnAbrir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAbrir.ImageIndex = 2
        Me.btnAbrir.ImageList = Me.ImageList1
        Me.btnAbrir.Location = New System.Drawing.Point(12, 6)
        Me.btnAbrir.Name = "btnAbrir"
        Me.btnAbrir.Size = New System.Drawing.Size(86, 51)
        Me.btnAbrir.TabIndex = 4
        Me.btnAbrir.Text = "Abrir "
        Me.btnAbrir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAbrir.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 458)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(228, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 32
        Me.PictureBox1.TabStop = False
        '
        'ProtocoloSerial1
        '
        Me.ProtocoloSerial1.BaudRate = 9600
        Me.ProtocoloSerial1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProtocoloSerial1.Location = New System.Drawing.Point(438, 473)
        Me.ProtocoloSerial1.Name = "ProtocoloSerial1"
        Me.ProtocoloSerial1.PortaSerial = "COM1"
        Me.ProtocoloSerial1.Size = New System.Drawing.Size(61, 29)
        Me.ProtocoloSerial1.TabIndex = 33
        '
        'StatusComm1
        '
        Me.StatusComm1.BackgroundImage = CType(resources.GetObject("StatusComm1.BackgroundImage"), System.Drawing.Image)
        Me.StatusComm1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusComm1.BaudRate = "9600"
        Me.StatusComm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusComm1.CommPort = "COM1"
        Me.StatusComm1.Location = New System.Drawing.Point(65, 129)
        Me.StatusComm1.Name = "StatusComm1"
        Me.StatusComm1.Size = New System.Drawing.Size(276, 272)
        Me.StatusComm1.TabIndex = 30
        Me.StatusComm1.ValorFinal = 100
        Me.StatusComm1.ValorInicial = 0
        Me.StatusComm1.Visible = False
        '
        'frmModemGPRS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(407, 530)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.ProtocoloSerial1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.StatusComm1)
        Me.Controls.Add(Me.tabGSM)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.btnAbrir)
        Me.Controls.Add(Me.grpConfiguracoesPC)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmModemGPRS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Modem Programável GSM/GPRS"
        Me.grpConfiguracoesPC.ResumeLayout(False)
        Me.grpConfiguracoesPC.PerformLayout()
        CType(Me.numEnderecoUnidade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGSM.ResumeLayout(False)
        Me.tabRedeGPRS.ResumeLayout(False)
        Me.tabRedeGPRS.PerformLayout()
        CType(Me.numServerPortGSM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSMS.ResumeLayout(False)
        Me.tabSMS.PerformLayout()
        Me.tabMensagens.ResumeLayout(False)
        Me.tabMensagens.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents grpConfiguracoesPC As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmbBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmbPortas As System.Windows.Forms.ComboBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numEnderecoUnidade As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabGSM As System.Windows.Forms.TabControl
    Friend WithEvents tabRedeGPRS As System.Windows.Forms.TabPage
    Friend WithEvents mskIP As System.Windows.Forms.MaskedTextBox
    Friend WithEvents cmbPorta As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents numServerPortGSM As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtSenhaGSM As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents cmbBandaOperacaoGSM As System.Windows.Forms.ComboBox
    Friend WithEvents txtUsuatioGSM As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents txtPontoDeAcessoGSM As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents tabSMS As System.Windows.Forms.TabPage
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents mskNumeroSMS2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents mskCentromsgGSM As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents mskNumeroSMS1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tabMensagens As System.Windows.Forms.TabPage
    Friend WithEvents cmbConexão As System.Windows.Forms.ComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents chkIniciarCSD As System.Windows.Forms.CheckBox
    Friend WithEvents chkGPRSAutomatica As System.Windows.Forms.CheckBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents mskTelefoneCSD As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents mskNumeroSMS3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtMsg10 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsg9 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsg8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsg7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsg6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsg5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsg4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsg3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsg2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMsg1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusComm1 As StatusComm.StatusComm
    Friend WithEvents btnEnviar As System.Windows.Forms.Button
    Friend WithEvents ProtocoloSerial1 As ControleSerial.ProtocoloSerial
    Friend WithEvents btnAbrir As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmbProtocolo As System.Windows.Forms.ComboBox
    Friend WithEvents cmbVelocidade As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents mskNumeroSMS5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents mskNumeroSMS4 As System.Windows.Forms.MaskedTextBox
End Class
