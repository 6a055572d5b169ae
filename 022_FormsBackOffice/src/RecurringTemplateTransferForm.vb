Imports CapaRecursos
Imports CapaDatos
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil.PedirCanal
Imports CapaUtil.PedirTarifa
Imports System.IO


Public Class RecurringTemplateTransferForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private WithEvents MisFocos As CapaUtil.zClsFoco

    Private lector As System.IO.StreamReader

    ''' <summary>
    ''' Sets up Enter-as-Tab routing; each EntregadosAEnrutar call groups an editor with its search
    ''' button and description label.
    ''' </summary>
    Private Sub ConfigurarFocos()
        '======================================================================================================================================
        'ENTER = TAB
        'Asignamos Foco a los Controles con Focus
        MisFocos = New CapaUtil.zClsFoco
        'ENRUTADO DE PANELES
        MisFocos.EntregadosAEnrutar(InitialClientEditor, ClientSearchButton1, ClientDescription1)
        MisFocos.EntregadosAEnrutar(FinalClientEditor, ClientSearchButton2, ClientDescription2)
        MisFocos.EntregadosAEnrutar(DeliverySeriesEditor, DeliverySeriesSearchButton, SeriesDescription2)
        MisFocos.EntregadosAEnrutar(Almacen, BuscarAlmacen, WarehouseDescription)

        ' Focus starts on the initial client, the first field the user fills.
        Me.InitialClientEditor.Focus()

        CargarValoresDefecto()
    End Sub

End Class
