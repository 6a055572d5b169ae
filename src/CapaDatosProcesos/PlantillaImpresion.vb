Imports CapaUtil

Public Class PlantillaImpresion
  Inherits CapaDatosProcesos.ClienteWCFCocina.CocinaClient

#Region " Constantes "
  'el puerto se comparte con el enviado a led's para dejarlo libre para otra función
  Private Const Puerto As Integer = 9013
#End Region

#Region " Miembros "
  ''' <summary>
  ''' Shared, so one address serves every instance.
  ''' </summary>
  Private Shared _direccion As String
#End Region

End Class
