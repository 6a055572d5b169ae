' Shows an order's payment rows in a grid along with the totals derived from them. CargarPagos
' must run first: it stores the order id, fetches the payments table, binds its default view and
' recomputes the totals. The two buttons hand off to the web-link payment routines.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data
Imports CD = CapaDatos
Imports CU = CapaUtil
Imports CN = CapaNegocio
Imports CDG = CapaDatos_Gestion
Imports CDStk = CapaDatos_Stocks
Imports CR = CapaRecursos
Imports Tbls = Publicos.TablasStock
Imports FSC = FuncionesComunesTPV

#Region "Clase Pagos_Comandas Modificacion"

Public Class TablePaymentsForm2

    ''' <summary>
    ''' Stays -1 until CargarPagos stores a real order id.
    ''' </summary>
    Private mIdComanda As Integer = -1

    Private mIndicador As Boolean

    'Tabla Pagos_Comandas
    Private TbPagosModificacion As CD.DsComandas.Comandas_PagosDataTable

#Region "Metodos Friend"

#Region "Form"

    Public Function CargarPagos(mIdComanda As Integer) As Boolean

        Me.mIdComanda = mIdComanda

        'Cargar Datatable de Comandas
        TbPagosModificacion = CD.Tablas.Obtener_PagosDtComandas(CD.Publicos.zTexto(mIdComanda), Nothing)


        ' Makes string comparisons in filters and sorts on the bound view ignore case.
        TbPagosModificacion.CaseSensitive = False


        Me.GridPagos.CargarDatos(Me.TbPagosModificacion.DefaultView, , False)


        ' Runs after binding so the totals reflect the table just loaded.
        CalculoImporteTotalPagos()

        CalculoImporteTotalPagado()
        CalculoImportePendiente()

        Return True

    End Function

#End Region

#End Region

#Region "Metodos privados"

    Private Sub EventClick_BtnCancelarPago(sender As Object, e As EventArgs) Handles CancelPaymentButton.Click
        CancelarPagoWebLink()
    End Sub

    Private Sub EventClick_BtnValidarPago(sender As Object, e As EventArgs) Handles ValidatePaymentButton.Click
        ValidarPagoWebLink()
    End Sub


#End Region

End Class

#End Region
