Public Class ClientDbDocument
    Inherits SalesDocumentBase

    Private _clienteRow As CapaDatos.DsClientes.Tpv_ClientesRow
    Private _empleados As CapaDatos.DsClientes.Cliente_EmpleadosDataTable
    Private _preciosPactados As CapaDatos.DsClientes.Clientes_PreciosPactadosArticulosDataTable
    Private _delegaciones As CapaDatos.DsClientes.Clientes_DelegacionesDataTable
    ''' <summary>
    ''' These are separate from the same-named private fields in SalesDocumentBase; the base copies
    ''' are not changed.
    ''' </summary>
    Private _adjustedAmount As Decimal
    Private _adjustmentReason As String
    ''' <summary>
    ''' Protected, so subclasses of this document can read and set these directly.
    ''' </summary>
    Protected _roundingAmount As Decimal
    Protected _notes As String
    Private _isLoaded As Boolean
    Private _taxDescription As String
End Class
