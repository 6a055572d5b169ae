' Both classes hold only state and event signatures: one keeps department and article data with
' PLU events, and the other keeps a SQL reader with sales figures and text events. No member here
' reads, fills or raises anything, so every field keeps its type's default until outside code
' assigns it.
Imports CapaUtil
Imports CapaDatos

Public Class DepartmentArticlesView
    Private pluContainer As zContenedorPLUs
    Private secondaryPluContainer As zContenedorPLUs
    Private departmentsDataSet As DsDepartamentosYArticulosVisuales
    Private visualArticlesTable As DsArticulos.ArticulosDataTable
    Private departmentsTable As DsDepartamentosYArticulosVisuales.DepartamentosDataTable
    Private associatedDepartmentsTable As DsDepartamentos.DepartamentosAsociadosDataTable
    ''' <summary>
    ''' Normal is 0, and an Integer-backed enum defaults to zero, so currentSelectionMode starts as
    ''' Normal.
    ''' </summary>
    Private Enum SelectionMode As Integer
        Normal = 0
        Multiple = 1
    End Enum

    Private currentSelectionMode As SelectionMode
    ''' <summary>
    ''' Each event has its own delegate type with the same (amount, plu) signature, so one handler
    ''' method can be attached to any of them with AddressOf.
    ''' </summary>
    Public Event PluSelected As PluSelectedHandler
    Public Event PluChanged As PluChangedHandler
    Public Event PluRemoved As PluRemovedHandler
    Public Delegate Sub PluSelectedHandler(ByVal amount As Decimal, ByVal plu As zPLU)
    Private pluSelectedCallback As PluSelectedHandler
    Public Delegate Sub PluChangedHandler(ByVal amount As Decimal, ByVal plu As zPLU)
    Private pluChangedCallback As PluChangedHandler
    Public Delegate Sub PluRemovedHandler(ByVal amount As Decimal, ByVal plu As zPLU)
    Private pluRemovedCallback As PluRemovedHandler
End Class

Public Class SalesRecordReader
    Private reader As Data.SqlClient.SqlDataReader
    ''' <summary>
    ''' These public Decimal figures default to 0, and SaleDate defaults to Date.MinValue.
    ''' </summary>
    Public Total As Decimal
    Public Net As Decimal
    Public Tax As Decimal
    Public Discount As Decimal
    Public Rebate As Decimal
    Public SaleDate As Date
    Private queryText As String
    Private tableName As String
    Public Quantity As Decimal
    Public Price As Decimal
    Public Cost As Decimal
    Public Covers As Decimal
    Public IsActive As Boolean
    Public IncludesCovers As Boolean
    Public Event TextChanged As TextChangedHandler
    Private textChangedCallback As TextChangedHandler
    Public Event TextValidating As TextValidatingHandler
    Private textValidatingCallback As TextValidatingHandler
    ''' <summary>
    ''' RowCount and Position both start at 0, and nothing keeps Position within RowCount.
    ''' </summary>
    Public RowCount As Integer
    Public Position As Integer
    Public Delegate Sub TextChangedHandler(ByVal text As String)
    ''' <summary>
    ''' Because cancel is ByRef, a handler can set it True and the caller of RaiseEvent sees that
    ''' value afterwards.
    ''' </summary>
    Public Delegate Sub TextValidatingHandler(ByVal text As String, ByRef cancel As Boolean)
End Class
