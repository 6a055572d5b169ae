' Holds the state of TpvButtonBoardEditorForm: a button board's code, typed DsBotoneraTPV tables
' for its boards, header and programmed keys, one header row, two zTableAdapter instances for
' header and detail, and layout values and per-key structures.
Imports CapaDatos
Imports CapaDatos.DsBotoneraTPV
Imports CapaUtil.ModTiposTpv
Imports CapaUtil.zTableAdapter

Imports CapaUtil
Imports CapaUtil.zModTiposTPV
Imports CapaDatos_Comunicaciones

Partial Public Class TpvButtonBoardEditorForm

    Private CodigoBotonera As Integer
    Private DatatableBotonerasTPV As DsBotoneraTPV.BotoneraTPVDataTable
    Private DataTableBotoneraCabeceraTPV As DsBotoneraTPV.BotoneraTPV_CabeceraDataTable
    Private EstructuraDataRowTPVCabecera As DsBotoneraTPV.BotoneraTPV_CabeceraRow
    Private DatosTableAdapterCabeceraBotoneraTPV As CapaUtil.zTableAdapter
    Private DatosTableAdapterDetalleBotoneraTPV As CapaUtil.zTableAdapter
    Private CodigoTipoTerminalTPV As FuncionesTpv
    Private ColumnasBotoneraTPV As Integer
    Private TipoBotonera As enumTipoBotonera
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until an array is assigned.
    ''' </summary>
    Private EstrucTeclaTPV() As EstructuraTecla
    ''' <summary>
    ''' Explicitly starts False, as does PulsadoBotonQuitar.
    ''' </summary>
    Private PulsadoBotonAnyadir As Boolean = False
    Private PulsadoBotonQuitar As Boolean = False
    Private DatatableBotoneraTeclas As DsBotoneraTPV.BotoneraTPV_TeclasProgramadas_CabeceraDataTable
    Private UnidadCodigo As String
    Private DefinirNuevaBotonera As Boolean

End Class
