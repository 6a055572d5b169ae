' A form built on CapaUtil.FormBaseVisualConPie. It passes its two grids to a shared routine that
' locks or unlocks controls according to the editing state. It also reads the header record of a
' note, identified by series and number, to report its delegation. These two routines share no
' state, and each stands alone.
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos_Gestion
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports CapaDatos
Imports CapaDatos_Comunicaciones
Imports CapaDatos_Stocks
Imports ServidorJalsavelnda
Imports Newtonsoft.Json
Imports CapaRecursos

Public Class DeliveryNoteTransferForm
    Inherits CapaUtil.FormBaseVisualConPie


    Dim GestorFoco As CapaUtil.zClsFoco
#Region "Declaraciones de Objetos"
    ''' <summary>
    ''' Only TargetGrid and SourceGrid are added. The other five lists are passed empty, so
    ''' MtoObjetosEstados.BloquearDesbloquear receives no dates, combos, search fields, buttons or
    ''' linked controls from this form. YaEditando is passed through unchanged.
    ''' </summary>
    Private Sub ObjetosBloquearDesbloquear(ByVal YaEditando As Boolean)
        Dim Grids As New ArrayList
        Dim Fechas As New ArrayList
        Dim Combos As New ArrayList
        Dim Buscador As New ArrayList
        Dim Botones As New ArrayList
        Dim LlmtsAsociados As New ArrayList
        Grids.Add(TargetGrid)
        Grids.Add(SourceGrid)
        MtoObjetosEstados.BloquearDesbloquear(Me, YaEditando, Grids, Fechas, Combos, Buscador, Botones, LlmtsAsociados)
    End Sub
#End Region
#Region "Declaraciones Genéricas"
#End Region
#Region "Declaraciones Varias"

#End Region
#Region "Declaraciones Locales"

#End Region
#Region "Declaraciones para Registry"

    ''' <summary>
    ''' Fills a new AlbaranesVenta_Cabecera through leerAlbaranesVenta_Cabecera_portabla, keyed by
    ''' Serie and NAlbaran, and returns that header's Delegacion.
    ''' </summary>
    Function DelegacionDestino(ByVal Serie As String, ByVal NAlbaran As Integer) As String
        Dim Delegacion As String = ""
        Dim AlbaranesCabecera As New AlbaranesVenta_Cabecera
        CapaDatos_Gestion.txAlbaranesVenta.leerAlbaranesVenta_Cabecera_portabla(AlbaranesCabecera, Serie, NAlbaran)
        Dim Almacen As String = AlbaranesCabecera.Almacen
        Dim AlmacenTraspaso As String = AlbaranesCabecera.Almacen_Destino
        Dim SerieTraspaso As String = AlbaranesCabecera.Serie_Traspaso
        Dim TraspasoADelegacion As Boolean
        If AlbaranesCabecera.Traspaso_ADelegacion Then
            TraspasoADelegacion = AlbaranesCabecera.Traspaso_ADelegacion
        Else
            TraspasoADelegacion = False
        End If
        ' A Delegacion that is Nothing, empty or only spaces comes back as "". Any other value is
        ' returned untrimmed, so " D1 " stays " D1 ".
        If AlbaranesCabecera.Delegacion IsNot Nothing AndAlso AlbaranesCabecera.Delegacion.Trim <> "" Then
            Delegacion = AlbaranesCabecera.Delegacion
        Else
            Delegacion = ""
        End If
        Return Delegacion
    End Function

#End Region
#Region "Opciones del menú contextual del visor"
#End Region
#Region "Constructores y Load"

#End Region
#Region "Toolbar"
    Private Sub zProcesoPrePrintComprobarDatos()
        Dim RowFound As Boolean = False


    End Sub

#End Region
#Region "Metodos"
#End Region
#Region "Validaciones"

    ''' <summary>
    ''' Bound with Handles to SeriesSearch1Button.Click, so it runs on each click of that button.
    ''' </summary>
    Private Sub SeriesSearch1Button_AlPulsarBuscadorPersonalizado(sender As Object, e As EventArgs) Handles SeriesSearch1Button.Click

    End Sub

    ''' <summary>
    ''' Bound with Handles to SeriesSearch2Button.Click, so it runs on each click of that button.
    ''' </summary>
    Private Sub SeriesSearch2Button_AlPulsarBuscadorPersonalizado(sender As Object, e As EventArgs) Handles SeriesSearch2Button.Click

    End Sub


#End Region
#Region "Procesos"
#End Region
#Region "Eventos Linea"
#End Region
#Region "Eventos Botones"


#End Region

#Region "Implementación Interface"
#End Region


End Class
