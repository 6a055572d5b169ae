''' <summary>
''' Describes a fiscal platform, meaning a TicketBAI version tied to one territory, through format,
''' validation, certificate and signature-policy members that concrete subclasses implement. It also
''' keeps a shared registry of the known platforms. ObtenerPlataformas yields a fixed table with,
''' for each platform, its ID, a constructor delegate, a description, a visibility flag and a
''' migration target. Factory and PlataformaMigrada follow the migration targets until they reach an
''' entry whose target is NoAsignada. The other shared methods filter the same table to list visible
''' platforms, validate a numeric ID, or pick the last visible entry.
''' </summary>
Public MustInherit Class PlataformaFiscal
    Public Zona As ControlFiscal.EnumeracionesFiscales.ZonaAplicacion
    Public Plataforma As ControlFiscal.EnumeracionesFiscales.PlataformaFiscalID
    Public PlataformaDescripcion As String

    ''' <summary>
    ''' These fields have no initializer here, so they start as 0 or Nothing until a subclass or
    ''' caller assigns them; the OID lists below likewise start as Nothing.
    ''' </summary>
    Public SerieMaxLength As Integer
    Public NumeroMaxLength As Integer
    Public CabeceraURL_QR As String

    'Almacen de OIDs de certificados corporativos válidos:
    Public OID_CertificadosDispositivos As List(Of String)
    Public OID_CertificadosCiudadanos As List(Of String)
    Public OID_CertificadosAutonomos As List(Of String)
    Public OID_CertificadosRepresentante As List(Of String)
    Public OID_CertificadosSelloEmpresa As List(Of String)

    'Modo en que la plataforma traz con l con servicios b sicos de la LROE:
    Public LROE_Modo As ControlFiscal.EnumeracionesFiscales.ModoLROE
    ''' <summary>
    ''' This field is not set in this class; the v1.2 rows of ObtenerPlataformas pass their own mode
    ''' and start date to the constructor instead.
    ''' </summary>
    Public LROE_FechaInicio As Date

    'Referencia a la implementacion del alta de la facturacion en 347 / 392 / facturacion no electr nica:
    Public LROE_Alta As ILROE_Alta


    ''' <summary>
    ''' Each concrete platform built from the table must implement the formatting, rounding and
    ''' validation members below; this class gives no default for any of them.
    ''' </summary>
    Public MustOverride Function NormalizaCadenaSerieFactura(cadena As String) As String
    Public MustOverride Function NormalizaCadenaNumeroFactura(cadena As String) As String

    Public MustOverride Function CompruebaErrorFactura(Factura As FacturaDTO) As String

    Public MustOverride Function ImporteToString(Importe As Decimal) As String
    Public MustOverride Function FechaToString(Fecha As Date) As String
    Public MustOverride Function StringToFecha(sFecha As String) As Date
    Public MustOverride Function HoraToString(Hora As Date) As String
    Public MustOverride Function CantidadToString(cantidad As Decimal) As String
    Public MustOverride Function ImporteUnitarioToString(Importe As Decimal) As String
    Public MustOverride Function DescuentoToString(descuento As Decimal) As String
    Public MustOverride Function ImporteTotalToString(importe As Decimal) As String

    Public MustOverride Property NumDecimalesCantidad As Integer
    Public MustOverride Property NumDecimalesImporteUnitario As Integer
    Public MustOverride Property NumDecimalesDescuento As Integer
    Public MustOverride Property NumDecimalesImporteTotal As Integer
    Public MustOverride ReadOnly Property NumDecimalesRedondeo As Integer

    Public MustOverride ReadOnly Property LimiteSuperiorFacturaSimplificada As Decimal
    Public MustOverride Function FormateadorNumeroSerieDispositivo(cadena As String) As String

    Public MustOverride Function NumerosSerieDispositivoDisponibles(Optional sID_Debug As List(Of String) = Nothing) As Dictionary(Of String, String)

    Public MustOverride ReadOnly Property ProcesadorDocumentos As IProcesadorDocumentos

    Public MustOverride Function RegimenIVAsoportado(RegimenIVA As ControlFiscal.EnumeracionesFiscales.TipoRegimenIVA) As Boolean

    Public MustOverride Function IdentificativoFiscalSublinea1(IdentificativoFiscal As String) As String
    Public MustOverride Function IdentificativoFiscalSublinea2(IdentificativoFiscal As String) As String

    Public MustOverride Function SignaturePolicyHash() As String
    Public MustOverride Function SignaturePolicyIdentifier() As String

    ''' <summary>
    ''' The constructor is Protected on an abstract class, so only subclasses can construct
    ''' instances; the shared Factory is the public way to get one by ID.
    ''' </summary>
    Protected Sub New()

    End Sub

    ''' <summary>
    ''' Follows the chain: TicketBAI_v01_00_Araba leads to v01_01_Araba and then to v01_02_Araba,
    ''' whose target is NoAsignada, so a PlataformaFiscal_TicketBAI_v1_2 for Araba is built with the
    ''' given mode and date. Each recursive step enumerates the table again, and an ID missing from
    ''' the table returns Nothing.
    ''' </summary>
    Public Shared Function Factory(PlataformaID As ControlFiscal.EnumeracionesFiscales.PlataformaFiscalID, ModoLROE As ControlFiscal.EnumeracionesFiscales.ModoLROE, LROE_FechaInicio As Date) As PlataformaFiscal
        For Each item In ObtenerPlataformas(ModoLROE, LROE_FechaInicio)
            If item.Item1 = PlataformaID Then
                If item.Item5 = EnumeracionesFiscales.PlataformaFiscalID.NoAsignada Then
                    ' Invoke runs the stored lambda, and each lambda calls New, so every call
                    ' creates a fresh platform object.
                    Return item.Item2.Invoke
                Else
                    Return Factory(item.Item5, ModoLROE, LROE_FechaInicio)
                End If
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Walks the same chain as Factory but returns the final ID instead of an instance. Any v1.0 or
    ''' v1.1 ID resolves to the v1.2 ID of the same territory, and an unknown ID gives NoAsignada.
    ''' </summary>
    Public Shared Function PlataformaMigrada(PlataformaID As ControlFiscal.EnumeracionesFiscales.PlataformaFiscalID, ModoLROE As ControlFiscal.EnumeracionesFiscales.ModoLROE, LROE_FechaInicio As Date) As ControlFiscal.EnumeracionesFiscales.PlataformaFiscalID
        For Each item In ObtenerPlataformas(ModoLROE, LROE_FechaInicio)
            If item.Item1 = PlataformaID Then
                If item.Item5 = EnumeracionesFiscales.PlataformaFiscalID.NoAsignada Then
                    Return item.Item1
                Else
                    Return PlataformaMigrada(item.Item5, ModoLROE, LROE_FechaInicio)
                End If
            End If
        Next

        Return ControlFiscal.EnumeracionesFiscales.PlataformaFiscalID.NoAsignada
    End Function


    ''' <summary>
    ''' Only entries flagged Visible are listed, which with this table means the three v1.2
    ''' platforms. If an ID appeared twice, ContainsKey would keep its first description.
    ''' </summary>
    Public Shared Function PlataformasDisponibles() As Dictionary(Of EnumeracionesFiscales.PlataformaFiscalID, String)
        Dim Resultado As New Dictionary(Of EnumeracionesFiscales.PlataformaFiscalID, String)
        For Each item In ObtenerPlataformas(ModoLROE:=EnumeracionesFiscales.ModoLROE.Pruebas_Manual)
            If item.Item4 = False Then Continue For

            If Resultado.ContainsKey(item.Item1) = False Then
                Resultado.Add(item.Item1, item.Item3)
            End If
        Next

        Return Resultado
    End Function

    ''' <summary>
    ''' Accepts any ID present in the table, hidden ones included, by comparing the integer with
    ''' each enum value. An integer that matches no row yields NoAsignada.
    ''' </summary>
    Public Shared Function GetPlataformasID(iID As Integer) As EnumeracionesFiscales.PlataformaFiscalID
        For Each fila In ObtenerPlataformas(ModoLROE:=EnumeracionesFiscales.ModoLROE.Pruebas_Manual)
            If iID = fila.Item1 Then Return fila.Item1
        Next

        Return EnumeracionesFiscales.PlataformaFiscalID.NoAsignada
    End Function

    ''' <summary>
    ''' Rows are yielded in version order v1.0, v1.1, v1.2, so the last visible row wins. With these
    ''' rows that is TicketBAI_v01_02_Gipuzkoa; the result would be NoAsignada if no row were
    ''' visible.
    ''' </summary>
    Public Shared Function GetPlataformasMasReciente() As EnumeracionesFiscales.PlataformaFiscalID
        Dim Plataforma As EnumeracionesFiscales.PlataformaFiscalID = EnumeracionesFiscales.PlataformaFiscalID.NoAsignada

        For Each fila In ObtenerPlataformas(ModoLROE:=EnumeracionesFiscales.ModoLROE.Pruebas_Manual)
            If fila.Item4 = False Then Continue For

            Plataforma = fila.Item1
        Next

        Return Plataforma
    End Function

    ''' <summary>
    ''' This is a deferred iterator: the body, including the date substitution, runs only when
    ''' enumeration starts, and each enumeration yields the same nine rows in the same order. Only
    ''' the v1.2 lambdas capture the mode and the start date; the older rows ignore them.
    ''' </summary>
    Private Shared Iterator Function ObtenerPlataformas(Optional ModoLROE As ControlFiscal.EnumeracionesFiscales.ModoLROE = EnumeracionesFiscales.ModoLROE.Pruebas_Manual,
                                                        Optional LROE_FechaInicio As Date = Nothing) As IEnumerable(Of (PlataformaFiscalID As ControlFiscal.EnumeracionesFiscales.PlataformaFiscalID, _
                                                                                                                        EOF_Factory As Func(Of PlataformaFiscal), _
                                                                                                                        Descripcion As String, _
                                                                                                                        Visible As Boolean, _
                                                                                                                        PlataformaMigrada As EnumeracionesFiscales.PlataformaFiscalID))

        ' A Date left as Nothing equals Date.MinValue, so both an omitted argument and an explicit
        ' MinValue are replaced by the fixed far-future date below before any v1.2 platform is
        ' built.
        If LROE_FechaInicio = Nothing Then
            LROE_FechaInicio = New Date(2100, 1, 1)
        End If

        ' The v1.0 and v1.1 rows are hidden and point to the next version for the same territory.
        ' That link is what makes Factory and PlataformaMigrada upgrade them.
        Yield (EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_00_Araba, Function() New PlataformaFiscal_TicketBAI_v1_0(ControlFiscal.EnumeracionesFiscales.ZonaAplicacion.Araba), "Ticket BAI v1.0 - Araba", False, EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_01_Araba)
        Yield (EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_00_Bizkaia, Function() New PlataformaFiscal_TicketBAI_v1_0(ControlFiscal.EnumeracionesFiscales.ZonaAplicacion.Bizkaia), "Ticket BAI v1.0 - Bizkaia", False, EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_01_Bizkaia)
        Yield (EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_00_Gipuzkoa, Function() New PlataformaFiscal_TicketBAI_v1_0(ControlFiscal.EnumeracionesFiscales.ZonaAplicacion.Gipuzkoa), "Ticket BAI v1.0 - Gipuzkoa", False, EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_01_Gipuzkoa)

        Yield (EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_01_Araba, Function() New PlataformaFiscal_TicketBAI_v1_1(ControlFiscal.EnumeracionesFiscales.ZonaAplicacion.Araba), "Ticket BAI v1.1 - Araba", False, EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_02_Araba)
        Yield (EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_01_Bizkaia, Function() New PlataformaFiscal_TicketBAI_v1_1(ControlFiscal.EnumeracionesFiscales.ZonaAplicacion.Bizkaia), "Ticket BAI v1.1 - Bizkaia", False, EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_02_Bizkaia)
        Yield (EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_01_Gipuzkoa, Function() New PlataformaFiscal_TicketBAI_v1_1(ControlFiscal.EnumeracionesFiscales.ZonaAplicacion.Gipuzkoa), "Ticket BAI v1.1 - Gipuzkoa", False, EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_02_Gipuzkoa)

        ' Only the v1.2 rows are visible, and they have NoAsignada as their migration target,
        ' which ends every chain here.
        Yield (EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_02_Araba, Function() New PlataformaFiscal_TicketBAI_v1_2(ControlFiscal.EnumeracionesFiscales.ZonaAplicacion.Araba, ModoLROE, LROE_FechaInicio), "Ticket BAI v1.2 - Araba", True, EnumeracionesFiscales.PlataformaFiscalID.NoAsignada)
        Yield (EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_02_Bizkaia, Function() New PlataformaFiscal_TicketBAI_v1_2(ControlFiscal.EnumeracionesFiscales.ZonaAplicacion.Bizkaia, ModoLROE, LROE_FechaInicio), "Ticket BAI v1.2 - Bizkaia", True, EnumeracionesFiscales.PlataformaFiscalID.NoAsignada)
        Yield (EnumeracionesFiscales.PlataformaFiscalID.TicketBAI_v01_02_Gipuzkoa, Function() New PlataformaFiscal_TicketBAI_v1_2(ControlFiscal.EnumeracionesFiscales.ZonaAplicacion.Gipuzkoa, ModoLROE, LROE_FechaInicio), "Ticket BAI v1.2 - Gipuzkoa", True, EnumeracionesFiscales.PlataformaFiscalID.NoAsignada)
    End Function

End Class
