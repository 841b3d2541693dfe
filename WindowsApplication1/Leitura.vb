''' <summary>
''' Plain data holder pairing an array of any element type with one string, without behavior.
''' </summary>
Public Class Leitura
    Public Valores As Array
    Public Valor As String
End Class
