Public Class ValidadorTarjetaRegalo

#Region " Constantes "
  Private Const LongitudTarjeta As Int16 = 16
  Private Const PrefijoTarjeta As String = "636498"
  Private Const PrefijoRetornoIva As String = "636312" ' PARA APLICAR RETORNO DE IVA EN MENSAJE
  ''' <summary>
  ''' 6 matches the length of both PrefijoTarjeta and PrefijoRetornoIva.
  ''' </summary>
  Private Const LongitudPrefijo As Int16 = 6
  Private Const LongitudCodigo As Int16 = 9

#End Region

End Class
