' Form holding only fields: a SQL helper, a companies table and two integers.
Imports CapaUtil

Public Class MultiCompanyTransferForm
    Inherits FormBaseVisualConPie

    ''' <summary>
    ''' WithEvents lets this form handle the helper's events through Handles clauses.
    ''' </summary>
    Private WithEvents SqlTools As zClsHerramientasSQL
    Private companies As CapaUtil.DsMultiempresa.EmpresasDataTable
    Private targetCompany As Integer
    Private Timeout As Integer

End Class
