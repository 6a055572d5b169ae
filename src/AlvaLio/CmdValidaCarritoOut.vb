''' <summary>
''' Serializable result with a single error text that starts as an empty string rather than Nothing.
''' </summary>
<Serializable()>
Public Class CmdValidaCarritoOut

  Private _sError As String = ""
  Public Property sError() As String
    Get
      Return _sError
    End Get
    Set(value As String)
      _sError = value
    End Set
  End Property

End Class
