Partial Public Class frmUTRConfig
    Inherits System.Windows.Forms.Form
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'Label165
        '
        Me.Label165.Size = New System.Drawing.Size(71, 28)
        Me.Label165.TabIndex = 68
        Me.Label165.Text = "Entradas Digitais"
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label11.Location = New System.Drawing.Point(108, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 28)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "Fundo de Escala"
        '
        'cmbUnidadeInnet6
        '
        Me.cmbUnidadeInnet6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeInnet6.FormattingEnabled = True
        Me.cmbUnidadeInnet6.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeInnet6.Location = New System.Drawing.Point(193, 190)
        Me.cmbUnidadeInnet6.Name = "cmbUnidadeInnet6"
        Me.cmbUnidadeInnet6.Size = New System.Drawing.Size(53, 21)
        Me.cmbUnidadeInnet6.TabIndex = 0
        Me.cmbUnidadeInnet6.Text = "M3/H"
        '
        'numFEInney6
        '
        Me.numFEInney6.Location = New System.Drawing.Point(111, 191)
        Me.numFEInney6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEInney6.Name = "numFEInney6"
        Me.numFEInney6.Size = New System.Drawing.Size(46, 20)
        Me.numFEInney6.TabIndex = 63
        Me.numFEInney6.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(39, 194)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 15)
        Me.Label10.TabIndex = 62
        Me.Label10.Text = "EA6"
        '
        'cmbUnidadeInnet5
        '
        Me.cmbUnidadeInnet5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeInnet5.FormattingEnabled = True
        Me.cmbUnidadeInnet5.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeInnet5.Location = New System.Drawing.Point(193, 164)
        Me.cmbUnidadeInnet5.Name = "cmbUnidadeInnet5"
        Me.cmbUnidadeInnet5.Size = New System.Drawing.Size(53, 21)
        Me.cmbUnidadeInnet5.TabIndex = 61
        Me.cmbUnidadeInnet5.Text = "M3/H"
        '
        'numFEInnet5
        '
        Me.numFEInnet5.Location = New System.Drawing.Point(111, 165)
        Me.numFEInnet5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEInnet5.Name = "numFEInnet5"
        Me.numFEInnet5.Size = New System.Drawing.Size(46, 20)
        Me.numFEInnet5.TabIndex = 60
        Me.numFEInnet5.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(39, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 15)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "EA5"
        '
        'cmbUnidadeInnet4
        '
        Me.cmbUnidadeInnet4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeInnet4.FormattingEnabled = True
        Me.cmbUnidadeInnet4.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeInnet4.Location = New System.Drawing.Point(193, 138)
        Me.cmbUnidadeInnet4.Name = "cmbUnidadeInnet4"
        Me.cmbUnidadeInnet4.Size = New System.Drawing.Size(53, 21)
        Me.cmbUnidadeInnet4.TabIndex = 58
        Me.cmbUnidadeInnet4.Text = "M3/H"
        '
        'numFEInnet4
        '
        Me.numFEInnet4.Location = New System.Drawing.Point(111, 139)
        Me.numFEInnet4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEInnet4.Name = "numFEInnet4"
        Me.numFEInnet4.Size = New System.Drawing.Size(46, 20)
        Me.numFEInnet4.TabIndex = 57
        Me.numFEInnet4.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(39, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 15)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "EA4"
        '
        'cmbUnidadeInnet3
        '
        Me.cmbUnidadeInnet3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeInnet3.FormattingEnabled = True
        Me.cmbUnidadeInnet3.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeInnet3.Location = New System.Drawing.Point(193, 112)
        Me.cmbUnidadeInnet3.Name = "cmbUnidadeInnet3"
        Me.cmbUnidadeInnet3.Size = New System.Drawing.Size(53, 21)
        Me.cmbUnidadeInnet3.TabIndex = 55
        Me.cmbUnidadeInnet3.Text = "M3/H"
        '
        'numFEInnet3
        '
        Me.numFEInnet3.Location = New System.Drawing.Point(111, 113)
        Me.numFEInnet3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEInnet3.Name = "numFEInnet3"
        Me.numFEInnet3.Size = New System.Drawing.Size(46, 20)
        Me.numFEInnet3.TabIndex = 54
        Me.numFEInnet3.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(39, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 15)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "EA3"
        '
        'cmbUnidadeInnet2
        '
        Me.cmbUnidadeInnet2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeInnet2.FormattingEnabled = True
        Me.cmbUnidadeInnet2.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeInnet2.Location = New System.Drawing.Point(193, 86)
        Me.cmbUnidadeInnet2.Name = "cmbUnidadeInnet2"
        Me.cmbUnidadeInnet2.Size = New System.Drawing.Size(53, 21)
        Me.cmbUnidadeInnet2.TabIndex = 52
        Me.cmbUnidadeInnet2.Text = "M3/H"
        '
        'numFEInnet2
        '
        Me.numFEInnet2.Location = New System.Drawing.Point(111, 87)
        Me.numFEInnet2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEInnet2.Name = "numFEInnet2"
        Me.numFEInnet2.Size = New System.Drawing.Size(46, 20)
        Me.numFEInnet2.TabIndex = 51
        Me.numFEInnet2.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(39, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 15)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "EA2"
        '
        'cmbUnidadeInnet1
        '
        Me.cmbUnidadeInnet1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeInnet1.FormattingEnabled = True
        Me.cmbUnidadeInnet1.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeInnet1.Location = New System.Drawing.Point(193, 60)
        Me.cmbUnidadeInnet1.Name = "cmbUnidadeInnet1"
        Me.cmbUnidadeInnet1.Size = New System.Drawing.Size(53, 21)
        Me.cmbUnidadeInnet1.TabIndex = 49
        Me.cmbUnidadeInnet1.Text = "M3/H"
        '
        'numFEInnet1
        '
        Me.numFEInnet1.Location = New System.Drawing.Point(111, 61)
        Me.numFEInnet1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEInnet1.Name = "numFEInnet1"
        Me.numFEInnet1.Size = New System.Drawing.Size(46, 20)
        Me.numFEInnet1.TabIndex = 48
        Me.numFEInnet1.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(39, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 15)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "EA1"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(34, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 28)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Entradas Analógicas"
        '
        'tabSaidasInnet
        '
        Me.tabSaidasInnet.Controls.Add(Me.numDesliga8)
        Me.tabSaidasInnet.Controls.Add(Me.lblOrigem)
        Me.tabSaidasInnet.Controls.Add(Me.numDesliga7)
        Me.tabSaidasInnet.Controls.Add(Me.numEnderecoOrigemInnet)
        Me.tabSaidasInnet.Controls.Add(Me.cmbControleInnet8)
        Me.tabSaidasInnet.Controls.Add(Me.Label16)
        Me.tabSaidasInnet.Controls.Add(Me.numLigaInnet8)
        Me.tabSaidasInnet.Controls.Add(Me.Label15)
        Me.tabSaidasInnet.Controls.Add(Me.cmbControleInnet7)
        Me.tabSaidasInnet.Controls.Add(Me.lbls8)
        Me.tabSaidasInnet.Controls.Add(Me.numLigaInnet7)
        Me.tabSaidasInnet.Controls.Add(Me.numLigaInnet1)
        Me.tabSaidasInnet.Controls.Add(Me.lbls7)
        Me.tabSaidasInnet.Controls.Add(Me.cmbControleInnet1)
        Me.tabSaidasInnet.Controls.Add(Me.numDesliga6)
        Me.tabSaidasInnet.Controls.Add(Me.cmbControleInnet6)
        Me.tabSaidasInnet.Controls.Add(Me.numDesliga1)
        Me.tabSaidasInnet.Controls.Add(Me.numLigaInnet6)
        Me.tabSaidasInnet.Controls.Add(Me.Label18)
        Me.tabSaidasInnet.Controls.Add(Me.lbls6)
        Me.tabSaidasInnet.Controls.Add(Me.numLigaInnet2)
        Me.tabSaidasInnet.Controls.Add(Me.numDesliga5)
        Me.tabSaidasInnet.Controls.Add(Me.cmbControleInnet2)
        Me.tabSaidasInnet.Controls.Add(Me.cmbControleInnet5)
        Me.tabSaidasInnet.Controls.Add(Me.numDesliga2)
        Me.tabSaidasInnet.Controls.Add(Me.numLigaInnet5)
        Me.tabSaidasInnet.Controls.Add(Me.Label19)
        Me.tabSaidasInnet.Controls.Add(Me.lbls5)
        Me.tabSaidasInnet.Controls.Add(Me.numLigaInnet3)
        Me.tabSaidasInnet.Controls.Add(Me.numDesliga4)
        Me.tabSaidasInnet.Controls.Add(Me.cmbControleInnet3)
        Me.tabSaidasInnet.Controls.Add(Me.cmbControleInnet4)
        Me.tabSaidasInnet.Controls.Add(Me.numDesliga3)
        Me.tabSaidasInnet.Controls.Add(Me.numLigaInnet4)
        Me.tabSaidasInnet.Controls.Add(Me.Label20)
        Me.tabSaidasInnet.Controls.Add(Me.Label12)
        Me.tabSaidasInnet.Controls.Add(Me.Label14)
        Me.tabSaidasInnet.Controls.Add(Me.Label17)
        Me.tabSaidasInnet.Location = New System.Drawing.Point(4, 22)
        Me.tabSaidasInnet.Name = "tabSaidasInnet"
        Me.tabSaidasInnet.Size = New System.Drawing.Size(376, 307)
        Me.tabSaidasInnet.TabIndex = 2
        Me.tabSaidasInnet.Text = "Saídas"
        Me.tabSaidasInnet.UseVisualStyleBackColor = True
        '
        'grpConfiguracoesPC
        '
        Me.grpConfiguracoesPC.Controls.Add(Me.Label25)
        Me.grpConfiguracoesPC.Controls.Add(Me.cmbBaudRate)
        Me.grpConfiguracoesPC.Controls.Add(Me.Label26)
        Me.grpConfiguracoesPC.Controls.Add(Me.cmbPortas)
        Me.grpConfiguracoesPC.Location = New System.Drawing.Point(12, 61)
        Me.grpConfiguracoesPC.Name = "grpConfiguracoesPC"
        Me.grpConfiguracoesPC.Size = New System.Drawing.Size(379, 53)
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
        Me.cmbBaudRate.Items.AddRange(New Object() {"1200", "2400", "4800", "9600", "14400", "19200", "28800", "38400", "57600", "115200", "", "", "", "", "", "", "", ""})
        Me.cmbBaudRate.Location = New System.Drawing.Point(283, 20)
        Me.cmbBaudRate.Name = "cmbBaudRate"
        Me.cmbBaudRate.Size = New System.Drawing.Size(73, 21)
        Me.cmbBaudRate.TabIndex = 3
        Me.cmbBaudRate.Text = "9600"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(51, 23)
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
        Me.cmbPortas.Location = New System.Drawing.Point(118, 20)
        Me.cmbPortas.Name = "cmbPortas"
        Me.cmbPortas.Size = New System.Drawing.Size(93, 21)
        Me.cmbPortas.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(224, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Endereço"
        '
        'numEnderecoUnidade
        '
        Me.numEnderecoUnidade.Location = New System.Drawing.Point(283, 18)
        Me.numEnderecoUnidade.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numEnderecoUnidade.Name = "numEnderecoUnidade"
        Me.numEnderecoUnidade.Size = New System.Drawing.Size(73, 20)
        Me.numEnderecoUnidade.TabIndex = 3
        Me.numEnderecoUnidade.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(47, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tipo de UTR"
        '
        'cmbTipoDeUTR
        '
        Me.cmbTipoDeUTR.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTipoDeUTR.FormattingEnabled = True
        Me.cmbTipoDeUTR.Items.AddRange(New Object() {"INNET", "Conn-FLEX", "GSM/GPRS"})
        Me.cmbTipoDeUTR.Location = New System.Drawing.Point(118, 18)
        Me.cmbTipoDeUTR.Name = "cmbTipoDeUTR"
        Me.cmbTipoDeUTR.Size = New System.Drawing.Size(93, 21)
        Me.cmbTipoDeUTR.TabIndex = 1
        Me.cmbTipoDeUTR.Text = "INNET"
        '
        'grpConfigUTR
        '
        Me.grpConfigUTR.Controls.Add(Me.Label1)
        Me.grpConfigUTR.Controls.Add(Me.Label2)
        Me.grpConfigUTR.Controls.Add(Me.cmbTipoDeUTR)
        Me.grpConfigUTR.Controls.Add(Me.numEnderecoUnidade)
        Me.grpConfigUTR.Location = New System.Drawing.Point(12, 120)
        Me.grpConfigUTR.Name = "grpConfigUTR"
        Me.grpConfigUTR.Size = New System.Drawing.Size(379, 53)
        Me.grpConfigUTR.TabIndex = 1
        Me.grpConfigUTR.TabStop = False
        Me.grpConfigUTR.Text = "Configurações da UTR"
        '
        'ProtocoloSerial1
        '
        Me.ProtocoloSerial1.BaudRate = 9600
        Me.ProtocoloSerial1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProtocoloSerial1.Location = New System.Drawing.Point(504, 506)
        Me.ProtocoloSerial1.Name = "ProtocoloSerial1"
        Me.ProtocoloSerial1.PortaSerial = "COM1"
        Me.ProtocoloSerial1.Size = New System.Drawing.Size(61, 29)
        Me.ProtocoloSerial1.TabIndex = 27
        Me.ProtocoloSerial1.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Arquivo UTR Config (*.utc)|*.utc"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Arquivo UTR Config (*.utc)|*.utc"
        '
        'btnSalvar
        '
        Me.btnSalvar.BackColor = System.Drawing.Color.White
        Me.btnSalvar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSalvar.ImageIndex = 1
        Me.btnSalvar.ImageList = Me.ImageList1
        Me.btnSalvar.Location = New System.Drawing.Point(104, 7)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(86, 51)
        Me.btnSalvar.TabIndex = 7
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSalvar.UseVisualStyleBackColor = False
        '
        'btnAbrir
        '
        Me.btnAbrir.BackColor = System.Drawing.Color.White
        Me.btnAbrir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAbrir.ImageIndex = 2
        Me.btnAbrir.ImageList = Me.ImageList1
        Me.btnAbrir.Location = New System.Drawing.Point(12, 7)
        Me.btnAbrir.Name = "btnAbrir"
        Me.btnAbrir.Size = New System.Drawing.Size(86, 51)
        Me.btnAbrir.TabIndex = 6
        Me.btnAbrir.Text = "Abrir"
        Me.btnAbrir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAbrir.UseVisualStyleBackColor = False
        '
        'btnEnviar
        '
        Me.btnEnviar.BackColor = System.Drawing.Color.White
        Me.btnEnviar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnviar.ImageIndex = 0
        Me.btnEnviar.ImageList = Me.ImageList1
        Me.btnEnviar.Location = New System.Drawing.Point(255, 518)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(86, 57)
        Me.btnEnviar.TabIndex = 5
        Me.btnEnviar.Text = "Enviar"
        Me.btnEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnviar.UseVisualStyleBackColor = False
        '
        'tabConnflex
        '
        Me.tabConnflex.Controls.Add(Me.tabGeralConnflex)
        Me.tabConnflex.Controls.Add(Me.tabEntradaDigitaisConnflex)
        Me.tabConnflex.Controls.Add(Me.tabSaidasDigitaisConnflex)
        Me.tabConnflex.Controls.Add(Me.tabEntradasAnalogicasConnflex)
        Me.tabConnflex.Controls.Add(Me.tabSaidasAnalogicasConnflex)
        Me.tabConnflex.Location = New System.Drawing.Point(11, 176)
        Me.tabConnflex.Name = "tabConnflex"
        Me.tabConnflex.SelectedIndex = 0
        Me.tabConnflex.Size = New System.Drawing.Size(384, 333)
        Me.tabConnflex.TabIndex = 4
        '
        'tabGeralConnflex
        '
        Me.tabGeralConnflex.Controls.Add(Me.cmbProtocoloConnFlex)
        Me.tabGeralConnflex.Controls.Add(Me.Label107)
        Me.tabGeralConnflex.Controls.Add(Me.cmbVersaoHardwareConnFlex)
        Me.tabGeralConnflex.Controls.Add(Me.Label108)
        Me.tabGeralConnflex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.tabGeralConnflex.Location = New System.Drawing.Point(4, 22)
        Me.tabGeralConnflex.Name = "tabGeralConnflex"
        Me.tabGeralConnflex.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeralConnflex.Size = New System.Drawing.Size(376, 307)
        Me.tabGeralConnflex.TabIndex = 6
        Me.tabGeralConnflex.Text = "Geral"
        Me.tabGeralConnflex.UseVisualStyleBackColor = True
        '
        'cmbProtocoloConnFlex
        '
        Me.cmbProtocoloConnFlex.FormattingEnabled = True
        Me.cmbProtocoloConnFlex.Items.AddRange(New Object() {"BCM2", "MODBUS", "DNP3", "NETPP"})
        Me.cmbProtocoloConnFlex.Location = New System.Drawing.Point(114, 110)
        Me.cmbProtocoloConnFlex.Name = "cmbProtocoloConnFlex"
        Me.cmbProtocoloConnFlex.Size = New System.Drawing.Size(93, 21)
        Me.cmbProtocoloConnFlex.TabIndex = 1
        Me.cmbProtocoloConnFlex.Text = "MODBUS"
        '
        'Label107
        '
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(11, 111)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(102, 17)
        Me.Label107.TabIndex = 6
        Me.Label107.Text = "Protocolo"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbVersaoHardwareConnFlex
        '
        Me.cmbVersaoHardwareConnFlex.FormattingEnabled = True
        Me.cmbVersaoHardwareConnFlex.Items.AddRange(New Object() {"H1", "H2"})
        Me.cmbVersaoHardwareConnFlex.Location = New System.Drawing.Point(114, 83)
        Me.cmbVersaoHardwareConnFlex.Name = "cmbVersaoHardwareConnFlex"
        Me.cmbVersaoHardwareConnFlex.Size = New System.Drawing.Size(93, 21)
        Me.cmbVersaoHardwareConnFlex.TabIndex = 0
        Me.cmbVersaoHardwareConnFlex.Text = "H1"
        '
        'Label108
        '
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(11, 84)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(102, 17)
        Me.Label108.TabIndex = 3
        Me.Label108.Text = "Versão do hardware"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabEntradaDigitaisConnflex
        '
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label118)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label116)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.cmbEntradaDigitalConnflex8)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label120)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label109)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label119)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.cmbEntradaDigitalConnflex7)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.numLitrosPorPulsonConnFlex)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label110)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.cmbEntradaDigitalConnflex1)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.cmbEntradaDigitalConnflex6)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label111)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label117)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.cmbEntradaDigitalConnflex5)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.numNumeroDePulsosConnFlex)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label112)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.cmbEntradaDigitalConnflex4)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label115)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label113)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.cmbEntradaDigitalConnflex2)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.cmbEntradaDigitalConnflex3)
        Me.tabEntradaDigitaisConnflex.Controls.Add(Me.Label114)
        Me.tabEntradaDigitaisConnflex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.tabEntradaDigitaisConnflex.Location = New System.Drawing.Point(4, 22)
        Me.tabEntradaDigitaisConnflex.Name = "tabEntradaDigitaisConnflex"
        Me.tabEntradaDigitaisConnflex.Size = New System.Drawing.Size(376, 307)
        Me.tabEntradaDigitaisConnflex.TabIndex = 4
        Me.tabEntradaDigitaisConnflex.Text = "Ent. Digitais"
        Me.tabEntradaDigitaisConnflex.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Me.Label118.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label118.Location = New System.Drawing.Point(83, 30)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(72, 28)
        Me.Label118.TabIndex = 32
        Me.Label118.Text = "Tipo de controle"
        '
        'Label116
        '
        Me.Label116.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label116.Location = New System.Drawing.Point(266, 31)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(64, 28)
        Me.Label116.TabIndex = 34
        Me.Label116.Text = "Número de pulsos"
        '
        'cmbEntradaDigitalConnflex8
        '
        Me.cmbEntradaDigitalConnflex8.FormattingEnabled = True
        Me.cmbEntradaDigitalConnflex8.Items.AddRange(New Object() {"Status", "Totalizador de vazão"})
        Me.cmbEntradaDigitalConnflex8.Location = New System.Drawing.Point(86, 249)
        Me.cmbEntradaDigitalConnflex8.Name = "cmbEntradaDigitalConnflex8"
        Me.cmbEntradaDigitalConnflex8.Size = New System.Drawing.Size(123, 21)
        Me.cmbEntradaDigitalConnflex8.TabIndex = 9
        Me.cmbEntradaDigitalConnflex8.Text = "Status"
        '
        'Label120
        '
        Me.Label120.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label120.Location = New System.Drawing.Point(26, 31)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(71, 28)
        Me.Label120.TabIndex = 31
        Me.Label120.Text = "Entradas Digitais"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Location = New System.Drawing.Point(31, 250)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(30, 15)
        Me.Label109.TabIndex = 51
        Me.Label109.Text = "ED8"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Location = New System.Drawing.Point(31, 64)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(30, 15)
        Me.Label119.TabIndex = 35
        Me.Label119.Text = "ED1"
        '
        'cmbEntradaDigitalConnflex7
        '
        Me.cmbEntradaDigitalConnflex7.FormattingEnabled = True
        Me.cmbEntradaDigitalConnflex7.Items.AddRange(New Object() {"Status", "Totalizador de vazão"})
        Me.cmbEntradaDigitalConnflex7.Location = New System.Drawing.Point(86, 222)
        Me.cmbEntradaDigitalConnflex7.Name = "cmbEntradaDigitalConnflex7"
        Me.cmbEntradaDigitalConnflex7.Size = New System.Drawing.Size(123, 21)
        Me.cmbEntradaDigitalConnflex7.TabIndex = 8
        Me.cmbEntradaDigitalConnflex7.Text = "Status"
        '
        'numLitrosPorPulsonConnFlex
        '
        Me.numLitrosPorPulsonConnFlex.Enabled = False
        Me.numLitrosPorPulsonConnFlex.Location = New System.Drawing.Point(216, 61)
        Me.numLitrosPorPulsonConnFlex.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numLitrosPorPulsonConnFlex.Name = "numLitrosPorPulsonConnFlex"
        Me.numLitrosPorPulsonConnFlex.Size = New System.Drawing.Size(46, 20)
        Me.numLitrosPorPulsonConnFlex.TabIndex = 1
        Me.numLitrosPorPulsonConnFlex.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Location = New System.Drawing.Point(31, 223)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(30, 15)
        Me.Label110.TabIndex = 49
        Me.Label110.Text = "ED7"
        '
        'cmbEntradaDigitalConnflex1
        '
        Me.cmbEntradaDigitalConnflex1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbEntradaDigitalConnflex1.FormattingEnabled = True
        Me.cmbEntradaDigitalConnflex1.Items.AddRange(New Object() {"Status", "Totalizador de vazão", "Cálculo de vazão"})
        Me.cmbEntradaDigitalConnflex1.Location = New System.Drawing.Point(86, 61)
        Me.cmbEntradaDigitalConnflex1.Name = "cmbEntradaDigitalConnflex1"
        Me.cmbEntradaDigitalConnflex1.Size = New System.Drawing.Size(123, 21)
        Me.cmbEntradaDigitalConnflex1.TabIndex = 0
        '
        'cmbEntradaDigitalConnflex6
        '
        Me.cmbEntradaDigitalConnflex6.FormattingEnabled = True
        Me.cmbEntradaDigitalConnflex6.Items.AddRange(New Object() {"Status", "Totalizador de vazão"})
        Me.cmbEntradaDigitalConnflex6.Location = New System.Drawing.Point(86, 195)
        Me.cmbEntradaDigitalConnflex6.Name = "cmbEntradaDigitalConnflex6"
        Me.cmbEntradaDigitalConnflex6.Size = New System.Drawing.Size(123, 21)
        Me.cmbEntradaDigitalConnflex6.TabIndex = 7
        Me.cmbEntradaDigitalConnflex6.Text = "Status"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Location = New System.Drawing.Point(31, 196)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(30, 15)
        Me.Label111.TabIndex = 47
        Me.Label111.Text = "ED6"
        '
        'Label117
        '
        Me.Label117.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label117.Location = New System.Drawing.Point(213, 31)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(64, 28)
        Me.Label117.TabIndex = 33
        Me.Label117.Text = "Litros por pulso"
        '
        'cmbEntradaDigitalConnflex5
        '
        Me.cmbEntradaDigitalConnflex5.FormattingEnabled = True
        Me.cmbEntradaDigitalConnflex5.Items.AddRange(New Object() {"Status", "Totalizador de vazão"})
        Me.cmbEntradaDigitalConnflex5.Location = New System.Drawing.Point(86, 168)
        Me.cmbEntradaDigitalConnflex5.Name = "cmbEntradaDigitalConnflex5"
        Me.cmbEntradaDigitalConnflex5.Size = New System.Drawing.Size(123, 21)
        Me.cmbEntradaDigitalConnflex5.TabIndex = 6
        Me.cmbEntradaDigitalConnflex5.Text = "Status"
        '
        'numNumeroDePulsosConnFlex
        '
        Me.numNumeroDePulsosConnFlex.Enabled = False
        Me.numNumeroDePulsosConnFlex.Location = New System.Drawing.Point(268, 61)
        Me.numNumeroDePulsosConnFlex.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numNumeroDePulsosConnFlex.Name = "numNumeroDePulsosConnFlex"
        Me.numNumeroDePulsosConnFlex.Size = New System.Drawing.Size(46, 20)
        Me.numNumeroDePulsosConnFlex.TabIndex = 2
        Me.numNumeroDePulsosConnFlex.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Location = New System.Drawing.Point(31, 169)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(30, 15)
        Me.Label112.TabIndex = 45
        Me.Label112.Text = "ED5"
        '
        'cmbEntradaDigitalConnflex4
        '
        Me.cmbEntradaDigitalConnflex4.FormattingEnabled = True
        Me.cmbEntradaDigitalConnflex4.Items.AddRange(New Object() {"Status", "Totalizador de vazão"})
        Me.cmbEntradaDigitalConnflex4.Location = New System.Drawing.Point(86, 141)
        Me.cmbEntradaDigitalConnflex4.Name = "cmbEntradaDigitalConnflex4"
        Me.cmbEntradaDigitalConnflex4.Size = New System.Drawing.Size(123, 21)
        Me.cmbEntradaDigitalConnflex4.TabIndex = 5
        Me.cmbEntradaDigitalConnflex4.Text = "Status"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.Location = New System.Drawing.Point(31, 88)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(30, 15)
        Me.Label115.TabIndex = 39
        Me.Label115.Text = "ED2"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Location = New System.Drawing.Point(31, 142)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(30, 15)
        Me.Label113.TabIndex = 43
        Me.Label113.Text = "ED4"
        '
        'cmbEntradaDigitalConnflex2
        '
        Me.cmbEntradaDigitalConnflex2.FormattingEnabled = True
        Me.cmbEntradaDigitalConnflex2.Items.AddRange(New Object() {"Status", "Totalizador de vazão", "Direção de vazão"})
        Me.cmbEntradaDigitalConnflex2.Location = New System.Drawing.Point(86, 87)
        Me.cmbEntradaDigitalConnflex2.Name = "cmbEntradaDigitalConnflex2"
        Me.cmbEntradaDigitalConnflex2.Size = New System.Drawing.Size(123, 21)
        Me.cmbEntradaDigitalConnflex2.TabIndex = 3
        Me.cmbEntradaDigitalConnflex2.Text = "Status"
        '
        'cmbEntradaDigitalConnflex3
        '
        Me.cmbEntradaDigitalConnflex3.FormattingEnabled = True
        Me.cmbEntradaDigitalConnflex3.Items.AddRange(New Object() {"Status", "Totalizador de vazão"})
        Me.cmbEntradaDigitalConnflex3.Location = New System.Drawing.Point(86, 114)
        Me.cmbEntradaDigitalConnflex3.Name = "cmbEntradaDigitalConnflex3"
        Me.cmbEntradaDigitalConnflex3.Size = New System.Drawing.Size(123, 21)
        Me.cmbEntradaDigitalConnflex3.TabIndex = 4
        Me.cmbEntradaDigitalConnflex3.Text = "Status"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Location = New System.Drawing.Point(31, 115)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(30, 15)
        Me.Label114.TabIndex = 41
        Me.Label114.Text = "ED3"
        '
        'tabSaidasDigitaisConnflex
        '
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numDesligaConnFlex8)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbTipoDeControleConnFlex1)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numLigaConnFlex8)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbVariavelControleConnFlex3)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbTipoDeControleConnFlex8)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label142)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbVariavelControleConnFlex8)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label141)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label130)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbVariavelControleConnFlex2)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numDesligaConnFlex7)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbVariavelControleConnFlex4)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numLigaConnFlex7)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label140)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbTipoDeControleConnFlex7)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbVariavelControleConnFlex1)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbVariavelControleConnFlex7)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label139)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label131)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbTipoDeControleConnFlex2)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numDesligaConnFlex6)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label138)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numLigaConnFlex6)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbTipoDeControleConnFlex3)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbTipoDeControleConnFlex6)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label137)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbVariavelControleConnFlex6)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbTipoDeControleConnFlex4)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label132)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label136)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numDesligaConnFlex5)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numLigaConnFlex1)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numLigaConnFlex5)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label135)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbTipoDeControleConnFlex5)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numDesligaConnFlex1)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.cmbVariavelControleConnFlex5)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label134)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.Label133)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numLigaConnFlex2)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numDesligaConnFlex4)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numDesligaConnFlex2)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numLigaConnFlex4)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numLigaConnFlex3)
        Me.tabSaidasDigitaisConnflex.Controls.Add(Me.numDesligaConnFlex3)
        Me.tabSaidasDigitaisConnflex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.tabSaidasDigitaisConnflex.Location = New System.Drawing.Point(4, 22)
        Me.tabSaidasDigitaisConnflex.Name = "tabSaidasDigitaisConnflex"
        Me.tabSaidasDigitaisConnflex.Size = New System.Drawing.Size(376, 307)
        Me.tabSaidasDigitaisConnflex.TabIndex = 2
        Me.tabSaidasDigitaisConnflex.Text = "Saídas Digitais"
        Me.tabSaidasDigitaisConnflex.UseVisualStyleBackColor = True
        '
        'numDesligaConnFlex8
        '
        Me.numDesligaConnFlex8.Enabled = False
        Me.numDesligaConnFlex8.Location = New System.Drawing.Point(299, 249)
        Me.numDesligaConnFlex8.Name = "numDesligaConnFlex8"
        Me.numDesligaConnFlex8.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaConnFlex8.TabIndex = 31
        Me.numDesligaConnFlex8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmbTipoDeControleConnFlex1
        '
        Me.cmbTipoDeControleConnFlex1.FormattingEnabled = True
        Me.cmbTipoDeControleConnFlex1.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoDeControleConnFlex1.Location = New System.Drawing.Point(77, 60)
        Me.cmbTipoDeControleConnFlex1.Name = "cmbTipoDeControleConnFlex1"
        Me.cmbTipoDeControleConnFlex1.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoDeControleConnFlex1.TabIndex = 0
        Me.cmbTipoDeControleConnFlex1.Text = "Aciona via rede"
        '
        'numLigaConnFlex8
        '
        Me.numLigaConnFlex8.Enabled = False
        Me.numLigaConnFlex8.Location = New System.Drawing.Point(253, 249)
        Me.numLigaConnFlex8.Name = "numLigaConnFlex8"
        Me.numLigaConnFlex8.Size = New System.Drawing.Size(41, 20)
        Me.numLigaConnFlex8.TabIndex = 30
        '
        'cmbVariavelControleConnFlex3
        '
        Me.cmbVariavelControleConnFlex3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVariavelControleConnFlex3.Enabled = False
        Me.cmbVariavelControleConnFlex3.FormattingEnabled = True
        Me.cmbVariavelControleConnFlex3.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via rede"})
        Me.cmbVariavelControleConnFlex3.Location = New System.Drawing.Point(187, 114)
        Me.cmbVariavelControleConnFlex3.Name = "cmbVariavelControleConnFlex3"
        Me.cmbVariavelControleConnFlex3.Size = New System.Drawing.Size(61, 21)
        Me.cmbVariavelControleConnFlex3.TabIndex = 9
        Me.cmbVariavelControleConnFlex3.Text = "--"
        '
        'cmbTipoDeControleConnFlex8
        '
        Me.cmbTipoDeControleConnFlex8.FormattingEnabled = True
        Me.cmbTipoDeControleConnFlex8.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoDeControleConnFlex8.Location = New System.Drawing.Point(77, 249)
        Me.cmbTipoDeControleConnFlex8.Name = "cmbTipoDeControleConnFlex8"
        Me.cmbTipoDeControleConnFlex8.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoDeControleConnFlex8.TabIndex = 28
        Me.cmbTipoDeControleConnFlex8.Text = "Aciona via rede"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label142.Location = New System.Drawing.Point(29, 117)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(22, 15)
        Me.Label142.TabIndex = 15
        Me.Label142.Text = "S3"
        '
        'cmbVariavelControleConnFlex8
        '
        Me.cmbVariavelControleConnFlex8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVariavelControleConnFlex8.Enabled = False
        Me.cmbVariavelControleConnFlex8.FormattingEnabled = True
        Me.cmbVariavelControleConnFlex8.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via rede"})
        Me.cmbVariavelControleConnFlex8.Location = New System.Drawing.Point(187, 249)
        Me.cmbVariavelControleConnFlex8.Name = "cmbVariavelControleConnFlex8"
        Me.cmbVariavelControleConnFlex8.Size = New System.Drawing.Size(61, 21)
        Me.cmbVariavelControleConnFlex8.TabIndex = 29
        Me.cmbVariavelControleConnFlex8.Text = "--"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label141.Location = New System.Drawing.Point(29, 144)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(22, 15)
        Me.Label141.TabIndex = 20
        Me.Label141.Text = "S4"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label130.Location = New System.Drawing.Point(29, 252)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(22, 15)
        Me.Label130.TabIndex = 40
        Me.Label130.Text = "S8"
        '
        'cmbVariavelControleConnFlex2
        '
        Me.cmbVariavelControleConnFlex2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVariavelControleConnFlex2.Enabled = False
        Me.cmbVariavelControleConnFlex2.FormattingEnabled = True
        Me.cmbVariavelControleConnFlex2.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via rede"})
        Me.cmbVariavelControleConnFlex2.Location = New System.Drawing.Point(186, 87)
        Me.cmbVariavelControleConnFlex2.Name = "cmbVariavelControleConnFlex2"
        Me.cmbVariavelControleConnFlex2.Size = New System.Drawing.Size(61, 21)
        Me.cmbVariavelControleConnFlex2.TabIndex = 5
    End Sub
End Class
