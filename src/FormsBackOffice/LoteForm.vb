''' <summary>
''' A class holding one private Boolean flag, which starts as False.
''' </summary>
Public Class LoteForm

  Dim mTemporizador As Boolean

End Class
