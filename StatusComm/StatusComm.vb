''' <summary>
''' Progress panel of one serial exchange: the port and speed in use and how far the exchange has
''' gone. The form that holds it shows and hides it through the Aparecer and Esconder events.
''' </summary>
Public Class StatusComm
    Inherits UserControl

    Public Event Aparecer()
    Public Event Esconder()

    Private lblPorta As New Label
    Private lblSituacao As New Label
    Private barProgresso As New ProgressBar

    Public Property ValorInicial As Integer
    Public Property ValorFinal As Integer = 100

    Public Property CommPort As String
    Public Property BaudRate As String

    Public Sub New()
        lblSituacao.SetBounds(10, 10, 250, 20)
        lblPorta.SetBounds(10, 35, 250, 20)
        barProgresso.SetBounds(10, 60, 250, 20)
        lblSituacao.BackColor = Color.Transparent
        lblPorta.BackColor = Color.Transparent
        Controls.AddRange(New Control() {lblSituacao, lblPorta, barProgresso})
    End Sub

    Public Sub ShowStatus()
        RaiseEvent Aparecer()
    End Sub

    ''' <summary>Shows the port and speed and puts the progress at ValorInicial, at the start of an exchange.</summary>
    Public Sub Start()
        lblSituacao.ForeColor = Color.Black
        lblSituacao.Text = "Comunicando..."
        lblPorta.Text = "Porta: " & CommPort & "   Velocidade: " & BaudRate
        barProgresso.Minimum = ValorInicial
        barProgresso.Maximum = ValorFinal
        barProgresso.Value = ValorInicial
        Refresh()
    End Sub

    ''' <summary>Moves the progress to valor, out of ValorFinal.</summary>
    Public Sub CommSimular(ByVal valor As Integer)
        barProgresso.Maximum = ValorFinal
        barProgresso.Value = Math.Max(barProgresso.Minimum, Math.Min(valor, ValorFinal))
        Refresh()
    End Sub

    ''' <summary>Shows the failure on the panel and waits for the user to see it.</summary>
    Public Sub CommError()
        lblSituacao.ForeColor = Color.Red
        lblSituacao.Text = "Erro de comunicação"
        Refresh()
        MsgBox("Erro de comunicação com o dispositivo.", MsgBoxStyle.Critical, "Erro")
    End Sub

    Public Sub EndStatus()
        RaiseEvent Esconder()
    End Sub

End Class
