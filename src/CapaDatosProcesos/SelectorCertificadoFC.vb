Imports CapaUtil

<Serializable>
Public Class SelectorCertificadoFC
    Public TipoCertificado As ControlFiscal.EnumeracionesFiscales.TipoCertificado
    Public ReadOnly Property TipoCertificadoDescripcion As String
        Get
            ' Computed on each read from TipoCertificado, so it is never stored and always follows
            ' the current field value; the texts are fiscal control's certificate selector's.
            Return New ControlFiscal.SelectorCertificado() With {.TipoCertificado = TipoCertificado}.TipoCertificadoDescripcion
        End Get
    End Property

    Public Property Identificador As String
    Public Property Descripcion As String
    Public Property FechaInicial As Date
    Public Property FechaFinal As Date
    Public Property SerialNumber As String
    Public Property NombreRazon As String
    Public Property Apellido1 As String
    Public Property Apellido2 As String
End Class
