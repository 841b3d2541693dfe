Partial Class frmUTRConfig
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'NÃO o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUTRConfig))
        Me.cmbVarControleGSM2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVarControleGSM2.Enabled = False
        Me.cmbVarControleGSM2.FormattingEnabled = True
        Me.cmbVarControleGSM2.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via Rede"})
        Me.cmbVarControleGSM2.Location = New System.Drawing.Point(186, 91)
        Me.cmbVarControleGSM2.Name = "cmbVarControleGSM2"
        Me.cmbVarControleGSM2.Size = New System.Drawing.Size(61, 21)
        Me.cmbVarControleGSM2.TabIndex = 5
        '
        'numLigaGSM8
        '
        Me.numLigaGSM8.Enabled = False
        Me.numLigaGSM8.Location = New System.Drawing.Point(252, 253)
        Me.numLigaGSM8.Name = "numLigaGSM8"
        Me.numLigaGSM8.Size = New System.Drawing.Size(41, 20)
        Me.numLigaGSM8.TabIndex = 30
        '
        'numDesligaGMS2
        '
        Me.numDesligaGMS2.Enabled = False
        Me.numDesligaGMS2.Location = New System.Drawing.Point(299, 91)
        Me.numDesligaGMS2.Name = "numDesligaGMS2"
        Me.numDesligaGMS2.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaGMS2.TabIndex = 7
        Me.numDesligaGMS2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'cmbVarControleGSM7
        '
        Me.cmbVarControleGSM7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVarControleGSM7.Enabled = False
        Me.cmbVarControleGSM7.FormattingEnabled = True
        Me.cmbVarControleGSM7.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via Rede"})
        Me.cmbVarControleGSM7.Location = New System.Drawing.Point(186, 226)
        Me.cmbVarControleGSM7.Name = "cmbVarControleGSM7"
        Me.cmbVarControleGSM7.Size = New System.Drawing.Size(61, 21)
        Me.cmbVarControleGSM7.TabIndex = 25
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(28, 121)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(22, 15)
        Me.Label41.TabIndex = 14
        Me.Label41.Text = "S3"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(28, 256)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(22, 15)
        Me.Label36.TabIndex = 34
        Me.Label36.Text = "S8"
        '
        'numLigaGSM3
        '
        Me.numLigaGSM3.Enabled = False
        Me.numLigaGSM3.Location = New System.Drawing.Point(252, 118)
        Me.numLigaGSM3.Name = "numLigaGSM3"
        Me.numLigaGSM3.Size = New System.Drawing.Size(41, 20)
        Me.numLigaGSM3.TabIndex = 10
        '
        'numLigaGSM7
        '
        Me.numLigaGSM7.Enabled = False
        Me.numLigaGSM7.Location = New System.Drawing.Point(252, 226)
        Me.numLigaGSM7.Name = "numLigaGSM7"
        Me.numLigaGSM7.Size = New System.Drawing.Size(41, 20)
        Me.numLigaGSM7.TabIndex = 26
        '
        'cmbVarControleGSM3
        '
        Me.cmbVarControleGSM3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVarControleGSM3.Enabled = False
        Me.cmbVarControleGSM3.FormattingEnabled = True
        Me.cmbVarControleGSM3.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via Rede"})
        Me.cmbVarControleGSM3.Location = New System.Drawing.Point(186, 118)
        Me.cmbVarControleGSM3.Name = "cmbVarControleGSM3"
        Me.cmbVarControleGSM3.Size = New System.Drawing.Size(61, 21)
        Me.cmbVarControleGSM3.TabIndex = 9
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(28, 229)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(22, 15)
        Me.Label37.TabIndex = 30
        Me.Label37.Text = "S7"
        '
        'numDesligaGMS3
        '
        Me.numDesligaGMS3.Enabled = False
        Me.numDesligaGMS3.Location = New System.Drawing.Point(299, 118)
        Me.numDesligaGMS3.Name = "numDesligaGMS3"
        Me.numDesligaGMS3.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaGMS3.TabIndex = 11
        Me.numDesligaGMS3.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'numDesligaGMS6
        '
        Me.numDesligaGMS6.Enabled = False
        Me.numDesligaGMS6.Location = New System.Drawing.Point(299, 199)
        Me.numDesligaGMS6.Name = "numDesligaGMS6"
        Me.numDesligaGMS6.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaGMS6.TabIndex = 23
        Me.numDesligaGMS6.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(28, 148)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(22, 15)
        Me.Label40.TabIndex = 18
        Me.Label40.Text = "S4"
        '
        'cmbVarControleGSM6
        '
        Me.cmbVarControleGSM6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVarControleGSM6.Enabled = False
        Me.cmbVarControleGSM6.FormattingEnabled = True
        Me.cmbVarControleGSM6.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via Rede"})
        Me.cmbVarControleGSM6.Location = New System.Drawing.Point(186, 199)
        Me.cmbVarControleGSM6.Name = "cmbVarControleGSM6"
        Me.cmbVarControleGSM6.Size = New System.Drawing.Size(61, 21)
        Me.cmbVarControleGSM6.TabIndex = 21
        '
        'numLigaGSM4
        '
        Me.numLigaGSM4.Enabled = False
        Me.numLigaGSM4.Location = New System.Drawing.Point(252, 145)
        Me.numLigaGSM4.Name = "numLigaGSM4"
        Me.numLigaGSM4.Size = New System.Drawing.Size(41, 20)
        Me.numLigaGSM4.TabIndex = 14
        '
        'numLigaGSM6
        '
        Me.numLigaGSM6.Enabled = False
        Me.numLigaGSM6.Location = New System.Drawing.Point(252, 199)
        Me.numLigaGSM6.Name = "numLigaGSM6"
        Me.numLigaGSM6.Size = New System.Drawing.Size(41, 20)
        Me.numLigaGSM6.TabIndex = 22
        '
        'cmbVarControleGSM4
        '
        Me.cmbVarControleGSM4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVarControleGSM4.Enabled = False
        Me.cmbVarControleGSM4.FormattingEnabled = True
        Me.cmbVarControleGSM4.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via Rede"})
        Me.cmbVarControleGSM4.Location = New System.Drawing.Point(186, 145)
        Me.cmbVarControleGSM4.Name = "cmbVarControleGSM4"
        Me.cmbVarControleGSM4.Size = New System.Drawing.Size(61, 21)
        Me.cmbVarControleGSM4.TabIndex = 13
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(28, 202)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 15)
        Me.Label38.TabIndex = 26
        Me.Label38.Text = "S6"
        '
        'numDesligaGMS4
        '
        Me.numDesligaGMS4.Enabled = False
        Me.numDesligaGMS4.Location = New System.Drawing.Point(299, 145)
        Me.numDesligaGMS4.Name = "numDesligaGMS4"
        Me.numDesligaGMS4.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaGMS4.TabIndex = 15
        Me.numDesligaGMS4.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'numDesligaGMS5
        '
        Me.numDesligaGMS5.Enabled = False
        Me.numDesligaGMS5.Location = New System.Drawing.Point(299, 172)
        Me.numDesligaGMS5.Name = "numDesligaGMS5"
        Me.numDesligaGMS5.Size = New System.Drawing.Size(41, 20)
        Me.numDesligaGMS5.TabIndex = 19
        Me.numDesligaGMS5.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(28, 175)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(22, 15)
        Me.Label39.TabIndex = 22
        Me.Label39.Text = "S5"
        '
        'cmbVarControleGSM5
        '
        Me.cmbVarControleGSM5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbVarControleGSM5.Enabled = False
        Me.cmbVarControleGSM5.FormattingEnabled = True
        Me.cmbVarControleGSM5.Items.AddRange(New Object() {"--", "EA1", "EA2", "EA3", "EA4", "EA5", "EA6", "Via Rede"})
        Me.cmbVarControleGSM5.Location = New System.Drawing.Point(186, 172)
        Me.cmbVarControleGSM5.Name = "cmbVarControleGSM5"
        Me.cmbVarControleGSM5.Size = New System.Drawing.Size(61, 21)
        Me.cmbVarControleGSM5.TabIndex = 17
        '
        'numLigaGSM5
        '
        Me.numLigaGSM5.Enabled = False
        Me.numLigaGSM5.Location = New System.Drawing.Point(252, 172)
        Me.numLigaGSM5.Name = "numLigaGSM5"
        Me.numLigaGSM5.Size = New System.Drawing.Size(41, 20)
        Me.numLigaGSM5.TabIndex = 18
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.White
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExit.ImageIndex = 3
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(347, 518)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(48, 57)
        Me.btnExit.TabIndex = 35
        Me.btnExit.Text = "Sair"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(11, 515)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(228, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 36
        Me.PictureBox2.TabStop = False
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
        'frmUTRConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(405, 587)
        Me.Controls.Add(Me.StatusComm1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.btnAbrir)
        Me.Controls.Add(Me.ProtocoloSerial1)
        Me.Controls.Add(Me.grpConfigUTR)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.grpConfiguracoesPC)
        Me.Controls.Add(Me.tabInnet)
        Me.Controls.Add(Me.tabConnflex)
        Me.Controls.Add(Me.tabGSM)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmUTRConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elneno Config - UTR Config"
        CType(Me.numDesliga8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesliga7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaInnet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaInnet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesliga6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaInnet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesliga5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaInnet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesliga4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaInnet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesliga3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaInnet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesliga2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaInnet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesliga1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaInnet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEnderecoOrigemInnet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInnet.ResumeLayout(False)
        Me.tabEntradasInnet.ResumeLayout(False)
        Me.tabEntradasInnet.PerformLayout()
        CType(Me.numNumeroPulsosInnet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLitrosPorPulsonInnet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEInney6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEInnet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEInnet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEInnet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEInnet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEInnet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSaidasInnet.ResumeLayout(False)
        Me.tabSaidasInnet.PerformLayout()
        Me.grpConfiguracoesPC.ResumeLayout(False)
        Me.grpConfiguracoesPC.PerformLayout()
        CType(Me.numEnderecoUnidade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpConfigUTR.ResumeLayout(False)
        Me.grpConfigUTR.PerformLayout()
        Me.tabConnflex.ResumeLayout(False)
        Me.tabGeralConnflex.ResumeLayout(False)
        Me.tabEntradaDigitaisConnflex.ResumeLayout(False)
        Me.tabEntradaDigitaisConnflex.PerformLayout()
        CType(Me.numLitrosPorPulsonConnFlex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNumeroDePulsosConnFlex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSaidasDigitaisConnflex.ResumeLayout(False)
        Me.tabSaidasDigitaisConnflex.PerformLayout()
        CType(Me.numDesligaConnFlex8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaConnFlex8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaConnFlex7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaConnFlex7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaConnFlex6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaConnFlex6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaConnFlex5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaConnFlex1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaConnFlex5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaConnFlex1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaConnFlex2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaConnFlex4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaConnFlex2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaConnFlex4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaConnFlex3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaConnFlex3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEntradasAnalogicasConnflex.ResumeLayout(False)
        Me.tabEntradasAnalogicasConnflex.PerformLayout()
        CType(Me.numFEConnFlex1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEConnFlex6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEConnFlex2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEConnFlex5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEConnFlex3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEConnFlex4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSaidasAnalogicasConnflex.ResumeLayout(False)
        Me.grpSaidasAnalogicas.ResumeLayout(False)
        Me.grpSaidasAnalogicas.PerformLayout()
        CType(Me.numGanhoProporcionalConnFlex2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGanhoDerivativo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGanhoIntegralConnFlex2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGanhoIntegralConnFlex1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGanhoDerivativo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGanhoProporcionalConnFlex1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGSM.ResumeLayout(False)
        Me.tabRedeGSM.ResumeLayout(False)
        Me.tabRedeGSM.PerformLayout()
        CType(Me.numServerPortGSM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGSMGPRS.ResumeLayout(False)
        Me.tabGSMGPRS.PerformLayout()
        Me.tabEntradasGSM.ResumeLayout(False)
        Me.tabEntradasGSM.PerformLayout()
        CType(Me.numFEGSM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetPointGSM6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetPointGSM5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetPointGSM4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEGSM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetPointGSM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetPointGSM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetPointGSM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEGSM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNumeroDePulsosGSM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEGSM4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLitrosPorPulsoGSM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEGSM5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFEGSM6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSaidasGSM.ResumeLayout(False)
        Me.tabSaidasGSM.PerformLayout()
        CType(Me.numLigaGSM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaGMS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaGMS8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaGMS7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaGSM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaGSM8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaGMS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaGSM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaGSM7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaGMS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaGMS6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaGSM4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaGSM6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaGMS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesligaGMS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLigaGSM5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
