''' <summary>
''' Builds the sale's customer data from a home-delivery row, taking the delivery (_Envio) columns
''' for address, postal code, town, phones, zone, street code and door number. Properties it does
''' not fill keep the base defaults, so CreditLimit stays 0 and IsValidAdjustment accepts any
''' amount.
''' </summary>
Public Class SdoClientDocument
    Inherits SalesDocumentBase

    Private _clienteRow As CapaDatos.DsClientesSDO.Tpv_ClientesSDRow

    ''' <summary>
    ''' A home-delivery customer, with its delivery address as the address of the sale.
    ''' </summary>
    Public Sub New(ByVal Cliente As CapaDatos.DsClientesSDO.Tpv_ClientesSDRow)
        _clienteRow = Cliente
        BaseAmount = Valor(Cliente, "Codigo", 0D)
        ' The name comes from Nombre here, where the customers-table document reads Nombre_Fiscal.
        CustomerCode = Valor(Cliente, "Nombre", "")
        CustomerName = Valor(Cliente, "Nombre_Fiscal_Largo", "")
        CustomerAddress = Valor(Cliente, "Direccion_Envio", "")
        CustomerCity = Valor(Cliente, "Codigo_Postal_Envio", "")
        CustomerTaxId = Valor(Cliente, "Poblacion_Envio", "")
        PaymentMethod = Valor(Cliente, "Nif", "")
        DiscountRate = Valor(Cliente, "TipoDocumento_Cliente", 0D)
        PaymentTermDays = Valor(Cliente, "CodigoPaisResidencia_Cliente", 0)
        SeriesCode = Valor(Cliente, "Tel_Fijo_Envio", "")
        DocumentNumber = Valor(Cliente, "Tel_Movil_Envio", "")
        OperatorCode = Valor(Cliente, "E_Mail", "")
        TaxAmount = Valor(Cliente, "Codigo_Zona_Envio", 0D)
        ChangeAmount = Valor(Cliente, "Codigo_Calle_Envio", 0D)
        CustomerPostalCode = Valor(Cliente, "Numero_Envio", "")
        BalanceAmount = Valor(Cliente, "Perfil_Plus", 0D)
    End Sub
End Class
