''' <summary>
''' Holds a public JalsavelndaServer reference alongside a private Integer counter field.
''' </summary>
Public Class QuantityInputForm
    Public Servidor As JalsavelndaServer
    Private Contador As Integer
End Class
