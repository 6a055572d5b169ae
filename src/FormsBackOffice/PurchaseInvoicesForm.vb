' Declares the PurchaseInvoicesForm class holding a private DataRow field; Option Strict Off
' permits late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports CapaUtil.ComunBDs
Imports CapaUtil.General
Imports CapaUtil.ComunBDs.SqlServer
Imports CapaUtil.GestorDeIdiomas
Imports CapaUtil.WinForms.MetodosExtension
Imports CapaUtil.WinForms
Imports CapaDatosProcesos.Backoffice.Utils

Public Class PurchaseInvoicesForm
#Region "Variables Propiedades Formulario"
    ''' <summary>
    ''' Nothing by default until assigned.
    ''' </summary>
    Private oFilaLast As DataRow
#End Region

End Class
