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
    ''' Sets up Enter-as-Tab routing over the editors of each group (editor, search button,
    ''' description label).
    ''' </summary>
    Private Sub ConfigurarFocos()
        '======================================================================================================================================
        'ENTER = TAB
        'Asignamos Foco a los Controles con Focus
        MisFocos = New CapaUtil.zClsFoco
        'ENRUTADO DE PANELES
        MisFocos.Add(InitialClientEditor)
        MisFocos.Add(FinalClientEditor)
        MisFocos.Add(DeliverySeriesEditor)
        MisFocos.Add(Almacen)

        ' Focus starts on the initial client, the first field the user fills.
        Me.InitialClientEditor.Focus()

        CargarValoresDefecto()
    End Sub

    ''' <summary>
    ''' The dates of the transfer start at today.
    ''' </summary>
    Private Sub CargarValoresDefecto()
        InitialDateEditor.Value = Date.Today
        FinalDateEditor.Value = Date.Today
        DeliveryDateEditor.Value = Date.Today
    End Sub

End Class
