' Plain input record for creating a customer: names, address, contact details, bank BIC and
' account as strings, and integer codes for type, tariff, VAT, zone, representative, payment and
' remittance.
Imports System

''' <summary>
''' Serializable so the runtime can serialize instances.
''' </summary>
<Serializable>
Public Class CrearClienteGestionIn
    Public Property NombreFiscal As String
    Public Property NombreComercial As String
    Public Property Direccion As String
    Public Property CodigoPostal As String
    Public Property Poblacion As String
    Public Property Provincia As String
    Public Property NIF As String
    Public Property Telefono1 As String
    Public Property Telefono2 As String
    Public Property Email As String
    ''' <summary>
    ''' Integer codes default to zero; nothing here validates them.
    ''' </summary>
    Public Property TipoCliente As Integer
    Public Property CodigoTarifa As Integer
    Public Property CodigoIva As Integer
    Public Property CodigoZona As Integer
    Public Property Representante As Integer
    Public Property FormaPago As Integer
    Public Property TipoRemesa As Integer
    Public Property BIC As String
    Public Property NumeroCuenta As String
End Class
