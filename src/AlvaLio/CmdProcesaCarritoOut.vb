''' <summary>
''' Serializable processing result that carries an error text and a warning text as plain
''' properties.
''' </summary>
<Serializable()>
Public Class CmdProcesaCarritoOut

  ''' <summary>
  ''' Both strings start empty, so callers can compare them with "" without first checking for
  ''' Nothing.
  ''' </summary>
  Private _sError As String = ""
  Public Property sError() As String
    Get
      Return _sError
    End Get
    Set(value As String)
      _sError = value
    End Set
  End Property

  Private _sAviso As String = ""
  Public Property sAviso() As String
    Get
      Return _sAviso
    End Get
    Set(value As String)
      _sAviso = value
    End Set
  End Property

End Class
