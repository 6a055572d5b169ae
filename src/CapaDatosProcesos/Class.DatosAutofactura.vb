''' <summary>
''' Marked serializable, so any property added here must have a serializable type, or serializing an
''' instance will fail.
''' </summary>
<Serializable()>
Public Class DatosAutofactura
    ''' <summary>EJ: 3</summary>
    Public Property Terminal As Integer
    ''' <summary>EJ: "C"</summary>
    Public Property Serie As String
    ''' <summary>EJ: 15</summary>
    Public Property Numero As Integer

    Public Property NombreApellidos_RazonSocial As String
    Public Property Direccion As String
    Public Property CodigoPostal As String
    Public Property Poblacion As String
    ''' <summary>EJ: "1" (sólo permitido TIPOS de "ES")</summary>
    Public Property ID_Pais As Integer
    ''' <summary>EJ: "--" (sólo permitido CODIGOS de "NiFiscal")</summary>
    Public Property ID_TipoDocumento As Integer
    Public Property NIF As String

    Public Property EMail As String

    Public Property NombreFiscalLargo As String
End Class
