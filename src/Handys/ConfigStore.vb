''' <summary>
''' Holds an enabled flag, a path and LogBuffer entries keyed by string.
''' </summary>
Public Class ConfigStore
#Region "Miembros"
  Private _enabled As Boolean
  Private _path As String
  Private _buffers As Dictionary(Of String, LogBuffer)
#End Region
End Class
