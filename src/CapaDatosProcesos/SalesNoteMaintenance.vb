' Builds, validates and saves sales delivery notes made of a header row and line rows, with
' optional stock and size/colour sub-line tables, on top of the zMantenimiento base class. The
' base class binds rows through the EnlaceTipado overrides, which keep CabeceraActual and
' LineaActual pointing at the current typed rows. Three generators create whole notes: from
' licence batches, from a web cart and from a hospitality order. Each one takes a number from
' GetCounter, fills the header, appends rows to Lin(1) numbered by Lineas_MaximoValorEntero and,
' for the first two, saves with Grabar. Field validation runs through ValidarCampoCabecera and
' ValidarCampoLineas, which read private flags that the generators set. A shared credit query and
' a bill-of-materials breakdown complete the class.
Imports AlvaLio
Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports CapaUtil

Partial Public Class SalesNoteMaintenance
    Inherits zMantenimiento
    Implements IPrintableDesign

#Region "Declaraciones"
    ''' <summary>
    ''' Typed header row, reassigned by EnlaceTipadoCabecera each time the base class binds a
    ''' header. Every generator and validator below reads and writes the header only through this
    ''' field.
    ''' </summary>
    Public CabeceraActual As DsAlbaranesGestion.AlbaranesVenta_CabeceraRow
    ''' <summary>
    ''' Typed current row of line table 1 only. EnlaceTipadoLineas ignores tables 2 and 3, so while
    ''' a sub-line is bound this still points at the last bound note line.
    ''' </summary>
    Public LineaActual As DsAlbaranesGestion.AlbaranesVenta_LineasRow

    ''' <summary>
    ''' The customer of the note, with its branches in Lin(3).
    ''' </summary>
    Public ClienteActual As CustomerMaintenance

    ''' <summary>
    ''' Raised when the header's price list changes on a note that already had one; the handler
    ''' answers whether the lines are repriced.
    ''' </summary>
    Public Event ChangeTarifaInCab(ByRef CambiarPrecios As Boolean)

    ''' <summary>
    ''' Cache behind SerieActual. It is compared by series code on every read, so it reloads by
    ''' itself after the header's Serie changes.
    ''' </summary>
    Private _SerieActual As DsSeries.SeriesRow
    Private _GenerandoAlbaranLicencias As Boolean
    Private _GenerandoAlbaranCarrito As Boolean
    ''' <summary>
    ''' When True, ValidarCampoCabecera skips the branch-address copy and the carrier check.
    ''' </summary>
    Private _GenerandoAlbaranProgramado As Boolean
    ''' <summary>
    ''' Set by CopyCommandLines. While it is True in the hospitality sector, ValidarCampoLineas does
    ''' not reject pack, menu or fast-food articles.
    ''' </summary>
    Private _CopiandoComanda As Boolean
    ''' <summary>
    ''' Starts True so that typed Unidades can raise the negative-stock warning. CopyCommandLines
    ''' sets it to False before copying, and that method does not set it back.
    ''' </summary>
    Private _AvisarStockNegativo As Boolean = True
    ''' <summary>
    ''' Read together with the stock warning settings; while True, MensajeControlStockNegativo is
    ''' not called.
    ''' </summary>
    Private _StockYaAvisado As Boolean
    ''' <summary>
    ''' True only for the duration of the ActualizarPreciosEnBaseTarifa call made from header
    ''' validation.
    ''' </summary>
    Private _ActualizandoPrecios As Boolean
    ''' <summary>
    ''' While False, every header change goes through ValidarCampoCabeceraGeneral; once True, only a
    ''' change of Codigo_Cliente is checked again.
    ''' </summary>
    Private _CabeceraGrabada As Boolean
    ''' <summary>
    ''' Last price list that passed validation. Zero means none yet, so setting the first price list
    ''' on a note does not raise ChangeTarifaInCab.
    ''' </summary>
    Private _TarifaAnterior As Decimal
    ''' <summary>
    ''' Season value copied into Temporada_Actual of each line whose article is validated while the
    ''' package feature is on.
    ''' </summary>
    Private _TemporadaActiva As String = ""
    ''' <summary>
    ''' These three lists are filled together, one entry each per licence line that carries a full
    ''' registration, so index i refers to the same licence line in all three.
    ''' </summary>
    Private _RegistrosCompletos As New List(Of String)
    Private _CadenasAplicacion As New List(Of String)
    Private _CadenasModulos As New List(Of String)

    ''' <summary>
    ''' ConLineas links the note lines (Lin(1)); ConSublineas the stock sub-lines (Lin(2)) and the
    ''' size/colour sub-lines (Lin(3)).
    ''' </summary>
    Public Sub New(ByVal ConLineas As Boolean, ByVal ConSublineas As Boolean)
        ' The base class is constructed with 0; the tables are linked right after.
        MyBase.New(0)

        ' One dataset instance provides the header table and every line table that gets linked, so
        ' they all live in the same DataSet.
        Dim Ds As New DsAlbaranesGestion
        EnlaceCabecera(Ds.AlbaranesVenta_Cabecera)
        ' Table slots are fixed: 1 holds note lines, 2 holds stock sub-lines and 3 holds
        ' size/colour sub-lines. A slot is linked only when its constructor flag asks for it.
        If ConLineas Then EnlaceLineas(1, Ds.AlbaranesVenta_Lineas)
        If ConSublineas Then
            EnlaceLineas(2, Ds.AlbaranesVenta_SubLineas_Stock)
            EnlaceLineas(3, Ds.AlbaranesVenta_Sublineas_TyC)
        End If
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        CabeceraActual = DirectCast(dr, DsAlbaranesGestion.AlbaranesVenta_CabeceraRow)
    End Sub

    Protected Overrides Sub EnlaceTipadoLineas(nTabla As Integer, ByRef dr As DataRow)
        ' Only table 1 updates LineaActual; rows of tables 2 and 3 have no typed field in this
        ' class.
        If nTabla = 1 Then LineaActual = DirectCast(dr, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
    End Sub

    ''' <summary>
    ''' A new note takes the configuration's sales series (ParamGenerales.SerieFacturacion_Por_Defecto).
    ''' </summary>
    Protected Overrides Sub ValoresInicialesCabecera(ByRef dr As DataRow)
        CabeceraActual.Serie = AppState.GeneralParams.SerieFacturacion_Por_Defecto
    End Sub

    ''' <summary>
    ''' The series row of the header's Serie, read again whenever the header's series changes.
    ''' </summary>
    Private ReadOnly Property SerieActual As DsSeries.SeriesRow
        Get
            ' Reloads when nothing is cached yet or when the cached code differs from the header.
            ' For example, after the header moves from one series to another, the next read
            ' queries the new code once and then serves it from the cache.
            If _SerieActual Is Nothing OrElse _SerieActual.Serie <> CabeceraActual.Serie Then
                Dim Tabla As New DsSeries.SeriesDataTable
                Dim Ta As New zTableAdapter
                ' The series code goes in as the @Serie parameter, not as text joined into the
                ' filter.
                Ta.FillConParametros(Tabla, "*", "Series", "Serie = @Serie",
                                     New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", CabeceraActual.Serie)})
                ' A missing series gives a blank detached row rather than Nothing, so callers can
                ' always dereference the property.
                _SerieActual = If(Tabla.Rows.Count > 0, Tabla(0), Tabla.NewSeriesRow())
            End If
            Return _SerieActual
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Creates and saves one note per distributor in Albaranes. It returns "" when every note
    ''' saved, or else the first error text; notes saved for earlier distributors stay saved.
    ''' EnviarEmail is passed back to the caller.
    ''' </summary>
    Public Function CreateLicenseDeliveryNotes(Albaranes As AlbaranesDeLicencia, ByRef EnviarEmail As Boolean) As String
        Dim FormaPago As Decimal
        Dim Representante As Decimal
        Dim RepresentanteLicencias As Decimal
        Dim nMsg As String
        Dim Num_Albaran As Decimal
        Dim EsLaPrimeraVez As Boolean

        Dim Distribuidor As AlbaranesDeLicenciaDistribuidor
        Dim LineaLicencia As AlbaranesDeLicenciaLinea
        Dim SerieAlbaran As String = ""
        Dim errores As String = ""
        Dim DRW As DsAlbaranesGestion.AlbaranesVenta_LineasRow

        EsLaPrimeraVez = True
        For Each Distribuidor In Albaranes.Distribuidores

            ' This is overwritten on each pass, so the caller receives the flag of the last
            ' distributor processed.
            EnviarEmail = Distribuidor.GenerarPDFEnviarEmail

            ' The customer's licence settings (payment form, representative and licence
            ' representative) are read only on the first pass, for that distributor's billing
            ' customer. Later distributors reuse the same values and the same series.
            If EsLaPrimeraVez Then

                nMsg = GetLicenciasCliente(False, Distribuidor.EsSubscripcion, False, Distribuidor.ClienteFacturacion, Distribuidor.Mayorista, SerieAlbaran, FormaPago, Representante, RepresentanteLicencias)

                ' A non-empty message stops the method before any note is created.
                If nMsg <> "" Then
                    Return nMsg
                End If

                ' The first distributor's series replaces whatever SerieAlbaran held after
                ' GetLicenciasCliente, and every later note is numbered in it.
                SerieAlbaran = Distribuidor.SerieAlbaran

            End If

            ' Each distributor draws its own number from the series counter. A counter error
            ' returns at once and does not undo notes already saved.
            Num_Albaran = GetCounter(SerieAlbaran, errores)
            If errores <> "" Then
                Return errores
            End If

            'Bloqueo y creo el registro de cabecera
            NuevoConBloqueo(SerieAlbaran, Num_Albaran)

            ' Set before the header fields are written.
            _GenerandoAlbaranLicencias = True

            ' cabecera de albaran
            CabeceraActual.Serie = SerieAlbaran
            CabeceraActual.Num_Albaran = Num_Albaran
            CabeceraActual.Codigo_Cliente = Distribuidor.ClienteFacturacion
            CabeceraActual.Fecha_Albaran = Distribuidor.FechaAlbaran
            ' Licence notes always use warehouse 1 and branch 0 for the header, and warehouse 1
            ' for every line.
            CabeceraActual.Almacen = 1
            CabeceraActual.Delegacion = 0
            CabeceraActual.Forma_Pago = FormaPago
            CabeceraActual.Representante = Representante

            For Each LineaLicencia In Distribuidor.LineasAlbaran

                ' Each line's number is one above the value Lineas_MaximoValorEntero returns for
                ' table 1. It is recomputed before every Add, so rows appended in sequence get
                ' consecutive numbers.
                DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                DRW.Serie = CabeceraActual.Serie
                DRW.Num_Albaran = CabeceraActual.Num_Albaran
                DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1
                DRW.Almacen = 1

                DRW.Articulo = LineaLicencia.CodigoArticulo

                DRW.Unidades = LineaLicencia.Unidades

                ' Maintenance licence lines take their price and description from the licence.
                ' Other lines keep the row defaults for these columns unless the rules below set
                ' them.
                If LineaLicencia.EsMto Then
                    DRW.Precio = LineaLicencia.Precio
                    DRW.Descripcion = LineaLicencia.Descripcion
                End If

                ' Articles 11 and 6800999 also take the licence's description.
                If DRW.Articulo = 11 OrElse DRW.Articulo = 6800999 Then
                    DRW.Descripcion = LineaLicencia.Descripcion
                End If

                ' Articles 20 and 11 and the configured text article are written with zero units,
                ' whatever units the licence line had.
                If DRW.Articulo = 20 OrElse DRW.Articulo = 11 OrElse DRW.Articulo = AppConfig.Codigos.ArticuloTexto Then
                    DRW.Unidades = 0
                End If

                ' Articles from 6800000 to 6999999 take the licence representative and exactly one
                ' unit. For example, article 6800999 with 5 licence units is written with 1 unit;
                ' this rule does not touch article 11, which stays at 0.
                If DRW.Articulo >= 6800000 AndAlso DRW.Articulo <= 6999999 Then
                    DRW.Representante = RepresentanteLicencias
                    DRW.Unidades = 1
                End If

                DRW.Num_Lote = ""

                ' When the customer's fiscal zone is anything other than 1, the line gets the
                ' general VAT code, and its percentage and exemption are set from that code with
                ' Porcen_Iva forced to 0.
                If CustomerMaintenance.GetZonaFiscal(CabeceraActual.Codigo_Cliente) <> 1 Then
                    Dim codigoiva As Decimal = TaxCalculator.GetCodigoIvaGeneral()
                    DRW.Iva = codigoiva
                    DRW.Porcen_Iva = 0
                    DRW.Codigo_Iva = CInt(codigoiva)
                    DRW.ExencionIVA = AppSettings.GetExencionIva(codigoiva)
                End If

                ' Nulls are handled before each Add, so rows go into the table with every column
                ' filled.
                zDatos.ControlaNulosFila(DRW)
                Lin(1).Rows.Add(DRW)

                ' A renewable module adds a zero-priced text line after its own line. It states
                ' the period from the note date to the same day one year later, in dd/MM/yy
                ' format.
                If LineaLicencia.EsModuloRenovable Then
                    Dim FechaInicialValue As String
                    Dim FechaFinalValue As String

                    FechaInicialValue = CabeceraActual.Fecha_Albaran.ToString("dd/MM/yy")
                    FechaFinalValue = CabeceraActual.Fecha_Albaran.AddYears(1).ToString("dd/MM/yy")

                    'Línea Kit Manager
                    DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                    DRW.Serie = CabeceraActual.Serie
                    DRW.Num_Albaran = CabeceraActual.Num_Albaran
                    DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1
                    DRW.Almacen = 1
                    DRW.Articulo = AppConfig.Codigos.ArticuloTexto
                    DRW.Descripcion = "Periodo Kit Manager " & FechaInicialValue & " a " & FechaFinalValue
                    DRW.Unidades = 0
                    DRW.Precio = 0
                    DRW.Dto1 = 0
                    DRW.Dto2 = 0
                    DRW.Num_Lote = ""
                    zDatos.ControlaNulosFila(DRW)
                    Lin(1).Rows.Add(DRW)

                End If

                ' ControlUltimoReg is True only for article 6800999 when the licence line has
                ' ControlUltReg set. ControlUltimoReg_Mto is True for any maintenance licence line
                ' with ControlUltReg set. Both flags are assigned on every pass, so no value
                ' carries over between licence lines.
                Dim ControlUltimoReg As Boolean
                Dim ControlUltimoReg_Mto As Boolean
                If LineaLicencia.ControlUltReg = True Then
                    If LineaLicencia.CodigoArticulo = 6800999 Then
                        ControlUltimoReg = True
                    Else
                        ControlUltimoReg = False
                    End If
                    If LineaLicencia.EsMto Then
                        ControlUltimoReg_Mto = True
                    Else
                        ControlUltimoReg_Mto = False
                    End If

                Else
                    ControlUltimoReg = False
                    ControlUltimoReg_Mto = False
                End If

                'Línea KitManager o mantenimiento
                Dim DescripcionMto As String = ""
                Dim InicialMto As String = CabeceraActual.Fecha_Albaran.ToString("dd/MM/yyyy")
                Dim FinalMto As String = CabeceraActual.Fecha_Albaran.AddYears(1).ToString("dd/MM/yyyy")
                ' When either flag is set, two text lines follow: first the pending-activation
                ' licensee, then the maintenance period in dd/MM/yyyy, running from the note date
                ' to one year later.
                If ControlUltimoReg Or ControlUltimoReg_Mto Then

                    Dim i As Integer
                    For i = 0 To 1

                        If i = 0 Then
                            DescripcionMto = "Licenciatario: PENDIENTE ACTIVACIÓN"
                        Else
                            DescripcionMto = "Periodo mantenim " & InicialMto & " a " & FinalMto
                        End If

                        DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                        DRW.Serie = CabeceraActual.Serie
                        DRW.Num_Albaran = CabeceraActual.Num_Albaran
                        DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1
                        DRW.Almacen = 1
                        DRW.Articulo = AppConfig.Codigos.ArticuloTexto
                        DRW.Descripcion = DescripcionMto
                        DRW.Unidades = 0
                        DRW.Precio = 0
                        DRW.Dto1 = 0
                        DRW.Dto2 = 0
                        DRW.Num_Lote = ""
                        zDatos.ControlaNulosFila(DRW)
                        Lin(1).Rows.Add(DRW)
                    Next

                End If

                'Añado Item Registro completo con aplicación
                If LineaLicencia.RegistroCompleto <> "" Then
                    ' The three lists grow in step (see their declaration), and they keep growing
                    ' across every distributor handled by this instance.
                    _RegistrosCompletos.Add(LineaLicencia.RegistroCompleto)
                    _CadenasAplicacion.Add(LineaLicencia.CadenaAplicacion)
                    _CadenasModulos.Add(LineaLicencia.CadenaModulos)
                End If
            Next

            ' Each distributor's note is saved on its own. On failure the returned message
            ' includes CadenaExcepcion, and the distributors after it are not processed.
            If Grabar(False, True, True, True) = False Then
                Return "ERROR AL GRABAR EL ALBARÁN " & CadenaExcepcion
            End If

        Next

        Return ""

    End Function

    ''' <summary>
    ''' Builds and saves one note from a web cart. It returns "" on success, the counter error if
    ''' numbering fails, or a fixed message if the save fails.
    ''' </summary>
    Public Function CreateCartDeliveryNote(CarritoVenta As Carrito, EsSubscripcion As Boolean) As String
        Dim ArticuloMto As Decimal
        Dim PrecioMto As Decimal
        Dim DtoMto As Decimal
        Dim FechaMtoExistente As Date
        Dim Linea As CarritoLinea
        Dim Item As VentaItem
        Dim Licencia As CarritoInfoLicencia
        Dim DRW As DsAlbaranesGestion.AlbaranesVenta_LineasRow
        Dim DRCambio As DsAlbaranesGestion.AlbaranesVenta_LineasRow
        Dim Num_Albaran As Decimal
        Dim errores As String = ""
        Dim Clientes As New CustomerMaintenance(False, False, False, False, False)
        Dim SerieAlbaran As String = CarritoVenta.SerieAlbaranesProg

        ' A counter error returns before Nuevo, so no header row is created.
        Num_Albaran = GetCounter(SerieAlbaran, errores)
        If errores <> "" Then
            Return errores
        End If

        ' This path uses Nuevo, not the NuevoConBloqueo call of the licence path.
        Nuevo(SerieAlbaran, Num_Albaran)

        _GenerandoAlbaranCarrito = True

        ' cabecera de albaran
        CabeceraActual.Serie = SerieAlbaran
        CabeceraActual.Num_Albaran = Num_Albaran
        CabeceraActual.Codigo_Cliente = CarritoVenta.CodigoClienteFacturacion
        CabeceraActual.Fecha_Albaran = Date.Today
        CabeceraActual.Almacen = 1
        CabeceraActual.Delegacion = 0

        Dim HayArticuloLicencia As Boolean
        Dim HayMantenimiento As Boolean
        Dim RepresentanteLinea As Decimal

        ' Default representative for price-bearing licence and maintenance lines: 602 when the
        ' wholesaler code is below 23, otherwise 1.
        If CarritoVenta.CodigoMayorista < 23 Then
            RepresentanteLinea = 602
        Else
            RepresentanteLinea = 1
        End If

        ' The header's Representante is read as it stands after the customer was assigned. If it
        ' is 101, lines use 101 instead of the wholesaler-based value.
        If CabeceraActual.Representante = 101 Then
            RepresentanteLinea = 101
        End If

        Dim RepresentanteCabecera As Decimal
        Dim FechaInicial As String
        Dim FechaFinal As String
        Dim NombreDistribuidor As String
        Dim AnyadirVersion As Boolean
        Dim ArticuloLinea As Decimal
        Dim UnidadesLinea As Decimal
        Dim PrecioLinea As Decimal
        Dim DtoLinea As Decimal
        Dim DescripcionCobro As String

        'Datos del distribuidor en las notas de la cabecera
        For Each Linea In CarritoVenta.Lineas
            ' Because of the Exit For below, only the first cart line is examined. Its distributor
            ' code, name and references go into the header notes only when the code is positive
            ' and the name is not blank.
            If Linea.CodigoDistribuidorParaValley > 0 And Linea.NombreDistribuidorParaValley.Trim <> "" Then
                CabeceraActual.Notas_Albaran1 = Linea.CodigoDistribuidorParaValley.ToString
                CabeceraActual.Notas_Albaran2 = Linea.NombreDistribuidorParaValley
                CabeceraActual.Referencia = Linea.ReferenciaPedidoParaValley
                CabeceraActual.Notas_Albaran3 = Linea.ReferenciaPedidoClienteParaValley
            End If
            Exit For
        Next

        ' Captured once for the whole note. A value of 600 changes how the customer and
        ' distributor text lines are written further down.
        RepresentanteCabecera = CabeceraActual.Representante

        ' A cash sale forces the configured card payment form onto the header; other billing types
        ' keep the form already on the header.
        If CarritoVenta.TipoFacturacion = EnumeracionesVentaWeb.TipoCredito.AlContado Then
            CabeceraActual.Forma_Pago = AppConfig.Codigos.FormaPagoTarjeta
        End If

        ' The name is not reset for each cart line, so a distributor name found on an earlier line
        ' carries into later lines that have none.
        NombreDistribuidor = ""

        For Each Linea In CarritoVenta.Lineas

            ' These flags describe a single cart line and are cleared before its items are read.
            HayArticuloLicencia = False
            HayMantenimiento = False
            AnyadirVersion = False

            If Linea.CodigoDistribuidorParaMayorista > 0 Then
                NombreDistribuidor = Linea.NombreDistribuidorParaMayorista
            End If

            Dim DescripcionMto As String
            Dim InicialMto As String
            Dim FinalMto As String

            For Each Item In Linea.ItemsVenta

                ' An item is processed unless it is a module, ONE program, extension or update
                ' item on a cart line that modifies an existing registration. For example, an
                ' extension item on a line with NumeroRegistroAModificar 7 adds nothing, while the
                ' same item with 0 is written.
                If (Item.TipoItem <> EnumeracionesVentaWeb.TipoVentaWeb.Modulos AndAlso Item.TipoItem <> EnumeracionesVentaWeb.TipoVentaWeb.ProgramasONE AndAlso Item.TipoItem <> EnumeracionesVentaWeb.TipoVentaWeb.Ampliacion AndAlso Item.TipoItem <> EnumeracionesVentaWeb.TipoVentaWeb.Actualizacion) OrElse Linea.NumeroRegistroAModificar <= 0 Then

                    ' A maintenance item is written as article 20 with zero units, price and
                    ' discount. Its real article, price and discount are held in ArticuloMto,
                    ' PrecioMto and DtoMto for the licence lines below.
                    If Item.TipoItem = EnumeracionesVentaWeb.TipoVentaWeb.Mantenimientos Then
                        ArticuloMto = Item.IdFacturacion
                        ArticuloLinea = 20
                        UnidadesLinea = 0
                        PrecioLinea = 0
                        PrecioMto = Item.PrecioSinIva
                        DtoLinea = 0
                        DtoMto = Item.Dto
                    Else

                        ' A product switch first writes a line returning one unit (-1) of the old
                        ' article at price 0. The sale line then uses the fixed replacement
                        ' article instead of the item's own code.
                        If Linea.CambioDe_KitNF_KitManager Then
                            DRCambio = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                            DRCambio.Serie = CabeceraActual.Serie
                            DRCambio.Num_Albaran = CabeceraActual.Num_Albaran
                            DRCambio.Linea = Lineas_MaximoValorEntero(1, "") + 1
                            DRCambio.Almacen = 1
                            DRCambio.Articulo = 2999043
                            DRCambio.Unidades = -1
                            DRCambio.Precio = 0
                            DRCambio.Dto1 = 0
                            DRCambio.Dto2 = 0
                            DRCambio.Num_Lote = ""
                            zDatos.ControlaNulosFila(DRCambio)
                            Lin(1).Rows.Add(DRCambio)
                            ArticuloLinea = 2999240
                        ElseIf Linea.CambioDe_KitUPDATE_KitManager Then
                            DRCambio = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                            DRCambio.Serie = CabeceraActual.Serie
                            DRCambio.Num_Albaran = CabeceraActual.Num_Albaran
                            DRCambio.Linea = Lineas_MaximoValorEntero(1, "") + 1
                            DRCambio.Almacen = 1
                            DRCambio.Articulo = 2999050
                            DRCambio.Unidades = -1
                            DRCambio.Precio = 0
                            DRCambio.Dto1 = 0
                            DRCambio.Dto2 = 0
                            DRCambio.Num_Lote = ""
                            zDatos.ControlaNulosFila(DRCambio)
                            Lin(1).Rows.Add(DRCambio)
                            ArticuloLinea = 2999250
                        Else
                            ArticuloLinea = Item.IdFacturacion
                        End If

                        ' The sale line takes its units from the cart line and its price and
                        ' discount from the item.
                        UnidadesLinea = Linea.Uds
                        PrecioLinea = Item.PrecioSinIva
                        DtoLinea = Item.Dto

                        ' Modules, ONE programs and extensions cause a version text line after the
                        ' cart line's licences.
                        If Item.TipoItem = EnumeracionesVentaWeb.TipoVentaWeb.Modulos OrElse Item.TipoItem = EnumeracionesVentaWeb.TipoVentaWeb.ProgramasONE OrElse Item.TipoItem = EnumeracionesVentaWeb.TipoVentaWeb.Ampliacion Then
                            AnyadirVersion = True
                        End If
                    End If

                    DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                    DRW.Serie = CabeceraActual.Serie
                    DRW.Num_Albaran = CabeceraActual.Num_Albaran
                    DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1
                    DRW.Almacen = 1
                    DRW.Articulo = ArticuloLinea
                    DRW.Unidades = UnidadesLinea
                    DRW.Precio = PrecioLinea
                    DRW.Dto1 = DtoLinea
                    DRW.Dto2 = 0
                    DRW.Num_Lote = ""
                    zDatos.ControlaNulosFila(DRW)
                    Lin(1).Rows.Add(DRW)

                    ' Once any processed item is a licence article, the flag stays True for the
                    ' rest of the cart line.
                    If Not HayArticuloLicencia Then
                        HayArticuloLicencia = EsArticuloConLicencia(Item.IdFacturacion)
                    End If

                    If Item.TipoItem = EnumeracionesVentaWeb.TipoVentaWeb.Mantenimientos Then
                        HayMantenimiento = True
                    End If

                    'Línea Kit Manager o subscripción
                    If Item.EsModuloRenovable Then
                        If Not Linea.CambioDe_KitNF_KitManager And Not Linea.CambioDe_KitUPDATE_KitManager Then
                            FechaInicial = CabeceraActual.Fecha_Albaran.ToString("dd/MM/yy")
                            FechaFinal = CabeceraActual.Fecha_Albaran.AddYears(1).ToString("dd/MM/yy")
                        Else
                            FechaInicial = Linea.FechaInicio_Cambio_KitManager.ToString("dd/MM/yy")
                            FechaFinal = Linea.FechaInicio_Cambio_KitManager.AddYears(1).ToString("dd/MM/yy")
                        End If

                        DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                        DRW.Serie = CabeceraActual.Serie
                        DRW.Num_Albaran = CabeceraActual.Num_Albaran
                        DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1
                        DRW.Almacen = 1
                        DRW.Articulo = AppConfig.Codigos.ArticuloTexto
                        If EsSubscripcion Then
                            DRW.Descripcion = "Periodo Subscripción " & FechaInicial & " a " & FechaFinal
                        Else
                            DRW.Descripcion = "Periodo Kit Manager " & FechaInicial & " a " & FechaFinal
                        End If
                        DRW.Unidades = 0
                        DRW.Precio = 0
                        DRW.Dto1 = 0
                        DRW.Dto2 = 0
                        DRW.Num_Lote = ""
                        zDatos.ControlaNulosFila(DRW)
                        Lin(1).Rows.Add(DRW)
                    End If

                    ' KitManagerONE items always get a period line dated from the note. A
                    ' renewable KitManagerONE item therefore ends up with two period lines.
                    If Item.TipoItem = EnumeracionesVentaWeb.TipoVentaWeb.KitManagerONE Then
                        FechaInicial = CabeceraActual.Fecha_Albaran.ToString("dd/MM/yy")
                        FechaFinal = CabeceraActual.Fecha_Albaran.AddYears(1).ToString("dd/MM/yy")

                        DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                        DRW.Serie = CabeceraActual.Serie
                        DRW.Num_Albaran = CabeceraActual.Num_Albaran
                        DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1
                        DRW.Almacen = 1
                        DRW.Articulo = AppConfig.Codigos.ArticuloTexto
                        DRW.Descripcion = "Periodo Kit Manager " & FechaInicial & " a " & FechaFinal
                        DRW.Unidades = 0
                        DRW.Precio = 0
                        DRW.Dto1 = 0
                        DRW.Dto2 = 0
                        DRW.Num_Lote = ""
                        zDatos.ControlaNulosFila(DRW)
                        Lin(1).Rows.Add(DRW)
                    End If

                End If
            Next

            'Licencias asociadas a la línea
            For Each Licencia In Linea.LicenciasAsociadas

                ' One line per licence attached to the cart line. Its article depends on the item
                ' flags gathered above, and its description is "RG" followed by the full
                ' registration.
                DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                DRW.Serie = CabeceraActual.Serie
                DRW.Num_Albaran = CabeceraActual.Num_Albaran
                DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1
                DRW.Almacen = 1

                ' When a licence article is present, the line uses the configured maintenance
                ' article with 1 unit, price 0 and the line representative.
                If HayArticuloLicencia Then
                    DRW.Articulo = AppConfig.Codigos.ArticuloMantenimiento
                    DRW.Unidades = 1
                    DRW.Precio = 0
                    DRW.Dto1 = 0
                    DRW.Representante = RepresentanteLinea
                ElseIf HayMantenimiento Then
                    ' Connectivity and handy additions use fixed articles with representative 92.
                    ' If both are set, the handy article wins because it is assigned last. Any
                    ' other maintenance licence uses ArticuloMto with the maintenance price and
                    ' discount.
                    If Licencia.SeAnyadeConectividad OrElse Licencia.SeAnyadeHandy Then
                        If Licencia.SeAnyadeConectividad Then
                            DRW.Articulo = 6800100
                        End If
                        If Licencia.SeAnyadeHandy Then
                            DRW.Articulo = 6800200
                        End If
                        DRW.Representante = 92
                    Else
                        DRW.Articulo = ArticuloMto
                        DRW.Representante = RepresentanteLinea
                    End If
                    DRW.Unidades = 1
                    DRW.Precio = PrecioMto
                    DRW.Dto1 = DtoMto
                Else
                    ' With no licence article and no maintenance, the licence is recorded only as
                    ' a zero-unit text line.
                    DRW.Articulo = AppConfig.Codigos.ArticuloTexto
                    DRW.Unidades = 0
                    DRW.Precio = 0
                    DRW.Dto1 = 0
                End If

                DRW.Descripcion = "RG" & Licencia.RegistroCompleto
                ' The date of the last licence processed is the one the maintenance period text
                ' below reads.
                FechaMtoExistente = Licencia.FechaMtoYaExistente
                DRW.Dto2 = 0
                DRW.Num_Lote = ""
                zDatos.ControlaNulosFila(DRW)
                Lin(1).Rows.Add(DRW)
            Next

            'Versión del programa
            If AnyadirVersion Then
                ' Written after the cart line's licences, and only once per cart line, however
                ' many items asked for it.
                DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                DRW.Serie = CabeceraActual.Serie
                DRW.Num_Albaran = CabeceraActual.Num_Albaran
                DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1
                DRW.Almacen = 1
                DRW.Articulo = AppConfig.Codigos.ArticuloTexto
                DRW.Descripcion = "Versión del programa: " & Linea.VerionPrograma
                DRW.Unidades = 0
                DRW.Precio = 0
                DRW.Dto1 = 0
                DRW.Dto2 = 0
                DRW.Num_Lote = ""
                zDatos.ControlaNulosFila(DRW)
                Lin(1).Rows.Add(DRW)
            End If

            'Línea licenciatario y periodo de mantenimiento
            DescripcionMto = ""
            ' The period defaults to the note date plus one year. A licence date later than
            ' zSQL.FechaMinima() replaces it as the start, with the end one year after that date.
            InicialMto = CabeceraActual.Fecha_Albaran.ToString("dd/MM/yyyy")
            FinalMto = CabeceraActual.Fecha_Albaran.AddYears(1).ToString("dd/MM/yyyy")

            If FechaMtoExistente > zSQL.FechaMinima() Then
                InicialMto = FechaMtoExistente.ToString("dd/MM/yyyy")
                FinalMto = FechaMtoExistente.AddYears(1).ToString("dd/MM/yyyy")
            End If

            ' Licence or maintenance cart lines get two text lines: first the customer or
            ' licensee, then the maintenance period.
            If HayArticuloLicencia OrElse HayMantenimiento Then

                Dim n As Integer
                For n = 0 To 1

                    Select Case n
                        Case 0
                            If NombreDistribuidor Is Nothing Then
                                NombreDistribuidor = ""
                            End If
                            ' "Cli." plus the distributor name is used only when the header
                            ' representative is not 600 and a name is known. Otherwise the line
                            ' reads as a pending-activation licensee.
                            If RepresentanteCabecera <> 600 AndAlso NombreDistribuidor.Trim <> "" Then
                                DescripcionMto = "Cli. " & NombreDistribuidor.Trim
                            Else
                                DescripcionMto = "Licenciatario: PENDIENTE ACTIVACIÓN"
                            End If
                        Case 1
                            DescripcionMto = "Periodo mantenim " & InicialMto & " a " & FinalMto
                    End Select

                    DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                    DRW.Serie = CabeceraActual.Serie
                    DRW.Num_Albaran = CabeceraActual.Num_Albaran
                    DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1
                    DRW.Almacen = 1
                    DRW.Articulo = AppConfig.Codigos.ArticuloTexto
                    DRW.Descripcion = DescripcionMto
                    DRW.Unidades = 0
                    DRW.Precio = 0
                    DRW.Dto1 = 0
                    DRW.Dto2 = 0
                    DRW.Num_Lote = ""
                    zDatos.ControlaNulosFila(DRW)
                    Lin(1).Rows.Add(DRW)
                Next

            End If

            If NombreDistribuidor Is Nothing Then
                NombreDistribuidor = ""
            End If

            'Distribuidor
            If RepresentanteCabecera = 600 Then
                ' With header representative 600, a maintenance cart line names its distributor on
                ' a separate "Dist:" line instead of the "Cli." text.
                If HayMantenimiento AndAlso NombreDistribuidor.Trim <> "" Then
                    DescripcionMto = "Dist: " & NombreDistribuidor.Trim

                    DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                    DRW.Serie = CabeceraActual.Serie
                    DRW.Num_Albaran = CabeceraActual.Num_Albaran
                    DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1
                    DRW.Almacen = 1
                    DRW.Articulo = AppConfig.Codigos.ArticuloTexto
                    DRW.Descripcion = DescripcionMto
                    DRW.Unidades = 0
                    DRW.Precio = 0
                    DRW.Dto1 = 0
                    DRW.Dto2 = 0
                    DRW.Num_Lote = ""
                    zDatos.ControlaNulosFila(DRW)
                    Lin(1).Rows.Add(DRW)
                End If
            End If

        Next

        'Cobro con tarjeta
        DescripcionCobro = ""
        ' A cash sale with a card transaction id appends five text lines: three blank lines, then
        ' the card-payment notice, then the trimmed transaction id.
        If CarritoVenta.TipoFacturacion = EnumeracionesVentaWeb.TipoCredito.AlContado AndAlso CarritoVenta.ID_CobroTarjeta <> "" Then

            Dim n As Integer
            For n = 0 To 4

                Select Case n
                    Case 0
                        DescripcionCobro = ""
                    Case 1
                        DescripcionCobro = ""
                    Case 2
                        DescripcionCobro = ""
                    Case 3
                        DescripcionCobro = "Cobrado mediante tarjeta de crédito"
                    Case 4
                        DescripcionCobro = "Transacción nº " & CarritoVenta.ID_CobroTarjeta.Trim
                End Select

                DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                DRW.Serie = CabeceraActual.Serie
                DRW.Num_Albaran = CabeceraActual.Num_Albaran
                DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1
                DRW.Almacen = 1
                DRW.Articulo = AppConfig.Codigos.ArticuloTexto
                DRW.Descripcion = DescripcionCobro
                DRW.Unidades = 0
                DRW.Precio = 0
                DRW.Dto1 = 0
                DRW.Dto2 = 0
                DRW.Num_Lote = ""
                zDatos.ControlaNulosFila(DRW)
                Lin(1).Rows.Add(DRW)
            Next

        End If

        ' Unlike the licence path, the returned message carries no exception text.
        If Grabar(False, True, True, True) = False Then
            Return "ERROR AL GRABAR EL ALBARÁN"
        End If

        Return ""

    End Function

    ''' <summary>
    ''' Shared credit query. It returns "" or an error text, and passes the outstanding amount back
    ''' in Importe and the VAT percentage in PorcentajeIva. TipoConsulta 1 or 2 with
    ''' PorSeriesConfiguradas uses the configured control series; otherwise the outcome depends on
    ''' Consulta.TipoFacturacion.
    ''' </summary>
    Public Shared Function GetCreditLimitMessage(Consulta As CmdConsultaLimiteIn, ByRef Importe As Decimal, ByRef PorcentajeIva As Decimal, Optional PorSeriesConfiguradas As Boolean = False, Optional TipoConsulta As Integer = 0, Optional CodigoCliente As Decimal = 0) As String
        Dim Sql As String
        Dim Resultado As Object
        Dim Adaptador As New zTableAdapter
        Dim DRSerie As DsSeries.SeriesRow
        Dim SerieConsulta As String = ""
        Dim DRSerieAlbaranes As DsSeries.SeriesRow
        Dim FiltroFecha As String

        ' Both outputs start at zero, so every early return and every empty SUM leaves them at 0.
        Importe = 0
        PorcentajeIva = 0

        If PorSeriesConfiguradas Then
            Dim FiltroSeries As String = ""
            Dim Separador As String = ""

            ' The separator is empty for the first series and " OR " after it. For series A and B
            ' the filter becomes " (Serie = 'A' OR Serie = 'B') ".
            For x As Integer = 0 To AppConfig.Series.SeriesControlCredito.Count - 1
                If FiltroSeries <> "" Then
                    Separador = " OR "
                End If
                FiltroSeries &= String.Format("{0}Serie = '{1}'", Separador, AppConfig.Series.SeriesControlCredito(x))
            Next

            FiltroSeries = String.Format(" ({0}) ", FiltroSeries)

            ' TipoConsulta 1 totals the customer's unbilled notes in the configured series.
            ' TipoConsulta 2 totals unpaid invoice due amounts from the fixed starting date. Any
            ' other value falls through to the Consulta-based path below.
            If TipoConsulta = 1 Then
                Sql = "SELECT SUM(Total_Albaran) FROM AlbaranesVenta_Cabecera" & vbCrLf
                Sql = Sql & "WHERE (Codigo_Cliente = " & CStr(CodigoCliente) & ") AND (Facturado = 'False') AND " & FiltroSeries
                Resultado = Adaptador.EjecutarEscalar(Sql)
                ' SUM over no rows returns DBNull, which leaves Importe at 0 instead of failing in
                ' CDec.
                If Resultado IsNot Nothing AndAlso Resultado.GetType IsNot GetType(DBNull) Then
                    Importe = CDec(Resultado)
                End If
                Return ""
            End If

            If TipoConsulta = 2 Then
                Dim FiltroFechaInicial As String = "(Fecha >= " & zSQL.Fecha(CDate("01/01/2018")) & ")"
                Sql = "SELECT SUM(Importe) FROM FacturasVenta_Vto" & vbCrLf
                Sql = Sql & "WHERE (Codigo_Cliente = " & CStr(CodigoCliente) & ") AND " & FiltroFechaInicial & " AND (Pagado = 'False') AND " & FiltroSeries
                Resultado = Adaptador.EjecutarEscalar(Sql)
                If Resultado IsNot Nothing AndAlso Resultado.GetType IsNot GetType(DBNull) Then
                    Importe = CDec(Resultado)
                End If
                Return ""
            End If
        End If

        ' Month-end credit checks the programmed note series; invoice credit and cash check the
        ' programmed invoice series. Any other type leaves the series empty.
        If Consulta.TipoFacturacion = EnumeracionesVentaWeb.TipoCredito.CreditoFinalMes Then
            SerieConsulta = Consulta.SerieAlbaranesProg
        End If

        If Consulta.TipoFacturacion = EnumeracionesVentaWeb.TipoCredito.CreditoFactura OrElse Consulta.TipoFacturacion = EnumeracionesVentaWeb.TipoCredito.AlContado Then
            SerieConsulta = Consulta.SerieFacturasProg
        End If

        ' When the series is missing, month-end and invoice credit return their own messages and
        ' other non-cash types return the invalid-option text. A cash query continues even without
        ' a series.
        DRSerie = SeriesChecker.GetSerie(SerieConsulta)
        If DRSerie Is Nothing Then
            If Consulta.TipoFacturacion = EnumeracionesVentaWeb.TipoCredito.CreditoFinalMes Then
                Return "SERIE DE ALBARANES INCORRECTA."
            End If
            If Consulta.TipoFacturacion = EnumeracionesVentaWeb.TipoCredito.CreditoFactura Then
                Return "SERIE DE FACTURAS INCORRECTA."
            End If
            If Consulta.TipoFacturacion <> EnumeracionesVentaWeb.TipoCredito.AlContado Then
                Return "OPCIÓN CONSULTA DE CREDITO NO VÁLIDA"
            End If
        End If

        ' A series whose VAT code is 0 is rejected, but only when the series was found.
        If DRSerie IsNot Nothing AndAlso DRSerie.Codigo_Iva = 0 Then
            Return "CÓDIGO DE IVA DE LA SERIE INCORRECTO."
        End If

        ' The VAT percentage always comes from the programmed note series, whatever the billing
        ' type. That series must exist even for cash and invoice queries.
        DRSerieAlbaranes = SeriesChecker.GetSerie(Consulta.SerieAlbaranesProg)
        If DRSerieAlbaranes Is Nothing Then
            Return "SERIE DE ALBARANES PARA CÁLCULO DE IVA INCORRECTA"
        End If

        PorcentajeIva = TaxCalculator.Obtener_Porcentaje_TAV(DRSerieAlbaranes.Codigo_Iva)

        ' Cash sales need only the VAT percentage, so Importe stays 0.
        If Consulta.TipoFacturacion = EnumeracionesVentaWeb.TipoCredito.AlContado Then
            Return ""
        End If

        If Consulta.TipoFacturacion = EnumeracionesVentaWeb.TipoCredito.CreditoFinalMes Then
            Sql = "SELECT SUM(Total_Albaran) FROM AlbaranesVenta_Cabecera" & vbCrLf
            ' Month-end credit totals unbilled notes across the programmed series and the ten
            ' control note series. Every series value passes through SqlTexto before it goes into
            ' the text.
            Sql = Sql & "WHERE (Codigo_Cliente = " & CStr(Consulta.CodigoClienteFacturacion) & ") AND (Facturado = 'False') AND (Serie = '" & SqlTexto(Consulta.SerieAlbaranesProg) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlAlbaranes1) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlAlbaranes2) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlAlbaranes3) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlAlbaranes4) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlAlbaranes5) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlAlbaranes6) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlAlbaranes7) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlAlbaranes8) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlAlbaranes9) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlAlbaranes10) & "')"
            Resultado = Adaptador.EjecutarEscalar(Sql)
            If Resultado IsNot Nothing AndAlso Resultado.GetType IsNot GetType(DBNull) Then
                Importe = CDec(Resultado)
            End If
            Return ""
        End If

        ' Invoice credit counts unpaid due amounts dated on or after the sale date, across the
        ' programmed series and the six control invoice series.
        FiltroFecha = "(Fecha >= " & zSQL.Fecha(Consulta.FechaVenta) & ")"

        If Consulta.TipoFacturacion = EnumeracionesVentaWeb.TipoCredito.CreditoFactura Then
            Sql = "SELECT SUM(Importe) FROM FacturasVenta_Vto" & vbCrLf
            Sql = Sql & "WHERE (Codigo_Cliente = " & CStr(Consulta.CodigoClienteFacturacion) & ") AND " & FiltroFecha & " AND (Serie = '" & SqlTexto(Consulta.SerieFacturasProg) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlFacturas1) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlFacturas2) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlFacturas3) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlFacturas4) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlFacturas5) &
                "' OR Serie = '" & SqlTexto(Consulta.SerieControlFacturas6) & "') AND (Pagado = 'False')"
            Resultado = Adaptador.EjecutarEscalar(Sql)
            If Resultado IsNot Nothing AndAlso Resultado.GetType IsNot GetType(DBNull) Then
                Importe = CDec(Resultado)
            End If
            Return ""
        End If

        ' Reached only by a billing type that is none of the three handled above but still passed
        ' the series checks.
        Return "OPCIÓN CONSULTA DE CREDITO NO VÁLIDA"

    End Function

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal; Nothing becomes "".
    ''' For example, d'Or becomes d''Or.
    ''' </summary>
    Private Shared Function SqlTexto(Valor As String) As String
        If Valor Is Nothing Then
            Return ""
        End If
        Return Valor.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Copies every line of a hospitality order into a new, unsaved note. The customer code comes
    ''' from Documento.BaseAmount, the branch from Documento.RoundingAmount and, in series VAT mode
    ''' 2, the VAT code from Documento.PaidAmount.
    ''' </summary>
    Public Sub CopyCommandLines(Serie As String, Almacen As Decimal, Comanda As Order2, NumAlbaran As Decimal, Fecha As DateTime, Documento As SalesDocumentBase)

        Dim DRComanda As DsComandas.Comandas_LineasRow
        Dim DRW As DsAlbaranesGestion.AlbaranesVenta_LineasRow
        Dim drlineas() As DataRow
        Dim i As Integer
        Dim Hora_Recogida As Date
        Dim b_Es_Pack As Boolean
        Dim DesglosarIva As Boolean
        Dim ValorIvaVentasCliente As Decimal
        Dim Iva As Decimal
        Dim Recargo As Decimal

        ' Both flags change the line validation that runs while rows are added, and this method
        ' does not reset either of them.
        _AvisarStockNegativo = False
        _CopiandoComanda = True

        Nuevo()
        CabeceraActual.Serie = Serie
        CabeceraActual.Num_Albaran = NumAlbaran
        CabeceraActual.Codigo_Cliente = Documento.BaseAmount
        CabeceraActual.Fecha_Albaran = Fecha

        ' Lines are copied only when assigning the customer left no column error. Otherwise the
        ' note keeps just its header fields.
        If CabeceraActual.GetColumnError("Codigo_Cliente") = "" Then

            CabeceraActual.Delegacion = Documento.RoundingAmount
            CabeceraActual.Nombre_Delegacion = Documento.GetNombreDelegacion(True)
            CabeceraActual.Almacen = Almacen

            ' en hosteleria el serv. es el que recoje
            CabeceraActual.Empleado_TPV = Comanda.Cabecera.Empleado_Ultimo

            Dim DRSerie As DsSeries.SeriesRow
            DRSerie = SeriesChecker.GetSerie(Serie)
            ' VAT mode 2 takes the code from Documento.PaidAmount and mode 3 takes the series' own
            ' code. In both cases every line shares that code and percentage; any other mode looks
            ' up each article's sales VAT code.
            If DRSerie.Iva_Articulo_o_Iva_Cliente_Ventas = 2 Then
                ValorIvaVentasCliente = Documento.PaidAmount
                TaxCalculator.ObtenerPorcentajes(ValorIvaVentasCliente, Iva, Recargo)
                DesglosarIva = True
            End If

            If DRSerie.Iva_Articulo_o_Iva_Cliente_Ventas = 3 Then
                ValorIvaVentasCliente = DRSerie.Codigo_Iva
                TaxCalculator.ObtenerPorcentajes(ValorIvaVentasCliente, Iva, Recargo)
                DesglosarIva = True
            End If

            ' Select() with no filter returns every row of order table 1, in table order.
            drlineas = Comanda.Lin(1).Select()
            For i = 0 To drlineas.Length - 1

                DRComanda = CType(drlineas(i), DsComandas.Comandas_LineasRow)

                DRW = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                DRW.Serie = CabeceraActual.Serie
                DRW.Num_Albaran = CabeceraActual.Num_Albaran
                DRW.Linea = Lineas_MaximoValorEntero(1, "") + 1

                ' The line date is the note date; Hora combines it with the current clock time.
                ' The system date is today, with the same clock time.
                DRW.Fecha = CabeceraActual.Fecha_Albaran
                Hora_Recogida = Date.Now
                DRW.Hora = New DateTime(DRW.Fecha.Year, DRW.Fecha.Month, DRW.Fecha.Day, Hora_Recogida.Hour, Hora_Recogida.Minute, Hora_Recogida.Second)

                DRW.Fecha_Sistema = Date.Today
                DRW.Hora_Sistema = New DateTime(DRW.Fecha_Sistema.Year, DRW.Fecha_Sistema.Month, DRW.Fecha_Sistema.Day, Hora_Recogida.Hour, Hora_Recogida.Minute, Hora_Recogida.Second)

                DRW.Codigo_Cliente = CabeceraActual.Codigo_Cliente

                DRW.Almacen = CabeceraActual.Almacen

                DRW.Articulo = DRComanda.PLU
                DRW.Empleado_TPV = DRComanda.Empleado

                ' A type-2 offer with a non-blank offer description puts that description first
                ' and cuts the result to 40 characters.
                If DRComanda.Tipo_Oferta_Tda_Aplicada = 2 _
                    AndAlso DRComanda.Tipo_Articulo_Oferta_Tda = 2 _
                    AndAlso DRComanda.Descrip_Oferta_Tda.Trim <> "" Then
                    DRW.Descripcion = zRutinas.Left(DRComanda.Descrip_Oferta_Tda & " " & DRComanda.Descripcion, 40, False)
                Else
                    DRW.Descripcion = DRComanda.Descripcion
                End If

                DRW.Precio = DRComanda.Precio
                DRW.Dto1 = DRComanda.Dto1_Pct
                DRW.Dto2 = DRComanda.Dto2_Pct

                If DesglosarIva Then
                    DRW.Porcen_Iva = Iva
                    DRW.Iva = ValorIvaVentasCliente
                Else
                    ' Per-article VAT: Porcen_Iva is reset to 0 and then filled by
                    ' ObtenerPorcentajes from the article's code.
                    DRW.Iva = ArticuloMantenimiento.GetCodigoIvaVenta(DRW.Articulo)
                    DRW.Porcen_Iva = 0
                    TaxCalculator.ObtenerPorcentajes(DRW.Iva, DRW.Porcen_Iva, Recargo)
                End If

                DRW.Codigo_Iva = CInt(DRW.Iva)
                DRW.ExencionIVA = AppSettings.GetExencionIva(DRW.Iva)

                DRW.Producto_Servicio = DRComanda.Producto_Servicio
                DRW.RegimenIvaForzado = DRComanda.RegimenIvaForzado

                ' The surcharge applies only when the document is fully paid. It reuses the
                ' Recargo from the most recent ObtenerPorcentajes call.
                If Documento.IsFullyPaid = True Then
                    DRW.Porcen_Recargo = Recargo
                Else
                    DRW.Porcen_Recargo = 0
                End If

                DRW.Representante = CabeceraActual.Representante

                DRW.Coste_PMC_Unitario = DRComanda.PMC
                DRW.Coste_UPC_Unitario = DRComanda.UPC

                ' Traced articles start with the generic lot. The order's lot table below can then
                ' replace that value on any article.
                If AppState.GeneralParams.Activar_Trazabilidad Then

                    DRW.Articulo_Con_Trazabilidad = ArticuloMantenimiento.TieneTrazabilidad(DRW.Articulo, b_Es_Pack)

                    If DRW.Articulo_Con_Trazabilidad Then
                        DRW.Num_Lote = TraceabilityChecker.LoteGenerico
                    Else
                        DRW.Num_Lote = ""
                    End If

                Else
                    DRW.Num_Lote = ""
                End If

                DRW.Articulo_TyC = DRComanda.TyC

                DRW.Temporada = DRComanda.Temporada
                DRW.Temporada_Actual = DRComanda.Temporada_Activa

                DRW.Unidades = DRComanda.Unidades

                '''''''''''''''''''''' NUMERO DE LOTE O DE SERIE
                Dim DRW_LOTESYNSERIE As DsComandas.Comandas_LotesNSerieRow
                Dim droLns() As DataRow
                ' Lot rows are matched on the order line number, and only the first match is used.
                droLns = Comanda.Lin(7).Select(String.Format("Linea = {0}", DRComanda.Linea))

                Dim x As Integer
                For x = 0 To droLns.Length - 1
                    DRW_LOTESYNSERIE = CType(droLns(x), DsComandas.Comandas_LotesNSerieRow)
                    DRW.Num_Lote = DRW_LOTESYNSERIE.Lote
                    Exit For
                Next
                '''''''''''''''''''''' Fin NUMERO DE LOTE O DE SERIE

                Lin(1).Rows.Add(DRW)

                'hosteleria: ya que no utilizamos la gestión de COMANDAS_LINEAS para hacer determinadas líneas.
                If AppConfiguration.SectorHosteleria() = True Then
                    ' A non-zero supplement adds a copy of the line with no costs or discounts. It
                    ' has one unit with the sign of the supplement and the supplement itself as
                    ' the price, so a supplement of -2 gives units -1 and price -2. The
                    ' description follows Tipo_Desglose.
                    If DRComanda.Suplemento <> 0 Then
                        Dim DRE As DsAlbaranesGestion.AlbaranesVenta_LineasRow

                        DRE = CType(Lin(1).NewRow, DsAlbaranesGestion.AlbaranesVenta_LineasRow)
                        zDatos.CopiaDataRow(DRE, DRW)

                        DRE.Linea = Lineas_MaximoValorEntero(1, "") + 1
                        DRE.Coste_PMC_Unitario = 0
                        DRE.Coste_UPC_Unitario = 0
                        DRE.Dto1 = 0
                        DRE.Dto2 = 0

                        If DRComanda.Suplemento > 0 Then
                            DRE.Unidades = 1
                        Else
                            DRE.Unidades = -1
                        End If

                        Select Case DRComanda.Tipo_Desglose
                            Case 1
                                DRE.Descripcion = "Suplemento Menú"
                            Case 2
                                DRE.Descripcion = "Suplemento FastFood"
                            Case 7
                                DRE.Descripcion = "Suplemento Pack"
                            Case Else
                                DRE.Descripcion = "Suplemento"
                        End Select

                        DRE.Precio = DRComanda.Suplemento
                        Lin(1).Rows.Add(DRE)

                    End If
                End If

                If AppConfiguration.IsPackageFeatureEnabled() AndAlso DRComanda.TyC Then
                    ' The size/colour sub-line reuses the note line's key, article, units,
                    ' warehouse and date, together with the order's three dimension values.
                    CType(Lin(3), DsAlbaranesGestion.AlbaranesVenta_Sublineas_TyCDataTable).AddAlbaranesVenta_Sublineas_TyCRow(DRW.Serie, DRW.Num_Albaran, DRW.Linea, DRW.Articulo, DRComanda.TyCD1, DRComanda.TyCD2, DRComanda.TyCD3, DRW.Unidades, DRW.Almacen, DRW.Fecha)
                End If

            Next

        End If

    End Sub

    'Ver llamada al evento. Retorna error o ""
    Protected Overrides Sub ValidarCampoCabecera(ByRef Columna As System.Data.DataColumn, ByRef Row As System.Data.DataRow, ByRef Valor As Object, ByRef gerror As String)

        Dim nMsg As String
        Dim CambioTarifa As Boolean

        ' Before the header is saved, every column goes through the general header validation.
        ' After saving, only a customer change is checked, by reloading the customer or setting
        ' error 5907.
        If Not _CabeceraGrabada Then
            ValidarCampoCabeceraGeneral(Columna, Row, Valor, gerror)
        ElseIf Columna.ColumnName = "Codigo_Cliente" Then
            If ComprobacionDeClienteValido(CabeceraActual.Codigo_Cliente) Then
                Cliente(True, True, True, True)
            Else
                gerror = Traducs.Traducs.Traduc(5907)
            End If
        End If

        ' A branch code is looked up among the current customer's branches (ClienteActual.Lin(3));
        ' a match copies that branch's name, address, contacts and carrier into the header. An
        ' unknown branch above 0 sets an error and blanks the address. Branch 0 takes the
        ' customer's own address under translated name 5909.
        If Not _GenerandoAlbaranProgramado Then
            If Columna.ColumnName = "Delegacion" Then
                Dim DELEGACIONOK As Boolean
                Dim DRD As DsClientes.Clientes_DelegacionesRow

                DELEGACIONOK = False
                Dim dra() As DataRow
                Dim x As Integer
                Dim TextoDeBusqueda As String
                TextoDeBusqueda = "Delegacion = " & CStr(CabeceraActual.Delegacion)
                dra = ClienteActual.Lin(3).Select(TextoDeBusqueda)

                For x = 0 To dra.Length - 1
                    DRD = CType(dra(x), DsClientes.Clientes_DelegacionesRow)
                    DELEGACIONOK = True

                    CabeceraActual.Nombre_Delegacion = DRD.Nombre
                    CabeceraActual.Direccion1_Delegacion = DRD.Direccion1
                    CabeceraActual.Direccion2_Delegacion = DRD.Direccion2

                    CabeceraActual.CP_Delegacion = DRD.Codigo_Postal
                    CabeceraActual.Poblacion_Delegacion = DRD.Poblacion
                    CabeceraActual.Provincia_Delegacion = DRD.Provincia
                    CabeceraActual.EMail_Delegacion = DRD.E_Mail

                    CabeceraActual.Agencia_Transporte = DRD.Codigo_Agencia
                    CabeceraActual.Telefono1_Delegacion = DRD.Telefono1
                    CabeceraActual.Telefono2_Delegacion = DRD.Telefono2
                    CabeceraActual.TelefonoMovil_Delegacion = ""
                    CabeceraActual.Fax_Delegacion = DRD.Fax
                Next

                If DELEGACIONOK = False Then
                    If CabeceraActual.Delegacion > 0 Then
                        gerror = Traducs.Traducs.Traduc(5908)
                        CabeceraActual.Nombre_Delegacion = ""
                        CabeceraActual.Direccion1_Delegacion = ""
                        CabeceraActual.Direccion2_Delegacion = ""
                        CabeceraActual.CP_Delegacion = ""
                        CabeceraActual.Poblacion_Delegacion = ""
                        CabeceraActual.Provincia_Delegacion = ""
                        CabeceraActual.EMail_Delegacion = ""

                        CabeceraActual.Telefono1_Delegacion = ""
                        CabeceraActual.Telefono2_Delegacion = ""
                        CabeceraActual.TelefonoMovil_Delegacion = ""
                        CabeceraActual.Fax_Delegacion = ""
                    Else
                        CabeceraActual.Nombre_Delegacion = Traducs.Traducs.Traduc(5909)
                        CabeceraActual.Direccion1_Delegacion = ClienteActual.CustomerRow.Direccion
                        CabeceraActual.Direccion2_Delegacion = ClienteActual.CustomerRow.Direccion2

                        CabeceraActual.CP_Delegacion = ClienteActual.CustomerRow.Codigo_Postal
                        CabeceraActual.Poblacion_Delegacion = ClienteActual.CustomerRow.Poblacion
                        CabeceraActual.Provincia_Delegacion = ClienteActual.CustomerRow.Provincia
                        CabeceraActual.EMail_Delegacion = ClienteActual.CustomerRow.E_Mail

                        CabeceraActual.Agencia_Transporte = ClienteActual.CustomerRow.Codigo_Agencia_Transporte
                        CabeceraActual.Telefono1_Delegacion = ClienteActual.CustomerRow.Tel_Fijo
                        CabeceraActual.Telefono2_Delegacion = ClienteActual.CustomerRow.Telefono2

                        CabeceraActual.TelefonoMovil_Delegacion = ClienteActual.CustomerRow.Tel_Movil
                        CabeceraActual.Fax_Delegacion = ClienteActual.CustomerRow.Fax
                    End If

                End If

            End If
        End If

        If Columna.ColumnName = "Almacen" Then

            Dim ALMACENPRUEBA As Decimal = 0
            ' Warehouse 0 is replaced by the series' default warehouse when that default is
            ' positive. The resulting warehouse must then exist.
            If CabeceraActual.Almacen = ALMACENPRUEBA Then

                Dim almaprueba As Decimal

                almaprueba = SeriesChecker.GetAlmacenPorDefecto(CabeceraActual.Serie)

                If almaprueba > 0 Then
                    CabeceraActual.Almacen = almaprueba
                End If

            End If

            Dim Alm As New WarehouseLookup
            If Not Alm.Leer(CabeceraActual.Almacen) Then
                gerror = Traducs.Traducs.Traduc(4560)
            End If

        End If

        'Solo Actualizo los campos relacionados y valido si puedo validar para la mayoria de los campos, distintos para unas accediones u otras

        If PuedoValidar(CabeceraActual, Columna, Traducs.Traducs.Traduc(5910), "Representante", "Codigo_Cliente") Then
            ' PuedoValidar gates this block and supplies its error text, so ActivaError("") marks
            ' the representative as invalid when it cannot be read.
            Dim Rep As CommissionCalculator
            Rep = New CommissionCalculator(False, False)

            If Not Rep.Leer(CabeceraActual.Representante) Then
                ActivaError("")
            End If
        End If

        If PuedoValidar(CabeceraActual, Columna, Traducs.Traducs.Traduc(5847), "Tarifa_Venta", "Codigo_Cliente") Then
            Dim TV As PriceList
            TV = New PriceList

            ' A price list that cannot be read is marked invalid. When it changes from a previous
            ' non-zero list, the handler decides whether lines are repriced; if repricing fails,
            ' the method exits and _TarifaAnterior keeps the old list. For example, a change from
            ' list 3 to 5 with successful repricing leaves _TarifaAnterior at 5.
            If Not TV.Leer(CabeceraActual.Tarifa_Venta) Then
                ActivaError("")
            ElseIf CabeceraActual.Tarifa_Venta <> _TarifaAnterior AndAlso _TarifaAnterior <> 0 Then
                'Aviso de posible cambio de precio en combinación de tarifas y promociones
                RaiseEvent ChangeTarifaInCab(CambioTarifa)

                If CambioTarifa Then
                    _ActualizandoPrecios = True
                    nMsg = ActualizarPreciosEnBaseTarifa(False, False, False, True)
                    _ActualizandoPrecios = False
                    If nMsg <> "" Then
                        gerror = nMsg
                        Exit Sub
                    End If
                End If

            End If
            _TarifaAnterior = CabeceraActual.Tarifa_Venta
        End If

        If PuedoValidar(CabeceraActual, Columna, Traducs.Traducs.Traduc(4542), "Forma_Pago", "Codigo_Cliente") Then
            Dim FP As PaymentFormNames
            FP = New PaymentFormNames

            If Not FP.Leer(CabeceraActual.Forma_Pago) Then
                ActivaError("")
            End If
        End If

        If _GenerandoAlbaranProgramado = False Then
            If PuedoValidar(CabeceraActual, Columna, Traducs.Traducs.Traduc(5911), "Agencia_Transporte", "Codigo_Cliente") Then
                Dim AG As Carrier
                AG = New Carrier

                ' Carrier 0 is accepted without a lookup.
                If CabeceraActual.Agencia_Transporte > 0 Then
                    If Not AG.Leer(CabeceraActual.Agencia_Transporte) Then
                        ActivaError("")
                    End If
                End If
            End If
        End If

    End Sub

    'Ver llamada al evento. Retorna error o ""
    Protected Overrides Sub ValidarCampoLineas(ByVal Indice As Integer, ByRef Columna As System.Data.DataColumn, ByRef row As System.Data.DataRow, ByRef Valor As Object, ByRef gerror As String)

        Dim fechahora_recogida As Date
        Dim Dto1Busqueda As Decimal = 0
        Dim Dto2Busqueda As Decimal = 0
        Dim CodigoIVA As Decimal = 0
        Dim nMsg2 As String
        Dim Desglosado As Boolean = False

        ' Most checks apply only to note lines in table 1. Serial-number checks also cover stock
        ' sub-lines.
        If Indice = 1 Then

            If Columna.ColumnName = "Descripcion" Then
                If LineaActual.Descripcion.Trim = "" Then
                    nMsg2 = "a"
                End If
            End If

            ' Warehouse 0 falls back to the header's warehouse, and the warehouse's name is copied
            ' onto the line.
            If Columna.ColumnName = "Almacen" Then
                If LineaActual.Almacen = 0 Then
                    LineaActual.Almacen = CabeceraActual.Almacen
                End If

                Dim Alm As New WarehouseLookup
                If Alm.Leer(LineaActual.Almacen) Then
                    LineaActual.Nombre_Almacen = Alm.Cabecera.Descripcion
                Else
                    gerror = Traducs.Traducs.Traduc(4560)
                End If
            End If

            ' Zero or negative discounts are stored as 0. A discount above 100 sets an error but
            ' keeps the typed value; for example, -5 becomes 0 and 120 raises message 5917.
            If Columna.ColumnName = "Dto1" Then
                If LineaActual.Dto1 > 0 Then
                    If LineaActual.Dto1 > 100 Then
                        gerror = Traducs.Traducs.Traduc(5917)
                    End If
                Else
                    LineaActual.Dto1 = 0
                End If
            End If

            If Columna.ColumnName = "Dto2" Then
                If LineaActual.Dto2 > 0 Then
                    If LineaActual.Dto2 > 100 Then
                        gerror = Traducs.Traducs.Traduc(5917)
                    End If
                Else
                    LineaActual.Dto2 = 0
                End If
            End If

            ' Changing the article restamps the line and reloads everything that comes from the
            ' article.
            If Columna.ColumnName = "Articulo" Then
                Dim Art As ArticuloMantenimiento

                If Not ValoresValidos(LineaActual, "Almacen") Then
                    LineaActual.Almacen = CabeceraActual.Almacen
                End If

                ' The line date follows the note date, and Hora joins it with the current clock
                ' time.
                LineaActual.Fecha = CabeceraActual.Fecha_Albaran

                fechahora_recogida = Date.Now
                LineaActual.Hora = New DateTime(LineaActual.Fecha.Year, LineaActual.Fecha.Month, LineaActual.Fecha.Day, fechahora_recogida.Hour, fechahora_recogida.Minute, fechahora_recogida.Second)

                LineaActual.Fecha_Sistema = Date.Today
                LineaActual.Hora_Sistema = New DateTime(LineaActual.Fecha_Sistema.Year, LineaActual.Fecha_Sistema.Month, LineaActual.Fecha_Sistema.Day, fechahora_recogida.Hour, fechahora_recogida.Minute, fechahora_recogida.Second)

                LineaActual.Codigo_Cliente = CabeceraActual.Codigo_Cliente

                Art = New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)

                If Art.Leer(LineaActual.Articulo) Then
                    ' An article with no product/service type marks the line as type 1.
                    If Art.Article.Producto_Servicio = 0 Then
                        LineaActual.Producto_Servicio = 1
                    Else
                        LineaActual.Producto_Servicio = Art.Article.Producto_Servicio
                    End If

                    LineaActual.RegimenIvaForzado = Art.Article.RegimenIvaForzado

                    ' Articles with a fixed part cannot be sold on a line.
                    If Art.TieneParteFija() Then
                        gerror = Traducs.Traducs.Traduc(5919)
                        Exit Sub
                    End If

                    Dim MensajeVenta As String

                    MensajeVenta = ""

                    ' Pack, menu and fast-food articles are refused except while an order is being
                    ' copied in the hospitality sector. Treatment and bono articles are refused in
                    ' every case. When several apply, the last check decides the message.
                    If Not _CopiandoComanda OrElse Not AppConfiguration.SectorHosteleria() Then
                        If Art.Article.CodigoAsocPack > 0 Then
                            MensajeVenta = Traducs.Traducs.Traduc(15425)
                        End If

                        If Art.Article.CodigoAsocMenu > 0 Then
                            MensajeVenta = Traducs.Traducs.Traduc(15426)
                        End If

                        If Art.Article.CodigoAsocFastFood > 0 Then
                            MensajeVenta = Traducs.Traducs.Traduc(15427)
                        End If
                    End If

                    If Art.Article.CodigoAsocTratamiento > 0 Then
                        MensajeVenta = Traducs.Traducs.Traduc(15428)
                    End If

                    If Art.Article.CodigoAsocBono > 0 Then
                        MensajeVenta = Traducs.Traducs.Traduc(15429)
                    End If

                    If MensajeVenta <> "" Then
                        gerror = MensajeVenta
                        Exit Sub
                    End If

                    ' Description, lot, cost, green-point, price and VAT are only filled in for
                    ' lines whose Albaran_Tpv is 0 or empty (a line typed in). Other lines keep the
                    ' values they arrived with.
                    If Not ValoresValidos(LineaActual, "Albaran_Tpv") OrElse LineaActual.Albaran_Tpv = 0 Then

                        ' Only typed-in lines are checked for sellable, active and not
                        ' sales-blocked status. A blocked article's own reason is shown when it
                        ' has one.
                        If Not Art.Article.Es_Articulo_Vendible_Gestion Then
                            gerror = Traducs.Traducs.Traduc(5920)
                            Exit Sub
                        End If
                        If Art.Article.Articulo_Inactivo Then
                            gerror = Traducs.Traducs.Traduc(14890)
                            Exit Sub
                        End If

                        If Art.Article.Bloqueo_Ventas Then
                            If Art.Article.Motivo_Bloqueo_Ventas.Trim = "" Then
                                gerror = Traducs.Traducs.Traduc(5921)
                            Else
                                gerror = Art.Article.Motivo_Bloqueo_Ventas
                            End If
                            Exit Sub
                        End If

                        LineaActual.Descripcion = Art.Article.Descripcion

                        ' A traced article gets a null lot that must be entered later. Any other
                        ' article gets an empty lot.
                        If AppState.GeneralParams.Activar_Trazabilidad AndAlso Art.Article.Articulo_Trazabilidad Then
                            LineaActual.Articulo_Con_Trazabilidad = True
                            LineaActual.Num_Lote = Nothing
                        Else
                            LineaActual.Articulo_Con_Trazabilidad = False
                            LineaActual.Num_Lote = ""
                        End If

                        ' Cost comes from the article's manual cost, from the article's own
                        ' PMC/UPC when pricing is per article (setting 1), or else per warehouse
                        ' through CostCalculator.
                        If Art.Article.Activar_Coste_Manual_En_Ventas Then
                            LineaActual.Coste_PMC_Unitario = Art.Article.Coste_Manual
                            LineaActual.Coste_UPC_Unitario = Art.Article.Coste_Manual
                        Else
                            If AppState.GeneralParams.PrecioCosteBeneficio_PorArticulo_PorAlmacen = 1 Then
                                LineaActual.Coste_PMC_Unitario = Art.Article.PMC
                                LineaActual.Coste_UPC_Unitario = Art.Article.UPC
                            Else
                                Dim CostePMC As Decimal = Nothing
                                Dim CosteUPC As Decimal = Nothing
                                If ValoresValidos(LineaActual, "Almacen") AndAlso ValoresValidos(LineaActual, "Articulo") Then
                                    CostCalculator.GetCostes(LineaActual.Almacen, LineaActual.Articulo, CostePMC, CosteUPC)
                                    LineaActual.Coste_PMC_Unitario = CostePMC
                                    LineaActual.Coste_UPC_Unitario = CosteUPC
                                End If
                            End If
                        End If

                        ' Green-point mode 1 uses a fixed amount and mode 2 a percentage. Any
                        ' other mode leaves both values unchanged.
                        If Art.Article.PuntoVerde_Por_Importe_Porcentaje = 1 Then
                            LineaActual.Importe_Punto_Verde = Art.Article.PuntoVerde_Importe
                            LineaActual.Porcen_Punto_Verde = 0
                        End If
                        If Art.Article.PuntoVerde_Por_Importe_Porcentaje = 2 Then
                            LineaActual.Importe_Punto_Verde = 0
                            LineaActual.Porcen_Punto_Verde = Art.Article.PuntoVerde_Porcentaje
                        End If

                        LineaActual.Punto_Verde_IncluidoEnPrecio = Art.Article.PuntoVerde_IncluirEnElPrecio

                        'Precios de los artículos
                        Dim Precio_EnDelegacion As Decimal
                        Dim Dto1_EnDelegacion As Decimal
                        Dim Dto2_EnDelegacion As Decimal

                        GetPrecioFromCodigo(Art.Article.Codigo, gerror, Precio_EnDelegacion, Dto1_EnDelegacion, Dto2_EnDelegacion, "")

                        LineaActual.Precio = Precio_EnDelegacion
                        LineaActual.Dto1 = Dto1_EnDelegacion
                        LineaActual.Dto2 = Dto2_EnDelegacion

                        ' Series VAT mode 1 uses the article's code, 2 the customer's and 3 the
                        ' series' own. Any other mode leaves the code as Nothing, that is 0.
                        If SerieActual.Iva_Articulo_o_Iva_Cliente_Ventas = 1 Then
                            CodigoIVA = Art.Article.Codigo_IVA_Venta
                        End If

                        If SerieActual.Iva_Articulo_o_Iva_Cliente_Ventas = 2 Then
                            CodigoIVA = ClienteActual.CustomerRow.Codigo_Iva
                        End If

                        If SerieActual.Iva_Articulo_o_Iva_Cliente_Ventas = 3 Then
                            CodigoIVA = SerieActual.Codigo_Iva
                        End If

                        If SerieActual.Iva_Articulo_o_Iva_Cliente_Ventas < 1 Or SerieActual.Iva_Articulo_o_Iva_Cliente_Ventas > 3 Then
                            CodigoIVA = Nothing
                        End If

                        Dim ErrorIVA As String
                        ' The two discount variables are reused here to receive the VAT and
                        ' surcharge percentages. On success both column errors are cleared; on
                        ' failure the error is returned before the line's VAT changes.
                        ErrorIVA = ActualizarIVARecargoEnFilaVentas(CodigoIVA, Dto1Busqueda, Dto2Busqueda)

                        If ErrorIVA = "" Then
                            LineaActual.Iva = CodigoIVA
                            LineaActual.Porcen_Iva = Dto1Busqueda
                            LineaActual.Porcen_Recargo = Dto2Busqueda
                            LineaActual.Codigo_Iva = CInt(CodigoIVA)
                            LineaActual.ExencionIVA = AppSettings.GetExencionIva(CodigoIVA)
                            LineaActual.SetColumnError("Porcen_Iva", "")
                            LineaActual.SetColumnError("Porcen_Recargo", "")
                        Else
                            gerror = ErrorIVA
                            Exit Sub
                        End If

                    End If

                    ' Serial-number tracking applies only when the feature is on and the article
                    ' uses serial numbers.
                    If AppState.GeneralParams.Activar_NumerosDeSerie And Art.Article.Articulo_Con_Num_Serie Then
                        LineaActual.Articulo_NSerie = True
                    Else
                        LineaActual.Articulo_NSerie = False
                    End If

                    If AppConfiguration.IsPackageFeatureEnabled() Then
                        LineaActual.Articulo_TyC = Art.Article.Articulo_TyC

                        LineaActual.Temporada = Art.Article.Temporada
                        LineaActual.Temporada_Actual = _TemporadaActiva
                    End If

                    ' Records whether the article has a stock breakdown; an error from the check
                    ' becomes the validation error.
                    nMsg2 = StockSummaryBuilder.ComprobarDesglose(LineaActual.Articulo, Desglosado)
                    If nMsg2 <> "" Then
                        gerror = nMsg2
                    End If
                    LineaActual.Desglosado = Desglosado

                Else
                    gerror = Traducs.Traducs.Traduc(3443)
                End If

            End If

            If Columna.ColumnName = "Representante" Then
                ' Representative 0 falls back to the header's representative, and its name is
                ' copied onto the line.
                If LineaActual.Representante = 0 Then
                    LineaActual.Representante = CabeceraActual.Representante
                End If

                Dim Rep As CommissionCalculator
                Rep = New CommissionCalculator(False, False)

                If Rep.Leer(LineaActual.Representante) Then
                    LineaActual.Nombre_Representante = Rep.DatosRepresentante.Nombre
                Else
                    gerror = Traducs.Traducs.Traduc(5910)
                End If
            End If

            If Columna.ColumnName = "Porcen_Iva" Then
                ' A valid VAT percentage triggers a recalculation of the line amounts; an invalid
                ' one shows the short tax name in the message.
                If Not TaxCalculator.EsPorcentajeIvaValido(LineaActual.Porcen_Iva) Then
                    gerror = String.Format(Traducs.Traducs.Traduc(5706), AppState.GeneralParams.Nombre_Impuesto_Corto)
                Else
                    RecalcularImportesLinea()
                End If
            End If

            ' Lot rules depend on Albaran_Tpv. Any line with a lot on an untraced article is
            ' refused. Typed lines (0) must carry an existing, active lot, whose stock goes into
            ' Unidades_Lote. Other lines must carry the generic lot unless the article is a pack.
            If AppState.GeneralParams.Activar_Trazabilidad Then

                Dim b_Es_Pack As Boolean = False
                If ValoresValidos(LineaActual, "Albaran_Tpv") Then

                    If PuedoValidar(LineaActual, Columna, Traducs.Traducs.Traduc(5922), "Almacen", "Articulo", "Num_Lote") Then
                        If Not LineaActual.Articulo_Con_Trazabilidad And LineaActual.Num_Lote.Trim <> "" Then
                            ActivaError("")
                        End If
                    End If

                    If LineaActual.Albaran_Tpv = 0 Then

                        'Controlar Que si es Con Trazabilidad Me Fuerce a meter un Lote o un Numero de Serie segun el Almacen
                        If PuedoValidar(LineaActual, Columna, Semaforo_3Q, "Articulo", "Num_Lote") Then
                            If LineaActual.Articulo_Con_Trazabilidad AndAlso LineaActual.Num_Lote.Trim = "" Then
                                ActivaError("")
                            End If
                        End If

                        If PuedoValidar(LineaActual, Columna, "[3] ", "Almacen", "Articulo", "Num_Lote") Then

                            If LineaActual.Articulo_Con_Trazabilidad And LineaActual.Num_Lote.Trim <> "" Then

                                Dim loteexiste As LotRepository
                                loteexiste = New LotRepository

                                If Not loteexiste.Leer(LineaActual.Articulo, LineaActual.Num_Lote, LineaActual.Almacen) Then
                                    ActivaError(Traducs.Traducs.Traduc(5713))
                                    LineaActual.Unidades_Lote = 0
                                Else
                                    If TraceabilityChecker.LoteActivo(LineaActual.Articulo, LineaActual.Num_Lote) Then
                                        LineaActual.Unidades_Lote = UnidadesActualesEnLote(LineaActual.Articulo, LineaActual.Almacen, LineaActual.Num_Lote, LineaActual.Linea)
                                    Else
                                        ActivaError(Traducs.Traducs.Traduc(5923))
                                        LineaActual.Unidades_Lote = 0
                                    End If
                                End If

                            End If
                        End If

                    Else
                        If PuedoValidar(LineaActual, Columna, Traducs.Traducs.Traduc(5924), "Articulo", "Num_Lote") Then
                            ArticuloMantenimiento.TieneTrazabilidad(LineaActual.Articulo, b_Es_Pack)

                            If Not b_Es_Pack AndAlso LineaActual.Articulo_Con_Trazabilidad AndAlso LineaActual.Num_Lote.Trim <> TraceabilityChecker.LoteGenerico Then
                                ActivaError("")
                            End If
                        End If
                    End If

                End If
            End If

            If Columna.ColumnName = "Unidades" Then
                ' The negative-stock warning runs only while copying is not suppressing it, stock
                ' control type is 1, the parameter is on and the warning has not yet been given.
                If _AvisarStockNegativo Then
                    If AppState.GeneralParams.AvisarEnTpv_StockNegativo AndAlso AppState.GeneralParams.Tipo_Control_Stock = 1 AndAlso Not _StockYaAvisado Then
                        MensajeControlStockNegativo(Columna, row, Valor)
                    End If
                End If
            End If

        End If

        If Indice = 1 Or Indice = 2 Then
            ' Serial-number checks cover note lines and stock sub-lines; the size/colour check
            ' below covers note lines only.
            If AppState.GeneralParams.Activar_NumerosDeSerie Then
                MensajeControlNumerosDeSerie(Indice, Columna, row, Valor, gerror)
            End If
        End If

        If AppConfiguration.IsPackageFeatureEnabled() Then
            If Indice = 1 Then
                MensajeControlTyC(Indice, Columna, row, Valor, gerror)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Breaks an article into stock components up to two levels below the given article. Each
    ''' result row holds the code, PMC in Precio, UPC in Total and the units needed for the
    ''' requested quantity. EsCompuesto reports whether the article was broken down, and traced and
    ''' serial articles are collected in the two lists passed in.
    ''' </summary>
    Private Function DesglosarArticulo(Articulo As Decimal, Unidades As Decimal, ByRef EsCompuesto As Boolean, ArticulosConLote As List(Of Decimal), ArticulosConNSerie As List(Of Decimal)) As DsStock.DTDesgloseDataTable

        Dim TablaDesglose As New DsStock.DTDesgloseDataTable
        Dim rowRetorno As DsStock.DTDesgloseRow
        Dim RowLineas As DsArticulos.Articulos_EscandallosRow
        Dim RowLineasN2 As DsArticulos.Articulos_EscandallosRow
        Dim ArticuloIncluido As Boolean
        Dim ArticuloIncluidoN2 As Boolean
        Dim ArticulosN1 As ArticuloMantenimiento
        Dim ArticulosN2 As ArticuloMantenimiento
        Dim ArticulosN3 As ArticuloMantenimiento
        Dim LinealDesglose As Integer
        Dim ArticuloBuscar As Decimal

        ArticulosN1 = New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)
        ArticulosN2 = New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)
        ArticulosN3 = New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)

        EsCompuesto = False
        ArticuloBuscar = Articulo

        ' An unknown article returns an empty table with EsCompuesto False.
        If ArticulosN1.Leer(ArticuloBuscar) Then

            ' An inventory article yields one row numbered 1. With a fixed part, units are scaled
            ' by the first component row over Uds_Escandalladas; for example, 3 units with row
            ' units 6 and 2 escandallo units give 9. A zero divisor gives 0.
            If ArticulosN1.Article.Es_Inventariable Then

                If ArticulosN1.Article.Articulo_Trazabilidad Then
                    ' The top-level article is added without a duplicate check, unlike the
                    ' components further down.
                    ArticulosConLote.Add(Articulo)
                End If

                If ArticulosN1.Article.Articulo_Con_Num_Serie Then
                    ArticulosConNSerie.Add(Articulo)
                End If

                rowRetorno = TablaDesglose.NewDTDesgloseRow
                rowRetorno.Numero = 1
                rowRetorno.CodArticulo = Articulo
                rowRetorno.Precio = ArticulosN1.Article.PMC
                rowRetorno.Total = ArticulosN1.Article.UPC
                If ArticulosN1.TieneParteFija() Then
                    Dim UdsN1 As Decimal = CType(ArticulosN1.Lin(1).Rows(0), DsArticulos.Articulos_EscandallosRow).Unidades
                    Dim UdsEscandalladasN12 As Decimal = ArticulosN1.Article.Uds_Escandalladas
                    Dim ResultadoDiv As Decimal
                    If UdsEscandalladasN12 <> 0 Then
                        ResultadoDiv = UdsN1 / UdsEscandalladasN12
                    Else
                        ResultadoDiv = 0
                    End If
                    rowRetorno.UdsTotales = Unidades * ResultadoDiv
                Else
                    rowRetorno.UdsTotales = Unidades
                End If
                TablaDesglose.AddDTDesgloseRow(rowRetorno)

            Else

                EsCompuesto = True

                LinealDesglose = 0

                ' Each component line of a composite article is read. Rows are numbered from 1 in
                ' the order they are added.
                For Each RowLineas In ArticulosN1.Lin(1).Select()

                    If ArticulosN2.Leer(RowLineas.Articulo) Then
                        ArticuloIncluido = True

                        ' A component is skipped when it has a breakdown with no rows, or when it
                        ' has no breakdown and is not an inventory item.
                        If ArticulosN2.TieneEscandallo() AndAlso ArticulosN2.Lin(1).Rows.Count = 0 Then
                            ArticuloIncluido = False
                        End If

                        If ArticulosN2.TieneEscandallo() = False AndAlso ArticulosN2.Article.Es_Inventariable = False Then
                            ArticuloIncluido = False
                        End If

                        If ArticuloIncluido Then

                            ' A component that has a breakdown, no variable part and is not an
                            ' inventory item is expanded one level further. Any other included
                            ' component is listed as itself.
                            If ArticulosN2.TieneEscandallo() And Not ArticulosN2.TieneParteVariable() And Not ArticulosN2.Article.Es_Inventariable Then

                                For Each RowLineasN2 In ArticulosN2.Lin(1).Select()

                                    If ArticulosN3.Leer(RowLineasN2.Articulo) Then
                                        ArticuloIncluidoN2 = True

                                        ' A second-level component with a breakdown but no rows is
                                        ' left out.
                                        If ArticulosN3.TieneEscandallo() AndAlso ArticulosN3.Lin(1).Rows.Count = 0 Then
                                            ArticuloIncluidoN2 = False
                                        End If

                                        If ArticuloIncluidoN2 Then

                                            LinealDesglose = LinealDesglose + 1
                                            rowRetorno = TablaDesglose.NewDTDesgloseRow
                                            rowRetorno.Numero = LinealDesglose
                                            rowRetorno.CodArticulo = RowLineasN2.Articulo

                                            Dim UdsTotales As Decimal = Unidades
                                            Dim UdsN1 As Decimal = RowLineas.Unidades
                                            Dim UdsEscandalladasN12 As Decimal = ArticulosN1.Article.Uds_Escandalladas
                                            Dim UdsN2 As Decimal = RowLineasN2.Unidades
                                            Dim UdsEscandalladasN22 As Decimal = ArticulosN2.Article.Uds_Escandalladas
                                            Dim Precio As Decimal = ArticulosN3.Article.PMC
                                            Dim Total As Decimal = ArticulosN3.Article.UPC
                                            rowRetorno.Precio = Precio
                                            rowRetorno.Total = Total
                                            If ArticulosN3.Article.Articulo_Trazabilidad AndAlso ArticulosConLote.Contains(ArticulosN3.Article.Codigo) = False Then
                                                ArticulosConLote.Add(ArticulosN3.Article.Codigo)
                                            End If

                                            If ArticulosN3.Article.Articulo_Con_Num_Serie AndAlso ArticulosConNSerie.Contains(ArticulosN3.Article.Codigo) = False Then
                                                ArticulosConNSerie.Add(ArticulosN3.Article.Codigo)
                                            End If
                                            If ArticulosN3.TieneParteFija() = False Then
                                                If UdsEscandalladasN12 <> 0 And UdsEscandalladasN22 <> 0 Then
                                                    ' Units scale through both levels: requested units
                                                    ' times both component quantities, divided by both
                                                    ' escandallo unit counts. For example, 2 × 3 × 4 /
                                                    ' (6 × 2) = 2. If either divisor is 0, the result is
                                                    ' 0.
                                                    rowRetorno.UdsTotales = (UdsTotales * UdsN1 * UdsN2) / (UdsEscandalladasN12 * UdsEscandalladasN22)
                                                Else
                                                    rowRetorno.UdsTotales = 0
                                                End If
                                            Else
                                                Dim UdsN3 As Decimal = CType(ArticulosN3.Lin(1).Rows(0), DsArticulos.Articulos_EscandallosRow).Unidades
                                                Dim UdsEscandalladasN32 As Decimal = ArticulosN3.Article.Uds_Escandalladas
                                                If UdsEscandalladasN12 <> 0 And UdsEscandalladasN22 <> 0 And UdsEscandalladasN32 <> 0 Then
                                                    ' A second-level component with a fixed part also
                                                    ' multiplies by its first breakdown row and divides
                                                    ' by its own escandallo units.
                                                    rowRetorno.UdsTotales = ((UdsTotales * UdsN1 * UdsN2 * UdsN3) / (UdsEscandalladasN12 * UdsEscandalladasN22 * UdsEscandalladasN32))
                                                Else
                                                    rowRetorno.UdsTotales = 0
                                                End If
                                            End If

                                            TablaDesglose.AddDTDesgloseRow(rowRetorno)

                                        End If

                                    End If

                                Next

                            Else
                                LinealDesglose = LinealDesglose + 1
                                rowRetorno = TablaDesglose.NewDTDesgloseRow
                                rowRetorno.Numero = LinealDesglose
                                rowRetorno.CodArticulo = RowLineas.Articulo

                                Dim UdsTotales As Decimal = Unidades
                                Dim UdsN1 As Decimal = RowLineas.Unidades
                                Dim UdsEscandalladasN12 As Decimal = ArticulosN1.Article.Uds_Escandalladas
                                Dim Precio As Decimal = ArticulosN2.Article.PMC
                                Dim Total As Decimal = ArticulosN2.Article.UPC

                                rowRetorno.Precio = Precio
                                rowRetorno.Total = Total

                                If ArticulosN2.Article.Articulo_Trazabilidad AndAlso ArticulosConLote.Contains(ArticulosN2.Article.Codigo) = False Then
                                    ArticulosConLote.Add(ArticulosN2.Article.Codigo)
                                End If
                                If ArticulosN2.Article.Articulo_Con_Num_Serie AndAlso ArticulosConNSerie.Contains(ArticulosN2.Article.Codigo) = False Then
                                    ArticulosConNSerie.Add(ArticulosN2.Article.Codigo)
                                End If
                                If ArticulosN2.TieneParteFija() = False Then
                                    If UdsEscandalladasN12 <> 0 Then
                                        ' A first-level component needs requested units × its
                                        ' quantity / escandallo units; for example, 2 × 3 / 6 = 1.
                                        rowRetorno.UdsTotales = ((UdsTotales * UdsN1) / (UdsEscandalladasN12))
                                    Else
                                        rowRetorno.UdsTotales = 0
                                    End If
                                Else
                                    Dim RowLineasN1 As DsArticulos.Articulos_EscandallosRow = CType(ArticulosN2.Lin(1).Rows(0), DsArticulos.Articulos_EscandallosRow)
                                    Dim UdsEscandalladasN22 As Decimal = RowLineasN1.Unidades
                                    Dim UdsEscandalladasN32 As Decimal = ArticulosN2.Article.Uds_Escandalladas
                                    If UdsEscandalladasN12 <> 0 And UdsEscandalladasN32 <> 0 Then
                                        ' A first-level component with a fixed part also
                                        ' multiplies by its first breakdown row's units and
                                        ' divides by its own escandallo units.
                                        rowRetorno.UdsTotales = (UdsTotales * UdsN1 * UdsEscandalladasN22) / (UdsEscandalladasN12 * UdsEscandalladasN32)
                                    Else
                                        rowRetorno.UdsTotales = 0
                                    End If
                                End If
                                TablaDesglose.AddDTDesgloseRow(rowRetorno)

                            End If

                        End If

                    End If

                Next

            End If
        End If

        ' The caller gets a new table on each call, empty when the article was not found.
        Return TablaDesglose

    End Function

End Class
