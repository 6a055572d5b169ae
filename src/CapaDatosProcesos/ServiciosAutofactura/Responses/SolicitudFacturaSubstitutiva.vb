' Carries one request to replace a simplified invoice: the issuing local and point of sale, that
' invoice's series, number and date, the customer's name, address, identity document and contact
' details, and fields recording when and how the request was processed.
Imports System.Net.Http
Imports System.Text.Json.Serialization


Namespace ServiciosAutofactura.Responses

    <Serializable>
    Public Class SolicitudFacturaSubstitutiva
        Public Property CodigoLocal As String
        Public Property PosCode As Integer
        Public Property SerieFacturaSimplificada As String
        Public Property NumeroFacturaSimplificada As String
        Public Property FechaDocumento As Date
        Public Property NombreApellidos_RazonSocial As String
        Public Property Direccion As String
        Public Property CodigoPostal As String
        Public Property Poblacion As String
        Public Property Pais As String
        Public Property TipoDocumento As Integer
        Public Property IdDocumento As String
        Public Property Telefono As String
        Public Property Email As String
        Public Property FechaCreacion As Date

        ''' <summary>
        ''' FechaProcesada and MensajeErrorAlProcesar hold the processing outcome and keep their
        ''' default values until that outcome is recorded.
        ''' </summary>
        Public Property FechaProcesada As Date
        Public Property MensajeErrorAlProcesar As String

    End Class

End Namespace
