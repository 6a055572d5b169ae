' Declares two private string fields on the partial form class and defines nothing else.
Imports Infragistics.Win
Imports CapaUtil
Imports CapaUtil.Utilidades
Imports Traducs.GestionIdiomas
Imports Infragistics.Win.UltraWinGrid
Imports System.Windows.Forms
Imports System.Windows.Forms.ListView
Imports CapaDatos_Comunicaciones
Imports System.Net.Mail

Partial Public Class PurchaseOrdersForm

    ''' <summary>
    ''' Both fields start as Nothing, since this declaration gives them no initial value.
    ''' </summary>
    Private wSerie_Pedido, wCod_Pedido As String

End Class
