''' <summary>
''' Carries a passer-by customer, whose data arrives in a structure instead of a table row. The
''' constructor copies the structure's fields into the base customer properties. IsEnabled reads the
''' HayClienteDePaso flag, so with the flag off both IsEnabled and, through the base, HasCustomer
''' report False.
''' </summary>
Public Class PassThroughClientDocument
    Inherits SalesDocumentBase

    Private _datosClienteDePaso As DatosClienteDePaso

    <Serializable>
    Public Structure DatosClienteDePaso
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

        ''' <summary>
        ''' Sets every string field to "" so copies are never Nothing; the numeric fields stay 0.
        ''' </summary>
        Public Sub New(ByVal HayCliente As Boolean)
            HayClienteDePaso = HayCliente
            Nombre = ""
            Direccion = ""
            CodigoPostal = ""
            Poblacion = ""
            CIF = ""
            NombreFiscalLargo = ""
        End Sub
    End Structure

    ''' <summary>
    ''' A customer given only through its data, with no code.
    ''' </summary>
    Public Sub New(ByVal Datos As DatosClienteDePaso)
        _datosClienteDePaso = Datos
        BaseAmount = Datos.Codigo
        ' The If(..., "") fallback covers structures made without the Boolean constructor, whose
        ' strings are Nothing.
        CustomerCode = If(Datos.Nombre, "")
        CustomerName = If(Datos.NombreFiscalLargo, "")
        CustomerAddress = If(Datos.Direccion, "")
        CustomerCity = If(Datos.CodigoPostal, "")
        CustomerTaxId = If(Datos.Poblacion, "")
        PaymentMethod = If(Datos.CIF, "")
        DiscountRate = Datos.TipoDocumento
        PaymentTermDays = Datos.PaisResidencia
    End Sub

    Public Overrides ReadOnly Property IsEnabled As Boolean
        Get
            Return _datosClienteDePaso.HayClienteDePaso
        End Get
    End Property
End Class
