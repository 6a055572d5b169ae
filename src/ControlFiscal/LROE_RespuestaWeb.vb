' Plain data holders for a web reply. LROE_RespuestaWeb carries the overall state, code, message,
' receipt time and CSV, and holds LROE_RespuestaWebItem entries, each with its own state, TBAI
' identifier and error and warning lists.
Imports ControlFiscal.EnumeracionesFiscales

Public Class LROE_RespuestaWebItem

    Public EstadoFactura As TipoEstadoFactura

    Public Codigo As String
    Public Mensaje As String

    Public IdentificativoTBAI As String

    Public FacturaSerie As String
    Public FacturaNumero As String
    Public FacturaFecha As Date

    Public ListaErrores As New List(Of CodigoDescripcion)
    Public ListaAvisos As New List(Of CodigoDescripcion)

    Public ErrorDocYaRegistrado As Boolean

End Class
Public Class LROE_RespuestaWeb

    Public Estado As TipoRespuestaWeb

    Public Codigo As String
    Public Mensaje As String

    Public FechaRecepcion As Date

    Public CSV As String

    Public Items As New List(Of LROE_RespuestaWebItem)

End Class
