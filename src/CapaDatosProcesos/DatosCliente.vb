''' <summary>
''' Plain customer record of public strings: code, name, surnames, tax id, address, town, province,
''' postcode and phone.
''' </summary>
Public Class DatosCliente
#Region " Miembros "
  Public Codigo As String
  Public Nombre As String
  Public Apellidos As String
  Public Nif As String
  Public Direccion As String
  Public Poblacion As String
  Public Provincia As String
  Public CodigoPostal As String
  Public Telefono As String
#End Region

End Class
