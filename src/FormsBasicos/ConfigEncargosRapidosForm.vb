' Starts a new record on this form: the base new-record steps run first, then a header row is
' added through the binding source and the cursor moves to the first editor.
Imports CapaDatos
Imports CapaUtil
Imports CapaRecursos
Imports Traduccion.Traducir
Imports Perifericos.Zetes
Imports CapaDatos_Gestion.DsGestion
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks.DsStocks
Imports CapaDatos_Stocks
Imports CapaDatosProcesos
Imports ControlFiscal
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Comunes
Imports AlvaLio
Imports BdpVenta2_2010.DatosGlobales.ConfigReservas

Partial Public Class ConfigEncargosRapidosForm
    Inherits zFormBase

#Region "Declaraciones"

#End Region


#Region "Inicializar"

#End Region

#Region "CRUD Tabla"

#Region "Crear"
    Protected Overrides Sub Nuevo()
        Call MyBase.Nuevo()
        ' AddNew appends a row and makes it the binding source's current item; its Row is read as
        ' a header row of the reservation config dataset.
        Dim Fila As DsConfigReservas.Config_Reservas_CabeceraRow = Me.CabeceraBindingSource.AddNew.row
        ' Focus is set last, after the new row is current, so typing in this editor fills that
        ' row.
        Call Me.CodigoTellaNoEditorNumerico.Focus()

    End Sub

#End Region

#Region "Actualizar"

#End Region

#Region "Eliminar"

#End Region

#Region "Cancelar"

#End Region

#Region "MostrarRegistros"

#End Region

#End Region

#Region "misEventos"

#Region "LLamadas Esteriores al formulario (ALTAS RAPIDAS) cuando se cumplen ciertas condiciones en los componentes específicos"


#End Region
#End Region
End Class
