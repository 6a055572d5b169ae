Public Class ComandaLines : Implements System.IDisposable
  Protected Const EstadoAnuladaAVoluntad As String = "AnuladaAVoluntad"

  ''' <summary>
  ''' A comanda line is identified by both ids together.
  ''' </summary>
  Public Structure ClaveLineaComanda
    Public IdComanda As Integer
    Public IdLinea As Integer
  End Structure

  Private _disposed As Boolean

  Public Sub Dispose() Implements System.IDisposable.Dispose
    _disposed = True
  End Sub
End Class
