Imports CapaUtil

''' <summary>
''' The series a terminal works with (TerminalesSeries, one per movement type) and what each of
''' them is (SeriesTpv): the series a sale goes to by order type, payment method, gift, weblink or
''' scale, and the checks the sale screen and the invoicing make on a series.
''' </summary>
Partial Public Class TerminalSeriesCatalog

    Private _terminal As Decimal
    Private _terminalSeries As New CapaDatos.DsTerminales.TerminalesSeriesDataTable
    Private _seriesData As New CapaDatos.DsSeriesTpv
    Private _departmentLines As New CapaDatos.DsDepartamentosTerminales.DepartamentosTerminales_LineasDataTable

    ''' <summary>
    ''' Reads the series of the terminal. A handheld passes its work group, whose table orders may
    ''' use the bar series.
    ''' </summary>
    Public Sub New(ByVal Terminal As Decimal, Optional ByVal GrupoTrabajo As CapaDatos.DsParametrosHandyTPV.GruposTrabajoRow = Nothing)
        _terminal = Terminal
        Dim Parametros As New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Terminal", Terminal)}
        Using ta As New CapaUtil.zTableAdapter
            ta.FillConParametros(_terminalSeries, "*", "TerminalesSeries", "Terminal = @Terminal", Parametros, "TipoMovimiento", True)
            ta.Fill(_seriesData.SeriesTpv, "*", "SeriesTpv", "", "Serie", True)
            ta.FillConParametros(_departmentLines, "*", "DepartamentosTerminales_Lineas", "Terminal = @Terminal", Parametros, "Linea", True)
        End Using

        seriesByType = New Dictionary(Of ModTiposTpv.TipoSerieEnTerminal, TerminalSeriesBase)
        For Each Fila As CapaDatos.DsTerminales.TerminalesSeriesRow In _terminalSeries
            Dim Tipo As ModTiposTpv.TipoSerieEnTerminal = CType(CInt(Fila.TipoMovimiento), ModTiposTpv.TipoSerieEnTerminal)
            Dim Manejador As TerminalSeriesBase
            If GrupoTrabajo Is Nothing Then
                Manejador = New FiscalSeriesHandler(Tipo)
            Else
                Manejador = New HandySeriesHandler(Tipo, GrupoTrabajo)
            End If
            If Manejador.Preparar(_terminalSeries, _seriesData.SeriesTpv, _departmentLines) AndAlso Not seriesByType.ContainsKey(Tipo) Then
                seriesByType.Add(Tipo, Manejador)
            End If
        Next

        _CanUseTicketSeries = Serie(ModTiposTpv.TipoSerieEnTerminal.BarraMostrador) <> ""
        _CanUseOrderSeries = Serie(ModTiposTpv.TipoSerieEnTerminal.Mesa) <> ""
        _CanUseInvoiceSeries = Serie(ModTiposTpv.TipoSerieEnTerminal.FacturaAlbaran) <> ""
        _CanUseDeliverySeries = Serie(ModTiposTpv.TipoSerieEnTerminal.Albaranes) <> ""

        LoadTerminalSeries(_seriesData.SeriesTpv, _departmentLines)
    End Sub

    ''' <summary>
    ''' The terminal's series of a movement type, "" when it has none.
    ''' </summary>
    Private Function Serie(ByVal Tipo As ModTiposTpv.TipoSerieEnTerminal) As String
        Dim Manejador As TerminalSeriesBase = Nothing
        If seriesByType IsNot Nothing AndAlso seriesByType.TryGetValue(Tipo, Manejador) Then Return Manejador.BuildSeriesCode("")
        Return ""
    End Function

    Private Function FilaSerie(ByVal Codigo As String) As CapaDatos.DsSeriesTpv.SeriesTpvRow
        If String.IsNullOrEmpty(Codigo) Then Return Nothing
        Return _seriesData.SeriesTpv.FindBySerie(Codigo)
    End Function

    Private Function EsSerieDeTipo(ByVal Codigo As String, ByVal ParamArray Tipos() As ModTiposTpv.TipoSerieEnTerminal) As Boolean
        If String.IsNullOrEmpty(Codigo) Then Return False
        For Each Tipo As ModTiposTpv.TipoSerieEnTerminal In Tipos
            If Serie(Tipo) = Codigo Then Return True
        Next
        Return False
    End Function

    Private Function TipoDocumentoSerie(ByVal Codigo As String) As Integer
        Dim Fila As CapaDatos.DsSeriesTpv.SeriesTpvRow = FilaSerie(Codigo)
        If Fila Is Nothing OrElse Fila.IsNull("Tipo_Documento") Then Return -1
        Return CInt(Fila.Tipo_Documento)
    End Function

