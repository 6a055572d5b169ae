''' <summary>
''' Holds the API and model version constants, both "1.0", plus a delivery note, a line and a
''' signature.
''' </summary>
Public Class ConfigSettings

#Region " Constantes "
  Public Const VersionApi As String = "1.0"
  Public Const VersionModelo As String = "1.0"
#End Region

#Region " Miembros "
  Private _albaran As DeliveryNote
  Private _linea As DeliveryLine
  Private _firma As DeliverySignature
#End Region

End Class
