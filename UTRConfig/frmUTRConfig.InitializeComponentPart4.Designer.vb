Partial Public Class frmUTRConfig
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label64
        '
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(60, 13)
        Me.Label64.TabIndex = 24
        Me.Label64.Text = "Frequência"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPontoDeAcessoGSM
        '
        Me.txtPontoDeAcessoGSM.Location = New System.Drawing.Point(114, 108)
        Me.txtPontoDeAcessoGSM.MaxLength = 30
        Me.txtPontoDeAcessoGSM.Name = "txtPontoDeAcessoGSM"
        Me.txtPontoDeAcessoGSM.Size = New System.Drawing.Size(186, 20)
        Me.txtPontoDeAcessoGSM.TabIndex = 2
        '
        'Label53
        '
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(24, 109)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(88, 17)
        Me.Label53.TabIndex = 15
        Me.Label53.Text = "Ponto de acesso"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabGSMGPRS
        '
        Me.tabGSMGPRS.Controls.Add(Me.cmbControleGSM3)
        Me.tabGSMGPRS.Controls.Add(Me.cmbEnviarParaGSM3)
        Me.tabGSMGPRS.Controls.Add(Me.txtMensagemGSM3)
        Me.tabGSMGPRS.Controls.Add(Me.cmbControleGSM2)
        Me.tabGSMGPRS.Controls.Add(Me.cmbEnviarParaGSM2)
        Me.tabGSMGPRS.Controls.Add(Me.txtMensagemGSM2)
        Me.tabGSMGPRS.Controls.Add(Me.cmbControleGSM1)
        Me.tabGSMGPRS.Controls.Add(Me.Label71)
        Me.tabGSMGPRS.Controls.Add(Me.cmbEnviarParaGSM1)
        Me.tabGSMGPRS.Controls.Add(Me.Label63)
        Me.tabGSMGPRS.Controls.Add(Me.Label70)
        Me.tabGSMGPRS.Controls.Add(Me.txtMensagemGSM1)
        Me.tabGSMGPRS.Controls.Add(Me.Label65)
        Me.tabGSMGPRS.Controls.Add(Me.Label66)
        Me.tabGSMGPRS.Controls.Add(Me.Label67)
        Me.tabGSMGPRS.Controls.Add(Me.mskNumerosmsGSM2)
        Me.tabGSMGPRS.Controls.Add(Me.Label68)
        Me.tabGSMGPRS.Controls.Add(Me.mskCentromsgGSM)
        Me.tabGSMGPRS.Controls.Add(Me.Label69)
        Me.tabGSMGPRS.Controls.Add(Me.mskNumerosmsGSM1)
        Me.tabGSMGPRS.Location = New System.Drawing.Point(4, 22)
        Me.tabGSMGPRS.Name = "tabGSMGPRS"
        Me.tabGSMGPRS.Size = New System.Drawing.Size(376, 307)
        Me.tabGSMGPRS.TabIndex = 4
        Me.tabGSMGPRS.Text = "SMS"
        Me.tabGSMGPRS.UseVisualStyleBackColor = True
        '
        'cmbControleGSM3
        '
        Me.cmbControleGSM3.FormattingEnabled = True
        Me.cmbControleGSM3.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControleGSM3.Location = New System.Drawing.Point(268, 240)
        Me.cmbControleGSM3.Name = "cmbControleGSM3"
        Me.cmbControleGSM3.Size = New System.Drawing.Size(46, 21)
        Me.cmbControleGSM3.TabIndex = 12
        Me.cmbControleGSM3.Text = "--"
        '
        'cmbEnviarParaGSM3
        '
        Me.cmbEnviarParaGSM3.FormattingEnabled = True
        Me.cmbEnviarParaGSM3.Items.AddRange(New Object() {"Telefone 1", "Telefone 2", "Telefone 1 e 2"})
        Me.cmbEnviarParaGSM3.Location = New System.Drawing.Point(170, 240)
        Me.cmbEnviarParaGSM3.Name = "cmbEnviarParaGSM3"
        Me.cmbEnviarParaGSM3.Size = New System.Drawing.Size(92, 21)
        Me.cmbEnviarParaGSM3.TabIndex = 11
        Me.cmbEnviarParaGSM3.Text = "Telefone 1 e 2"
        '
        'txtMensagemGSM3
        '
        Me.txtMensagemGSM3.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemGSM3.Location = New System.Drawing.Point(52, 240)
        Me.txtMensagemGSM3.MaxLength = 13
        Me.txtMensagemGSM3.Name = "txtMensagemGSM3"
        Me.txtMensagemGSM3.Size = New System.Drawing.Size(112, 21)
        Me.txtMensagemGSM3.TabIndex = 10
        '
        'cmbControleGSM2
        '
        Me.cmbControleGSM2.FormattingEnabled = True
        Me.cmbControleGSM2.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControleGSM2.Location = New System.Drawing.Point(268, 213)
        Me.cmbControleGSM2.Name = "cmbControleGSM2"
        Me.cmbControleGSM2.Size = New System.Drawing.Size(46, 21)
        Me.cmbControleGSM2.TabIndex = 9
        Me.cmbControleGSM2.Text = "--"
        '
        'cmbEnviarParaGSM2
        '
        Me.cmbEnviarParaGSM2.FormattingEnabled = True
        Me.cmbEnviarParaGSM2.Items.AddRange(New Object() {"Telefone 1", "Telefone 2", "Telefone 1 e 2"})
        Me.cmbEnviarParaGSM2.Location = New System.Drawing.Point(170, 213)
        Me.cmbEnviarParaGSM2.Name = "cmbEnviarParaGSM2"
        Me.cmbEnviarParaGSM2.Size = New System.Drawing.Size(92, 21)
        Me.cmbEnviarParaGSM2.TabIndex = 8
        Me.cmbEnviarParaGSM2.Text = "Telefone 1 e 2"
        '
        'txtMensagemGSM2
        '
        Me.txtMensagemGSM2.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemGSM2.Location = New System.Drawing.Point(52, 213)
        Me.txtMensagemGSM2.MaxLength = 13
        Me.txtMensagemGSM2.Name = "txtMensagemGSM2"
        Me.txtMensagemGSM2.Size = New System.Drawing.Size(112, 21)
        Me.txtMensagemGSM2.TabIndex = 7
        '
        'cmbControleGSM1
        '
        Me.cmbControleGSM1.FormattingEnabled = True
        Me.cmbControleGSM1.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "ED1", "ED2", "ED3", "ED4", "ED5", "ED6", "ED7", "ED8"})
        Me.cmbControleGSM1.Location = New System.Drawing.Point(268, 186)
        Me.cmbControleGSM1.Name = "cmbControleGSM1"
        Me.cmbControleGSM1.Size = New System.Drawing.Size(46, 21)
        Me.cmbControleGSM1.TabIndex = 6
        Me.cmbControleGSM1.Text = "--"
        '
        'Label71
        '
        Me.Label71.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label71.Location = New System.Drawing.Point(265, 168)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(49, 18)
        Me.Label71.TabIndex = 30
        Me.Label71.Text = "Controle"
        '
        'cmbEnviarParaGSM1
        '
        Me.cmbEnviarParaGSM1.FormattingEnabled = True
        Me.cmbEnviarParaGSM1.Items.AddRange(New Object() {"Telefone 1", "Telefone 2", "Telefone 1 e 2"})
        Me.cmbEnviarParaGSM1.Location = New System.Drawing.Point(170, 186)
        Me.cmbEnviarParaGSM1.Name = "cmbEnviarParaGSM1"
        Me.cmbEnviarParaGSM1.Size = New System.Drawing.Size(92, 21)
        Me.cmbEnviarParaGSM1.TabIndex = 5
        Me.cmbEnviarParaGSM1.Text = "Telefone 1 e 2"
        '
        'Label63
        '
        Me.Label63.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label63.Location = New System.Drawing.Point(167, 168)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(79, 18)
        Me.Label63.TabIndex = 27
        Me.Label63.Text = "Enviar para"
        '
        'Label70
        '
        Me.Label70.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label70.Location = New System.Drawing.Point(49, 168)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(125, 18)
        Me.Label70.TabIndex = 26
        Me.Label70.Text = "Mensagens SMS"
        '
        'txtMensagemGSM1
        '
        Me.txtMensagemGSM1.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensagemGSM1.Location = New System.Drawing.Point(52, 186)
        Me.txtMensagemGSM1.MaxLength = 13
        Me.txtMensagemGSM1.Name = "txtMensagemGSM1"
        Me.txtMensagemGSM1.Size = New System.Drawing.Size(112, 21)
        Me.txtMensagemGSM1.TabIndex = 4
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(55, 139)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(58, 13)
        Me.Label65.TabIndex = 19
        Me.Label65.Text = "Telefone 2"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label66.Location = New System.Drawing.Point(47, 92)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(78, 13)
        Me.Label66.TabIndex = 16
        Me.Label66.Text = "Envio de SMS:"
        '
        'Label67
        '
        Me.Label67.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label67.Location = New System.Drawing.Point(47, 42)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(186, 16)
        Me.Label67.TabIndex = 13
        Me.Label67.Text = "Centro de mensagens:"
        '
        'mskNumerosmsGSM2
        '
        Me.mskNumerosmsGSM2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskNumerosmsGSM2.Location = New System.Drawing.Point(114, 136)
        Me.mskNumerosmsGSM2.Mask = "(99) 0000-0000"
        Me.mskNumerosmsGSM2.Name = "mskNumerosmsGSM2"
        Me.mskNumerosmsGSM2.Size = New System.Drawing.Size(80, 20)
        Me.mskNumerosmsGSM2.TabIndex = 3
        Me.mskNumerosmsGSM2.Text = "0000000000"
        Me.mskNumerosmsGSM2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(64, 65)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(49, 13)
        Me.Label68.TabIndex = 14
        Me.Label68.Text = "Telefone"
        '
        'mskCentromsgGSM
        '
        Me.mskCentromsgGSM.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskCentromsgGSM.Location = New System.Drawing.Point(114, 62)
        Me.mskCentromsgGSM.Mask = "(99) 0000-0000"
        Me.mskCentromsgGSM.Name = "mskCentromsgGSM"
        Me.mskCentromsgGSM.Size = New System.Drawing.Size(80, 20)
        Me.mskCentromsgGSM.TabIndex = 1
        Me.mskCentromsgGSM.Text = "0000000000"
        Me.mskCentromsgGSM.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(55, 113)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(58, 13)
        Me.Label69.TabIndex = 17
        Me.Label69.Text = "Telefone 1"
        '
        'mskNumerosmsGSM1
        '
        Me.mskNumerosmsGSM1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.mskNumerosmsGSM1.Location = New System.Drawing.Point(114, 110)
        Me.mskNumerosmsGSM1.Mask = "(99) 0000-0000"
        Me.mskNumerosmsGSM1.Name = "mskNumerosmsGSM1"
        Me.mskNumerosmsGSM1.Size = New System.Drawing.Size(80, 20)
        Me.mskNumerosmsGSM1.TabIndex = 2
        Me.mskNumerosmsGSM1.Text = "0000000000"
        Me.mskNumerosmsGSM1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'tabEntradasGSM
        '
        Me.tabEntradasGSM.Controls.Add(Me.cmbTipoDeControleEntradaGSM2)
        Me.tabEntradasGSM.Controls.Add(Me.Label35)
        Me.tabEntradasGSM.Controls.Add(Me.Label72)
        Me.tabEntradasGSM.Controls.Add(Me.Label34)
        Me.tabEntradasGSM.Controls.Add(Me.Label61)
        Me.tabEntradasGSM.Controls.Add(Me.numFEGSM1)
        Me.tabEntradasGSM.Controls.Add(Me.numSetPointGSM6)
        Me.tabEntradasGSM.Controls.Add(Me.cmboOpcaoEnvioGSM1)
        Me.tabEntradasGSM.Controls.Add(Me.numSetPointGSM5)
        Me.tabEntradasGSM.Controls.Add(Me.Label33)
        Me.tabEntradasGSM.Controls.Add(Me.numSetPointGSM4)
        Me.tabEntradasGSM.Controls.Add(Me.numFEGSM2)
        Me.tabEntradasGSM.Controls.Add(Me.numSetPointGSM3)
        Me.tabEntradasGSM.Controls.Add(Me.cmboOpcaoEnvioGSM2)
        Me.tabEntradasGSM.Controls.Add(Me.numSetPointGSM2)
        Me.tabEntradasGSM.Controls.Add(Me.Label32)
        Me.tabEntradasGSM.Controls.Add(Me.numSetPointGSM1)
        Me.tabEntradasGSM.Controls.Add(Me.numFEGSM3)
        Me.tabEntradasGSM.Controls.Add(Me.Label9)
        Me.tabEntradasGSM.Controls.Add(Me.cmboOpcaoEnvioGSM3)
        Me.tabEntradasGSM.Controls.Add(Me.numNumeroDePulsosGSM1)
        Me.tabEntradasGSM.Controls.Add(Me.Label31)
        Me.tabEntradasGSM.Controls.Add(Me.Label21)
        Me.tabEntradasGSM.Controls.Add(Me.numFEGSM4)
        Me.tabEntradasGSM.Controls.Add(Me.Label22)
        Me.tabEntradasGSM.Controls.Add(Me.cmboOpcaoEnvioGSM4)
        Me.tabEntradasGSM.Controls.Add(Me.cmbTipoDeControleEntradaGSM1)
        Me.tabEntradasGSM.Controls.Add(Me.Label30)
        Me.tabEntradasGSM.Controls.Add(Me.numLitrosPorPulsoGSM1)
        Me.tabEntradasGSM.Controls.Add(Me.numFEGSM5)
        Me.tabEntradasGSM.Controls.Add(Me.Label23)
        Me.tabEntradasGSM.Controls.Add(Me.cmboOpcaoEnvioGSM5)
        Me.tabEntradasGSM.Controls.Add(Me.Label24)
        Me.tabEntradasGSM.Controls.Add(Me.Label29)
        Me.tabEntradasGSM.Controls.Add(Me.Label27)
        Me.tabEntradasGSM.Controls.Add(Me.numFEGSM6)
        Me.tabEntradasGSM.Controls.Add(Me.Label28)
        Me.tabEntradasGSM.Controls.Add(Me.cmboOpcaoEnvioGSM6)
        Me.tabEntradasGSM.Location = New System.Drawing.Point(4, 22)
        Me.tabEntradasGSM.Name = "tabEntradasGSM"
        Me.tabEntradasGSM.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEntradasGSM.Size = New System.Drawing.Size(376, 307)
        Me.tabEntradasGSM.TabIndex = 1
        Me.tabEntradasGSM.Text = "Entradas"
        Me.tabEntradasGSM.UseVisualStyleBackColor = True
        '
        'cmbTipoDeControleEntradaGSM2
        '
        Me.cmbTipoDeControleEntradaGSM2.FormattingEnabled = True
        Me.cmbTipoDeControleEntradaGSM2.Items.AddRange(New Object() {"Status", "Direção de vazão"})
        Me.cmbTipoDeControleEntradaGSM2.Location = New System.Drawing.Point(114, 268)
        Me.cmbTipoDeControleEntradaGSM2.Name = "cmbTipoDeControleEntradaGSM2"
        Me.cmbTipoDeControleEntradaGSM2.Size = New System.Drawing.Size(108, 21)
        Me.cmbTipoDeControleEntradaGSM2.TabIndex = 21
        Me.cmbTipoDeControleEntradaGSM2.Text = "Status"
        '
        'Label35
        '
        Me.Label35.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label35.Location = New System.Drawing.Point(37, 15)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(71, 28)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Entradas Analógicas"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Location = New System.Drawing.Point(45, 269)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(30, 15)
        Me.Label72.TabIndex = 54
        Me.Label72.Text = "ED2"
        Me.Label72.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(42, 49)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(29, 15)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "EA1"
        '
        'Label61
        '
        Me.Label61.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label61.Location = New System.Drawing.Point(274, 26)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(64, 17)
        Me.Label61.TabIndex = 47
        Me.Label61.Text = "Set point %"
        '
        'numFEGSM1
        '
        Me.numFEGSM1.Location = New System.Drawing.Point(114, 46)
        Me.numFEGSM1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEGSM1.Name = "numFEGSM1"
        Me.numFEGSM1.Size = New System.Drawing.Size(47, 20)
        Me.numFEGSM1.TabIndex = 0
        Me.numFEGSM1.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'numSetPointGSM6
        '
        Me.numSetPointGSM6.Enabled = False
        Me.numSetPointGSM6.Location = New System.Drawing.Point(277, 176)
        Me.numSetPointGSM6.Name = "numSetPointGSM6"
        Me.numSetPointGSM6.Size = New System.Drawing.Size(46, 20)
        Me.numSetPointGSM6.TabIndex = 17
        Me.numSetPointGSM6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmboOpcaoEnvioGSM1
        '
        Me.cmboOpcaoEnvioGSM1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmboOpcaoEnvioGSM1.Enabled = False
        Me.cmboOpcaoEnvioGSM1.FormattingEnabled = True
        Me.cmboOpcaoEnvioGSM1.Items.AddRange(New Object() {"Maior que", "Menor que"})
        Me.cmboOpcaoEnvioGSM1.Location = New System.Drawing.Point(181, 46)
        Me.cmboOpcaoEnvioGSM1.Name = "cmboOpcaoEnvioGSM1"
        Me.cmboOpcaoEnvioGSM1.Size = New System.Drawing.Size(76, 21)
        Me.cmboOpcaoEnvioGSM1.TabIndex = 1
        Me.cmboOpcaoEnvioGSM1.Text = "Maior que"
        '
        'numSetPointGSM5
        '
        Me.numSetPointGSM5.Enabled = False
        Me.numSetPointGSM5.Location = New System.Drawing.Point(277, 150)
        Me.numSetPointGSM5.Name = "numSetPointGSM5"
        Me.numSetPointGSM5.Size = New System.Drawing.Size(46, 20)
        Me.numSetPointGSM5.TabIndex = 14
        Me.numSetPointGSM5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(42, 75)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(29, 15)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "EA2"
        '
        'numSetPointGSM4
        '
        Me.numSetPointGSM4.Enabled = False
        Me.numSetPointGSM4.Location = New System.Drawing.Point(277, 124)
        Me.numSetPointGSM4.Name = "numSetPointGSM4"
        Me.numSetPointGSM4.Size = New System.Drawing.Size(46, 20)
        Me.numSetPointGSM4.TabIndex = 11
        Me.numSetPointGSM4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'numFEGSM2
        '
        Me.numFEGSM2.Location = New System.Drawing.Point(114, 72)
        Me.numFEGSM2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEGSM2.Name = "numFEGSM2"
        Me.numFEGSM2.Size = New System.Drawing.Size(47, 20)
        Me.numFEGSM2.TabIndex = 3
        Me.numFEGSM2.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'numSetPointGSM3
        '
        Me.numSetPointGSM3.Enabled = False
        Me.numSetPointGSM3.Location = New System.Drawing.Point(277, 98)
        Me.numSetPointGSM3.Name = "numSetPointGSM3"
        Me.numSetPointGSM3.Size = New System.Drawing.Size(46, 20)
        Me.numSetPointGSM3.TabIndex = 8
        Me.numSetPointGSM3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmboOpcaoEnvioGSM2
        '
        Me.cmboOpcaoEnvioGSM2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmboOpcaoEnvioGSM2.Enabled = False
        Me.cmboOpcaoEnvioGSM2.FormattingEnabled = True
        Me.cmboOpcaoEnvioGSM2.Items.AddRange(New Object() {"Maior que", "Menor que"})
        Me.cmboOpcaoEnvioGSM2.Location = New System.Drawing.Point(181, 72)
        Me.cmboOpcaoEnvioGSM2.Name = "cmboOpcaoEnvioGSM2"
        Me.cmboOpcaoEnvioGSM2.Size = New System.Drawing.Size(76, 21)
        Me.cmboOpcaoEnvioGSM2.TabIndex = 4
        Me.cmboOpcaoEnvioGSM2.Text = "Maior que"
        '
        'numSetPointGSM2
        '
        Me.numSetPointGSM2.Enabled = False
        Me.numSetPointGSM2.Location = New System.Drawing.Point(277, 72)
        Me.numSetPointGSM2.Name = "numSetPointGSM2"
        Me.numSetPointGSM2.Size = New System.Drawing.Size(46, 20)
        Me.numSetPointGSM2.TabIndex = 5
        Me.numSetPointGSM2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(42, 101)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 15)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "EA3"
        '
        'numSetPointGSM1
        '
        Me.numSetPointGSM1.Enabled = False
        Me.numSetPointGSM1.Location = New System.Drawing.Point(277, 46)
        Me.numSetPointGSM1.Name = "numSetPointGSM1"
        Me.numSetPointGSM1.Size = New System.Drawing.Size(46, 20)
        Me.numSetPointGSM1.TabIndex = 2
        Me.numSetPointGSM1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'numFEGSM3
        '
        Me.numFEGSM3.Location = New System.Drawing.Point(114, 98)
        Me.numFEGSM3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEGSM3.Name = "numFEGSM3"
        Me.numFEGSM3.Size = New System.Drawing.Size(47, 20)
        Me.numFEGSM3.TabIndex = 6
        Me.numFEGSM3.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label9.Location = New System.Drawing.Point(275, 211)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 28)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Número de pulsos"
        '
        'cmboOpcaoEnvioGSM3
        '
        Me.cmboOpcaoEnvioGSM3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmboOpcaoEnvioGSM3.Enabled = False
        Me.cmboOpcaoEnvioGSM3.FormattingEnabled = True
        Me.cmboOpcaoEnvioGSM3.Items.AddRange(New Object() {"Maior que", "Menor que"})
        Me.cmboOpcaoEnvioGSM3.Location = New System.Drawing.Point(181, 98)
        Me.cmboOpcaoEnvioGSM3.Name = "cmboOpcaoEnvioGSM3"
        Me.cmboOpcaoEnvioGSM3.Size = New System.Drawing.Size(76, 21)
        Me.cmboOpcaoEnvioGSM3.TabIndex = 7
        Me.cmboOpcaoEnvioGSM3.Text = "Maior que"
        '
        'numNumeroDePulsosGSM1
        '
        Me.numNumeroDePulsosGSM1.Enabled = False
        Me.numNumeroDePulsosGSM1.Location = New System.Drawing.Point(277, 241)
        Me.numNumeroDePulsosGSM1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numNumeroDePulsosGSM1.Name = "numNumeroDePulsosGSM1"
        Me.numNumeroDePulsosGSM1.Size = New System.Drawing.Size(43, 20)
        Me.numNumeroDePulsosGSM1.TabIndex = 20
        Me.numNumeroDePulsosGSM1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(42, 127)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 15)
        Me.Label31.TabIndex = 12
        Me.Label31.Text = "EA4"
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label21.Location = New System.Drawing.Point(224, 211)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 28)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Litros por pulso"
        '
        'numFEGSM4
        '
        Me.numFEGSM4.Location = New System.Drawing.Point(114, 124)
        Me.numFEGSM4.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEGSM4.Name = "numFEGSM4"
        Me.numFEGSM4.Size = New System.Drawing.Size(47, 20)
        Me.numFEGSM4.TabIndex = 9
        Me.numFEGSM4.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label22.Location = New System.Drawing.Point(111, 211)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 28)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "Tipo de controle"
        '
        'cmboOpcaoEnvioGSM4
        '
        Me.cmboOpcaoEnvioGSM4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmboOpcaoEnvioGSM4.Enabled = False
        Me.cmboOpcaoEnvioGSM4.FormattingEnabled = True
        Me.cmboOpcaoEnvioGSM4.Items.AddRange(New Object() {"Maior que", "Menor que"})
        Me.cmboOpcaoEnvioGSM4.Location = New System.Drawing.Point(181, 124)
        Me.cmboOpcaoEnvioGSM4.Name = "cmboOpcaoEnvioGSM4"
        Me.cmboOpcaoEnvioGSM4.Size = New System.Drawing.Size(76, 21)
        Me.cmboOpcaoEnvioGSM4.TabIndex = 10
        Me.cmboOpcaoEnvioGSM4.Text = "Maior que"
        '
        'cmbTipoDeControleEntradaGSM1
        '
        Me.cmbTipoDeControleEntradaGSM1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbTipoDeControleEntradaGSM1.FormattingEnabled = True
        Me.cmbTipoDeControleEntradaGSM1.Items.AddRange(New Object() {"Status", "Cálculo de vazão"})
        Me.cmbTipoDeControleEntradaGSM1.Location = New System.Drawing.Point(114, 241)
        Me.cmbTipoDeControleEntradaGSM1.Name = "cmbTipoDeControleEntradaGSM1"
        Me.cmbTipoDeControleEntradaGSM1.Size = New System.Drawing.Size(108, 21)
        Me.cmbTipoDeControleEntradaGSM1.TabIndex = 18
        Me.cmbTipoDeControleEntradaGSM1.Text = "Status"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(42, 153)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 15)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "EA5"
        '
        'numLitrosPorPulsoGSM1
        '
        Me.numLitrosPorPulsoGSM1.Enabled = False
        Me.numLitrosPorPulsoGSM1.Location = New System.Drawing.Point(228, 241)
        Me.numLitrosPorPulsoGSM1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numLitrosPorPulsoGSM1.Name = "numLitrosPorPulsoGSM1"
        Me.numLitrosPorPulsoGSM1.Size = New System.Drawing.Size(43, 20)
        Me.numLitrosPorPulsoGSM1.TabIndex = 19
        Me.numLitrosPorPulsoGSM1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numFEGSM5
        '
        Me.numFEGSM5.Location = New System.Drawing.Point(114, 150)
        Me.numFEGSM5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEGSM5.Name = "numFEGSM5"
        Me.numFEGSM5.Size = New System.Drawing.Size(47, 20)
        Me.numFEGSM5.TabIndex = 12
        Me.numFEGSM5.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(45, 245)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 15)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "ED1"
        '
        'cmboOpcaoEnvioGSM5
        '
        Me.cmboOpcaoEnvioGSM5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmboOpcaoEnvioGSM5.Enabled = False
        Me.cmboOpcaoEnvioGSM5.FormattingEnabled = True
        Me.cmboOpcaoEnvioGSM5.Items.AddRange(New Object() {"Maior que", "Menor que"})
        Me.cmboOpcaoEnvioGSM5.Location = New System.Drawing.Point(181, 150)
        Me.cmboOpcaoEnvioGSM5.Name = "cmboOpcaoEnvioGSM5"
        Me.cmboOpcaoEnvioGSM5.Size = New System.Drawing.Size(76, 21)
        Me.cmboOpcaoEnvioGSM5.TabIndex = 13
        Me.cmboOpcaoEnvioGSM5.Text = "Maior que"
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label24.Location = New System.Drawing.Point(40, 212)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 28)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "Entradas Digitais"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(42, 179)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 15)
        Me.Label29.TabIndex = 18
        Me.Label29.Text = "EA6"
        '
        'Label27
        '
        Me.Label27.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label27.Location = New System.Drawing.Point(111, 15)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 28)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Fundo de Escala"
        '
        'numFEGSM6
        '
        Me.numFEGSM6.Location = New System.Drawing.Point(114, 176)
        Me.numFEGSM6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFEGSM6.Name = "numFEGSM6"
        Me.numFEGSM6.Size = New System.Drawing.Size(47, 20)
        Me.numFEGSM6.TabIndex = 15
        Me.numFEGSM6.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label28.Location = New System.Drawing.Point(178, 15)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 28)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Enviar SMS caso valor"
        '
        'cmboOpcaoEnvioGSM6
        '
        Me.cmboOpcaoEnvioGSM6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmboOpcaoEnvioGSM6.Enabled = False
        Me.cmboOpcaoEnvioGSM6.FormattingEnabled = True
        Me.cmboOpcaoEnvioGSM6.Items.AddRange(New Object() {"Maior que", "Menor que"})
        Me.cmboOpcaoEnvioGSM6.Location = New System.Drawing.Point(181, 176)
        Me.cmboOpcaoEnvioGSM6.Name = "cmboOpcaoEnvioGSM6"
        Me.cmboOpcaoEnvioGSM6.Size = New System.Drawing.Size(76, 21)
        Me.cmboOpcaoEnvioGSM6.TabIndex = 16
        Me.cmboOpcaoEnvioGSM6.Text = "Maior que"
        '
        'tabSaidasGSM
        '
        Me.tabSaidasGSM.Controls.Add(Me.Label73)
        Me.tabSaidasGSM.Controls.Add(Me.cmbTipoControleGSM8)
        Me.tabSaidasGSM.Controls.Add(Me.cmbTipoControleGSM4)
        Me.tabSaidasGSM.Controls.Add(Me.cmbTipoControleGSM7)
        Me.tabSaidasGSM.Controls.Add(Me.Label47)
        Me.tabSaidasGSM.Controls.Add(Me.cmbTipoControleGSM6)
        Me.tabSaidasGSM.Controls.Add(Me.Label46)
        Me.tabSaidasGSM.Controls.Add(Me.cmbTipoControleGSM5)
        Me.tabSaidasGSM.Controls.Add(Me.Label45)
        Me.tabSaidasGSM.Controls.Add(Me.Label44)
        Me.tabSaidasGSM.Controls.Add(Me.numLigaGSM1)
        Me.tabSaidasGSM.Controls.Add(Me.cmbTipoControleGSM3)
        Me.tabSaidasGSM.Controls.Add(Me.cmbVarControleGSM1)
        Me.tabSaidasGSM.Controls.Add(Me.cmbTipoControleGSM2)
        Me.tabSaidasGSM.Controls.Add(Me.Label43)
        Me.tabSaidasGSM.Controls.Add(Me.cmbTipoControleGSM1)
        Me.tabSaidasGSM.Controls.Add(Me.numDesligaGMS1)
        Me.tabSaidasGSM.Controls.Add(Me.numDesligaGMS8)
        Me.tabSaidasGSM.Controls.Add(Me.Label42)
        Me.tabSaidasGSM.Controls.Add(Me.numDesligaGMS7)
        Me.tabSaidasGSM.Controls.Add(Me.numLigaGSM2)
        Me.tabSaidasGSM.Controls.Add(Me.cmbVarControleGSM8)
        Me.tabSaidasGSM.Controls.Add(Me.cmbVarControleGSM2)
        Me.tabSaidasGSM.Controls.Add(Me.numLigaGSM8)
        Me.tabSaidasGSM.Controls.Add(Me.numDesligaGMS2)
        Me.tabSaidasGSM.Controls.Add(Me.cmbVarControleGSM7)
        Me.tabSaidasGSM.Controls.Add(Me.Label41)
        Me.tabSaidasGSM.Controls.Add(Me.Label36)
        Me.tabSaidasGSM.Controls.Add(Me.numLigaGSM3)
        Me.tabSaidasGSM.Controls.Add(Me.numLigaGSM7)
        Me.tabSaidasGSM.Controls.Add(Me.cmbVarControleGSM3)
        Me.tabSaidasGSM.Controls.Add(Me.Label37)
        Me.tabSaidasGSM.Controls.Add(Me.numDesligaGMS3)
        Me.tabSaidasGSM.Controls.Add(Me.numDesligaGMS6)
        Me.tabSaidasGSM.Controls.Add(Me.Label40)
        Me.tabSaidasGSM.Controls.Add(Me.cmbVarControleGSM6)
        Me.tabSaidasGSM.Controls.Add(Me.numLigaGSM4)
        Me.tabSaidasGSM.Controls.Add(Me.numLigaGSM6)
        Me.tabSaidasGSM.Controls.Add(Me.cmbVarControleGSM4)
        Me.tabSaidasGSM.Controls.Add(Me.Label38)
        Me.tabSaidasGSM.Controls.Add(Me.numDesligaGMS4)
        Me.tabSaidasGSM.Controls.Add(Me.numDesligaGMS5)
        Me.tabSaidasGSM.Controls.Add(Me.Label39)
        Me.tabSaidasGSM.Controls.Add(Me.cmbVarControleGSM5)
        Me.tabSaidasGSM.Controls.Add(Me.numLigaGSM5)
        Me.tabSaidasGSM.Location = New System.Drawing.Point(4, 22)
        Me.tabSaidasGSM.Name = "tabSaidasGSM"
        Me.tabSaidasGSM.Size = New System.Drawing.Size(376, 307)
        Me.tabSaidasGSM.TabIndex = 2
        Me.tabSaidasGSM.Text = "Saídas"
        Me.tabSaidasGSM.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label73.Location = New System.Drawing.Point(74, 30)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(64, 33)
        Me.Label73.TabIndex = 38
        Me.Label73.Text = "Tipo de controle"
        '
        'cmbTipoControleGSM8
        '
        Me.cmbTipoControleGSM8.FormattingEnabled = True
        Me.cmbTipoControleGSM8.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoControleGSM8.Location = New System.Drawing.Point(77, 253)
        Me.cmbTipoControleGSM8.Name = "cmbTipoControleGSM8"
        Me.cmbTipoControleGSM8.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoControleGSM8.TabIndex = 28
        Me.cmbTipoControleGSM8.Text = "Aciona via rede"
        '
        'cmbTipoControleGSM4
        '
        Me.cmbTipoControleGSM4.FormattingEnabled = True
        Me.cmbTipoControleGSM4.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoControleGSM4.Location = New System.Drawing.Point(77, 145)
        Me.cmbTipoControleGSM4.Name = "cmbTipoControleGSM4"
        Me.cmbTipoControleGSM4.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoControleGSM4.TabIndex = 12
        Me.cmbTipoControleGSM4.Text = "Aciona via rede"
        '
        'cmbTipoControleGSM7
        '
        Me.cmbTipoControleGSM7.FormattingEnabled = True
        Me.cmbTipoControleGSM7.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoControleGSM7.Location = New System.Drawing.Point(77, 226)
        Me.cmbTipoControleGSM7.Name = "cmbTipoControleGSM7"
        Me.cmbTipoControleGSM7.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoControleGSM7.TabIndex = 24
        Me.cmbTipoControleGSM7.Text = "Aciona via rede"
        '
        'Label47
        '
        Me.Label47.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label47.Location = New System.Drawing.Point(26, 30)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(71, 33)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "Saídas Digitais"
        '
        'cmbTipoControleGSM6
        '
        Me.cmbTipoControleGSM6.FormattingEnabled = True
        Me.cmbTipoControleGSM6.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoControleGSM6.Location = New System.Drawing.Point(77, 199)
        Me.cmbTipoControleGSM6.Name = "cmbTipoControleGSM6"
        Me.cmbTipoControleGSM6.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoControleGSM6.TabIndex = 20
        Me.cmbTipoControleGSM6.Text = "Aciona via rede"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(28, 67)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(22, 15)
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "S1"
        '
        'cmbTipoControleGSM5
        '
        Me.cmbTipoControleGSM5.FormattingEnabled = True
        Me.cmbTipoControleGSM5.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoControleGSM5.Location = New System.Drawing.Point(77, 172)
        Me.cmbTipoControleGSM5.Name = "cmbTipoControleGSM5"
        Me.cmbTipoControleGSM5.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoControleGSM5.TabIndex = 16
        Me.cmbTipoControleGSM5.Text = "Aciona via rede"
        '
        'Label45
        '
        Me.Label45.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label45.Location = New System.Drawing.Point(249, 30)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(44, 33)
        Me.Label45.TabIndex = 4
        Me.Label45.Text = "Liga em (%)"
        '
        'Label44
        '
        Me.Label44.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label44.Location = New System.Drawing.Point(184, 30)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(64, 33)
        Me.Label44.TabIndex = 3
        Me.Label44.Text = "Variável de controle"
        '
        'numLigaGSM1
        '
        Me.numLigaGSM1.Enabled = False
        Me.numLigaGSM1.Location = New System.Drawing.Point(252, 64)
        Me.numLigaGSM1.Name = "numLigaGSM1"
        Me.numLigaGSM1.Size = New System.Drawing.Size(41, 20)
        Me.numLigaGSM1.TabIndex = 2
        '
        'cmbTipoControleGSM3
        '
        Me.cmbTipoControleGSM3.FormattingEnabled = True
        Me.cmbTipoControleGSM3.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoControleGSM3.Location = New System.Drawing.Point(77, 118)
        Me.cmbTipoControleGSM3.Name = "cmbTipoControleGSM3"
        Me.cmbTipoControleGSM3.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoControleGSM3.TabIndex = 8
        Me.cmbTipoControleGSM3.Text = "Aciona via rede"
        '
        'cmbVarControleGSM1
        '
        Me.cmbVarControleGSM1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVarControleGSM1.Enabled = False
        Me.cmbVarControleGSM1.FormattingEnabled = True
        Me.cmbVarControleGSM1.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via Rede"})
        Me.cmbVarControleGSM1.Location = New System.Drawing.Point(186, 64)
        Me.cmbVarControleGSM1.Name = "cmbVarControleGSM1"
        Me.cmbVarControleGSM1.Size = New System.Drawing.Size(61, 21)
        Me.cmbVarControleGSM1.TabIndex = 1
        '
        'cmbTipoControleGSM2
        '
        Me.cmbTipoControleGSM2.FormattingEnabled = True
        Me.cmbTipoControleGSM2.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoControleGSM2.Location = New System.Drawing.Point(77, 92)
        Me.cmbTipoControleGSM2.Name = "cmbTipoControleGSM2"
        Me.cmbTipoControleGSM2.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoControleGSM2.TabIndex = 4
        Me.cmbTipoControleGSM2.Text = "Aciona via rede"
        '
        'Label43
        '
        Me.Label43.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label43.Location = New System.Drawing.Point(297, 30)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(44, 33)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "Desliga em (%)"
        '
        'cmbTipoControleGSM1
        '
        Me.cmbTipoControleGSM1.FormattingEnabled = True
        Me.cmbTipoControleGSM1.Items.AddRange(New Object() {"Aciona via rede", "ON-OFF"})
        Me.cmbTipoControleGSM1.Location = New System.Drawing.Point(77, 64)
        Me.cmbTipoControleGSM1.Name = "cmbTipoControleGSM1"
        Me.cmbTipoControleGSM1.Size = New System.Drawing.Size(103, 21)
        Me.cmbTipoControleGSM1.TabIndex = 0
        Me.cmbTipoControleGSM1.Text = "Aciona via rede"
        '
        'numDesligaGMS1
        '
        Me.numDesligaGMS1.Enabled = False
        Me.numDesligaGMS1.Location = New System.Drawing.Point(299, 64)
        Me.numDesligaGMS1.Name = "numDesligaGMS1"
        Me.numDesligaGMS1.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaGMS1.TabIndex = 3
        Me.numDesligaGMS1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'numDesligaGMS8
        '
        Me.numDesligaGMS8.Enabled = False
        Me.numDesligaGMS8.Location = New System.Drawing.Point(299, 253)
        Me.numDesligaGMS8.Name = "numDesligaGMS8"
        Me.numDesligaGMS8.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaGMS8.TabIndex = 31
        Me.numDesligaGMS8.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(28, 94)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(22, 15)
        Me.Label42.TabIndex = 10
        Me.Label42.Text = "S2"
        '
        'numDesligaGMS7
        '
        Me.numDesligaGMS7.Enabled = False
        Me.numDesligaGMS7.Location = New System.Drawing.Point(299, 226)
        Me.numDesligaGMS7.Name = "numDesligaGMS7"
        Me.numDesligaGMS7.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaGMS7.TabIndex = 27
        Me.numDesligaGMS7.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'numLigaGSM2
        '
        Me.numLigaGSM2.Enabled = False
        Me.numLigaGSM2.Location = New System.Drawing.Point(252, 91)
        Me.numLigaGSM2.Name = "numLigaGSM2"
        Me.numLigaGSM2.Size = New System.Drawing.Size(41, 20)
        Me.numLigaGSM2.TabIndex = 6
        '
        'cmbVarControleGSM8
        '
        Me.cmbVarControleGSM8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVarControleGSM8.Enabled = False
        Me.cmbVarControleGSM8.FormattingEnabled = True
        Me.cmbVarControleGSM8.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via Rede"})
        Me.cmbVarControleGSM8.Location = New System.Drawing.Point(186, 253)
        Me.cmbVarControleGSM8.Name = "cmbVarControleGSM8"
        Me.cmbVarControleGSM8.Size = New System.Drawing.Size(61, 21)
        Me.cmbVarControleGSM8.TabIndex = 29
    End Sub

End Class
