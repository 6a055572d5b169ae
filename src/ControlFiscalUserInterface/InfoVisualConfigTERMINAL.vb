' Holds one terminal's code, certificate text, device serial number and configuration object for
' display in the interface.
Imports ControlFiscal.BaseDeDatos
Imports ControlFiscal.LibFprinter
Imports ControlFiscal.LibCajon
Imports CapaNegocios
Public Class InfoVisualConfigTERMINAL
  Public Property CodigoTERM As Integer
  Public Property InfoCertificado As String
  Public Property InfoNumSerieDispositivo As String
  Public Property ConfigTerm As InfoConfiguracionTERMINAL
End Class
