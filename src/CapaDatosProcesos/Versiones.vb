''' <summary>
''' VersionProtocolo has one value, Actual = 3.
''' </summary>
Public Class Versiones

#Region " Enumerados "
  Public Enum VersionProtocolo
    Actual = 3
  End Enum
#End Region

End Class
