<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStartup))
        Me.pctRadioModem = New System.Windows.Forms.PictureBox
        Me.lnkRadioModem = New System.Windows.Forms.LinkLabel
        Me.pctUTR = New System.Windows.Forms.PictureBox
        Me.pctTelecomandoGSM = New System.Windows.Forms.PictureBox
        Me.lnkUTR = New System.Windows.Forms.LinkLabel
        Me.lnkTelecomando = New System.Windows.Forms.LinkLabel
        Me.lnkMonitorInnet = New System.Windows.Forms.LinkLabel
        Me.lnkSair = New System.Windows.Forms.LinkLabel
        Me.lnkModemGPRS = New System.Windows.Forms.LinkLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.pctRadioModem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctUTR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctTelecomandoGSM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pctRadioModem
        '
        Me.pctRadioModem.BackColor = System.Drawing.Color.White
        Me.pctRadioModem.Image = My.Resources.Resources.RADIO_MODEM
        Me.pctRadioModem.Location = New System.Drawing.Point(429, 331)
        Me.pctRadioModem.Name = "pctRadioModem"
        Me.pctRadioModem.Size = New System.Drawing.Size(140, 138)
        Me.pctRadioModem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctRadioModem.TabIndex = 0
        Me.pctRadioModem.TabStop = False
        '
        'lnkRadioModem
        '
        Me.lnkRadioModem.ActiveLinkColor = System.Drawing.Color.Orange
        Me.lnkRadioModem.AutoSize = True
        Me.lnkRadioModem.BackColor = System.Drawing.Color.Transparent
        Me.lnkRadioModem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkRadioModem.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkRadioModem.ForeColor = System.Drawing.Color.Blue
        Me.lnkRadioModem.LinkColor = System.Drawing.Color.Gainsboro
        Me.lnkRadioModem.Location = New System.Drawing.Point(72, 173)
        Me.lnkRadioModem.Name = "lnkRadioModem"
        Me.lnkRadioModem.Size = New System.Drawing.Size(310, 28)
        Me.lnkRadioModem.TabIndex = 1
        Me.lnkRadioModem.TabStop = True
        Me.lnkRadioModem.Text = "Rádio Modem RMSS - 900MHz V2"
        Me.lnkRadioModem.UseCompatibleTextRendering = True
        Me.lnkRadioModem.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        'pctUTR
        '
        Me.pctUTR.BackColor = System.Drawing.Color.White
        Me.pctUTR.Image = My.Resources.Resources.UTR
        Me.pctUTR.Location = New System.Drawing.Point(429, 331)
        Me.pctUTR.Name = "pctUTR"
        Me.pctUTR.Size = New System.Drawing.Size(140, 138)
        Me.pctUTR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctUTR.TabIndex = 2
        Me.pctUTR.TabStop = False
        '
        'pctTelecomandoGSM
        '
        Me.pctTelecomandoGSM.BackColor = System.Drawing.Color.White
        Me.pctTelecomandoGSM.Image = My.Resources.Resources.Telecomando_gsm_3
        Me.pctTelecomandoGSM.Location = New System.Drawing.Point(429, 331)
        Me.pctTelecomandoGSM.Name = "pctTelecomandoGSM"
        Me.pctTelecomandoGSM.Size = New System.Drawing.Size(140, 138)
        Me.pctTelecomandoGSM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pctTelecomandoGSM.TabIndex = 3
        Me.pctTelecomandoGSM.TabStop = False
        '
        'lnkUTR
        '
        Me.lnkUTR.ActiveLinkColor = System.Drawing.Color.Orange
        Me.lnkUTR.AutoSize = True
        Me.lnkUTR.BackColor = System.Drawing.Color.Transparent
        Me.lnkUTR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkUTR.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkUTR.ForeColor = System.Drawing.Color.Blue
        Me.lnkUTR.LinkColor = System.Drawing.Color.Gainsboro
        Me.lnkUTR.Location = New System.Drawing.Point(72, 210)
        Me.lnkUTR.Name = "lnkUTR"
        Me.lnkUTR.Size = New System.Drawing.Size(360, 28)
        Me.lnkUTR.TabIndex = 4
        Me.lnkUTR.TabStop = True
        Me.lnkUTR.Text = "UTR's - Unidades de Telemetria Remota"
        Me.lnkUTR.UseCompatibleTextRendering = True
        Me.lnkUTR.VisitedLinkColor = System.Drawing.Color.Navy
        '
        'lnkTelecomando
        '
        Me.lnkTelecomando.ActiveLinkColor = System.Drawing.Color.Orange
        Me.lnkTelecomando.AutoSize = True
        Me.lnkTelecomando.BackColor = System.Drawing.Color.Transparent
        Me.lnkTelecomando.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkTelecomando.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkTelecomando.ForeColor = System.Drawing.Color.Blue
        Me.lnkTelecomando.LinkColor = System.Drawing.Color.Gainsboro
        Me.lnkTelecomando.Location = New System.Drawing.Point(72, 247)
        Me.lnkTelecomando.Name = "lnkTelecomando"
        Me.lnkTelecomando.Size = New System.Drawing.Size(175, 28)
        Me.lnkTelecomando.TabIndex = 5
        Me.lnkTelecomando.TabStop = True
        Me.lnkTelecomando.Text = "Telecomando GSM"
        Me.lnkTelecomando.UseCompatibleTextRendering = True
        Me.lnkTelecomando.VisitedLinkColor = System.Drawing.Color.Navy
        '
        'lnkMonitorInnet
        '
        Me.lnkMonitorInnet.ActiveLinkColor = System.Drawing.Color.Orange
        Me.lnkMonitorInnet.AutoSize = True
        Me.lnkMonitorInnet.BackColor = System.Drawing.Color.Transparent
        Me.lnkMonitorInnet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkMonitorInnet.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkMonitorInnet.ForeColor = System.Drawing.Color.Blue
        Me.lnkMonitorInnet.LinkColor = System.Drawing.Color.Gainsboro
        Me.lnkMonitorInnet.Location = New System.Drawing.Point(72, 284)
        Me.lnkMonitorInnet.Name = "lnkMonitorInnet"
        Me.lnkMonitorInnet.Size = New System.Drawing.Size(226, 28)
        Me.lnkMonitorInnet.TabIndex = 6
        Me.lnkMonitorInnet.TabStop = True
        Me.lnkMonitorInnet.Text = "Monitor INNET - 900MHz"
        Me.lnkMonitorInnet.UseCompatibleTextRendering = True
        Me.lnkMonitorInnet.VisitedLinkColor = System.Drawing.Color.Navy
        '
        'lnkSair
        '
        Me.lnkSair.ActiveLinkColor = System.Drawing.Color.Orange
        Me.lnkSair.AutoSize = True
        Me.lnkSair.BackColor = System.Drawing.Color.Transparent
        Me.lnkSair.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkSair.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkSair.LinkColor = System.Drawing.Color.Gainsboro
        Me.lnkSair.Location = New System.Drawing.Point(749, 537)
        Me.lnkSair.Name = "lnkSair"
        Me.lnkSair.Size = New System.Drawing.Size(33, 23)
        Me.lnkSair.TabIndex = 7
        Me.lnkSair.TabStop = True
        Me.lnkSair.Text = "Sair"
        Me.lnkSair.UseCompatibleTextRendering = True
        Me.lnkSair.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        'lnkModemGPRS
        '
        Me.lnkModemGPRS.ActiveLinkColor = System.Drawing.Color.Orange
        Me.lnkModemGPRS.AutoSize = True
        Me.lnkModemGPRS.BackColor = System.Drawing.Color.Transparent
        Me.lnkModemGPRS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkModemGPRS.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkModemGPRS.ForeColor = System.Drawing.Color.Blue
        Me.lnkModemGPRS.LinkColor = System.Drawing.Color.Gainsboro
        Me.lnkModemGPRS.Location = New System.Drawing.Point(72, 321)
        Me.lnkModemGPRS.Name = "lnkModemGPRS"
        Me.lnkModemGPRS.Size = New System.Drawing.Size(299, 28)
        Me.lnkModemGPRS.TabIndex = 8
        Me.lnkModemGPRS.TabStop = True
        Me.lnkModemGPRS.Text = "Modem Programável GSM/GPRS"
        Me.lnkModemGPRS.UseCompatibleTextRendering = True
        Me.lnkModemGPRS.VisitedLinkColor = System.Drawing.Color.Navy
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(727, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Versão 2.01"
        '
        'frmStartup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.fundo_elneno_cópia4
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(794, 569)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lnkModemGPRS)
        Me.Controls.Add(Me.lnkSair)
        Me.Controls.Add(Me.lnkMonitorInnet)
        Me.Controls.Add(Me.lnkTelecomando)
        Me.Controls.Add(Me.lnkUTR)
        Me.Controls.Add(Me.pctTelecomandoGSM)
        Me.Controls.Add(Me.pctUTR)
        Me.Controls.Add(Me.lnkRadioModem)
        Me.Controls.Add(Me.pctRadioModem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmStartup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elneno Config"
        CType(Me.pctRadioModem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctUTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctTelecomandoGSM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pctRadioModem As System.Windows.Forms.PictureBox
    Friend WithEvents lnkRadioModem As System.Windows.Forms.LinkLabel
    Friend WithEvents pctUTR As System.Windows.Forms.PictureBox
    Friend WithEvents pctTelecomandoGSM As System.Windows.Forms.PictureBox
    Friend WithEvents lnkUTR As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTelecomando As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkMonitorInnet As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSair As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkModemGPRS As System.Windows.Forms.LinkLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
