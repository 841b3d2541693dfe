<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMonitorINNET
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMonitorINNET))
        Me.btnEnviar = New System.Windows.Forms.Button
        Me.grpConfiguracoesPC = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmbBaudRate = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.cmbPortas = New System.Windows.Forms.ComboBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.numEnderecoModbus = New System.Windows.Forms.NumericUpDown
        Me.txtIdentificacao10 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtIdentificacao9 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtIdentificacao8 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtIdentificacao7 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtIdentificacao6 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtIdentificacao5 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtIdentificacao4 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtIdentificacao3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtIdentificacao2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtIdentificacao1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.numDesliga4 = New System.Windows.Forms.NumericUpDown
        Me.cmbControle4 = New System.Windows.Forms.ComboBox
        Me.numLiga4 = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.numDesliga3 = New System.Windows.Forms.NumericUpDown
        Me.cmbControle3 = New System.Windows.Forms.ComboBox
        Me.numLiga3 = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.numDesliga2 = New System.Windows.Forms.NumericUpDown
        Me.cmbControle2 = New System.Windows.Forms.ComboBox
        Me.numLiga2 = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.numDesliga1 = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbControle1 = New System.Windows.Forms.ComboBox
        Me.numLiga1 = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.numEnderecoOrigem = New System.Windows.Forms.NumericUpDown
        Me.StatusComm1 = New StatusComm.StatusComm
        Me.ProtocoloSerial1 = New ControleSerial.ProtocoloSerial
        Me.btnSalvar = New System.Windows.Forms.Button
        Me.btnAbrir = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.grpConfiguracoesPC.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numEnderecoModbus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.numDesliga4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLiga4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesliga3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLiga3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesliga2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLiga2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesliga1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLiga1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEnderecoOrigem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnEnviar
        '
        Me.btnEnviar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnviar.ImageIndex = 0
        Me.btnEnviar.ImageList = Me.ImageList1
        Me.btnEnviar.Location = New System.Drawing.Point(249, 482)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(86, 57)
        Me.btnEnviar.TabIndex = 2
        Me.btnEnviar.Text = "Enviar"
        Me.btnEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnviar.UseVisualStyleBackColor = True
        '
        'grpConfiguracoesPC
        '
        Me.grpConfiguracoesPC.Controls.Add(Me.Label25)
        Me.grpConfiguracoesPC.Controls.Add(Me.cmbBaudRate)
        Me.grpConfiguracoesPC.Controls.Add(Me.Label26)
        Me.grpConfiguracoesPC.Controls.Add(Me.cmbPortas)
        Me.grpConfiguracoesPC.Location = New System.Drawing.Point(11, 62)
        Me.grpConfiguracoesPC.Name = "grpConfiguracoesPC"
        Me.grpConfiguracoesPC.Size = New System.Drawing.Size(373, 53)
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(11, 121)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(378, 353)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(370, 327)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Identificação"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.numEnderecoModbus)
        Me.GroupBox1.Controls.Add(Me.txtIdentificacao10)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.txtIdentificacao9)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtIdentificacao8)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtIdentificacao7)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtIdentificacao6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtIdentificacao5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtIdentificacao4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtIdentificacao3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtIdentificacao2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtIdentificacao1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(365, 321)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Identificação das unidades"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(37, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 20)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Endereço Modbus"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numEnderecoModbus
        '
        Me.numEnderecoModbus.Location = New System.Drawing.Point(151, 22)
        Me.numEnderecoModbus.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numEnderecoModbus.Name = "numEnderecoModbus"
        Me.numEnderecoModbus.Size = New System.Drawing.Size(64, 20)
        Me.numEnderecoModbus.TabIndex = 0
        Me.numEnderecoModbus.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'txtIdentificacao10
        '
        Me.txtIdentificacao10.Location = New System.Drawing.Point(151, 289)
        Me.txtIdentificacao10.MaxLength = 8
        Me.txtIdentificacao10.Name = "txtIdentificacao10"
        Me.txtIdentificacao10.Size = New System.Drawing.Size(138, 20)
        Me.txtIdentificacao10.TabIndex = 21
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(75, 291)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 15)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "Unidade 10"
        '
        'txtIdentificacao9
        '
        Me.txtIdentificacao9.Location = New System.Drawing.Point(151, 265)
        Me.txtIdentificacao9.MaxLength = 8
        Me.txtIdentificacao9.Name = "txtIdentificacao9"
        Me.txtIdentificacao9.Size = New System.Drawing.Size(138, 20)
        Me.txtIdentificacao9.TabIndex = 19
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(75, 267)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 15)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Unidade 9"
        '
        'txtIdentificacao8
        '
        Me.txtIdentificacao8.Location = New System.Drawing.Point(151, 241)
        Me.txtIdentificacao8.MaxLength = 8
        Me.txtIdentificacao8.Name = "txtIdentificacao8"
        Me.txtIdentificacao8.Size = New System.Drawing.Size(138, 20)
        Me.txtIdentificacao8.TabIndex = 17
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(75, 243)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 15)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Unidade 8"
        '
        'txtIdentificacao7
        '
        Me.txtIdentificacao7.Location = New System.Drawing.Point(151, 217)
        Me.txtIdentificacao7.MaxLength = 8
        Me.txtIdentificacao7.Name = "txtIdentificacao7"
        Me.txtIdentificacao7.Size = New System.Drawing.Size(138, 20)
        Me.txtIdentificacao7.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(75, 219)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 15)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Unidade 7"
        '
        'txtIdentificacao6
        '
        Me.txtIdentificacao6.Location = New System.Drawing.Point(151, 193)
        Me.txtIdentificacao6.MaxLength = 8
        Me.txtIdentificacao6.Name = "txtIdentificacao6"
        Me.txtIdentificacao6.Size = New System.Drawing.Size(138, 20)
        Me.txtIdentificacao6.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(75, 195)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 15)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Unidade 6"
        '
        'txtIdentificacao5
        '
        Me.txtIdentificacao5.Location = New System.Drawing.Point(151, 169)
        Me.txtIdentificacao5.MaxLength = 8
        Me.txtIdentificacao5.Name = "txtIdentificacao5"
        Me.txtIdentificacao5.Size = New System.Drawing.Size(138, 20)
        Me.txtIdentificacao5.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(75, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 15)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Unidade 5"
        '
        'txtIdentificacao4
        '
        Me.txtIdentificacao4.Location = New System.Drawing.Point(151, 145)
        Me.txtIdentificacao4.MaxLength = 8
        Me.txtIdentificacao4.Name = "txtIdentificacao4"
        Me.txtIdentificacao4.Size = New System.Drawing.Size(138, 20)
        Me.txtIdentificacao4.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(75, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 15)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Unidade 4"
        '
        'txtIdentificacao3
        '
        Me.txtIdentificacao3.Location = New System.Drawing.Point(151, 121)
        Me.txtIdentificacao3.MaxLength = 8
        Me.txtIdentificacao3.Name = "txtIdentificacao3"
        Me.txtIdentificacao3.Size = New System.Drawing.Size(138, 20)
        Me.txtIdentificacao3.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(75, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Unidade 3"
        '
        'txtIdentificacao2
        '
        Me.txtIdentificacao2.Location = New System.Drawing.Point(151, 96)
        Me.txtIdentificacao2.MaxLength = 8
        Me.txtIdentificacao2.Name = "txtIdentificacao2"
        Me.txtIdentificacao2.Size = New System.Drawing.Size(138, 20)
        Me.txtIdentificacao2.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(75, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Unidade 2"
        '
        'txtIdentificacao1
        '
        Me.txtIdentificacao1.Location = New System.Drawing.Point(151, 72)
        Me.txtIdentificacao1.MaxLength = 8
        Me.txtIdentificacao1.Name = "txtIdentificacao1"
        Me.txtIdentificacao1.Size = New System.Drawing.Size(138, 20)
        Me.txtIdentificacao1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(148, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Identificação"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(75, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Unidade 1"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(72, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 23)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "Unidades"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(370, 327)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Controle"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.numDesliga4)
        Me.GroupBox2.Controls.Add(Me.cmbControle4)
        Me.GroupBox2.Controls.Add(Me.numLiga4)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.numDesliga3)
        Me.GroupBox2.Controls.Add(Me.cmbControle3)
        Me.GroupBox2.Controls.Add(Me.numLiga3)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.numDesliga2)
        Me.GroupBox2.Controls.Add(Me.cmbControle2)
        Me.GroupBox2.Controls.Add(Me.numLiga2)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.numDesliga1)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.cmbControle1)
        Me.GroupBox2.Controls.Add(Me.numLiga1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.numEnderecoOrigem)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(365, 321)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Controle da unidade"
        '
        'numDesliga4
        '
        Me.numDesliga4.Location = New System.Drawing.Point(270, 215)
        Me.numDesliga4.Name = "numDesliga4"
        Me.numDesliga4.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga4.TabIndex = 21
        Me.numDesliga4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmbControle4
        '
        Me.cmbControle4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControle4.FormattingEnabled = True
        Me.cmbControle4.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControle4.Location = New System.Drawing.Point(125, 215)
        Me.cmbControle4.Name = "cmbControle4"
        Me.cmbControle4.Size = New System.Drawing.Size(61, 21)
        Me.cmbControle4.TabIndex = 19
        '
        'numLiga4
        '
        Me.numLiga4.Location = New System.Drawing.Point(215, 215)
        Me.numLiga4.Name = "numLiga4"
        Me.numLiga4.Size = New System.Drawing.Size(41, 20)
        Me.numLiga4.TabIndex = 20
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(53, 218)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 15)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "S4"
        '
        'numDesliga3
        '
        Me.numDesliga3.Location = New System.Drawing.Point(270, 188)
        Me.numDesliga3.Name = "numDesliga3"
        Me.numDesliga3.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga3.TabIndex = 17
        Me.numDesliga3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmbControle3
        '
        Me.cmbControle3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControle3.FormattingEnabled = True
        Me.cmbControle3.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControle3.Location = New System.Drawing.Point(125, 188)
        Me.cmbControle3.Name = "cmbControle3"
        Me.cmbControle3.Size = New System.Drawing.Size(61, 21)
        Me.cmbControle3.TabIndex = 15
        '
        'numLiga3
        '
        Me.numLiga3.Location = New System.Drawing.Point(215, 188)
        Me.numLiga3.Name = "numLiga3"
        Me.numLiga3.Size = New System.Drawing.Size(41, 20)
        Me.numLiga3.TabIndex = 16
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(53, 191)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 15)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "S3"
        '
        'numDesliga2
        '
        Me.numDesliga2.Location = New System.Drawing.Point(270, 161)
        Me.numDesliga2.Name = "numDesliga2"
        Me.numDesliga2.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga2.TabIndex = 13
        Me.numDesliga2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmbControle2
        '
        Me.cmbControle2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControle2.FormattingEnabled = True
        Me.cmbControle2.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControle2.Location = New System.Drawing.Point(125, 161)
        Me.cmbControle2.Name = "cmbControle2"
        Me.cmbControle2.Size = New System.Drawing.Size(61, 21)
        Me.cmbControle2.TabIndex = 11
        '
        'numLiga2
        '
        Me.numLiga2.Location = New System.Drawing.Point(215, 161)
        Me.numLiga2.Name = "numLiga2"
        Me.numLiga2.Size = New System.Drawing.Size(41, 20)
        Me.numLiga2.TabIndex = 12
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(53, 164)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 15)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "S2"
        '
        'numDesliga1
        '
        Me.numDesliga1.Location = New System.Drawing.Point(270, 134)
        Me.numDesliga1.Name = "numDesliga1"
        Me.numDesliga1.Size = New System.Drawing.Size(41, 20)
        Me.numDesliga1.TabIndex = 9
        Me.numDesliga1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label17.Location = New System.Drawing.Point(268, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 33)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Desliga em (%)"
        '
        'cmbControle1
        '
        Me.cmbControle1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbControle1.FormattingEnabled = True
        Me.cmbControle1.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControle1.Location = New System.Drawing.Point(125, 134)
        Me.cmbControle1.Name = "cmbControle1"
        Me.cmbControle1.Size = New System.Drawing.Size(61, 21)
        Me.cmbControle1.TabIndex = 7
        '
        'numLiga1
        '
        Me.numLiga1.Location = New System.Drawing.Point(215, 134)
        Me.numLiga1.Name = "numLiga1"
        Me.numLiga1.Size = New System.Drawing.Size(41, 20)
        Me.numLiga1.TabIndex = 8
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label12.Location = New System.Drawing.Point(123, 98)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 33)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Variável de controle"
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label14.Location = New System.Drawing.Point(213, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 33)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Liga em (%)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(53, 137)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(22, 15)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "S1"
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label16.Location = New System.Drawing.Point(49, 98)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 33)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Saídas Digitais"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(24, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 29)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Endereço de origem dos dados"
        '
        'numEnderecoOrigem
        '
        Me.numEnderecoOrigem.Location = New System.Drawing.Point(126, 47)
        Me.numEnderecoOrigem.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numEnderecoOrigem.Name = "numEnderecoOrigem"
        Me.numEnderecoOrigem.Size = New System.Drawing.Size(60, 20)
        Me.numEnderecoOrigem.TabIndex = 1
        Me.numEnderecoOrigem.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'StatusComm1
        '
        Me.StatusComm1.BackgroundImage = CType(resources.GetObject("StatusComm1.BackgroundImage"), System.Drawing.Image)
        Me.StatusComm1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusComm1.BaudRate = CType("9600", Object)
        Me.StatusComm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusComm1.CommPort = CType("COM1", Object)
        Me.StatusComm1.Location = New System.Drawing.Point(63, 140)
        Me.StatusComm1.Name = "StatusComm1"
        Me.StatusComm1.Size = New System.Drawing.Size(275, 273)
        Me.StatusComm1.TabIndex = 31
        Me.StatusComm1.ValorFinal = CType(100, Object)
        Me.StatusComm1.ValorInicial = CType(0, Object)
        Me.StatusComm1.Visible = False
        '
        'ProtocoloSerial1
        '
        Me.ProtocoloSerial1.BaudRate = CType(9600, Object)
        Me.ProtocoloSerial1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProtocoloSerial1.Location = New System.Drawing.Point(428, 267)
        Me.ProtocoloSerial1.Name = "ProtocoloSerial1"
        Me.ProtocoloSerial1.PortaSerial = CType("COM1", Object)
        Me.ProtocoloSerial1.Size = New System.Drawing.Size(61, 29)
        Me.ProtocoloSerial1.TabIndex = 30
        Me.ProtocoloSerial1.Visible = False
        '
        'btnSalvar
        '
        Me.btnSalvar.BackColor = System.Drawing.Color.White
        Me.btnSalvar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSalvar.ImageIndex = 1
        Me.btnSalvar.ImageList = Me.ImageList1
        Me.btnSalvar.Location = New System.Drawing.Point(105, 6)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(86, 51)
        Me.btnSalvar.TabIndex = 33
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
        Me.btnAbrir.Location = New System.Drawing.Point(13, 6)
        Me.btnAbrir.Name = "btnAbrir"
        Me.btnAbrir.Size = New System.Drawing.Size(86, 51)
        Me.btnAbrir.TabIndex = 32
        Me.btnAbrir.Text = "Abrir "
        Me.btnAbrir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAbrir.UseVisualStyleBackColor = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Arquivo Monitor Innet (*.min)|*.min"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Arquivo Monitor Innet (*.min)|*.min"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(11, 479)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(228, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 34
        Me.PictureBox1.TabStop = False
        '
        'btnExit
        '
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExit.ImageIndex = 3
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(341, 482)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(48, 57)
        Me.btnExit.TabIndex = 35
        Me.btnExit.Text = "Sair"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExit.UseVisualStyleBackColor = True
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
        'frmMonitorINNET
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 552)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.btnAbrir)
        Me.Controls.Add(Me.StatusComm1)
        Me.Controls.Add(Me.ProtocoloSerial1)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.grpConfiguracoesPC)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmMonitorINNET"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elneno Config - Monitor INNET"
        Me.grpConfiguracoesPC.ResumeLayout(False)
        Me.grpConfiguracoesPC.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numEnderecoModbus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.numDesliga4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLiga4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesliga3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLiga3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesliga2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLiga2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesliga1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLiga1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEnderecoOrigem, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents numDesliga4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbControle4 As System.Windows.Forms.ComboBox
    Friend WithEvents numLiga4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents numDesliga3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbControle3 As System.Windows.Forms.ComboBox
    Friend WithEvents numLiga3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents numDesliga2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbControle2 As System.Windows.Forms.ComboBox
    Friend WithEvents numLiga2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numDesliga1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbControle1 As System.Windows.Forms.ComboBox
    Friend WithEvents numLiga1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numEnderecoOrigem As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtIdentificacao10 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificacao9 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificacao8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificacao7 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificacao6 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificacao5 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificacao4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificacao3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificacao2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtIdentificacao1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProtocoloSerial1 As ControleSerial.ProtocoloSerial
    Friend WithEvents StatusComm1 As StatusComm.StatusComm
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents numEnderecoModbus As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents btnAbrir As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

End Class
