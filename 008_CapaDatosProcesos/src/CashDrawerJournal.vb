Public Class CashDrawerJournal : Implements System.IDisposable

#Region " Miembros "

  ''' <summary>
  ''' Shared, so every instance works on the same display list.
  ''' </summary>
  Private Shared _displays As Collections.Generic.List(Of Perifericos.HAL_DisplayBase)

  Private _disposed, _abierto, _conectado, _iniciado As Boolean

  Private _puerto, _modelo, _mensaje, _linea1, _linea2, _configuracion As String

  Private _terminal As Integer

#End Region


    Public Sub Dispose() Implements IDisposable.Dispose
        _disposed = True
    End Sub
End Class
