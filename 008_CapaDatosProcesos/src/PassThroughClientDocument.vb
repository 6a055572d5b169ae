Public Class PassThroughClientDocument
    Inherits SalesDocumentBase

    Private _datosClienteDePaso As DatosClienteDePaso

    ''' <summary>
    ''' Value type: assigning it copies every field, so edits to a copy never reach
    ''' _datosClienteDePaso.
    ''' </summary>
    <Serializable>
    Public Structure DatosClienteDePaso
        ''' <summary>
        ''' The default value has this False, Codigo zero and strings Nothing.
        ''' </summary>
        Public HayClienteDePaso As Boolean
        Public Codigo As Decimal
        Public Nombre As String
        Public Direccion As String
        Public CodigoPostal As String
        Public Poblacion As String
        Public CIF As String
        Public TipoDocumento As Decimal
        Public PaisResidencia As Integer
        Public NombreFiscalLargo As String
    End Structure
End Class
