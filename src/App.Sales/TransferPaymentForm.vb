' Declares the fields of a class: a payments table, a payment-methods table, page counters, a
' loading flag and two deletion flags.
Imports CapaDatos.DsDocumentos.Documentos_PagosDataTable
Imports CapaDatos.DsParametrosTpv.FormasDePagoDataTable


Imports CapaDatos.DsParametrosTpv
Imports System.Windows.Forms
Imports CapaRecursos
Imports System.Math
Imports Infragistics.Win.UltraWinGrid

Public Class TransferPaymentForm

#Region "Propiedades y Variables"
    Private mDeleteCustomer As Boolean
    Private mDeleteDocument As Boolean
    Private mPayments As CapaDatos.DsDocumentos.Documentos_PagosDataTable
    Private mPaymentMethods As CapaDatos.DsParametrosTpv.FormasDePagoDataTable
    Private mCurrentPage As Integer
    Private mPageCount As Integer
    Private mLoading As Boolean
    ''' <summary>
    ''' Because this field is Shared, every instance reads and writes the same value, starting at
    ''' False.
    ''' </summary>
    Private Shared mNumeroDocumentoGenerado As Boolean = False
#End Region

End Class
