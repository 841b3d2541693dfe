<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTelecomandoGSM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTelecomandoGSM))
        Me.grpConfiguracoesPC = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmbBaudRate = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmbPortas = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbNumeros8 = New System.Windows.Forms.ComboBox
        Me.cmbNumeros7 = New System.Windows.Forms.ComboBox
        Me.cmbNumeros6 = New System.Windows.Forms.ComboBox
        Me.cmbNumeros5 = New System.Windows.Forms.ComboBox
        Me.cmbNumeros4 = New System.Windows.Forms.ComboBox
        Me.cmbNumeros3 = New System.Windows.Forms.ComboBox
        Me.cmbNumeros2 = New System.Windows.Forms.ComboBox
        Me.cmbNumeros1 = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtMensagemE8 = New System.Windows.Forms.TextBox
        Me.txtMensagemE7 = New System.Windows.Forms.TextBox
        Me.txtMensagemE6 = New System.Windows.Forms.TextBox
        Me.txtMensagemE5 = New System.Windows.Forms.TextBox
        Me.txtMensagemE4 = New System.Windows.Forms.TextBox
        Me.txtMensagemE3 = New System.Windows.Forms.TextBox
        Me.txtMensagemE2 = New System.Windows.Forms.TextBox
        Me.txtMensagemE1 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMensagemS8 = New System.Windows.Forms.TextBox
        Me.txtMensagemS7 = New System.Windows.Forms.TextBox
        Me.txtMensagemS6 = New System.Windows.Forms.TextBox
        Me.txtMensagemS5 = New System.Windows.Forms.TextBox
        Me.txtMensagemS4 = New System.Windows.Forms.TextBox
        Me.txtMensagemS3 = New System.Windows.Forms.TextBox
        Me.txtMensagemS2 = New System.Windows.Forms.TextBox
        Me.txtMensagemS1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.mskNumerosms1 = New System.Windows.Forms.MaskedTextBox
        Me.mskCentromsg = New System.Windows.Forms.MaskedTextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btnSalvar = New System.Windows.Forms.Button
        Me.btnAbrir = New System.Windows.Forms.Button
        Me.btnEnviar = New System.Windows.Forms.Button
        Me.cmbBandaOperacao = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.tabControl1 = New System.Windows.Forms.TabControl
        Me.tabSMS = New System.Windows.Forms.TabPage
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.mskNumerosms3 = New System.Windows.Forms.MaskedTextBox
        Me.mskNumerosms2 = New System.Windows.Forms.MaskedTextBox
        Me.tabEntradas = New System.Windows.Forms.TabPage
        Me.tabSaídas = New System.Windows.Forms.TabPage
        Me.StatusComm1 = New StatusComm.StatusComm
        Me.ProtocoloSerial1 = New ControleSerial.ProtocoloSerial
        Me.btnExit = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.grpConfiguracoesPC.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tabControl1.SuspendLayout()
        Me.tabSMS.SuspendLayout()
        Me.tabEntradas.SuspendLayout()
        Me.tabSaídas.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpConfiguracoesPC
        '
        Me.grpConfiguracoesPC.Controls.Add(Me.Label25)
        Me.grpConfiguracoesPC.Controls.Add(Me.cmbBaudRate)
        Me.grpConfiguracoesPC.Controls.Add(Me.Label26)
        Me.grpConfiguracoesPC.Controls.Add(Me.cmbPortas)
        Me.grpConfiguracoesPC.Location = New System.Drawing.Point(12, 60)
        Me.grpConfiguracoesPC.Name = "grpConfiguracoesPC"
        Me.grpConfiguracoesPC.Size = New System.Drawing.Size(418, 53)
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
        Me.cmbPortas.Size = New System.Drawing.Size(73, 21)
        Me.cmbPortas.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbNumeros8)
        Me.GroupBox1.Controls.Add(Me.cmbNumeros7)
        Me.GroupBox1.Controls.Add(Me.cmbNumeros6)
        Me.GroupBox1.Controls.Add(Me.cmbNumeros5)
        Me.GroupBox1.Controls.Add(Me.cmbNumeros4)
        Me.GroupBox1.Controls.Add(Me.cmbNumeros3)
        Me.GroupBox1.Controls.Add(Me.cmbNumeros2)
        Me.GroupBox1.Controls.Add(Me.cmbNumeros1)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtMensagemE8)
        Me.GroupBox1.Controls.Add(Me.txtMensagemE7)
        Me.GroupBox1.Controls.Add(Me.txtMensagemE6)
        Me.GroupBox1.Controls.Add(Me.txtMensagemE5)
        Me.GroupBox1.Controls.Add(Me.txtMensagemE4)
        Me.GroupBox1.Controls.Add(Me.txtMensagemE3)
        Me.GroupBox1.Controls.Add(Me.txtMensagemE2)
        Me.GroupBox1.Controls.Add(Me.txtMensagemE1)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(397, 308)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Entradas digitais"
        '
        'cmbNumeros8
        '
        Me.cmbNumeros8.FormattingEnabled = True
        Me.cmbNumeros8.Items.AddRange(New Object() {"Telefone 1", "Telefone 2", "Telefone 3", "Telefone 1 e 2", "Telefone 1 e 3", "Telefone 2 e 3", "Telefone 1, 2 e 3"})
        Me.cmbNumeros8.Location = New System.Drawing.Point(213, 263)
        Me.cmbNumeros8.Name = "cmbNumeros8"
        Me.cmbNumeros8.Size = New System.Drawing.Size(132, 21)
        Me.cmbNumeros8.TabIndex = 27
        Me.cmbNumeros8.Text = "Telefone 1, 2 e 3"
        '
        'cmbNumeros7
        '
        Me.cmbNumeros7.FormattingEnabled = True
        Me.cmbNumeros7.Items.AddRange(New Object() {"Telefone 1", "Telefone 2", "Telefone 3", "Telefone 1 e 2", "Telefone 1 e 3", "Telefone 2 e 3", "Telefone 1, 2 e 3"})
        Me.cmbNumeros7.Location = New System.Drawing.Point(213, 237)
        Me.cmbNumeros7.Name = "cmbNumeros7"
        Me.cmbNumeros7.Size = New System.Drawing.Size(132, 21)
        Me.cmbNumeros7.TabIndex = 24
        Me.cmbNumeros7.Text = "Telefone 1, 2 e 3"
        '
        'cmbNumeros6
        '
        Me.cmbNumeros6.FormattingEnabled = True
        Me.cmbNumeros6.Items.AddRange(New Object() {"Telefone 1", "Telefone 2", "Telefone 3", "Telefone 1 e 2", "Telefone 1 e 3", "Telefone 2 e 3", "Telefone 1, 2 e 3"})
        Me.cmbNumeros6.Location = New System.Drawing.Point(213, 211)
        Me.cmbNumeros6.Name = "cmbNumeros6"
        Me.cmbNumeros6.Size = New System.Drawing.Size(132, 21)
        Me.cmbNumeros6.TabIndex = 21
        Me.cmbNumeros6.Text = "Telefone 1, 2 e 3"
        '
        'cmbNumeros5
        '
        Me.cmbNumeros5.FormattingEnabled = True
        Me.cmbNumeros5.Items.AddRange(New Object() {"Telefone 1", "Telefone 2", "Telefone 3", "Telefone 1 e 2", "Telefone 1 e 3", "Telefone 2 e 3", "Telefone 1, 2 e 3"})
        Me.cmbNumeros5.Location = New System.Drawing.Point(213, 185)
        Me.cmbNumeros5.Name = "cmbNumeros5"
        Me.cmbNumeros5.Size = New System.Drawing.Size(132, 21)
        Me.cmbNumeros5.TabIndex = 18
        Me.cmbNumeros5.Text = "Telefone 1, 2 e 3"
        '
        'cmbNumeros4
        '
        Me.cmbNumeros4.FormattingEnabled = True
        Me.cmbNumeros4.Items.AddRange(New Object() {"Telefone 1", "Telefone 2", "Telefone 3", "Telefone 1 e 2", "Telefone 1 e 3", "Telefone 2 e 3", "Telefone 1, 2 e 3"})
        Me.cmbNumeros4.Location = New System.Drawing.Point(213, 159)
        Me.cmbNumeros4.Name = "cmbNumeros4"
        Me.cmbNumeros4.Size = New System.Drawing.Size(132, 21)
        Me.cmbNumeros4.TabIndex = 15
        Me.cmbNumeros4.Text = "Telefone 1, 2 e 3"
        '
        'cmbNumeros3
        '
        Me.cmbNumeros3.FormattingEnabled = True
        Me.cmbNumeros3.Items.AddRange(New Object() {"Telefone 1", "Telefone 2", "Telefone 3", "Telefone 1 e 2", "Telefone 1 e 3", "Telefone 2 e 3", "Telefone 1, 2 e 3"})
        Me.cmbNumeros3.Location = New System.Drawing.Point(213, 133)
        Me.cmbNumeros3.Name = "cmbNumeros3"
        Me.cmbNumeros3.Size = New System.Drawing.Size(132, 21)
        Me.cmbNumeros3.TabIndex = 12
        Me.cmbNumeros3.Text = "Telefone 1, 2 e 3"
        '
        'cmbNumeros2
        '
        Me.cmbNumeros2.FormattingEnabled = True
        Me.cmbNumeros2.Items.AddRange(New Object() {"Telefone 1", "Telefone 2", "Telefone 3", "Telefone 1 e 2", "Telefone 1 e 3", "Telefone 2 e 3", "Telefone 1, 2 e 3"})
        Me.cmbNumeros2.Location = New System.Drawing.Point(213, 107)
        Me.cmbNumeros2.Name = "cmbNumeros2"
        Me.cmbNumeros2.Size = New System.Drawing.Size(132, 21)
        Me.cmbNumeros2.TabIndex = 9
        Me.cmbNumeros2.Text = "Telefone 1, 2 e 3"
        '
        'cmbNumeros1
        '
        Me.cmbNumeros1.FormattingEnabled = True
        Me.cmbNumeros1.Items.AddRange(New Object() {"Telefone 1", "Telefone 2", "Telefone 3", "Telefone 1 e 2", "Telefone 1 e 3", "Telefone 2 e 3", "Telefone 1, 2 e 3"})
        Me.cmbNumeros1.Location = New System.Drawing.Point(213, 81)
        Me.cmbNumeros1.Name = "cmbNumeros1"
        Me.cmbNumeros1.Size = New System.Drawing.Size(132, 21)
        Me.cmbNumeros1.TabIndex = 6
        Me.cmbNumeros1.Text = "Telefone 1, 2 e 3"
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label34.Location = New System.Drawing.Point(210, 63)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(125, 18)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Enviar para"
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label17.Location = New System.Drawing.Point(14, 63)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 18)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Entradas"
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label18.Location = New System.Drawing.Point(68, 63)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(125, 18)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Mensagem"
        '
        'txtMensagemE8
        '
        Me.txtMensagemE8.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemE8.Location = New System.Drawing.Point(71, 263)
        Me.txtMensagemE8.MaxLength = 13
        Me.txtMensagemE8.Name = "txtMensagemE8"
        Me.txtMensagemE8.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemE8.TabIndex = 26
        '
        'txtMensagemE7
        '
        Me.txtMensagemE7.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemE7.Location = New System.Drawing.Point(71, 237)
        Me.txtMensagemE7.MaxLength = 13
        Me.txtMensagemE7.Name = "txtMensagemE7"
        Me.txtMensagemE7.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemE7.TabIndex = 23
        '
        'txtMensagemE6
        '
        Me.txtMensagemE6.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemE6.Location = New System.Drawing.Point(71, 211)
        Me.txtMensagemE6.MaxLength = 13
        Me.txtMensagemE6.Name = "txtMensagemE6"
        Me.txtMensagemE6.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemE6.TabIndex = 20
        '
        'txtMensagemE5
        '
        Me.txtMensagemE5.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemE5.Location = New System.Drawing.Point(71, 185)
        Me.txtMensagemE5.MaxLength = 13
        Me.txtMensagemE5.Name = "txtMensagemE5"
        Me.txtMensagemE5.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemE5.TabIndex = 17
        '
        'txtMensagemE4
        '
        Me.txtMensagemE4.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemE4.Location = New System.Drawing.Point(71, 159)
        Me.txtMensagemE4.MaxLength = 13
        Me.txtMensagemE4.Name = "txtMensagemE4"
        Me.txtMensagemE4.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemE4.TabIndex = 14
        '
        'txtMensagemE3
        '
        Me.txtMensagemE3.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemE3.Location = New System.Drawing.Point(71, 133)
        Me.txtMensagemE3.MaxLength = 13
        Me.txtMensagemE3.Name = "txtMensagemE3"
        Me.txtMensagemE3.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemE3.TabIndex = 11
        '
        'txtMensagemE2
        '
        Me.txtMensagemE2.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemE2.Location = New System.Drawing.Point(71, 107)
        Me.txtMensagemE2.MaxLength = 13
        Me.txtMensagemE2.Name = "txtMensagemE2"
        Me.txtMensagemE2.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemE2.TabIndex = 8
        '
        'txtMensagemE1
        '
        Me.txtMensagemE1.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemE1.Location = New System.Drawing.Point(71, 81)
        Me.txtMensagemE1.MaxLength = 13
        Me.txtMensagemE1.Name = "txtMensagemE1"
        Me.txtMensagemE1.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemE1.TabIndex = 5
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(18, 266)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(30, 15)
        Me.Label31.TabIndex = 25
        Me.Label31.Text = "ED8"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(18, 240)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 15)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "ED7"
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(13, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(347, 28)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Mensagem a ser enviada quando a entrada mudar de estado."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(18, 214)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 15)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "ED6"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(18, 188)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 15)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "ED5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(18, 162)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 15)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "ED4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(18, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 15)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "ED3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(18, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "ED2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(18, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "ED1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtMensagemS8)
        Me.GroupBox2.Controls.Add(Me.txtMensagemS7)
        Me.GroupBox2.Controls.Add(Me.txtMensagemS6)
        Me.GroupBox2.Controls.Add(Me.txtMensagemS5)
        Me.GroupBox2.Controls.Add(Me.txtMensagemS4)
        Me.GroupBox2.Controls.Add(Me.txtMensagemS3)
        Me.GroupBox2.Controls.Add(Me.txtMensagemS2)
        Me.GroupBox2.Controls.Add(Me.txtMensagemS1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(397, 308)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Saídas digitais"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(44, -26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Telefone"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(14, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Saídas"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Location = New System.Drawing.Point(68, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Mensagem"
        '
        'txtMensagemS8
        '
        Me.txtMensagemS8.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemS8.Location = New System.Drawing.Point(71, 263)
        Me.txtMensagemS8.MaxLength = 13
        Me.txtMensagemS8.Name = "txtMensagemS8"
        Me.txtMensagemS8.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemS8.TabIndex = 18
        '
        'txtMensagemS7
        '
        Me.txtMensagemS7.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemS7.Location = New System.Drawing.Point(71, 237)
        Me.txtMensagemS7.MaxLength = 13
        Me.txtMensagemS7.Name = "txtMensagemS7"
        Me.txtMensagemS7.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemS7.TabIndex = 16
        '
        'txtMensagemS6
        '
        Me.txtMensagemS6.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemS6.Location = New System.Drawing.Point(71, 211)
        Me.txtMensagemS6.MaxLength = 13
        Me.txtMensagemS6.Name = "txtMensagemS6"
        Me.txtMensagemS6.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemS6.TabIndex = 14
        '
        'txtMensagemS5
        '
        Me.txtMensagemS5.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemS5.Location = New System.Drawing.Point(71, 185)
        Me.txtMensagemS5.MaxLength = 13
        Me.txtMensagemS5.Name = "txtMensagemS5"
        Me.txtMensagemS5.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemS5.TabIndex = 12
        '
        'txtMensagemS4
        '
        Me.txtMensagemS4.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemS4.Location = New System.Drawing.Point(71, 159)
        Me.txtMensagemS4.MaxLength = 13
        Me.txtMensagemS4.Name = "txtMensagemS4"
        Me.txtMensagemS4.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemS4.TabIndex = 10
        '
        'txtMensagemS3
        '
        Me.txtMensagemS3.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemS3.Location = New System.Drawing.Point(71, 133)
        Me.txtMensagemS3.MaxLength = 13
        Me.txtMensagemS3.Name = "txtMensagemS3"
        Me.txtMensagemS3.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemS3.TabIndex = 8
        '
        'txtMensagemS2
        '
        Me.txtMensagemS2.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemS2.Location = New System.Drawing.Point(71, 107)
        Me.txtMensagemS2.MaxLength = 13
        Me.txtMensagemS2.Name = "txtMensagemS2"
        Me.txtMensagemS2.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemS2.TabIndex = 6
        '
        'txtMensagemS1
        '
        Me.txtMensagemS1.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemS1.Location = New System.Drawing.Point(71, 81)
        Me.txtMensagemS1.MaxLength = 13
        Me.txtMensagemS1.Name = "txtMensagemS1"
        Me.txtMensagemS1.Size = New System.Drawing.Size(125, 21)
        Me.txtMensagemS1.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(18, 266)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 15)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "SD8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(18, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 15)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "SD7"
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(13, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(356, 28)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Mensagem a ser recebida para alterar o estado da saída."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(18, 214)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 15)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "SD6"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(18, 188)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 15)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "SD5"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(18, 162)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 15)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "SD4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(18, 136)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 15)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "SD3"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(18, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 15)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "SD2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(18, 84)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 15)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "SD1"
        '
        'mskNumerosms1
        '
        Me.mskNumerosms1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskNumerosms1.Location = New System.Drawing.Point(113, 132)
        Me.mskNumerosms1.Mask = "(99) 0000-0000"
        Me.mskNumerosms1.Name = "mskNumerosms1"
        Me.mskNumerosms1.Size = New System.Drawing.Size(80, 20)
        Me.mskNumerosms1.TabIndex = 5
        Me.mskNumerosms1.Text = "0000000000"
        Me.mskNumerosms1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskCentromsg
        '
        Me.mskCentromsg.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskCentromsg.Location = New System.Drawing.Point(113, 61)
        Me.mskCentromsg.Mask = "(99) 0000-0000"
        Me.mskCentromsg.Name = "mskCentromsg"
        Me.mskCentromsg.Size = New System.Drawing.Size(80, 20)
        Me.mskCentromsg.TabIndex = 2
        Me.mskCentromsg.Text = "0000000000"
        Me.mskCentromsg.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(63, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Telefone"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(54, 135)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(58, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Telefone 1"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Arquivo Telecomando GSM (*.tgs)|*.tgs"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Arquivo Telecomando GSM (*.tgs)|*.tgs"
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
        Me.btnSalvar.TabIndex = 4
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
        Me.btnAbrir.TabIndex = 3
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
        Me.btnEnviar.Location = New System.Drawing.Point(290, 474)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(86, 57)
        Me.btnEnviar.TabIndex = 2
        Me.btnEnviar.Text = "Enviar"
        Me.btnEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnviar.UseVisualStyleBackColor = False
        '
        'cmbBandaOperacao
        '
        Me.cmbBandaOperacao.AutoCompleteCustomSource.AddRange(New String() {"115.200", "57.600", "38.400", "28.800", "19.200", "14.400", "9.600", "4.800", "2.400", "1.200"})
        Me.cmbBandaOperacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbBandaOperacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbBandaOperacao.FormattingEnabled = True
        Me.cmbBandaOperacao.Items.AddRange(New Object() {"900/1800 MHz", "850/1900 MHz"})
        Me.cmbBandaOperacao.Location = New System.Drawing.Point(113, 263)
        Me.cmbBandaOperacao.Name = "cmbBandaOperacao"
        Me.cmbBandaOperacao.Size = New System.Drawing.Size(97, 21)
        Me.cmbBandaOperacao.TabIndex = 12
        Me.cmbBandaOperacao.Text = "900/1800 MHz"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(48, 266)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(63, 13)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "Frequência:"
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.tabSMS)
        Me.tabControl1.Controls.Add(Me.tabEntradas)
        Me.tabControl1.Controls.Add(Me.tabSaídas)
        Me.tabControl1.Location = New System.Drawing.Point(13, 119)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(417, 346)
        Me.tabControl1.TabIndex = 1
        '
        'tabSMS
        '
        Me.tabSMS.Controls.Add(Me.Label33)
        Me.tabSMS.Controls.Add(Me.Label28)
        Me.tabSMS.Controls.Add(Me.Label24)
        Me.tabSMS.Controls.Add(Me.Label27)
        Me.tabSMS.Controls.Add(Me.cmbBandaOperacao)
        Me.tabSMS.Controls.Add(Me.Label32)
        Me.tabSMS.Controls.Add(Me.Label30)
        Me.tabSMS.Controls.Add(Me.mskNumerosms3)
        Me.tabSMS.Controls.Add(Me.mskNumerosms2)
        Me.tabSMS.Controls.Add(Me.Label22)
        Me.tabSMS.Controls.Add(Me.mskCentromsg)
        Me.tabSMS.Controls.Add(Me.Label23)
        Me.tabSMS.Controls.Add(Me.mskNumerosms1)
        Me.tabSMS.Location = New System.Drawing.Point(4, 22)
        Me.tabSMS.Name = "tabSMS"
        Me.tabSMS.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSMS.Size = New System.Drawing.Size(409, 320)
        Me.tabSMS.TabIndex = 0
        Me.tabSMS.Text = "Geral"
        Me.tabSMS.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label33.Location = New System.Drawing.Point(46, 237)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(104, 13)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "Banda de operação:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(54, 187)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(58, 13)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "Telefone 3"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(54, 161)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 13)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "Telefone 2"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label32.Location = New System.Drawing.Point(46, 105)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(78, 13)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Envio de SMS:"
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label30.Location = New System.Drawing.Point(46, 33)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(186, 16)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Centro de mensagens:"
        '
        'mskNumerosms3
        '
        Me.mskNumerosms3.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskNumerosms3.Location = New System.Drawing.Point(113, 184)
        Me.mskNumerosms3.Mask = "(99) 0000-0000"
        Me.mskNumerosms3.Name = "mskNumerosms3"
        Me.mskNumerosms3.Size = New System.Drawing.Size(80, 20)
        Me.mskNumerosms3.TabIndex = 9
        Me.mskNumerosms3.Text = "0000000000"
        Me.mskNumerosms3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskNumerosms2
        '
        Me.mskNumerosms2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskNumerosms2.Location = New System.Drawing.Point(113, 158)
        Me.mskNumerosms2.Mask = "(99) 0000-0000"
        Me.mskNumerosms2.Name = "mskNumerosms2"
        Me.mskNumerosms2.Size = New System.Drawing.Size(80, 20)
        Me.mskNumerosms2.TabIndex = 7
        Me.mskNumerosms2.Text = "0000000000"
        Me.mskNumerosms2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'tabEntradas
        '
        Me.tabEntradas.Controls.Add(Me.GroupBox1)
        Me.tabEntradas.Location = New System.Drawing.Point(4, 22)
        Me.tabEntradas.Name = "tabEntradas"
        Me.tabEntradas.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEntradas.Size = New System.Drawing.Size(409, 320)
        Me.tabEntradas.TabIndex = 1
        Me.tabEntradas.Text = "Entradas"
        Me.tabEntradas.UseVisualStyleBackColor = True
        '
        'tabSaídas
        '
        Me.tabSaídas.Controls.Add(Me.GroupBox2)
        Me.tabSaídas.Location = New System.Drawing.Point(4, 22)
        Me.tabSaídas.Name = "tabSaídas"
        Me.tabSaídas.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSaídas.Size = New System.Drawing.Size(409, 320)
        Me.tabSaídas.TabIndex = 2
        Me.tabSaídas.Text = "Saídas"
        Me.tabSaídas.UseVisualStyleBackColor = True
        '
        'StatusComm1
        '
        Me.StatusComm1.BackgroundImage = CType(resources.GetObject("StatusComm1.BackgroundImage"), System.Drawing.Image)
        Me.StatusComm1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusComm1.BaudRate = "9600"
        Me.StatusComm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusComm1.CommPort = "COM1"
        Me.StatusComm1.Location = New System.Drawing.Point(83, 135)
        Me.StatusComm1.Name = "StatusComm1"
        Me.StatusComm1.Size = New System.Drawing.Size(275, 273)
        Me.StatusComm1.TabIndex = 31
        Me.StatusComm1.ValorFinal = 100
        Me.StatusComm1.ValorInicial = 0
        Me.StatusComm1.Visible = False
        '
        'ProtocoloSerial1
        '
        Me.ProtocoloSerial1.BaudRate = 9600
        Me.ProtocoloSerial1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProtocoloSerial1.Location = New System.Drawing.Point(319, 577)
        Me.ProtocoloSerial1.Name = "ProtocoloSerial1"
        Me.ProtocoloSerial1.PortaSerial = "COM1"
        Me.ProtocoloSerial1.Size = New System.Drawing.Size(61, 29)
        Me.ProtocoloSerial1.TabIndex = 30
        Me.ProtocoloSerial1.Visible = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.White
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExit.ImageIndex = 3
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(382, 474)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(48, 57)
        Me.btnExit.TabIndex = 35
        Me.btnExit.Text = "Sair"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 471)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(228, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Enviar cópia2.png")
        Me.ImageList1.Images.SetKeyName(1, "salvar vista cópia.png")
        Me.ImageList1.Images.SetKeyName(2, "abrir vista cópia.png")
        Me.ImageList1.Images.SetKeyName(3, "Exit.png")
        '
        'frmTelecomandoGSM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 543)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.StatusComm1)
        Me.Controls.Add(Me.tabControl1)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.btnAbrir)
        Me.Controls.Add(Me.ProtocoloSerial1)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.grpConfiguracoesPC)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmTelecomandoGSM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elneno Config - Telecomando GSM"
        Me.grpConfiguracoesPC.ResumeLayout(False)
        Me.grpConfiguracoesPC.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tabControl1.ResumeLayout(False)
        Me.tabSMS.ResumeLayout(False)
        Me.tabSMS.PerformLayout()
        Me.tabEntradas.ResumeLayout(False)
        Me.tabSaídas.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnEnviar As System.Windows.Forms.Button
    Friend WithEvents grpConfiguracoesPC As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cmbBaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmbPortas As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtMensagemE1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemE8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemE7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemE6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemE5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemE4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemE3 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtMensagemE2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMensagemS8 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemS7 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemS6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemS5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemS4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemS3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMensagemS1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents mskNumerosms1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ProtocoloSerial1 As ControleSerial.ProtocoloSerial
    Friend WithEvents mskCentromsg As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents StatusComm1 As StatusComm.StatusComm
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents btnAbrir As System.Windows.Forms.Button
    Friend WithEvents cmbBandaOperacao As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabSMS As System.Windows.Forms.TabPage
    Friend WithEvents tabEntradas As System.Windows.Forms.TabPage
    Friend WithEvents tabSaídas As System.Windows.Forms.TabPage
    Friend WithEvents mskNumerosms3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskNumerosms2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cmbNumeros1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents cmbNumeros8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNumeros7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNumeros6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNumeros5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNumeros4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNumeros3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNumeros2 As System.Windows.Forms.ComboBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

End Class
