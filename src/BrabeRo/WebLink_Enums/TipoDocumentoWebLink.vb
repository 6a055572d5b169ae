Namespace WebLink_Enums
''' <summary>
''' Values run from 1 to 9 with no 0, so an unset field matches no document type.
''' </summary>
<Serializable()>
Public Enum TipoDocumentoWebLink As Integer

  TB = 1    'factura va indicar-nos el tipus de document que es vol llegir 
  TM = 2    'ticket mesa
  FM = 3    'factura mesa
  FA = 4    'factura barra
  FR = 5    'factura repartiment
  AL = 6    'albara
  ALGes = 7 'albara gestio
  FAGes = 8 'factura gestio
  ALC = 9   'ticket per reimporatar

End Enum
End Namespace
