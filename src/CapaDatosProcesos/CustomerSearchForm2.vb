' Holds the state of a customer search form built on FormBaseVisual: a loyalty card service whose
' events it can handle, the customer table, the search text and the selected customer row.
Imports CapaUtil, CapaDatos, System.Reflection


Public Class CustomerSearchForm2
    Inherits CapaUtil.FormBaseVisual
    Private Delegate Sub MessageDisplayHandler(ByVal p0 As String, p1 As MessageBoxIcon)
    Private Delegate Sub CustomerTableHandler(ByVal p0 As CapaDatos.DsJalterix.ClienteDataTable)
    ''' <summary>
    ''' WithEvents lets methods of this class handle this service's events through Handles clauses.
    ''' </summary>
    Private WithEvents loyaltyService As LoyaltyCardService
    Private selectedCustomer As CapaDatos.DsJalterix.ClienteRow
    Private customerSelected As Boolean
    Private customers As CapaDatos.DsJalterix.ClienteDataTable
    Private searchText As String
End Class
