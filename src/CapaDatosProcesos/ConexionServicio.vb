''' <summary>
''' Both fields are Private, so only this class can set them.
''' </summary>
Public Class ConexionServicio : Implements System.IDisposable

#Region " Miembros "
  'tiene que ser vellalio
  Private _aplicacion As String
  ' indica si se debe desconectar
  Private _desconectar As Boolean
#End Region

End Class
