Imports System.IO.Ports

Partial Public Class frmUTRConfig
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.cmbVariavelControleConnFlex2.Text = "--"
        Me.numDesligaConnFlex7.Enabled = False
        Me.numDesligaConnFlex7.Location = New System.Drawing.Point(299, 222)
        Me.numDesligaConnFlex7.Name = "numDesligaConnFlex7"
        Me.numDesligaConnFlex7.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaConnFlex7.TabIndex = 27
        Me.numDesligaConnFlex7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.cmbVariavelControleConnFlex4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVariavelControleConnFlex4.Enabled = False
        Me.cmbVariavelControleConnFlex4.FormattingEnabled = True
        Me.cmbVariavelControleConnFlex4.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via rede"})
        Me.cmbVariavelControleConnFlex4.Location = New System.Drawing.Point(187, 141)
        Me.cmbVariavelControleConnFlex4.Name = "cmbVariavelControleConnFlex4"
        Me.cmbVariavelControleConnFlex4.Size = New System.Drawing.Size(61, 21)
        Me.cmbVariavelControleConnFlex4.TabIndex = 13
        Me.cmbVariavelControleConnFlex4.Text = "--"
        Me.numLigaConnFlex7.Enabled = False
        Me.numLigaConnFlex7.Location = New System.Drawing.Point(253, 222)
        Me.numLigaConnFlex7.Name = "numLigaConnFlex7"
        Me.numLigaConnFlex7.Size = New System.Drawing.Size(41, 20)
        Me.numLigaConnFlex7.TabIndex = 26
        Me.Label140.AutoSize = True
        Me.Label140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label140.Location = New System.Drawing.Point(29, 90)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(22, 15)
        Me.Label140.TabIndex = 10
        Me.Label140.Text = "S2"
        Me.cmbTipoDeControleConnFlex7.FormattingEnabled = True
        Me.cmbTipoDeControleConnFlex7.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoDeControleConnFlex7.Location = New System.Drawing.Point(77, 222)
        Me.cmbTipoDeControleConnFlex7.Name = "cmbTipoDeControleConnFlex7"
        Me.cmbTipoDeControleConnFlex7.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoDeControleConnFlex7.TabIndex = 24
        Me.cmbTipoDeControleConnFlex7.Text = "Aciona via rede"
        Me.cmbVariavelControleConnFlex1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVariavelControleConnFlex1.Enabled = False
        Me.cmbVariavelControleConnFlex1.FormattingEnabled = True
        Me.cmbVariavelControleConnFlex1.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via rede"})
        Me.cmbVariavelControleConnFlex1.Location = New System.Drawing.Point(186, 60)
        Me.cmbVariavelControleConnFlex1.Name = "cmbVariavelControleConnFlex1"
        Me.cmbVariavelControleConnFlex1.Size = New System.Drawing.Size(61, 21)
        Me.cmbVariavelControleConnFlex1.TabIndex = 1
        Me.cmbVariavelControleConnFlex1.Text = "--"
        Me.cmbVariavelControleConnFlex7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVariavelControleConnFlex7.Enabled = False
        Me.cmbVariavelControleConnFlex7.FormattingEnabled = True
        Me.cmbVariavelControleConnFlex7.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via rede"})
        Me.cmbVariavelControleConnFlex7.Location = New System.Drawing.Point(187, 222)
        Me.cmbVariavelControleConnFlex7.Name = "cmbVariavelControleConnFlex7"
        Me.cmbVariavelControleConnFlex7.Size = New System.Drawing.Size(61, 21)
        Me.cmbVariavelControleConnFlex7.TabIndex = 25
        Me.cmbVariavelControleConnFlex7.Text = "--"
        Me.Label139.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label139.Location = New System.Drawing.Point(183, 26)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(64, 33)
        Me.Label139.TabIndex = 2
        Me.Label139.Text = "Variável de controle"
        Me.Label131.AutoSize = True
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.Location = New System.Drawing.Point(29, 225)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(22, 15)
        Me.Label131.TabIndex = 35
        Me.Label131.Text = "S7"
        Me.cmbTipoDeControleConnFlex2.FormattingEnabled = True
        Me.cmbTipoDeControleConnFlex2.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoDeControleConnFlex2.Location = New System.Drawing.Point(77, 87)
        Me.cmbTipoDeControleConnFlex2.Name = "cmbTipoDeControleConnFlex2"
        Me.cmbTipoDeControleConnFlex2.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoDeControleConnFlex2.TabIndex = 4
        Me.cmbTipoDeControleConnFlex2.Text = "Aciona via rede"
        Me.numDesligaConnFlex6.Enabled = False
        Me.numDesligaConnFlex6.Location = New System.Drawing.Point(299, 195)
        Me.numDesligaConnFlex6.Name = "numDesligaConnFlex6"
        Me.numDesligaConnFlex6.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaConnFlex6.TabIndex = 23
        Me.numDesligaConnFlex6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Label138.AutoSize = True
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label138.Location = New System.Drawing.Point(29, 63)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(22, 15)
        Me.Label138.TabIndex = 5
        Me.Label138.Text = "S1"
        Me.numLigaConnFlex6.Enabled = False
        Me.numLigaConnFlex6.Location = New System.Drawing.Point(253, 195)
        Me.numLigaConnFlex6.Name = "numLigaConnFlex6"
        Me.numLigaConnFlex6.Size = New System.Drawing.Size(41, 20)
        Me.numLigaConnFlex6.TabIndex = 22
        Me.cmbTipoDeControleConnFlex3.FormattingEnabled = True
        Me.cmbTipoDeControleConnFlex3.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoDeControleConnFlex3.Location = New System.Drawing.Point(77, 114)
        Me.cmbTipoDeControleConnFlex3.Name = "cmbTipoDeControleConnFlex3"
        Me.cmbTipoDeControleConnFlex3.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoDeControleConnFlex3.TabIndex = 8
        Me.cmbTipoDeControleConnFlex3.Text = "Aciona via rede"
        Me.cmbTipoDeControleConnFlex6.FormattingEnabled = True
        Me.cmbTipoDeControleConnFlex6.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoDeControleConnFlex6.Location = New System.Drawing.Point(77, 195)
        Me.cmbTipoDeControleConnFlex6.Name = "cmbTipoDeControleConnFlex6"
        Me.cmbTipoDeControleConnFlex6.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoDeControleConnFlex6.TabIndex = 20
        Me.cmbTipoDeControleConnFlex6.Text = "Aciona via rede"
        Me.Label137.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label137.Location = New System.Drawing.Point(25, 26)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(45, 33)
        Me.Label137.TabIndex = 0
        Me.Label137.Text = "Saídas Digitais"
        Me.cmbVariavelControleConnFlex6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVariavelControleConnFlex6.Enabled = False
        Me.cmbVariavelControleConnFlex6.FormattingEnabled = True
        Me.cmbVariavelControleConnFlex6.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via rede"})
        Me.cmbVariavelControleConnFlex6.Location = New System.Drawing.Point(187, 195)
        Me.cmbVariavelControleConnFlex6.Name = "cmbVariavelControleConnFlex6"
        Me.cmbVariavelControleConnFlex6.Size = New System.Drawing.Size(61, 21)
        Me.cmbVariavelControleConnFlex6.TabIndex = 21
        Me.cmbVariavelControleConnFlex6.Text = "--"
        Me.cmbTipoDeControleConnFlex4.FormattingEnabled = True
        Me.cmbTipoDeControleConnFlex4.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoDeControleConnFlex4.Location = New System.Drawing.Point(77, 141)
        Me.cmbTipoDeControleConnFlex4.Name = "cmbTipoDeControleConnFlex4"
        Me.cmbTipoDeControleConnFlex4.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoDeControleConnFlex4.TabIndex = 12
        Me.cmbTipoDeControleConnFlex4.Text = "Aciona via rede"
        Me.Label132.AutoSize = True
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label132.Location = New System.Drawing.Point(29, 198)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(22, 15)
        Me.Label132.TabIndex = 30
        Me.Label132.Text = "S6"
        Me.Label136.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label136.Location = New System.Drawing.Point(249, 26)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(44, 33)
        Me.Label136.TabIndex = 3
        Me.Label136.Text = "Liga em (%)"
        Me.numDesligaConnFlex5.Enabled = False
        Me.numDesligaConnFlex5.Location = New System.Drawing.Point(299, 168)
        Me.numDesligaConnFlex5.Name = "numDesligaConnFlex5"
        Me.numDesligaConnFlex5.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaConnFlex5.TabIndex = 19
        Me.numDesligaConnFlex5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numLigaConnFlex1.Enabled = False
        Me.numLigaConnFlex1.Location = New System.Drawing.Point(253, 60)
        Me.numLigaConnFlex1.Name = "numLigaConnFlex1"
        Me.numLigaConnFlex1.Size = New System.Drawing.Size(41, 20)
        Me.numLigaConnFlex1.TabIndex = 2
        Me.numLigaConnFlex5.Enabled = False
        Me.numLigaConnFlex5.Location = New System.Drawing.Point(253, 168)
        Me.numLigaConnFlex5.Name = "numLigaConnFlex5"
        Me.numLigaConnFlex5.Size = New System.Drawing.Size(41, 20)
        Me.numLigaConnFlex5.TabIndex = 18
        Me.Label135.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label135.Location = New System.Drawing.Point(298, 26)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(44, 33)
        Me.Label135.TabIndex = 4
        Me.Label135.Text = "Desliga em (%)"
        Me.cmbTipoDeControleConnFlex5.FormattingEnabled = True
        Me.cmbTipoDeControleConnFlex5.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoDeControleConnFlex5.Location = New System.Drawing.Point(77, 168)
        Me.cmbTipoDeControleConnFlex5.Name = "cmbTipoDeControleConnFlex5"
        Me.cmbTipoDeControleConnFlex5.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoDeControleConnFlex5.TabIndex = 16
        Me.cmbTipoDeControleConnFlex5.Text = "Aciona via rede"
        Me.numDesligaConnFlex1.Enabled = False
        Me.numDesligaConnFlex1.Location = New System.Drawing.Point(300, 60)
        Me.numDesligaConnFlex1.Name = "numDesligaConnFlex1"
        Me.numDesligaConnFlex1.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaConnFlex1.TabIndex = 3
        Me.numDesligaConnFlex1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.cmbVariavelControleConnFlex5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVariavelControleConnFlex5.Enabled = False
        Me.cmbVariavelControleConnFlex5.FormattingEnabled = True
        Me.cmbVariavelControleConnFlex5.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via rede"})
        Me.cmbVariavelControleConnFlex5.Location = New System.Drawing.Point(187, 168)
        Me.cmbVariavelControleConnFlex5.Name = "cmbVariavelControleConnFlex5"
        Me.cmbVariavelControleConnFlex5.Size = New System.Drawing.Size(61, 21)
        Me.cmbVariavelControleConnFlex5.TabIndex = 17
        Me.cmbVariavelControleConnFlex5.Text = "--"
        Me.Label134.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label134.Location = New System.Drawing.Point(74, 26)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(64, 33)
        Me.Label134.TabIndex = 1
        Me.Label134.Text = "Tipo de controle"
        Me.Label133.AutoSize = True
        Me.Label133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label133.Location = New System.Drawing.Point(29, 171)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(22, 15)
        Me.Label133.TabIndex = 25
        Me.Label133.Text = "S5"
        Me.numLigaConnFlex2.Enabled = False
        Me.numLigaConnFlex2.Location = New System.Drawing.Point(253, 87)
        Me.numLigaConnFlex2.Name = "numLigaConnFlex2"
        Me.numLigaConnFlex2.Size = New System.Drawing.Size(41, 20)
        Me.numLigaConnFlex2.TabIndex = 6
        Me.numDesligaConnFlex4.Enabled = False
        Me.numDesligaConnFlex4.Location = New System.Drawing.Point(299, 141)
        Me.numDesligaConnFlex4.Name = "numDesligaConnFlex4"
        Me.numDesligaConnFlex4.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaConnFlex4.TabIndex = 15
        Me.numDesligaConnFlex4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numDesligaConnFlex2.Enabled = False
        Me.numDesligaConnFlex2.Location = New System.Drawing.Point(300, 87)
        Me.numDesligaConnFlex2.Name = "numDesligaConnFlex2"
        Me.numDesligaConnFlex2.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaConnFlex2.TabIndex = 7
        Me.numDesligaConnFlex2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numLigaConnFlex4.Enabled = False
        Me.numLigaConnFlex4.Location = New System.Drawing.Point(253, 141)
        Me.numLigaConnFlex4.Name = "numLigaConnFlex4"
        Me.numLigaConnFlex4.Size = New System.Drawing.Size(41, 20)
        Me.numLigaConnFlex4.TabIndex = 14
        Me.numLigaConnFlex3.Enabled = False
        Me.numLigaConnFlex3.Location = New System.Drawing.Point(253, 114)
        Me.numLigaConnFlex3.Name = "numLigaConnFlex3"
        Me.numLigaConnFlex3.Size = New System.Drawing.Size(41, 20)
        Me.numLigaConnFlex3.TabIndex = 10
        Me.numDesligaConnFlex3.Enabled = False
        Me.numDesligaConnFlex3.Location = New System.Drawing.Point(299, 114)
        Me.numDesligaConnFlex3.Name = "numDesligaConnFlex3"
        Me.numDesligaConnFlex3.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaConnFlex3.TabIndex = 11
        Me.numDesligaConnFlex3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.Label121)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.Label128)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.Label122)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.Label129)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.cmbUnidadeEngConnFlex6)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.numFEConnFlex1)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.numFEConnFlex6)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.cmbUnidadeEngConnFlex1)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.Label123)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.Label127)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.cmbUnidadeEngConnFlex5)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.numFEConnFlex2)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.numFEConnFlex5)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.cmbUnidadeEngConnFlex2)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.Label124)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.Label126)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.cmbUnidadeEngConnFlex4)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.numFEConnFlex3)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.numFEConnFlex4)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.cmbUnidadeEngConnFlex3)
        Me.tabEntradasAnalogicasConnflex.Controls.Add(Me.Label125)
        Me.tabEntradasAnalogicasConnflex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.tabEntradasAnalogicasConnflex.Location = New System.Drawing.Point(4, 22)
        Me.tabEntradasAnalogicasConnflex.Name = "tabEntradasAnalogicasConnflex"
        Me.tabEntradasAnalogicasConnflex.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEntradasAnalogicasConnflex.Size = New System.Drawing.Size(376, 307)
        Me.tabEntradasAnalogicasConnflex.TabIndex = 1
        Me.tabEntradasAnalogicasConnflex.Text = "Ent. Analógicas"
        Me.tabEntradasAnalogicasConnflex.UseVisualStyleBackColor = True
        Me.Label121.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label121.Location = New System.Drawing.Point(134, 54)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(64, 28)
        Me.Label121.TabIndex = 1
        Me.Label121.Text = "Fundo de Escala"
        Me.Label128.AutoSize = True
        Me.Label128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label128.Location = New System.Drawing.Point(65, 88)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(29, 15)
        Me.Label128.TabIndex = 3
        Me.Label128.Text = "EA1"
        Me.Label122.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label122.Location = New System.Drawing.Point(224, 54)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(99, 28)
        Me.Label122.TabIndex = 2
        Me.Label122.Text = "Unidade de Engenharia"
        Me.Label129.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label129.Location = New System.Drawing.Point(60, 54)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(71, 28)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "Entradas Analógicas"
        Me.cmbUnidadeEngConnFlex6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeEngConnFlex6.FormattingEnabled = True
        Me.cmbUnidadeEngConnFlex6.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeEngConnFlex6.Location = New System.Drawing.Point(227, 215)
        Me.cmbUnidadeEngConnFlex6.Name = "cmbUnidadeEngConnFlex6"
        Me.cmbUnidadeEngConnFlex6.Size = New System.Drawing.Size(55, 21)
        Me.cmbUnidadeEngConnFlex6.TabIndex = 11
        Me.cmbUnidadeEngConnFlex6.Text = "M3/H"
        Me.numFEConnFlex1.Location = New System.Drawing.Point(137, 85)
        Me.numFEConnFlex1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEConnFlex1.Name = "numFEConnFlex1"
        Me.numFEConnFlex1.Size = New System.Drawing.Size(61, 20)
        Me.numFEConnFlex1.TabIndex = 0
        Me.numFEConnFlex1.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEConnFlex6.Location = New System.Drawing.Point(137, 215)
        Me.numFEConnFlex6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEConnFlex6.Name = "numFEConnFlex6"
        Me.numFEConnFlex6.Size = New System.Drawing.Size(61, 20)
        Me.numFEConnFlex6.TabIndex = 10
        Me.numFEConnFlex6.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.cmbUnidadeEngConnFlex1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeEngConnFlex1.FormattingEnabled = True
        Me.cmbUnidadeEngConnFlex1.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeEngConnFlex1.Location = New System.Drawing.Point(227, 85)
        Me.cmbUnidadeEngConnFlex1.Name = "cmbUnidadeEngConnFlex1"
        Me.cmbUnidadeEngConnFlex1.Size = New System.Drawing.Size(55, 21)
        Me.cmbUnidadeEngConnFlex1.TabIndex = 1
        Me.cmbUnidadeEngConnFlex1.Text = "M3/H"
        Me.Label123.AutoSize = True
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label123.Location = New System.Drawing.Point(65, 218)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(29, 15)
        Me.Label123.TabIndex = 18
        Me.Label123.Text = "EA6"
        Me.Label127.AutoSize = True
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label127.Location = New System.Drawing.Point(65, 114)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(29, 15)
        Me.Label127.TabIndex = 6
        Me.Label127.Text = "EA2"
        Me.cmbUnidadeEngConnFlex5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeEngConnFlex5.FormattingEnabled = True
        Me.cmbUnidadeEngConnFlex5.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeEngConnFlex5.Location = New System.Drawing.Point(227, 189)
        Me.cmbUnidadeEngConnFlex5.Name = "cmbUnidadeEngConnFlex5"
        Me.cmbUnidadeEngConnFlex5.Size = New System.Drawing.Size(55, 21)
        Me.cmbUnidadeEngConnFlex5.TabIndex = 9
        Me.cmbUnidadeEngConnFlex5.Text = "M3/H"
        Me.numFEConnFlex2.Location = New System.Drawing.Point(137, 111)
        Me.numFEConnFlex2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEConnFlex2.Name = "numFEConnFlex2"
        Me.numFEConnFlex2.Size = New System.Drawing.Size(61, 20)
        Me.numFEConnFlex2.TabIndex = 2
        Me.numFEConnFlex2.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEConnFlex5.Location = New System.Drawing.Point(137, 189)
        Me.numFEConnFlex5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEConnFlex5.Name = "numFEConnFlex5"
        Me.numFEConnFlex5.Size = New System.Drawing.Size(61, 20)
        Me.numFEConnFlex5.TabIndex = 8
        Me.numFEConnFlex5.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.cmbUnidadeEngConnFlex2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeEngConnFlex2.FormattingEnabled = True
        Me.cmbUnidadeEngConnFlex2.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeEngConnFlex2.Location = New System.Drawing.Point(227, 111)
        Me.cmbUnidadeEngConnFlex2.Name = "cmbUnidadeEngConnFlex2"
        Me.cmbUnidadeEngConnFlex2.Size = New System.Drawing.Size(55, 21)
        Me.cmbUnidadeEngConnFlex2.TabIndex = 3
        Me.cmbUnidadeEngConnFlex2.Text = "M3/H"
        Me.Label124.AutoSize = True
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124.Location = New System.Drawing.Point(65, 192)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(29, 15)
        Me.Label124.TabIndex = 15
        Me.Label124.Text = "EA5"
        Me.Label126.AutoSize = True
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.Location = New System.Drawing.Point(65, 140)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(29, 15)
        Me.Label126.TabIndex = 9
        Me.Label126.Text = "EA3"
        Me.cmbUnidadeEngConnFlex4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeEngConnFlex4.FormattingEnabled = True
        Me.cmbUnidadeEngConnFlex4.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeEngConnFlex4.Location = New System.Drawing.Point(227, 163)
        Me.cmbUnidadeEngConnFlex4.Name = "cmbUnidadeEngConnFlex4"
        Me.cmbUnidadeEngConnFlex4.Size = New System.Drawing.Size(55, 21)
        Me.cmbUnidadeEngConnFlex4.TabIndex = 7
        Me.cmbUnidadeEngConnFlex4.Text = "M3/H"
        Me.numFEConnFlex3.Location = New System.Drawing.Point(137, 137)
        Me.numFEConnFlex3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEConnFlex3.Name = "numFEConnFlex3"
        Me.numFEConnFlex3.Size = New System.Drawing.Size(61, 20)
        Me.numFEConnFlex3.TabIndex = 4
        Me.numFEConnFlex3.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEConnFlex4.Location = New System.Drawing.Point(137, 163)
        Me.numFEConnFlex4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEConnFlex4.Name = "numFEConnFlex4"
        Me.numFEConnFlex4.Size = New System.Drawing.Size(61, 20)
        Me.numFEConnFlex4.TabIndex = 6
        Me.numFEConnFlex4.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.cmbUnidadeEngConnFlex3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbUnidadeEngConnFlex3.FormattingEnabled = True
        Me.cmbUnidadeEngConnFlex3.Items.AddRange(New Object() {"--", "M3/H", "L/S", "Mts", "Cm", "ºC", "MCA", "BAR", "PSI", "%"})
        Me.cmbUnidadeEngConnFlex3.Location = New System.Drawing.Point(227, 137)
        Me.cmbUnidadeEngConnFlex3.Name = "cmbUnidadeEngConnFlex3"
        Me.cmbUnidadeEngConnFlex3.Size = New System.Drawing.Size(55, 21)
        Me.cmbUnidadeEngConnFlex3.TabIndex = 5
        Me.cmbUnidadeEngConnFlex3.Text = "M3/H"
        Me.Label125.AutoSize = True
        Me.Label125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label125.Location = New System.Drawing.Point(65, 166)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(29, 15)
        Me.Label125.TabIndex = 12
        Me.Label125.Text = "EA4"
        Me.tabSaidasAnalogicasConnflex.Controls.Add(Me.grpSaidasAnalogicas)
        Me.tabSaidasAnalogicasConnflex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.tabSaidasAnalogicasConnflex.Location = New System.Drawing.Point(4, 22)
        Me.tabSaidasAnalogicasConnflex.Name = "tabSaidasAnalogicasConnflex"
        Me.tabSaidasAnalogicasConnflex.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSaidasAnalogicasConnflex.Size = New System.Drawing.Size(376, 307)
        Me.tabSaidasAnalogicasConnflex.TabIndex = 5
        Me.tabSaidasAnalogicasConnflex.Text = "Saídas Analógicas"
        Me.tabSaidasAnalogicasConnflex.UseVisualStyleBackColor = True
        Me.grpSaidasAnalogicas.Controls.Add(Me.Label57)
        Me.grpSaidasAnalogicas.Controls.Add(Me.numGanhoProporcionalConnFlex2)
        Me.grpSaidasAnalogicas.Controls.Add(Me.cmbTipoControleAnConnFlex1)
        Me.grpSaidasAnalogicas.Controls.Add(Me.numGanhoDerivativo2)
        Me.grpSaidasAnalogicas.Controls.Add(Me.Label59)
        Me.grpSaidasAnalogicas.Controls.Add(Me.numGanhoIntegralConnFlex2)
        Me.grpSaidasAnalogicas.Controls.Add(Me.Label58)
        Me.grpSaidasAnalogicas.Controls.Add(Me.Label60)
        Me.grpSaidasAnalogicas.Controls.Add(Me.numGanhoIntegralConnFlex1)
        Me.grpSaidasAnalogicas.Controls.Add(Me.cmbTipoControleAnConnFlex2)
        Me.grpSaidasAnalogicas.Controls.Add(Me.numGanhoDerivativo1)
        Me.grpSaidasAnalogicas.Controls.Add(Me.Label56)
        Me.grpSaidasAnalogicas.Controls.Add(Me.Label54)
        Me.grpSaidasAnalogicas.Controls.Add(Me.Label55)
        Me.grpSaidasAnalogicas.Controls.Add(Me.numGanhoProporcionalConnFlex1)
        Me.grpSaidasAnalogicas.Location = New System.Drawing.Point(0, -6)
        Me.grpSaidasAnalogicas.Name = "grpSaidasAnalogicas"
        Me.grpSaidasAnalogicas.Size = New System.Drawing.Size(374, 311)
        Me.grpSaidasAnalogicas.TabIndex = 27
        Me.grpSaidasAnalogicas.TabStop = False
        Me.Label57.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label57.Location = New System.Drawing.Point(3, 82)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(60, 33)
        Me.Label57.TabIndex = 10
        Me.Label57.Text = "Saídas Analógicas"
        Me.numGanhoProporcionalConnFlex2.Enabled = False
        Me.numGanhoProporcionalConnFlex2.Location = New System.Drawing.Point(182, 143)
        Me.numGanhoProporcionalConnFlex2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numGanhoProporcionalConnFlex2.Name = "numGanhoProporcionalConnFlex2"
        Me.numGanhoProporcionalConnFlex2.Size = New System.Drawing.Size(41, 20)
        Me.numGanhoProporcionalConnFlex2.TabIndex = 5
        Me.cmbTipoControleAnConnFlex1.FormattingEnabled = True
        Me.cmbTipoControleAnConnFlex1.Items.AddRange(New Object() {"Via rede", "PID com EA1", "PID com EA2"})
        Me.cmbTipoControleAnConnFlex1.Location = New System.Drawing.Point(64, 116)
        Me.cmbTipoControleAnConnFlex1.Name = "cmbTipoControleAnConnFlex1"
        Me.cmbTipoControleAnConnFlex1.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoControleAnConnFlex1.TabIndex = 0
        Me.cmbTipoControleAnConnFlex1.Text = "Via Rede"
        Me.numGanhoDerivativo2.Enabled = False
        Me.numGanhoDerivativo2.Location = New System.Drawing.Point(309, 143)
        Me.numGanhoDerivativo2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numGanhoDerivativo2.Name = "numGanhoDerivativo2"
        Me.numGanhoDerivativo2.Size = New System.Drawing.Size(41, 20)
        Me.numGanhoDerivativo2.TabIndex = 7
        Me.Label59.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label59.Location = New System.Drawing.Point(177, 82)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(71, 33)
        Me.Label59.TabIndex = 12
        Me.Label59.Text = "Ganho Proporcional"
        Me.numGanhoIntegralConnFlex2.Enabled = False
        Me.numGanhoIntegralConnFlex2.Location = New System.Drawing.Point(248, 143)
        Me.numGanhoIntegralConnFlex2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numGanhoIntegralConnFlex2.Name = "numGanhoIntegralConnFlex2"
        Me.numGanhoIntegralConnFlex2.Size = New System.Drawing.Size(41, 20)
        Me.numGanhoIntegralConnFlex2.TabIndex = 6
        Me.Label58.AutoSize = True
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Location = New System.Drawing.Point(18, 119)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(22, 15)
        Me.Label58.TabIndex = 15
        Me.Label58.Text = "S1"
        Me.Label60.AutoSize = True
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Location = New System.Drawing.Point(18, 146)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(22, 15)
        Me.Label60.TabIndex = 22
        Me.Label60.Text = "S2"
        Me.numGanhoIntegralConnFlex1.Enabled = False
        Me.numGanhoIntegralConnFlex1.Location = New System.Drawing.Point(248, 116)
        Me.numGanhoIntegralConnFlex1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numGanhoIntegralConnFlex1.Name = "numGanhoIntegralConnFlex1"
        Me.numGanhoIntegralConnFlex1.Size = New System.Drawing.Size(41, 20)
        Me.numGanhoIntegralConnFlex1.TabIndex = 2
        Me.cmbTipoControleAnConnFlex2.FormattingEnabled = True
        Me.cmbTipoControleAnConnFlex2.Items.AddRange(New Object() {"Via rede", "PID com EA1", "PID com EA2"})
        Me.cmbTipoControleAnConnFlex2.Location = New System.Drawing.Point(64, 143)
        Me.cmbTipoControleAnConnFlex2.Name = "cmbTipoControleAnConnFlex2"
        Me.cmbTipoControleAnConnFlex2.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoControleAnConnFlex2.TabIndex = 4
        Me.cmbTipoControleAnConnFlex2.Text = "Via Rede"
        Me.numGanhoDerivativo1.Enabled = False
        Me.numGanhoDerivativo1.Location = New System.Drawing.Point(309, 116)
        Me.numGanhoDerivativo1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numGanhoDerivativo1.Name = "numGanhoDerivativo1"
        Me.numGanhoDerivativo1.Size = New System.Drawing.Size(41, 20)
        Me.numGanhoDerivativo1.TabIndex = 3
        Me.Label56.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label56.Location = New System.Drawing.Point(305, 82)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(61, 33)
        Me.Label56.TabIndex = 21
        Me.Label56.Text = "Ganho Derivativo"
        Me.Label54.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label54.Location = New System.Drawing.Point(61, 82)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(64, 33)
        Me.Label54.TabIndex = 11
        Me.Label54.Text = "Tipo de controle"
        Me.Label55.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label55.Location = New System.Drawing.Point(245, 82)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(71, 33)
        Me.Label55.TabIndex = 20
        Me.Label55.Text = "Ganho Integral"
        Me.numGanhoProporcionalConnFlex1.Enabled = False
        Me.numGanhoProporcionalConnFlex1.Location = New System.Drawing.Point(182, 116)
        Me.numGanhoProporcionalConnFlex1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numGanhoProporcionalConnFlex1.Name = "numGanhoProporcionalConnFlex1"
        Me.numGanhoProporcionalConnFlex1.Size = New System.Drawing.Size(41, 20)
        Me.numGanhoProporcionalConnFlex1.TabIndex = 1
        Me.tabGSM.Controls.Add(Me.tabRedeGSM)
        Me.tabGSM.Controls.Add(Me.tabGSMGPRS)
        Me.tabGSM.Controls.Add(Me.tabEntradasGSM)
        Me.tabGSM.Controls.Add(Me.tabSaidasGSM)
        Me.tabGSM.Location = New System.Drawing.Point(11, 176)
        Me.tabGSM.Multiline = True
        Me.tabGSM.Name = "tabGSM"
        Me.tabGSM.SelectedIndex = 0
        Me.tabGSM.Size = New System.Drawing.Size(384, 333)
        Me.tabGSM.TabIndex = 3
        Me.tabRedeGSM.Controls.Add(Me.mskIP)
        Me.tabRedeGSM.Controls.Add(Me.cmbProtocoloGSM)
        Me.tabRedeGSM.Controls.Add(Me.Label48)
        Me.tabRedeGSM.Controls.Add(Me.numServerPortGSM)
        Me.tabRedeGSM.Controls.Add(Me.Label49)
        Me.tabRedeGSM.Controls.Add(Me.Label50)
        Me.tabRedeGSM.Controls.Add(Me.txtSenhaGSM)
        Me.tabRedeGSM.Controls.Add(Me.Label51)
        Me.tabRedeGSM.Controls.Add(Me.cmbBandaOperacaoGSM)
        Me.tabRedeGSM.Controls.Add(Me.txtUsuatioGSM)
        Me.tabRedeGSM.Controls.Add(Me.Label52)
        Me.tabRedeGSM.Controls.Add(Me.Label64)
        Me.tabRedeGSM.Controls.Add(Me.txtPontoDeAcessoGSM)
        Me.tabRedeGSM.Controls.Add(Me.Label53)
        Me.tabRedeGSM.Location = New System.Drawing.Point(4, 22)
        Me.tabRedeGSM.Name = "tabRedeGSM"
        Me.tabRedeGSM.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRedeGSM.Size = New System.Drawing.Size(376, 307)
        Me.tabRedeGSM.TabIndex = 3
        Me.tabRedeGSM.Text = "GSM/GPRS"
        Me.tabRedeGSM.UseVisualStyleBackColor = True
        Me.mskIP.BeepOnError = True
        Me.mskIP.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me.mskIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mskIP.HideSelection = False
        Me.mskIP.Location = New System.Drawing.Point(114, 187)
        Me.mskIP.Mask = "000,000,000,000"
        Me.mskIP.Name = "mskIP"
        Me.mskIP.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.mskIP.Size = New System.Drawing.Size(92, 20)
        Me.mskIP.TabIndex = 5
        Me.mskIP.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me.cmbProtocoloGSM.FormattingEnabled = True
        Me.cmbProtocoloGSM.Items.AddRange(New Object() {"MODBUS/UDP", "MODBUS/TCP"})
        Me.cmbProtocoloGSM.Location = New System.Drawing.Point(114, 81)
        Me.cmbProtocoloGSM.Name = "cmbProtocoloGSM"
        Me.cmbProtocoloGSM.Size = New System.Drawing.Size(186, 21)
        Me.cmbProtocoloGSM.TabIndex = 1
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(10, 82)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(102, 17)
        Me.Label48.TabIndex = 28
        Me.Label48.Text = "Protocolo"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.numServerPortGSM.Location = New System.Drawing.Point(114, 211)
        Me.numServerPortGSM.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numServerPortGSM.Name = "numServerPortGSM"
        Me.numServerPortGSM.Size = New System.Drawing.Size(92, 20)
        Me.numServerPortGSM.TabIndex = 6
        Me.numServerPortGSM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(24, 214)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 17)
        Me.Label49.TabIndex = 26
        Me.Label49.Text = "Server Port"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(24, 187)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(88, 17)
        Me.Label50.TabIndex = 21
        Me.Label50.Text = "IP Server"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.txtSenhaGSM.Location = New System.Drawing.Point(114, 161)
        Me.txtSenhaGSM.MaxLength = 15
        Me.txtSenhaGSM.Name = "txtSenhaGSM"
        Me.txtSenhaGSM.Size = New System.Drawing.Size(92, 20)
        Me.txtSenhaGSM.TabIndex = 4
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(24, 161)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(88, 17)
        Me.Label51.TabIndex = 19
        Me.Label51.Text = "Senha"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmbBandaOperacaoGSM.AutoCompleteCustomSource.AddRange(New String() {"115.200", "57.600", "38.400", "28.800", "19.200", "14.400", "9.600", "4.800", "2.400", "1.200"})
        Me.cmbBandaOperacaoGSM.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbBandaOperacaoGSM.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbBandaOperacaoGSM.FormattingEnabled = True
        Me.cmbBandaOperacaoGSM.Items.AddRange(New Object() {"900/1800 MHz", "850/1900 MHz"})
        Me.cmbBandaOperacaoGSM.Location = New System.Drawing.Point(114, 54)
        Me.cmbBandaOperacaoGSM.Name = "cmbBandaOperacaoGSM"
        Me.cmbBandaOperacaoGSM.Size = New System.Drawing.Size(97, 21)
        Me.cmbBandaOperacaoGSM.TabIndex = 0
        Me.txtUsuatioGSM.Location = New System.Drawing.Point(114, 134)
        Me.txtUsuatioGSM.MaxLength = 15
        Me.txtUsuatioGSM.Name = "txtUsuatioGSM"
        Me.txtUsuatioGSM.Size = New System.Drawing.Size(92, 20)
        Me.txtUsuatioGSM.TabIndex = 3
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(24, 135)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(88, 17)
        Me.Label52.TabIndex = 17
        Me.Label52.Text = "Usuário"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(51, 57)
    End Sub

End Class
