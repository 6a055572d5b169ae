' Keeps the stock adjustment of one date as a header plus linked line tables, checks each line
' field as it is edited, and posts the lines to stock. When the article code changes,
' ValidarCampoLineas copies cost, warehouse and lot, serial and size/colour flags from the article
' read; the lot, serial and size/colour checks that follow depend on those flags, so the article
' must be validated before its dependent fields. ActualizarStock turns the in-memory lines into
' movement, lot and size/colour tables and passes them to StockSummaryBuilder in one call.
' RegularizarStockCompleto, RegularizarArticulos and SaveRegularization all reach it with
' different filters. SaveRegularization builds its own instance, loads or creates the day's
' adjustment, adds one line, saves, logs, and then posts only that line.
Option Strict On
Option Explicit On

Imports CapaDatos
Imports CapaDatos_Stocks.DsStock
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class LineItemValidator
    Inherits zMantenimiento

#Region "Declaraciones"
    ''' <summary>
    ''' Typed view of the header row, assigned by EnlaceTipadoCabecera. ActualizarStock uses its
    ''' Fecha as the date of every movement it posts, so the header must be linked and read before
    ''' any stock is posted.
    ''' </summary>
    Public Cabecera As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_CabeceraRow

    ''' <summary>
    ''' The warehouse the screen works on; a new line without one takes it.
    ''' </summary>
    Public Almacen As Decimal

    ''' <summary>
    ''' A stock adjustment of one date: Lin(1) its lines; ConSublineas also links their stock
    ''' break-down (Lin(2)) and size/colour sub-lines (Lin(3)). Line tables are keyed by Fecha
    ''' first, as the header is.
    ''' </summary>
    Public Sub New(ByVal ConSublineas As Boolean)
        MyBase.New(0)

        ' Each instance gets its own typed dataset, so the header and all linked line tables
        ' belong to the same dataset.
        Dim Ds As New CapaDatos_Stocks.DsRegularizaciones
        EnlaceCabecera(Ds.Regularizaciones_Cabecera)
        ' The key (Fecha, Linea) means two lines of one date cannot share a number. Adding a row
        ' with a repeated key makes the DataTable raise a constraint error, which is why new lines
        ' need a fresh Linea.
        Ds.Regularizaciones_Lineas.PrimaryKey = {Ds.Regularizaciones_Lineas.FechaColumn, Ds.Regularizaciones_Lineas.LineaColumn}
        EnlaceLineas(1, Ds.Regularizaciones_Lineas)
        ' Lin(2) and Lin(3) are linked only on this path. The code that uses Lin(3)
        ' (ComprobarNumCompra, ActualizarStock, SaveRegularization) tests it for Nothing before
        ' using it.
        If ConSublineas Then
            Ds.Regularizaciones_Sublineas.PrimaryKey = {Ds.Regularizaciones_Sublineas.FechaColumn, Ds.Regularizaciones_Sublineas.LineaColumn, Ds.Regularizaciones_Sublineas.SublineaColumn}
            EnlaceLineas(2, Ds.Regularizaciones_Sublineas)
            ' The size/colour key covers the line, the article and all three dimensions D1 to D3.
            ' A line can therefore hold only one row for each article and dimension combination.
            Ds.Regularizaciones_Sublineas_TyC.PrimaryKey = {Ds.Regularizaciones_Sublineas_TyC.FechaColumn, Ds.Regularizaciones_Sublineas_TyC.LineaColumn, Ds.Regularizaciones_Sublineas_TyC.Cod_ArticuloColumn,
                                                            Ds.Regularizaciones_Sublineas_TyC.D1Column, Ds.Regularizaciones_Sublineas_TyC.D2Column, Ds.Regularizaciones_Sublineas_TyC.D3Column}
            EnlaceLineas(3, Ds.Regularizaciones_Sublineas_TyC)
        End If
    End Sub

    ''' <summary>
    ''' DirectCast requires the row to belong to Regularizaciones_Cabecera. A row from any other
    ''' table makes it throw InvalidCastException instead of leaving Cabecera unset.
    ''' </summary>
    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        Cabecera = DirectCast(dr, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_CabeceraRow)
    End Sub
#End Region

    ''' <summary>
    ''' Works only when PasoValidacion is 1; every other step returns without touching sErr. A
    ''' problem found here is reported either through sErr or through ActivaError. Every check casts
    ''' row to a Regularizaciones_LineasRow, so it must be a row of Lin(1).
    ''' </summary>
    Protected Overrides Sub ValidarCampoLineas(ByVal PasoValidacion As Integer, ByRef col As DataColumn, ByRef row As DataRow, ByRef oV As Object, ByRef sErr As String)

        Dim bArtEscandallado = False

        If PasoValidacion = 1 Then

            ' Only a null Almacen is filled. A warehouse already on the line is kept even if it
            ' differs from the screen's.
            If col.ColumnName = "Linea" AndAlso CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).IsNull("Almacen") Then
                CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Almacen = Almacen
            End If

            If col.ColumnName = "Coeficiente" Then
                ' Zero and negative coefficients, such as 0 or -1, both set the error.
                If CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Coeficiente <= 0 Then
                    sErr = Traduc(5705) 'Debe ser mayor que cero
                End If
            End If

            If col.ColumnName = "Cod_Articulo" Then
                Dim oArt As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)

                Dim bInventariableOK As Boolean

                ' When the article cannot be read, nothing in the Else branch runs. PMC, UPC, the
                ' flags and the lot then keep whatever the row held before.
                If Not oArt.Leer(CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Cod_Articulo) Then
                    sErr = Traduc(4360)
                Else
                    CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).PMC = CType(oArt.Article, CapaDatos.DsArticulos.ArticulosRow).PMC
                    CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).UPC = CType(oArt.Article, CapaDatos.DsArticulos.ArticulosRow).UPC

                    ' Taken together, the three tests accept any article that is a kit or is
                    ' inventoried. Only an article that is neither gets the error, for example one
                    ' with Es_Inventariable and Es_Escandallado both False.
                    bInventariableOK = False
                    If Not CType(oArt.Article, DsArticulos.ArticulosRow).Es_Escandallado And CType(oArt.Article, DsArticulos.ArticulosRow).Es_Inventariable Then bInventariableOK = True
                    If CType(oArt.Article, DsArticulos.ArticulosRow).Es_Inventariable And oArt.TieneParteVariable Then bInventariableOK = True
                    If CType(oArt.Article, DsArticulos.ArticulosRow).Es_Escandallado Then bInventariableOK = True

                    If bInventariableOK = False Then
                        sErr = Traduc(8729)
                    End If

                    ' Desglose becomes True only for a kit with no variable part that is not
                    ' inventoried. The same kit marked inventoried gets Desglose False, because
                    ' bArtEscandallado starts False on every call.
                    If CType(oArt.Article, DsArticulos.ArticulosRow).Es_Escandallado And Not oArt.TieneParteVariable And Not CType(oArt.Article, DsArticulos.ArticulosRow).Es_Inventariable Then bArtEscandallado = True
                    ' This check runs after the stock-type check. When both apply, the
                    ' inactive-article message replaces the earlier one in sErr.
                    If CType(oArt.Article, DsArticulos.ArticulosRow).Articulo_Inactivo Then sErr = Traduc(14890) 'Artículo inactivo

                    CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Desglose = bArtEscandallado
                    CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_TyC = CType(oArt.Article, CapaDatos.DsArticulos.ArticulosRow).Articulo_TyC
                    CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_NSerie = CType(oArt.Article, CapaDatos.DsArticulos.ArticulosRow).Articulo_Con_Num_Serie
                    ' Both branches empty Lote and Uds_Lote_Trazabilidad; only the traceability
                    ' flag differs. A lot typed for the previous article therefore never stays on
                    ' the line after the article changes.
                    If CType(oArt.Article, CapaDatos.DsArticulos.ArticulosRow).Articulo_Trazabilidad Then
                        CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_Trazabilidad = True
                        CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Lote = ""
                        CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Uds_Lote_Trazabilidad = 0
                    Else
                        CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_Trazabilidad = False
                        CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Lote = ""
                        CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Uds_Lote_Trazabilidad = 0
                    End If
                End If
            End If


            ' The lot checks run only when the general traceability parameter is on. Each is
            ' guarded by PuedoValidar with the columns it involves. ActivaError gets an empty
            ' string, and the text passed to PuedoValidar is the only message these checks supply.
            If AppState.GeneralParams.Activar_Trazabilidad Then
                ' The two checks mirror each other: a traced article must carry a lot, and an
                ' untraced one must carry none. After an article change the lot is empty, so a
                ' traced article fails the first check until a lot is entered.
                If PuedoValidar(row, col, Traduc(5700), "Articulo_Trazabilidad", "Lote") Then
                    If CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_Trazabilidad Then
                        If CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Lote = "" Then ActivaError("")
                    End If
                End If
                If PuedoValidar(row, col, Traduc(5712), "Articulo_Trazabilidad", "Lote") Then
                    If Not CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_Trazabilidad Then
                        If CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Lote <> "" Then ActivaError("")
                    End If
                End If
                'para evitar que se repita crear dataline la validación
                If PuedoValidar(row, col, "[1] ", "Cod_Articulo", "Lote", "Articulo_Trazabilidad") Then
                    ' The lot is looked up only for a traced line that has a lot. An empty lot is
                    ' left to the check above, so it is not reported twice.
                    If CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_Trazabilidad Then
                        If CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Lote <> "" Then
                            If TraceabilityChecker.BuscarLoteEnMemoria(CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Cod_Articulo, CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Lote) = False Then
                                ActivaError(Traduc(22435)) 'lote solicitado no está actualizado en el cache de lecturas
                            End If
                        End If
                    End If
                End If
            End If

            If AppState.GeneralParams.Activar_NumerosDeSerie Then
                ' A serial-numbered article allows UdsCoef of exactly 1 or -1. For example, 2 or
                ' 0.5 raises the error, while -1 passes.
                If PuedoValidar(row, col, Traduc(8682), "Articulo_NSerie", "UdsCoef") AndAlso CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_NSerie AndAlso CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).UdsCoef <> 1 AndAlso CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).UdsCoef <> -1 Then ActivaError("") 'Si el artículo requiere núm. de serie el coef. debe ser uno
                ' Mirror checks, like the lot ones: a number on an article without serials is
                ' rejected, and a serial article with an empty N_Serie is rejected.
                If PuedoValidar(row, col, Traduc(5715), "Articulo_NSerie", "N_Serie") Then
                    If Not CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_NSerie AndAlso CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).N_Serie <> "" Then
                        ActivaError("") 'Este artículo no acepta número de serie
                    End If
                End If
                If PuedoValidar(row, col, Traduc(8683), "Articulo_NSerie", "N_Serie") Then
                    If CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_NSerie AndAlso CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).N_Serie = "" Then
                        ActivaError("") 'Este artículo requiere un número de serie
                    End If
                End If

                If PuedoValidar(row, col, "[2] ", "Cod_Articulo", "N_Serie", "UdsCoef", "Articulo_NSerie") Then
                    If CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_NSerie Then
                        ' SerialNumberValidator returns its own message, and any non-empty text is
                        ' treated as the error. The row is passed as a plain DataRow.
                        Dim sMensaje As String = SerialNumberValidator.ValidarNumeroSerie(CType(row, DataRow), False)
                        If sMensaje <> "" Then
                            ActivaError(sMensaje)
                        End If
                    End If
                End If
            End If

            ' The size/colour checks run only when AppConfiguration.IsPackageFeatureEnabled is
            ' true. A line with UdsCoef 0 or without Articulo_TyC is skipped.
            If AppConfiguration.IsPackageFeatureEnabled() Then
                If PuedoValidar(row, col, Traduc(5709), "Articulo_TyC", "UdsCoef") Then
                    If CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).UdsCoef <> 0 AndAlso CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).Articulo_TyC Then
                        ' Convert.ToInt32 rounds, so any fractional UdsCoef differs from its
                        ' rounded value and fails: 2.5 becomes 2, which is not equal to 2.5. Whole
                        ' values such as 3 pass. A value outside the Int32 range makes
                        ' Convert.ToInt32 throw OverflowException instead of setting sErr.
                        If CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).UdsCoef <> Convert.ToInt32(CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow).UdsCoef) Then
                            sErr = Traduc(5709)
                        End If
                        ' The sub-line total is compared only when sErr is still empty. That
                        ' includes the fractional-units error just above.
                        If sErr = "" Then
                            ' Nothing makes ComprobarNumCompra use this instance's own Lin(3).
                            ComprobarNumCompra(CType(row, CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow), Nothing)
                        End If
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Breaks Coeficiente units of an article into the rows the stock must move. An inventoried
    ''' article gives one row with all the units. A kit gives one row per component, and a component
    ''' that is itself a pure kit is expanded one more level. Article codes that need a lot or
    ''' serial number are appended to ltlote and ltNumserie, so both lists must be non-null. Each
    ''' row gets PMC in Precio and UPC in Total.
    ''' </summary>
    Private Function GenerarDesgloseEscandallo(ByVal CodArtContable As Decimal, ByVal Coeficiente As Decimal, ByRef bArtEscandallado As Boolean, ByVal ltlote As List(Of Decimal), ByVal ltNumserie As List(Of Decimal)) As DTDesgloseDataTable

        Dim DtDesglose As New DTDesgloseDataTable
        Dim nuevaFila As DTDesgloseRow
        Dim linEscandallo As DsArticulos.Articulos_EscandallosRow
        Dim linEscandallo2 As DsArticulos.Articulos_EscandallosRow

        Dim oArtContable As New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)
        Dim oArtitmen As New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)
        Dim oArtItems As New ArticuloMantenimiento(True, False, False, False, False, False, False, False, False, False, False)
        Dim UdsArtCont As Decimal

        Dim i As Integer

        Dim UdsArea_L1 As Decimal
        Dim UdsArtItems_L1 As Decimal
        Dim UdsArea_L2 As Decimal
        Dim UdsArtItems_L2 As Decimal
        Dim UdsFija_L3 As Decimal

        Dim nuevoTotal As Decimal

        Dim PMC_L1 As Decimal
        Dim UPC_L1 As Decimal
        Dim PMC_L2 As Decimal
        Dim UPC_L2 As Decimal

        Dim EsLineaPadre2 As Boolean
        Dim EsLineaItems2 As Boolean

        EsLineaPadre2 = True
        EsLineaItems2 = True

        bArtEscandallado = False

        'Calcula las unidades totales de cada artículo item referentes al padre. 
        UdsArtCont = CodArtContable
        ' An unreadable article returns an empty table with bArtEscandallado False, and both lists
        ' are left unchanged.
        If Not oArtContable.Leer(UdsArtCont) Then

            Return DtDesglose

        Else
            ' An inventoried article is not broken down. It becomes the only row, numbered 1, with
            ' UdsTotales equal to Coeficiente.
            If oArtContable.Article.Es_Inventariable Then
                If oArtContable.Article.Articulo_Trazabilidad Then
                    ltlote.Add(CodArtContable)
                End If
                If oArtContable.Article.Articulo_Con_Num_Serie Then
                    ltNumserie.Add(CodArtContable)
                End If
                nuevaFila = DtDesglose.NewDTDesgloseRow
                nuevaFila.Numero = 1
                nuevaFila.CodArticulo = CodArtContable
                nuevaFila.Precio = oArtContable.Article.PMC
                nuevaFila.Total = oArtContable.Article.UPC
                nuevaFila.UdsTotales = Coeficiente
                DtDesglose.AddDTDesgloseRow(nuevaFila)

                Return DtDesglose
            Else

                ' Set as soon as the article is taken as a kit, even if none of its components
                ' ends up as a row.
                bArtEscandallado = True

                ' i numbers rows 1, 2, 3 and so on across both levels. Components that are skipped
                ' or unreadable take no number.
                i = 0
                For Each linEscandallo In oArtContable.Lin(1).Select
                    If oArtitmen.Leer(linEscandallo.Articulo) Then
                        ' Reset for each component. A component is skipped when it is a kit with
                        ' no lines, or when it is neither a kit nor inventoried. A component that
                        ' cannot be read is skipped without an error.
                        EsLineaPadre2 = True
                        If oArtitmen.TieneEscandallo AndAlso oArtitmen.Lin(1).Rows.Count = 0 Then
                            EsLineaPadre2 = False
                        End If
                        If oArtitmen.TieneEscandallo = False AndAlso oArtitmen.Article.Es_Inventariable = False Then 'articulos no pueden ser a la vez almacenable y escandallado
                            EsLineaPadre2 = False
                        End If
                        'Si artitmen es un escandallado, desglosamos el escandallo en lineas, si tiene trazabilidad
                        'añadimos cada tipo de artitmen al conjunto necesario para comprobar la trazabilidad
                        If EsLineaPadre2 Then
                            'Si artitmen es un escandallado, desglosamos el escandallo en lineas
                            If oArtitmen.TieneEscandallo And oArtitmen.TieneParteVariable = False And oArtitmen.Article.Es_Inventariable = False Then 'Si es un artículo escandallado
                                ' Only a pure kit (no variable part, not inventoried) is expanded
                                ' one more level. Any other accepted component, including a kit
                                ' with a variable part, becomes a single row in the Else branch.
                                ' The components of this second level are not expanded further.
                                For Each linEscandallo2 In oArtitmen.Lin(1).Select
                                    If oArtItems.Leer(linEscandallo2.Articulo) Then
                                        EsLineaItems2 = True
                                        ' Si artitems es un escandallo sin items, solo lo podemos meter cuando se venda, no cuando se compre
                                        If oArtItems.TieneEscandallo AndAlso oArtItems.Lin(1).Rows.Count = 0 Then
                                            EsLineaItems2 = False
                                        End If
                                        If EsLineaItems2 Then
                                            i = i + 1
                                            nuevaFila = DtDesglose.NewDTDesgloseRow
                                            nuevaFila.Numero = i
                                            nuevaFila.CodArticulo = linEscandallo2.Articulo
                                            UdsArea_L1 = Coeficiente
                                            UdsArtItems_L1 = linEscandallo.Unidades
                                            UdsArea_L2 = oArtContable.Article.Uds_Escandalladas
                                            UdsArtItems_L2 = oArtitmen.Article.Uds_Escandalladas
                                            PMC_L1 = linEscandallo2.Unidades
                                            PMC_L2 = oArtItems.Article.PMC
                                            UPC_L2 = oArtItems.Article.UPC
                                            nuevaFila.Precio = PMC_L2
                                            nuevaFila.Total = UPC_L2
                                            If oArtItems.Article.Articulo_Trazabilidad AndAlso Not ltlote.Contains(oArtItems.Article.Codigo) Then ltlote.Add(oArtItems.Article.Codigo)
                                            If oArtItems.Article.Articulo_Con_Num_Serie AndAlso Not ltNumserie.Contains(oArtItems.Article.Codigo) Then ltNumserie.Add(oArtItems.Article.Codigo)
                                            ' Units scale down through both kits. With Coeficiente
                                            ' 2, 4 units of the sub-kit per parent, 3 of this item
                                            ' per sub-kit, and parent and sub-kit both made in
                                            ' batches of 1, the result is 2*4*3/(1*1) = 24. A zero
                                            ' batch size gives 0 units, but the row is still
                                            ' added.
                                            If oArtItems.TieneParteFija = False Then
                                                If UdsArea_L2 <> 0 And UdsArtItems_L2 <> 0 Then
                                                    nuevoTotal = (UdsArea_L1 * UdsArtItems_L1 * PMC_L1) / (UdsArea_L2 * UdsArtItems_L2) 'Los precios vienen sin girar
                                                Else
                                                    nuevoTotal = 0
                                                End If
                                            Else
                                                ' With a fixed part, the result is also multiplied
                                                ' by the Unidades of the item's first kit line and
                                                ' divided by the item's own Uds_Escandalladas. If
                                                ' that divisor is 0, the units become 0. UPC_L1
                                                ' holds a quantity here, not a price.
                                                UdsFija_L3 = CType(oArtItems.Lin(1).Rows(0), CapaDatos.DsArticulos.Articulos_EscandallosRow).Unidades
                                                UPC_L1 = oArtItems.Article.Uds_Escandalladas
                                                If UdsArea_L2 <> 0 And UdsArtItems_L2 <> 0 And UPC_L1 <> 0 Then
                                                    nuevoTotal = (UdsArea_L1 * UdsArtItems_L1 * PMC_L1 * UdsFija_L3) / (UdsArea_L2 * UdsArtItems_L2 * UPC_L1)
                                                Else
                                                    nuevoTotal = 0
                                                End If
                                            End If
                                            nuevaFila.UdsTotales = nuevoTotal
                                            DtDesglose.AddDTDesgloseRow(nuevaFila)
                                        End If
                                    End If
                                Next
                            Else
                                'Si es un artículo estándar, solo metemos el padre
                                i = i + 1
                                nuevaFila = DtDesglose.NewDTDesgloseRow
                                nuevaFila.Numero = i
                                ' A component that is not expanded further is added as a single
                                ' row at this first level.
                                nuevaFila.CodArticulo = linEscandallo.Articulo
                                UdsArea_L1 = Coeficiente
                                UdsArtItems_L1 = linEscandallo.Unidades
                                UdsArea_L2 = oArtContable.Article.Uds_Escandalladas
                                PMC_L2 = oArtitmen.Article.PMC
                                UPC_L2 = oArtitmen.Article.UPC
                                nuevaFila.Precio = PMC_L2
                                nuevaFila.Total = UPC_L2
                                If oArtitmen.Article.Articulo_Trazabilidad AndAlso Not ltlote.Contains(oArtitmen.Article.Codigo) Then ltlote.Add(oArtitmen.Article.Codigo)
                                If oArtitmen.Article.Articulo_Con_Num_Serie AndAlso Not ltNumserie.Contains(oArtitmen.Article.Codigo) Then ltNumserie.Add(oArtitmen.Article.Codigo)
                                ' Without a fixed part, Coeficiente 2, 6 units per kit and a
                                ' parent batch of 3 give 2*6/3 = 4 units.
                                If oArtitmen.TieneParteFija = False Then
                                    If UdsArea_L2 <> 0 Then
                                        nuevoTotal = (UdsArea_L1 * UdsArtItems_L1) / (UdsArea_L2) 'Los precios vienen sin girar
                                    Else
                                        nuevoTotal = 0
                                    End If
                                Else
                                    ' linEscandallo2, UPC_L1 and UPC_L2 are reused here for the
                                    ' component's first kit line and unit quantities. UPC_L2 was
                                    ' already copied into Total, so the row keeps the article's
                                    ' UPC.
                                    linEscandallo2 = CType(oArtitmen.Lin(1).Rows(0), CapaDatos.DsArticulos.Articulos_EscandallosRow)
                                    UPC_L1 = linEscandallo2.Unidades
                                    UPC_L2 = oArtitmen.Article.Uds_Escandalladas
                                    If UdsArea_L2 <> 0 And UPC_L2 <> 0 Then
                                        nuevoTotal = (UdsArea_L1 * UdsArtItems_L1 * UPC_L1) / (UdsArea_L2 * UPC_L2)
                                    Else
                                        nuevoTotal = 0
                                    End If
                                End If
                                nuevaFila.UdsTotales = nuevoTotal
                                DtDesglose.AddDTDesgloseRow(nuevaFila)
                            End If
                        End If
                    End If
                Next
                ' The table may be empty when no component qualified, even though bArtEscandallado
                ' is True.
                Return DtDesglose
            End If
        End If
    End Function



#Region "Stock"
    ''' <summary>
    ''' The technician and terminal of the last regularization saved from a remote request; the
    ''' request stores them before its checks, and SaveRegularization notes them in the log.
    ''' </summary>
    Public Shared pCodTecnicoConfeccion_UltimoSave As Decimal
    ''' <summary>
    ''' Being Shared, one value serves every instance in the process. A save made without the caller
    ''' setting these logs whatever an earlier request left.
    ''' </summary>
    Public Shared pTerminal_UltimoSave As Decimal

    ''' <summary>
    ''' Checks the size/colour sub-lines of a line of a size/colour article: their units must add
    ''' up to the line's units. Sublineas: the sub-lines to check (Nothing: this adjustment's own,
    ''' Lin(3)). A line with no sub-lines yet is not checked.
    ''' </summary>
    Private Sub ComprobarNumCompra(ByVal Linea As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow, ByVal Sublineas As DataTable)
        If Sublineas Is Nothing Then Sublineas = Lin(3)
        If Sublineas Is Nothing OrElse Linea Is Nothing Then Return
        ' Filters on Linea alone; the table holds the sub-lines of one adjustment date.
        ' zSQL.Numero turns the line number into text for the filter expression.
        Dim Filas() As DataRow = Sublineas.Select(String.Format("Linea = {0}", zSQL.Numero(Linea.Linea)))
        ' A line with no sub-lines returns here without checking anything.
        If Filas.Length = 0 Then Return
        Dim Total As Decimal = 0
        For Each Fila As DataRow In Filas
            ' Null sub-line units count as 0. Sub-lines of 3, null and 2 add up to 5, so a line
            ' with Uds 5 passes and one with Uds 6 is flagged.
            If Not IsDBNull(Fila("Uds")) Then Total += CDec(Fila("Uds"))
        Next
        Dim Uds As Decimal = If(Linea.IsNull("Uds"), 0D, Linea.Uds)
        ' A null Uds on the line counts as 0. ActivaError gets an empty string, as in the
        ' validation checks.
        If Total <> Uds Then ActivaError("")
    End Sub

    ''' <summary>
    ''' The stock movements of this adjustment: each line moves its units into its warehouse
    ''' (out when negative), with its lot and size/colour sub-lines. Articulos: only the lines of
    ''' these articles (Nothing: all). "" or the error.
    ''' </summary>
    Private Function ActualizarStock(ByVal Articulos As HashSet(Of Decimal), ByVal ConLotes As Boolean, Optional ByVal SoloLinea As Decimal = -1D) As String
        Dim Movimientos As New CapaDatos_Stocks.DsStock.DTStockDataTable
        Dim Lotes As New CapaDatos_Stocks.DSTrazabilidad.StockLotes_LineasDataTable
        Dim TyC As New CapaDatos_Stocks.DsTyC.DTStockTyCDataTable
        For Each Linea As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow In Lin(1).Select()
            If Linea.IsNull("Cod_Articulo") OrElse (Articulos IsNot Nothing AndAlso Not Articulos.Contains(Linea.Cod_Articulo)) Then Continue For
            ' Any negative SoloLinea, including the default -1, means no line filter.
            If SoloLinea >= 0 AndAlso Linea.Linea <> SoloLinea Then Continue For
            Dim Uds As Decimal = If(Linea.IsNull("Uds"), 0D, Linea.Uds)
            ' Lines with null or zero units produce no movement and no lot row.
            If Uds = 0 Then Continue For
            Dim PMC As Decimal = If(Linea.IsNull("PMC"), 0D, Linea.PMC)
            Dim Almacen As Decimal = If(Linea.IsNull("Almacen"), 0D, Linea.Almacen)
            ' The last value is PMC times units. For example, 4 units at 2.5 give 10, and -3 units
            ' give -7.5. A null PMC or Almacen is posted as 0.
            Movimientos.AddDTStockRow(Cabecera.Fecha, Linea.Cod_Articulo, Almacen, 0, 0, If(Linea.IsNull("Indice_Coeficiente"), 0D, Linea.Indice_Coeficiente),
                                      Uds, PMC, 0, PMC * Uds)
            ' A lot row is added only when lots are requested and the line is traced with a
            ' non-empty lot. It carries the line's signed units.
            If ConLotes AndAlso Not Linea.IsNull("Articulo_Trazabilidad") AndAlso Linea.Articulo_Trazabilidad AndAlso Not Linea.IsNull("Lote") AndAlso Linea.Lote <> "" Then
                Lotes.AddStockLotes_LineasRow(Linea.Cod_Articulo, Linea.Lote, Almacen, Uds)
            End If
        Next
        ' Size/colour units are collected only when ConLotes is set and Lin(3) is linked. They
        ' follow the same article and line filters as the lines.
        If ConLotes AndAlso Lin(3) IsNot Nothing Then
            For Each Sublinea As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_Sublineas_TyCRow In Lin(3).Select()
                If Articulos IsNot Nothing AndAlso Not Articulos.Contains(Sublinea.Cod_Articulo) Then Continue For
                If SoloLinea >= 0 AndAlso Sublinea.Linea <> SoloLinea Then Continue For
                TyC.AddDTStockTyCRow(Sublinea.Cod_Articulo, If(Sublinea.IsNull("Almacen"), 0D, Sublinea.Almacen), Sublinea.D1, Sublinea.D2, Sublinea.D3,
                                     If(Sublinea.IsNull("Uds"), 0D, Sublinea.Uds))
            Next
        End If
        ' All three tables go in a single call with kind Ajuste and the header's date. This
        ' happens even when every line was filtered out, and StockSummaryBuilder's result is
        ' returned unchanged.
        Return StockSummaryBuilder.PostStockMovements(Movimientos, MovementKind.Ajuste, Cabecera.Fecha, Lotes, TyC)
    End Function

    ''' <summary>
    ''' Posts the whole adjustment to stock when the stock is rebuilt (ConLotes: with its lots and
    ''' size/colour units). "" or the error.
    ''' </summary>
    Public Function RegularizarStockCompleto(ByVal ConLotes As Boolean) As String
        ' All lines are posted, with lots and size/colour units only when ConLotes is set.
        Return ActualizarStock(Nothing, ConLotes)
    End Function

    ''' <summary>
    ''' Posts again the lines of the articles whose stock is being recalculated. "" or the error.
    ''' </summary>
    Public Function RegularizarArticulos(ByVal Articulos As HashSet(Of Decimal)) As String
        ' Always includes lots and size/colour units for the chosen articles.
        Return ActualizarStock(Articulos, True)
    End Function

    ''' <summary>
    ''' How many stock-adjustment lines of a warehouse there are from Desde to Hasta (whole days):
    ''' the stock counts the stock listings start and end from.
    ''' </summary>
    Public Shared Function ContarLineasRegularizacion(ByVal Desde As Date, ByVal Hasta As Date, ByVal Almacen As Decimal) As Integer
        Dim Ta As New zTableAdapter
        ' Both bounds drop the time of day, and the upper bound is the midnight after Hasta. Desde
        ' at any hour of day D and Hasta at any hour of day E therefore cover every line from the
        ' start of D to the end of E. The values go in as SQL parameters.
        Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT COUNT(*) FROM Regularizaciones_Lineas WHERE Almacen = @Almacen AND Fecha >= @Desde AND Fecha < @Hasta",
                                                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Almacen", Almacen),
                                                             New SqlClient.SqlParameter("@Desde", Desde.Date), New SqlClient.SqlParameter("@Hasta", Hasta.Date.AddDays(1))})
        ' No result or a database null counts as zero.
        If Valor Is Nothing OrElse IsDBNull(Valor) Then Return 0
        Return Convert.ToInt32(Valor)
    End Function

    ''' <summary>
    ''' Saves a stock adjustment asked for remotely: a line of Units of the article in the store
    ''' for the reason, on the day DateReg (added to that day's adjustment, or a new one), with its
    ''' size/colour sub-line when the article has sizes (Def1..Def3, the definitions' lines), and
    ''' posts it to stock. "" when saved, the error otherwise.
    ''' </summary>
    Public Shared Function SaveRegularization(ByVal Datos As BrabeRo.WebLink_Comandos_InOut.wsInputRegularizations, ByVal Def1 As Decimal, ByVal Def2 As Decimal,
                                              ByVal Def3 As Decimal, ByVal ConTyC As Boolean) As String
        ' True links the size/colour sub-line table that ConTyC may need.
        Dim Reg As New LineItemValidator(True)
        ' Almacen is set before anything is validated, so a line left without a warehouse takes
        ' the request's store.
        Reg.Almacen = Datos.Store
        ' Only the date part is used, matching how Fecha keys the header and the lines.
        Reg.Leer_o_Nuevo(Datos.DateReg.Date)

        Dim Linea As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow = DirectCast(Reg.Lin(1).NewRow(), CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_LineasRow)
        Linea.Fecha = Datos.DateReg.Date
        ' The number is one past Lineas_MaximoValorEntero(1). A number already used on that date
        ' would break the (Fecha, Linea) key when the row is added.
        Linea.Linea = Reg.Lineas_MaximoValorEntero(1) + 1
        Linea.Almacen = Datos.Store
        Linea.Motivo = Datos.CodReg
        Linea.Cod_Articulo = Datos.Article
        ' With coefficient 1 and index 0, UdsCoef and Uds both take the requested units unchanged.
        Linea.Coeficiente = 1
        Linea.Indice_Coeficiente = 0
        Linea.UdsCoef = Datos.Units
        Linea.Uds = Datos.Units
        Linea.Trasp_Comunicaciones = False
        ' The lot and serial flags are set here directly rather than taken from the article, and
        ' the lot and serial number stay empty.
        Linea.Articulo_Trazabilidad = False
        Linea.Lote = ""
        Linea.Uds_Lote_Trazabilidad = 0
        Linea.Desglose = False
        Linea.Articulo_NSerie = False
        Linea.N_Serie = ""
        Linea.Articulo_TyC = ConTyC
        Reg.Lin(1).Rows.Add(Linea)

        ' The sub-line is written only when the caller says the article has sizes and colours.
        If ConTyC AndAlso Reg.Lin(3) IsNot Nothing Then
            Dim Sublinea As CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_Sublineas_TyCRow = DirectCast(Reg.Lin(3).NewRow(), CapaDatos_Stocks.DsRegularizaciones.Regularizaciones_Sublineas_TyCRow)
            Sublinea.Fecha = Linea.Fecha
            Sublinea.Linea = Linea.Linea
            Sublinea.Cod_Articulo = Linea.Cod_Articulo
            Sublinea.D1 = Def1
            Sublinea.D2 = Def2
            Sublinea.D3 = Def3
            ' Same units as the line, so the single sub-line adds up to the line's Uds under
            ' ComprobarNumCompra.
            Sublinea.Uds = Datos.Units
            Sublinea.Almacen = Datos.Store
            Sublinea.Trasp_Comunicaciones = False
            Reg.Lin(3).Rows.Add(Sublinea)
        End If

        ' When saving fails, the error report is returned and nothing is logged or posted to
        ' stock.
        If Not Reg.Grabar(False, True, True, True) Then Return Reg.RapportErroresMantenimiento()

        ' The log entry is written only after a successful save, with the date in short format and
        ' the shared technician and terminal values.
        EventLogger.WriteLog(zClsAplicacion.Rutas.Logs, String.Format("Regularización {0:d} artículo {1} uds {2} almacén {3} (técnico {4}, terminal {5})",
                             Datos.DateReg, Datos.Article, Datos.Units, Datos.Store, pCodTecnicoConfeccion_UltimoSave, pTerminal_UltimoSave), 0, 0, 0, "")

        ' Only the new line moves the stock: the day's other lines were posted when they were saved.
        Return Reg.ActualizarStock(Nothing, True, Linea.Linea)
    End Function
#End Region

End Class
