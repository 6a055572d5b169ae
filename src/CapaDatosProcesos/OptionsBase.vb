''' <summary>
''' Holds a single Integer, Valor, which is 0 until set.
''' </summary>
Public Class OptionsBase
  Public Valor As Integer
End Class
