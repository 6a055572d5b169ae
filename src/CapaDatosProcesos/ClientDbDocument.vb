''' <summary>
''' Builds the sale's customer data from one row of the customers table. Each column is copied into
''' the base property that documents read, through Valor, so a column the row lacks or holds as null
''' leaves the given default. The constructor keeps the row and marks the document loaded.
''' CreditLimit comes from Imp_Max_Credito, which IsValidAdjustment then checks amounts against, and
''' PendingAmount takes the customer's rate column (Tarifa_Cliente).
''' </summary>
Public Class ClientDbDocument
    Inherits SalesDocumentBase

    Private _clienteRow As CapaDatos.DsClientes.Tpv_ClientesRow
    Private _empleados As CapaDatos.DsClientes.Cliente_EmpleadosDataTable
    Private _preciosPactados As CapaDatos.DsClientes.Clientes_PreciosPactadosArticulosDataTable
    Private _delegaciones As CapaDatos.DsClientes.Clientes_DelegacionesDataTable
    Private _adjustedAmount As Decimal
    Private _adjustmentReason As String
    Protected _roundingAmount As Decimal
    Protected _notes As String
    Private _isLoaded As Boolean
    Private _taxDescription As String

    ''' <summary>
    ''' A customer of the customers table, with its data as the sale's documents copy it.
    ''' </summary>
    Public Sub New(ByVal Cliente As CapaDatos.DsClientes.Tpv_ClientesRow)
        _clienteRow = Cliente
        _isLoaded = True
        BaseAmount = Valor(Cliente, "Codigo", 0D)
        CustomerCode = Valor(Cliente, "Nombre_Fiscal", "")
        CustomerName = Valor(Cliente, "Nombre_Fiscal_Largo", "")
        CustomerAddress = Valor(Cliente, "Direccion", "")
        CustomerCity = Valor(Cliente, "Codigo_Postal", "")
        CustomerTaxId = Valor(Cliente, "Poblacion", "")
        PaymentMethod = Valor(Cliente, "Nif", "")
        DiscountRate = Valor(Cliente, "TipoDocumento_Cliente", 0D)
        ' The Integer default makes Valor convert the column to Integer, while the 0D defaults
        ' elsewhere convert to Decimal; a null column gives 0.
        PaymentTermDays = Valor(Cliente, "CodigoPaisResidencia_Cliente", 0)
        SeriesCode = Valor(Cliente, "Tel_Fijo", "")
        DocumentNumber = Valor(Cliente, "Tel_Movil", "")
        OperatorCode = Valor(Cliente, "E_Mail", "")
        CustomerPhone = Valor(Cliente, "Provincia", "")
        CustomerEmail = Valor(Cliente, "Pais", "")
        TaxAmount = Valor(Cliente, "Codigo_Zona", 0D)
        ChangeAmount = Valor(Cliente, "Codigo_Calle_SDO", 0D)
        CustomerPostalCode = Valor(Cliente, "Numero_SDO", "")
        ManualTaxAmount = Valor(Cliente, "ClienteDePago_EnTicketsPendientes", 0D)
        CreditLimit = Valor(Cliente, "Imp_Max_Credito", 0D)
        PendingAmount = Valor(Cliente, "Tarifa_Cliente", 0D)
        BalanceAmount = Valor(Cliente, "Perfil_Plus", 0D)
    End Sub
End Class