#Region "Series por tipo de venta"

    ''' <summary>
    ''' The series of the order type: tables take the table series, every other type the bar one.
    ''' </summary>
    Public Function ObtenerSerieTipo(ByVal Tipo As ModTiposTpv.TiposComanda) As String
        If Tipo = ModTiposTpv.TiposComanda.Mesa Then Return Serie(ModTiposTpv.TipoSerieEnTerminal.Mesa)
        Return Serie(ModTiposTpv.TipoSerieEnTerminal.BarraMostrador)
    End Function

    ''' <summary>
    ''' The series of a public sale: the terminal's delivery-note series.
    ''' </summary>
    Public Function ObtenerSeriePublica(ByVal Tipo As ModTiposTpv.TiposComanda) As String
        Return Serie(ModTiposTpv.TipoSerieEnTerminal.Albaranes)
    End Function

    Public Function ObtenerSerieRegalo(ByVal Tipo As ModTiposTpv.TiposComanda) As String
        Return Serie(ModTiposTpv.TipoSerieEnTerminal.RegaloFide)
    End Function

    Public Function ObtenerSerieWeblink(ByVal Tipo As ModTiposTpv.TiposComanda) As String
        Return Serie(ModTiposTpv.TipoSerieEnTerminal.AlbaranesComandasFacturadasWeblink)
    End Function

    Public Function ObtenerSerieBalanza(ByVal Tipo As ModTiposTpv.TiposComanda) As String
        Return Serie(ModTiposTpv.TipoSerieEnTerminal.AlbaranesBalanzaEmisor)
    End Function

    ''' <summary>
    ''' The series of an order left pending of invoice: the ticket-zero series.
    ''' </summary>
    Public Function GetPendingSeries(ByVal Tipo As ModTiposTpv.TiposComanda) As String
        Return Serie(ModTiposTpv.TipoSerieEnTerminal.TicketCero)
    End Function

    Public Function ObtenerSerieAlbaran() As String
        Return Serie(ModTiposTpv.TipoSerieEnTerminal.Albaranes)
    End Function

    Public Function ObtenerSerieFacturaAlbaranes() As String
        Return Serie(ModTiposTpv.TipoSerieEnTerminal.FacturaAlbaran)
    End Function

    ''' <summary>
    ''' The series the terminal's payment method in slot Posicion (1 to 10) sends its sales to, ""
    ''' when it sends them nowhere else.
    ''' </summary>
    Public Function GetPaymentMethodSeries(ByVal Posicion As Integer) As String
        If Posicion < 1 OrElse Posicion > 10 Then Return ""
        Return Serie(CType(ModTiposTpv.TipoSerieEnTerminal.DesvioFormaPago1 + Posicion - 1, ModTiposTpv.TipoSerieEnTerminal))
    End Function

    ''' <summary>
    ''' The credit note series for documents with or without VAT included.
    ''' </summary>
    Public Function ObtenerSerieAbono(ByVal IvaIncluido As Boolean) As String
        Return Serie(If(IvaIncluido, ModTiposTpv.TipoSerieEnTerminal.AbonosIvaIncluido, ModTiposTpv.TipoSerieEnTerminal.AbonosIvaAnyadido))
    End Function

    ''' <summary>
    ''' True when the series is one of the terminal's credit note series.
    ''' </summary>
    Public Function EsSerieAbono(ByVal Codigo As String) As Boolean
        Return EsSerieDeTipo(Codigo, ModTiposTpv.TipoSerieEnTerminal.Rectificativa, ModTiposTpv.TipoSerieEnTerminal.AbonosIvaIncluido, ModTiposTpv.TipoSerieEnTerminal.AbonosIvaAnyadido)
    End Function

    ''' <summary>
    ''' True when the series is one the terminal works with.
    ''' </summary>
    Public Function EsSerieTerminal(ByVal Codigo As String) As Boolean
        Return allSeriesTable IsNot Nothing AndAlso allSeriesTable.Select("Codigo = " & zSQL.Cadena(Codigo)).Length > 0
    End Function

    ''' <summary>
    ''' True when the terminal has a table series, so lines can move between tables.
    ''' </summary>
    Public ReadOnly Property TieneSerieMesas As Boolean
        Get
            Return _CanUseOrderSeries
        End Get
    End Property

    ''' <summary>
    ''' True when the terminal may make delivery notes, and invoices of them.
    ''' </summary>
    Public ReadOnly Property TienePermisoAuxiliarActivo As Boolean
        Get
            Return _CanUseDeliverySeries
        End Get
    End Property

    Public ReadOnly Property TienePermisoFacturasGrupo As Boolean
        Get
            Return _CanUseInvoiceSeries
        End Get
    End Property

    ''' <summary>
    ''' The payment gateway a payment method names, "" when it names none.
    ''' </summary>
    Public Function GetGateway(ByVal Pasarela As String) As String
        Return If(Pasarela, "").Trim
    End Function

#End Region

#Region "Comprobaciones de series"

    ''' <summary>
    ''' True for a ticket (simplified invoice) series.
    ''' </summary>
    Public Function EsSerieTicket(ByVal Codigo As String) As Boolean
        Dim Tipo As Integer = TipoDocumentoSerie(Codigo)
        Return Tipo = FiscalRegistry.DocumentKind.LIQ OrElse Tipo = FiscalRegistry.DocumentKind.TIC
    End Function

    Public Function EsSerieFactura(ByVal Codigo As String) As Boolean
        Return TipoDocumentoSerie(Codigo) = FiscalRegistry.DocumentKind.FAC
    End Function

    ''' <summary>
    ''' True for a series that automatic invoices may use: a ticket or an invoice series.
    ''' </summary>
    Public Function EsSerieFacturaAutomatica(ByVal Codigo As String) As Boolean
        Return EsSerieTicket(Codigo) OrElse EsSerieFactura(Codigo)
    End Function

    Public Function EsSerieAlbaran(ByVal Codigo As String) As Boolean
        Return TipoDocumentoSerie(Codigo) = FiscalRegistry.DocumentKind.ALB
    End Function

    ''' <summary>
    ''' True when the series is where one of the terminal's payment methods sends its sales.
    ''' </summary>
    Public Function EsSeriePagos(ByVal Codigo As String) As Boolean
        For Posicion As Integer = 1 To 10
            If GetPaymentMethodSeries(Posicion) = Codigo AndAlso Codigo <> "" Then Return True
        Next
        Return False
    End Function

    Public Function EsSeriePublica(ByVal Codigo As String) As Boolean
        Return EsSerieDeTipo(Codigo, ModTiposTpv.TipoSerieEnTerminal.Albaranes)
    End Function

    Public Function EsSerieBalanza(ByVal Codigo As String) As Boolean
        Return EsSerieDeTipo(Codigo, ModTiposTpv.TipoSerieEnTerminal.AlbaranesBalanzaEmisor)
    End Function

    Public Function ComandasFacturadasWeblink_ComprobarSerieComanda(ByVal Codigo As String) As Boolean
        Return EsSerieDeTipo(Codigo, ModTiposTpv.TipoSerieEnTerminal.AlbaranesComandasFacturadasWeblink)
    End Function

    Public Function IsTicketZeroSeries(ByVal Codigo As String) As Boolean
        Return EsSerieDeTipo(Codigo, ModTiposTpv.TipoSerieEnTerminal.TicketCero)
    End Function

    ''' <summary>
    ''' The VAT type and the VAT-included flag of the series.
    ''' </summary>
    Public Function GetVatType(ByVal Codigo As String) As Decimal
        Dim Fila As CapaDatos.DsSeriesTpv.SeriesTpvRow = FilaSerie(Codigo)
        If Fila Is Nothing OrElse Fila.IsNull("Tipo_Iva") Then Return 0D
        Return Fila.Tipo_Iva
    End Function

    Public Function GetVatIncluded(ByVal Codigo As String) As Boolean
        Dim Fila As CapaDatos.DsSeriesTpv.SeriesTpvRow = FilaSerie(Codigo)
        Return Fila IsNot Nothing AndAlso Not Fila.IsNull("Iva_Incluido") AndAlso Fila.Iva_Incluido
    End Function

    ''' <summary>
    ''' The company a series invoices for: its seller's tax number.
    ''' </summary>
    Public Function ObtenerEmpresaSerie(ByVal Codigo As String) As String
        Dim Fila As CapaDatos.DsSeriesTpv.SeriesTpvRow = FilaSerie(Codigo)
        If Fila Is Nothing OrElse Fila.IsNull("VendedorNIF") Then Return ""
        Return Fila.VendedorNIF.Trim
    End Function

    ''' <summary>
    ''' The fiscal year of a series. TPV series hold none of their own: every series counts in the
    ''' current one.
    ''' </summary>
    Public Function ObtenerEjercicioSerie(ByVal Codigo As String) As Integer
        Return Date.Today.Year
    End Function

#End Region

End Class
