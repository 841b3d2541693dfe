<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSpreadSpectrum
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSpreadSpectrum))
        Me.grpConfiguracoesPC = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbBaudRate = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbPortas = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.numSenhaDeRede = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbPacotes = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.numEndDest6 = New System.Windows.Forms.NumericUpDown
        Me.numEndDest5 = New System.Windows.Forms.NumericUpDown
        Me.numEndDest4 = New System.Windows.Forms.NumericUpDown
        Me.numEndDest3 = New System.Windows.Forms.NumericUpDown
        Me.numEndDest2 = New System.Windows.Forms.NumericUpDown
        Me.numEndDest1 = New System.Windows.Forms.NumericUpDown
        Me.numTentativasBroad = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.numTentativasTrans = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.numCanal = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbPotencia = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbBaudRateUnidade = New System.Windows.Forms.ComboBox
        Me.chkHabilitarRTS = New System.Windows.Forms.CheckBox
        Me.chkParidade = New System.Windows.Forms.CheckBox
        Me.chkFullDuplex = New System.Windows.Forms.CheckBox
        Me.chkModoModem = New System.Windows.Forms.CheckBox
        Me.chkServidor = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.numChave7 = New System.Windows.Forms.NumericUpDown
        Me.numChave6 = New System.Windows.Forms.NumericUpDown
        Me.numChave5 = New System.Windows.Forms.NumericUpDown
        Me.numChave4 = New System.Windows.Forms.NumericUpDown
        Me.numChave3 = New System.Windows.Forms.NumericUpDown
        Me.numChave2 = New System.Windows.Forms.NumericUpDown
        Me.numChave1 = New System.Windows.Forms.NumericUpDown
        Me.chkEncriptarDados = New System.Windows.Forms.CheckBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnSalvar = New System.Windows.Forms.Button
        Me.btnAbrir = New System.Windows.Forms.Button
        Me.btnLer = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnEnviar = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.StatusComm1 = New StatusComm.StatusComm
        Me.ProtocoloSerial1 = New WindowsApplication1.ProtocoloSerial
        Me.grpConfiguracoesPC.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numSenhaDeRede, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.numEndDest6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEndDest5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEndDest4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEndDest3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEndDest2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEndDest1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTentativasBroad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTentativasTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCanal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.numChave7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChave6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChave5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChave4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChave3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChave2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChave1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpConfiguracoesPC
        '
        Me.grpConfiguracoesPC.BackColor = System.Drawing.Color.Transparent
        Me.grpConfiguracoesPC.Controls.Add(Me.Label2)
        Me.grpConfiguracoesPC.Controls.Add(Me.cmbBaudRate)
        Me.grpConfiguracoesPC.Controls.Add(Me.Label1)
        Me.grpConfiguracoesPC.Controls.Add(Me.cmbPortas)
        Me.grpConfiguracoesPC.Location = New System.Drawing.Point(12, 60)
        Me.grpConfiguracoesPC.Name = "grpConfiguracoesPC"
        Me.grpConfiguracoesPC.Size = New System.Drawing.Size(373, 53)
        Me.grpConfiguracoesPC.TabIndex = 2
        Me.grpConfiguracoesPC.TabStop = False
        Me.grpConfiguracoesPC.Text = "Configurações do computador"
        Me.grpConfiguracoesPC.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(219, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Baud Rate"
        '
        'cmbBaudRate
        '
        Me.cmbBaudRate.AutoCompleteCustomSource.AddRange(New String() {"115.200", "57.600", "38.400", "28.800", "19.200", "14.400", "9.600", "4.800", "2.400", "1.200"})
        Me.cmbBaudRate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbBaudRate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBaudRate.FormattingEnabled = True
        Me.cmbBaudRate.Items.AddRange(New Object() {"115200", "57600", "38400", "28800", "19200", "14400", "9600", "4800", "2400", "1200"})
        Me.cmbBaudRate.Location = New System.Drawing.Point(283, 20)
        Me.cmbBaudRate.Name = "cmbBaudRate"
        Me.cmbBaudRate.Size = New System.Drawing.Size(73, 21)
        Me.cmbBaudRate.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(51, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Porta Serial"
        '
        'cmbPortas
        '
        Me.cmbPortas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbPortas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPortas.FormattingEnabled = True
        Me.cmbPortas.Location = New System.Drawing.Point(118, 20)
        Me.cmbPortas.Name = "cmbPortas"
        Me.cmbPortas.Size = New System.Drawing.Size(73, 21)
        Me.cmbPortas.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.numSenhaDeRede)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmbPacotes)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 119)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(373, 53)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Configurações do sistema"
        '
        'numSenhaDeRede
        '
        Me.numSenhaDeRede.Location = New System.Drawing.Point(283, 22)
        Me.numSenhaDeRede.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numSenhaDeRede.Name = "numSenhaDeRede"
        Me.numSenhaDeRede.Size = New System.Drawing.Size(73, 20)
        Me.numSenhaDeRede.TabIndex = 1
        Me.numSenhaDeRede.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numSenhaDeRede.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(237, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Senha "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Entrega de pacotes"
        '
        'cmbPacotes
        '
        Me.cmbPacotes.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbPacotes.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPacotes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPacotes.FormattingEnabled = True
        Me.cmbPacotes.Items.AddRange(New Object() {"Ponto a ponto", "Broadcast"})
        Me.cmbPacotes.Location = New System.Drawing.Point(118, 21)
        Me.cmbPacotes.Name = "cmbPacotes"
        Me.cmbPacotes.Size = New System.Drawing.Size(100, 21)
        Me.cmbPacotes.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.numEndDest6)
        Me.GroupBox2.Controls.Add(Me.numEndDest5)
        Me.GroupBox2.Controls.Add(Me.numEndDest4)
        Me.GroupBox2.Controls.Add(Me.numEndDest3)
        Me.GroupBox2.Controls.Add(Me.numEndDest2)
        Me.GroupBox2.Controls.Add(Me.numEndDest1)
        Me.GroupBox2.Controls.Add(Me.numTentativasBroad)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.numTentativasTrans)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.numCanal)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.cmbPotencia)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.cmbBaudRateUnidade)
        Me.GroupBox2.Controls.Add(Me.chkHabilitarRTS)
        Me.GroupBox2.Controls.Add(Me.chkParidade)
        Me.GroupBox2.Controls.Add(Me.chkFullDuplex)
        Me.GroupBox2.Controls.Add(Me.chkModoModem)
        Me.GroupBox2.Controls.Add(Me.chkServidor)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 178)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(373, 167)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Configurações da unidade"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 138)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Endereço de destino"
        '
        'numEndDest6
        '
        Me.numEndDest6.Location = New System.Drawing.Point(318, 136)
        Me.numEndDest6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numEndDest6.Name = "numEndDest6"
        Me.numEndDest6.Size = New System.Drawing.Size(38, 20)
        Me.numEndDest6.TabIndex = 15
        Me.numEndDest6.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'numEndDest5
        '
        Me.numEndDest5.Location = New System.Drawing.Point(279, 136)
        Me.numEndDest5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numEndDest5.Name = "numEndDest5"
        Me.numEndDest5.Size = New System.Drawing.Size(38, 20)
        Me.numEndDest5.TabIndex = 14
        Me.numEndDest5.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'numEndDest4
        '
        Me.numEndDest4.Location = New System.Drawing.Point(240, 136)
        Me.numEndDest4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numEndDest4.Name = "numEndDest4"
        Me.numEndDest4.Size = New System.Drawing.Size(38, 20)
        Me.numEndDest4.TabIndex = 13
        Me.numEndDest4.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'numEndDest3
        '
        Me.numEndDest3.Location = New System.Drawing.Point(201, 136)
        Me.numEndDest3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numEndDest3.Name = "numEndDest3"
        Me.numEndDest3.Size = New System.Drawing.Size(38, 20)
        Me.numEndDest3.TabIndex = 12
        Me.numEndDest3.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'numEndDest2
        '
        Me.numEndDest2.Location = New System.Drawing.Point(162, 136)
        Me.numEndDest2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numEndDest2.Name = "numEndDest2"
        Me.numEndDest2.Size = New System.Drawing.Size(38, 20)
        Me.numEndDest2.TabIndex = 11
        Me.numEndDest2.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'numEndDest1
        '
        Me.numEndDest1.Location = New System.Drawing.Point(123, 136)
        Me.numEndDest1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numEndDest1.Name = "numEndDest1"
        Me.numEndDest1.Size = New System.Drawing.Size(38, 20)
        Me.numEndDest1.TabIndex = 10
        Me.numEndDest1.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'numTentativasBroad
        '
        Me.numTentativasBroad.Location = New System.Drawing.Point(283, 112)
        Me.numTentativasBroad.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numTentativasBroad.Name = "numTentativasBroad"
        Me.numTentativasBroad.Size = New System.Drawing.Size(73, 20)
        Me.numTentativasBroad.TabIndex = 9
        Me.numTentativasBroad.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(155, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Tentativas de broadcast"
        '
        'numTentativasTrans
        '
        Me.numTentativasTrans.Location = New System.Drawing.Point(283, 89)
        Me.numTentativasTrans.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numTentativasTrans.Name = "numTentativasTrans"
        Me.numTentativasTrans.Size = New System.Drawing.Size(73, 20)
        Me.numTentativasTrans.TabIndex = 8
        Me.numTentativasTrans.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(147, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Tentativas de transmissão"
        '
        'numCanal
        '
        Me.numCanal.Location = New System.Drawing.Point(283, 66)
        Me.numCanal.Maximum = New Decimal(New Integer() {47, 0, 0, 0})
        Me.numCanal.Minimum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.numCanal.Name = "numCanal"
        Me.numCanal.Size = New System.Drawing.Size(73, 20)
        Me.numCanal.TabIndex = 7
        Me.numCanal.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(189, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Número do canal"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(228, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Potência"
        '
        'cmbPotencia
        '
        Me.cmbPotencia.AutoCompleteCustomSource.AddRange(New String() {"115.200", "57.600", "38.400", "28.800", "19.200", "14.400", "9.600", "4.800", "2.400", "1.200"})
        Me.cmbPotencia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbPotencia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPotencia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPotencia.FormattingEnabled = True
        Me.cmbPotencia.Items.AddRange(New Object() {"Máxima", "Média alta (400mW)", "Média baixa (200mW)", "Baixa (10mW)"})
        Me.cmbPotencia.Location = New System.Drawing.Point(283, 43)
        Me.cmbPotencia.Name = "cmbPotencia"
        Me.cmbPotencia.Size = New System.Drawing.Size(73, 21)
        Me.cmbPotencia.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(219, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Baud Rate"
        '
        'cmbBaudRateUnidade
        '
        Me.cmbBaudRateUnidade.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbBaudRateUnidade.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbBaudRateUnidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBaudRateUnidade.FormattingEnabled = True
        Me.cmbBaudRateUnidade.Items.AddRange(New Object() {"115200", "57600", "38400", "28800", "19200", "14400", "9600", "4800", "2400", "1200"})
        Me.cmbBaudRateUnidade.Location = New System.Drawing.Point(283, 20)
        Me.cmbBaudRateUnidade.Name = "cmbBaudRateUnidade"
        Me.cmbBaudRateUnidade.Size = New System.Drawing.Size(73, 21)
        Me.cmbBaudRateUnidade.TabIndex = 5
        '
        'chkHabilitarRTS
        '
        Me.chkHabilitarRTS.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.chkHabilitarRTS.Location = New System.Drawing.Point(9, 111)
        Me.chkHabilitarRTS.Name = "chkHabilitarRTS"
        Me.chkHabilitarRTS.Padding = New System.Windows.Forms.Padding(4, 2, 2, 2)
        Me.chkHabilitarRTS.Size = New System.Drawing.Size(100, 22)
        Me.chkHabilitarRTS.TabIndex = 4
        Me.chkHabilitarRTS.Text = "Habilitar RTS"
        Me.chkHabilitarRTS.UseVisualStyleBackColor = False
        '
        'chkParidade
        '
        Me.chkParidade.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.chkParidade.Location = New System.Drawing.Point(9, 88)
        Me.chkParidade.Name = "chkParidade"
        Me.chkParidade.Padding = New System.Windows.Forms.Padding(4, 2, 2, 2)
        Me.chkParidade.Size = New System.Drawing.Size(100, 22)
        Me.chkParidade.TabIndex = 3
        Me.chkParidade.Text = "Com paridade"
        Me.chkParidade.UseVisualStyleBackColor = False
        '
        'chkFullDuplex
        '
        Me.chkFullDuplex.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.chkFullDuplex.Checked = True
        Me.chkFullDuplex.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFullDuplex.Location = New System.Drawing.Point(9, 65)
        Me.chkFullDuplex.Name = "chkFullDuplex"
        Me.chkFullDuplex.Padding = New System.Windows.Forms.Padding(4, 2, 2, 2)
        Me.chkFullDuplex.Size = New System.Drawing.Size(100, 22)
        Me.chkFullDuplex.TabIndex = 2
        Me.chkFullDuplex.Text = "Full duplex"
        Me.chkFullDuplex.UseVisualStyleBackColor = False
        '
        'chkModoModem
        '
        Me.chkModoModem.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.chkModoModem.Location = New System.Drawing.Point(9, 42)
        Me.chkModoModem.Name = "chkModoModem"
        Me.chkModoModem.Padding = New System.Windows.Forms.Padding(4, 2, 2, 2)
        Me.chkModoModem.Size = New System.Drawing.Size(100, 22)
        Me.chkModoModem.TabIndex = 1
        Me.chkModoModem.Text = "Modo modem"
        Me.chkModoModem.UseVisualStyleBackColor = False
        '
        'chkServidor
        '
        Me.chkServidor.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.chkServidor.Location = New System.Drawing.Point(9, 19)
        Me.chkServidor.Name = "chkServidor"
        Me.chkServidor.Padding = New System.Windows.Forms.Padding(4, 2, 2, 2)
        Me.chkServidor.Size = New System.Drawing.Size(100, 22)
        Me.chkServidor.TabIndex = 0
        Me.chkServidor.Text = "Servidor"
        Me.chkServidor.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.numChave7)
        Me.GroupBox3.Controls.Add(Me.numChave6)
        Me.GroupBox3.Controls.Add(Me.numChave5)
        Me.GroupBox3.Controls.Add(Me.numChave4)
        Me.GroupBox3.Controls.Add(Me.numChave3)
        Me.GroupBox3.Controls.Add(Me.numChave2)
        Me.GroupBox3.Controls.Add(Me.numChave1)
        Me.GroupBox3.Controls.Add(Me.chkEncriptarDados)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 351)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(373, 81)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Encripatação de dados"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(38, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Chave"
        '
        'numChave7
        '
        Me.numChave7.Location = New System.Drawing.Point(318, 50)
        Me.numChave7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numChave7.Name = "numChave7"
        Me.numChave7.Size = New System.Drawing.Size(38, 20)
        Me.numChave7.TabIndex = 7
        Me.numChave7.Value = New Decimal(New Integer() {233, 0, 0, 0})
        '
        'numChave6
        '
        Me.numChave6.Location = New System.Drawing.Point(279, 50)
        Me.numChave6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numChave6.Name = "numChave6"
        Me.numChave6.Size = New System.Drawing.Size(38, 20)
        Me.numChave6.TabIndex = 6
        Me.numChave6.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'numChave5
        '
        Me.numChave5.Location = New System.Drawing.Point(240, 50)
        Me.numChave5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numChave5.Name = "numChave5"
        Me.numChave5.Size = New System.Drawing.Size(38, 20)
        Me.numChave5.TabIndex = 5
        Me.numChave5.Value = New Decimal(New Integer() {122, 0, 0, 0})
        '
        'numChave4
        '
        Me.numChave4.Location = New System.Drawing.Point(200, 50)
        Me.numChave4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numChave4.Name = "numChave4"
        Me.numChave4.Size = New System.Drawing.Size(38, 20)
        Me.numChave4.TabIndex = 4
        Me.numChave4.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'numChave3
        '
        Me.numChave3.Location = New System.Drawing.Point(161, 50)
        Me.numChave3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numChave3.Name = "numChave3"
        Me.numChave3.Size = New System.Drawing.Size(38, 20)
        Me.numChave3.TabIndex = 3
        Me.numChave3.Value = New Decimal(New Integer() {78, 0, 0, 0})
        '
        'numChave2
        '
        Me.numChave2.Location = New System.Drawing.Point(122, 49)
        Me.numChave2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numChave2.Name = "numChave2"
        Me.numChave2.Size = New System.Drawing.Size(38, 20)
        Me.numChave2.TabIndex = 2
        Me.numChave2.Value = New Decimal(New Integer() {33, 0, 0, 0})
        '
        'numChave1
        '
        Me.numChave1.Location = New System.Drawing.Point(82, 49)
        Me.numChave1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numChave1.Name = "numChave1"
        Me.numChave1.Size = New System.Drawing.Size(38, 20)
        Me.numChave1.TabIndex = 1
        Me.numChave1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'chkEncriptarDados
        '
        Me.chkEncriptarDados.AutoSize = True
        Me.chkEncriptarDados.Checked = True
        Me.chkEncriptarDados.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEncriptarDados.Location = New System.Drawing.Point(9, 21)
        Me.chkEncriptarDados.Name = "chkEncriptarDados"
        Me.chkEncriptarDados.Padding = New System.Windows.Forms.Padding(3)
        Me.chkEncriptarDados.Size = New System.Drawing.Size(106, 23)
        Me.chkEncriptarDados.TabIndex = 0
        Me.chkEncriptarDados.Text = "Encriptar dados"
        Me.chkEncriptarDados.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Arquivo SpreadSpectrum (*.spr)|*.spr"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Arquivo SpreadSpectrum (*.spr)|*.spr"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Exit.png")
        Me.ImageList1.Images.SetKeyName(1, "salvar vista cópia.png")
        Me.ImageList1.Images.SetKeyName(2, "abrir vista cópia.png")
        Me.ImageList1.Images.SetKeyName(3, "Enviar cópia2.png")
        Me.ImageList1.Images.SetKeyName(4, "Ler 2,.png")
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
        Me.btnSalvar.TabIndex = 10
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
        Me.btnAbrir.TabIndex = 9
        Me.btnAbrir.Text = "Abrir "
        Me.btnAbrir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAbrir.UseVisualStyleBackColor = False
        '
        'btnLer
        '
        Me.btnLer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLer.ImageIndex = 4
        Me.btnLer.ImageList = Me.ImageList1
        Me.btnLer.Location = New System.Drawing.Point(154, 438)
        Me.btnLer.Name = "btnLer"
        Me.btnLer.Size = New System.Drawing.Size(86, 57)
        Me.btnLer.TabIndex = 7
        Me.btnLer.Text = "Ler "
        Me.btnLer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLer.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExit.ImageIndex = 0
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(337, 438)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(48, 57)
        Me.btnExit.TabIndex = 12
        Me.btnExit.Text = "Sair"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnEnviar
        '
        Me.btnEnviar.BackColor = System.Drawing.Color.White
        Me.btnEnviar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnviar.ImageIndex = 3
        Me.btnEnviar.ImageList = Me.ImageList1
        Me.btnEnviar.Location = New System.Drawing.Point(246, 438)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(86, 57)
        Me.btnEnviar.TabIndex = 11
        Me.btnEnviar.Text = "  Enviar"
        Me.btnEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnviar.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 456)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(136, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 33
        Me.PictureBox1.TabStop = False
        '
        'StatusComm1
        '
        Me.StatusComm1.BackgroundImage = CType(resources.GetObject("StatusComm1.BackgroundImage"), System.Drawing.Image)
        Me.StatusComm1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusComm1.BaudRate = "9600"
        Me.StatusComm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusComm1.CommPort = "COM1"
        Me.StatusComm1.Location = New System.Drawing.Point(60, 115)
        Me.StatusComm1.Name = "StatusComm1"
        Me.StatusComm1.Size = New System.Drawing.Size(276, 272)
        Me.StatusComm1.TabIndex = 34
        Me.StatusComm1.ValorFinal = 100
        Me.StatusComm1.ValorInicial = 0
        Me.StatusComm1.Visible = False
        '
        'ProtocoloSerial1
        '
        Me.ProtocoloSerial1.BaudRate = 9600
        Me.ProtocoloSerial1.Location = New System.Drawing.Point(482, 363)
        Me.ProtocoloSerial1.Name = "ProtocoloSerial1"
        Me.ProtocoloSerial1.PortaSerial = "COM1"
        Me.ProtocoloSerial1.Size = New System.Drawing.Size(89, 17)
        Me.ProtocoloSerial1.TabIndex = 1
        '
        'frmSpreadSpectrum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(397, 503)
        Me.Controls.Add(Me.StatusComm1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.btnAbrir)
        Me.Controls.Add(Me.grpConfiguracoesPC)
        Me.Controls.Add(Me.btnLer)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ProtocoloSerial1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmSpreadSpectrum"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elneno Config - Rádio Modem Spread Spectrum"
        Me.grpConfiguracoesPC.ResumeLayout(False)
        Me.grpConfiguracoesPC.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numSenhaDeRede, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.numEndDest6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEndDest5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEndDest4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEndDest3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEndDest2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEndDest1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTentativasBroad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTentativasTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCanal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.numChave7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChave6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChave5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChave4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChave3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChave2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChave1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpConfiguracoesPC As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbPortas As System.Windows.Forms.ComboBox
    Friend WithEvents ProtocoloSerial1 As WindowsApplication1.ProtocoloSerial
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbPacotes As System.Windows.Forms.ComboBox
    Friend WithEvents numSenhaDeRede As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkHabilitarRTS As System.Windows.Forms.CheckBox
    Friend WithEvents chkParidade As System.Windows.Forms.CheckBox
    Friend WithEvents chkFullDuplex As System.Windows.Forms.CheckBox
    Friend WithEvents chkModoModem As System.Windows.Forms.CheckBox
    Friend WithEvents chkServidor As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkEncriptarDados As System.Windows.Forms.CheckBox
    Friend WithEvents numChave1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numChave7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numChave6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numChave5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numChave4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numChave3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numChave2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbBaudRateUnidade As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbPotencia As System.Windows.Forms.ComboBox
    Friend WithEvents numCanal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numTentativasTrans As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numTentativasBroad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numEndDest6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numEndDest5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numEndDest4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numEndDest3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numEndDest2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numEndDest1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents btnAbrir As System.Windows.Forms.Button
    Friend WithEvents btnLer As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnEnviar As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents StatusComm1 As StatusComm.StatusComm

End Class
