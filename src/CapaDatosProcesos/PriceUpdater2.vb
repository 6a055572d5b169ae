' Keeps one supplier delivery note, its header plus optional lines and sublines, and works out
' what the note does to stock and to article sale prices. Before each save, every line gets a
' total. UpdateArticlePrices later divides that total by the units to get a unit cost.
' ActualizarStock sends the lines to stock as purchase movements, and any failure is remembered in
' mTodoActualizado for the life of the object. UpdateArticlePrices turns each line's cost into the
' article's five sale prices, saves the article and hands the saved prices to
' ProcesarPreciosModificados. Both methods read Lin(1) directly, so the object must be built with
' pLineas set.
Imports CapaDatos
Imports CapaDatos_Stocks
Imports CapaUtil
Imports System.Windows.Forms
Imports Traducs.Traducs
Imports vb = Microsoft.VisualBasic

Partial Public Class PriceUpdater2
    Inherits zMantenimiento
    Implements IPrintableDesign

    ' Typed view of the supplier delivery note held (AlbaranesC_Cabecera); its lines are Lin(1).
    Public Cabecera As DsAlbaranesC.AlbaranesC_CabeceraRow

    ''' <summary>
    ''' Set by the stock rebuild, which posts every note again in one run.
    ''' </summary>
    Public ModoRecalculo As Boolean

    ''' <summary>
    ''' Starts True and only ActualizarStock sets it, to False, on a failed posting. One failure
    ''' therefore stays recorded through every later posting made with the same object.
    ''' </summary>
    Private mTodoActualizado As Boolean = True

    ''' <summary>
    ''' Raised when a line's cost gives no positive sale price. The handler may change pNuevosPVP,
    ''' whose five values then become the article's prices.
    ''' </summary>
    Public Event eErrorCosteSinPositivo(ByVal pArticulo As Decimal, ByVal pMensaje As String, ByVal pPVPAnteriores() As Decimal, ByRef pNuevosPVP() As Decimal,
                                        ByVal pPrecio As Decimal, ByVal pDto As Decimal, ByRef pDivisa As Boolean)

    ''' <summary>
    ''' New sale prices of one article, as saved.
    ''' </summary>
    Public Class PriceRecord
        ''' <summary>
        ''' The article the prices belong to; wNuevoPVP_1 to wNuevoPVP_5 map one to one onto the
        ''' article's PVP1 to PVP5.
        ''' </summary>
        Public wC_Articulo As Decimal
        Public wNuevoPVP_1 As Decimal
        Public wNuevoPVP_2 As Decimal
        Public wNuevoPVP_3 As Decimal
        Public wNuevoPVP_4 As Decimal
        Public wNuevoPVP_5 As Decimal
    End Class

    ''' <summary>
    ''' Sale prices of one article before the change, with the note's cost and discount.
    ''' </summary>
    Public Class PriceErrorRecord
        Public wC_Articulo As Decimal
        Public wPVP_1 As Decimal
        Public wPVP_2 As Decimal
        Public wPVP_3 As Decimal
        Public wPVP_4 As Decimal
        Public wPVP_5 As Decimal
        ''' <summary>
        ''' These hold the line's Precio and Dto as entered, not the unit cost UpdateArticlePrices
        ''' derives from them.
        ''' </summary>
        Public wPrecio_Coste_Albaran As Decimal
        Public wDto_Albaran As Decimal
    End Class

    ''' <summary>
    ''' pLineas links the note lines (table 1); pSublineas the serial-number and size-and-colour
    ''' sublines (tables 2 and 3).
    ''' </summary>
    Public Sub New(ByVal pLineas As Boolean, ByVal pSublineas As Boolean)
        MyBase.New(0)
        ' The header table is always linked. Lines and sublines are linked only on request, so
        ' code reading Lin(1) or Lin(2) must allow for Nothing unless the constructor flags
        ' guarantee the table.
        EnlaceCabecera(New DsAlbaranesC.AlbaranesC_CabeceraDataTable)
        If pLineas Then EnlaceLineas(1, New DsAlbaranesC.AlbaranesC_LineasDataTable)
        If pSublineas Then
            EnlaceLineas(2, New DsAlbaranesC.AlbaranesC_SublineasDataTable)
            EnlaceLineas(3, New DsAlbaranesC.AlbaranesC_Sublineas_TyCDataTable)
        End If
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        ' The assignment converts the generic row to the typed header row, so the base class must
        ' hand over a row of AlbaranesC_Cabecera.
        Cabecera = dr
    End Sub

    ' A new line starts with no amounts, order, lot or traceability, dated today (as
    ' RellenaNulosCabecera fills a header); the importers set what their files hold.
    Protected Overrides Sub ValoresInicialesLineas(nTabla As Integer, ByRef dr As DataRow)
        ' Only columns still null are filled, so values set before this call survive. Columns that
        ' are neither Decimal nor Date, such as strings and booleans, are left null, and
        ' Date.Now.Date drops the time of day.
        For Each fColumna As DataColumn In dr.Table.Columns
            If Not dr.IsNull(fColumna) Then Continue For
            If fColumna.DataType Is GetType(Decimal) Then dr(fColumna) = 0D
            If fColumna.DataType Is GetType(Date) Then dr(fColumna) = Date.Now.Date
        Next
    End Sub

    ' Each line is saved with its total, price by units less the discount, as a purchase order
    ' line's: 10 by 3 units with Dto 15 gives 25.5. Gift units never enter it.
    Protected Overrides Sub AntesDeGrabarEnDiscoOMemoria(EsDeDisco As Boolean, ByRef Cancel As Boolean, ByRef MsgError As String)
        ' With no lines table linked, a header-only object saves without computing anything.
        If Lin(1) Is Nothing Then Exit Sub
        For Each fLinea As DsAlbaranesC.AlbaranesC_LineasRow In Lin(1).Select()
            ' The total uses Uds alone, not Uds times Coeficiente. UpdateArticlePrices divides it
            ' by Uds times Coeficiente to get a cost per base unit, so that cost is only as
            ' current as the last save.
            fLinea.Total = zDecimales.FPrecioParaTotal(fLinea.Precio * fLinea.Uds * (1 - fLinea.Dto / 100))
        Next
    End Sub

    ''' <summary>
    ''' Next free note number of a series: one above the highest, or 1. pFiltro, when given, is an
    ''' extra condition on AlbaranesC_Cabecera.
    ''' </summary>
    Public Function SiguienteNumero(ByVal pSerie As String, ByVal pFiltro As String) As Decimal
        Dim ftba_albaranes As New zTableAdapter
        ' The series goes in as a parameter, but pFiltro is pasted into the SQL text inside
        ' parentheses. It must therefore be a complete condition on AlbaranesC_Cabecera's columns.
        Dim fConsulta As String = "SELECT MAX(Codigo) FROM AlbaranesC_Cabecera WHERE Serie_Albaran = @Serie"
        If pFiltro <> "" Then fConsulta &= " AND (" & pFiltro & ")"
        Dim fMaximo As Object = ftba_albaranes.EjecutarEscalarConParametros(fConsulta, New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", pSerie)})
        ' MAX over no matching rows comes back as DBNull, which starts the series at 1. A highest
        ' code of 41 gives 42.
        If fMaximo Is Nothing OrElse IsDBNull(fMaximo) Then Return 1
        Return CDec(fMaximo) + 1
    End Function

    ''' <summary>
    ''' True while every note posted through this object went into stock without error.
    ''' </summary>
    Public ReadOnly Property TodoActualizado As Boolean
        Get
            Return mTodoActualizado
        End Get
    End Property

    ''' <summary>
    ''' Posts the lines of the note held into stock as a purchase dated on the note: only those whose
    ''' article is in pArticulos, or all of them when it is Nothing. Returns "" or the error text.
    ''' </summary>
    Public Function ActualizarStock(ByVal pArticulos As HashSet(Of Decimal)) As String
        ' All movements are gathered first and posted in one call, so either the whole note or
        ' none of it goes through that call.
        Dim fMovimientos As New DsStock.DTStockDataTable
        For Each fLinea As DsAlbaranesC.AlbaranesC_LineasRow In Lin(1).Select()
            If pArticulos IsNot Nothing AndAlso Not pArticulos.Contains(fLinea.Cod_Articulo) Then Continue For
            ' A line's own warehouse wins over the header's; the header warehouse is used only
            ' when the line leaves it null.
            Dim fAlmacen As Decimal = If(fLinea.IsNull("Cod_Almacen"), Cabecera.Cod_Almacen, fLinea.Cod_Almacen)
            ' The posted quantity is units times coefficient, with a coefficient of 0 read as 1: 3
            ' boxes of 12 post 36 units, while gift units travel in their own argument.
            fMovimientos.AddDTStockRow(Cabecera.Fecha_Albaran, fLinea.Cod_Articulo, fAlmacen, fLinea.Uds_Regaladas, 0, fLinea.Indice_Coeficiente,
                                       fLinea.Uds * If(fLinea.Coeficiente = 0, 1, fLinea.Coeficiente), fLinea.Precio, fLinea.Dto, fLinea.Total)
        Next
        ' The movements are posted as purchases dated on the note. With a filter that matches no
        ' line, an empty table is still sent.
        Dim fError As String = StockSummaryBuilder.PostStockMovements(fMovimientos, MovementKind.Compra, Cabecera.Fecha_Albaran)
        ' Only a non-empty error text counts as failure, and the flag is never set back to True
        ' here.
        If fError <> "" Then mTodoActualizado = False
        Return fError
    End Function

    ''' <summary>
    ''' Articles whose sale prices changed get their price labels marked for printing again.
    ''' pAnteriores and pCalculados, when given, hold the prices before the change and the ones
    ''' worked out from the cost.
    ''' </summary>
    Public Sub ProcesarPreciosModificados(ByVal pNuevos() As PriceRecord, ByVal pAnteriores() As PriceErrorRecord, ByVal pCalculados() As PriceRecord)
        ' UpdateArticlePrices passes arrays sized to the line count, and they can hold trailing
        ' Nothing entries.
        If pNuevos Is Nothing Then Exit Sub
        Dim fArticulo As New ArticuloMantenimiento(False, False, False, False, False, False, False, False, False, False, False)
        For Each fPrecio As PriceRecord In pNuevos
            ' Nothing entries are the unused slots UpdateArticlePrices leaves, and articles that
            ' can no longer be read are skipped.
            If fPrecio Is Nothing OrElse Not fArticulo.Leer(fPrecio.wC_Articulo) Then Continue For
            ' Both flags are cleared and the article is saved again, with the same Grabar
            ' arguments UpdateArticlePrices uses.
            fArticulo.Article.ArticuloModificado = False
            fArticulo.Article.Es_Modificado_Etiquetas = False
            fArticulo.Grabar(False, True, True, True)
        Next
    End Sub

    ''' <summary>
    ''' The note's data for its print design.
    ''' </summary>
    Public Function GetPrintData() As ClsPruebaDeDisenyos.PruebaDisenyo.DatosImpresion Implements IPrintableDesign.GetPrintData
        ' With constraints off, the header and lines can be imported on their own without the
        ' related rows or keys the dataset expects.
        Dim fDs As New DsAlbaranesC With {.EnforceConstraints = False}
        ' With no note read, an empty dataset is still returned, so the design can be shown
        ' without data.
        If HayDatos() Then
            fDs.AlbaranesC_Cabecera.ImportRow(Cabecera)
            If Lin(1) IsNot Nothing Then
                For Each fLinea As DataRow In Lin(1).Select()
                    fDs.AlbaranesC_Lineas.ImportRow(fLinea)
                Next
            End If
        End If
        Return New ClsPruebaDeDisenyos.PruebaDisenyo.DatosImpresion(fDs, fDs.AlbaranesC_Cabecera)
    End Function

    ''' <summary>
    ''' For every line whose article allows price changes on purchase, works out five sale prices
    ''' from the line's unit cost. Each price applies its increment, then optional sale tax,
    ''' rounding and a final fixed amount. The method then decides which prices replace the
    ''' article's, may ask the user or raise eErrorCosteSinPositivo, and saves the article. With
    ''' pGrabarLinea_PVP_AlbP it collects the saved prices and passes them to
    ''' ProcesarPreciosModificados.
    ''' </summary>
    Public Sub UpdateArticlePrices(ByVal pGrabarLinea_PVP_AlbP As Boolean,
                   Optional ByVal EsMostrador As Boolean = False,
                   Optional ByVal ValidarPrecioMin As Boolean = False,
                   Optional ByVal NuevoPrecio As Boolean = False)

        Dim row As DsAlbaranesC.AlbaranesC_LineasRow

        Dim Codigo As Decimal

        ' One maintenance object is reused for every line; each Leer replaces the article it
        ' holds.
        Dim bMB As New ArticuloMantenimiento(False, False, True, False, False, False, False, False, False, False, False)

        ' These rates are refreshed only for articles with Anyadir_Incremento_IVA, which is also
        ' the only case that reads them, so a previous article's rate is never applied.
        Dim Tasa_Tipo_Iva_Venta As Decimal = 0
        Dim Tasa_Recargo_Venta As Decimal = 0

        ' Slot 0 is unused; slots 1 to 5 hold PVP1 to PVP5 as read, for the event, the restore
        ' step and the saved records.
        Dim PVPAlbPVieja(5) As Decimal

        Dim blLinError() As PriceRecord   'Precios nuevos grabados
        Dim blLinPVP() As PriceErrorRecord   'Precios anteriores y coste de la línea
        Dim bLinSegViaje() As PriceRecord   'Precios calculados

        Dim Idx As Integer = 0

        ' Each array gets one slot per line, since the upper bound is the count less one. With no
        ' lines the bound is -1 and the arrays come out empty.
        ReDim blLinError(Lin(1).Select.GetUpperBound(0))
        ReDim blLinPVP(Lin(1).Select.GetUpperBound(0))
        ReDim bLinSegViaje(Lin(1).Select.GetUpperBound(0))

        ' When this setting is on, the article is saved even if none of its prices changed, and
        ' the restore step further down can apply.
        Dim Cambiar_PVP_Entrar_AlbaP As Boolean = AppConfig.PriceSettings.CambiarPVPEntrarAlbaP

        Dim Incr1Precio As Decimal
        Dim Incr2Precio As Decimal
        Dim Incr3Precio As Decimal
        Dim Incr4Precio As Decimal
        Dim Incr5Precio As Decimal

        Dim Tipo_Redondeo As Integer
        Dim Multiplo_Redondeo As Decimal
        Dim No_Dto_Compra_Calculo_Coste As Boolean
        Dim PVP_Linea_Resultado_Mayor As Boolean
        Dim Sumar_Restar_AlFinal As Decimal

        Dim PrecioProm As Decimal
        Dim DtoProm As Decimal

        Dim con_Uds_X_Coef As Decimal

        Dim Coeficiente As Decimal
        Dim PrecioUnitario As Decimal

        Dim Signo As Decimal

        Dim PrecioSinIVAAlb2 As Decimal
        Dim PrecioSinIVAAlb3 As Decimal
        Dim PrecioSinIVAAlb4 As Decimal
        Dim PrecioSinIVAAlb5 As Decimal

        Dim PrecioSinIVAAlbR1 As Decimal
        Dim PrecioSinIVAAlbR2 As Decimal
        Dim PrecioSinIVAAlbR3 As Decimal
        Dim PrecioSinIVAAlbR4 As Decimal
        Dim PrecioSinIVAAlbR5 As Decimal

        Dim PrecioSinIVAAlb As Decimal

        Dim Articulo_Actualizar_AlbP As Boolean
        Dim Articulo_Actualizar_AlbP2 As Boolean
        Dim Articulo_Actualizar_AlbP3 As Boolean
        Dim Articulo_Actualizar_AlbP4 As Boolean
        Dim Articulo_Actualizar_AlbP5 As Boolean

        For Each row In Lin(1).Select

            Codigo = row.Cod_Articulo

            ' Lines whose article cannot be read are skipped, leave no record and do not advance
            ' Idx.
            If bMB.Leer(Codigo) Then

                With bMB.Article

                    If .Cambiar_PVP_Entrar_AlbaC Then

                        ' Incremento de IVA en la Compra:
                        '
                        '   Cuando el incremento está activo recuperamos la tasa
                        '   del IVA de venta del artículo, que se suma a los
                        '   incrementos de precio.

                        If .Anyadir_Incremento_IVA Then

                            ' Both rates come back by reference, but only the sale tax rate is
                            ' used below.
                            TaxCalculator.ObtenerPorcentajes(.Codigo_IVA_Venta, Tasa_Tipo_Iva_Venta, Tasa_Recargo_Venta)

                        End If

                        ' Guardamos para ver si hay cambio.
                        PVPAlbPVieja(1) = .PVP1
                        PVPAlbPVieja(2) = .PVP2
                        PVPAlbPVieja(3) = .PVP3
                        PVPAlbPVieja(4) = .PVP4
                        PVPAlbPVieja(5) = .PVP5

                        Incr1Precio = .Por_Increm_Precio_1
                        Incr2Precio = .Por_Increm_Precio_2
                        Incr3Precio = .Por_Increm_Precio_3
                        Incr4Precio = .Por_Increm_Precio_4
                        Incr5Precio = .Por_Increm_Precio_5

                        Tipo_Redondeo = CInt(.Tipo_Redondeo)
                        Multiplo_Redondeo = .Multiplo_Redondeo

                        No_Dto_Compra_Calculo_Coste = .No_Dto_Compra_Calculo_Coste
                        PVP_Linea_Resultado_Mayor = .Cambiar_Precio_Si_Result_Mayor_Actual

                        Sumar_Restar_AlFinal = .Sumar_Restar_AlFinal

                        ' The line's gross price and discount are kept for the price-control
                        ' check, the event and the saved records.
                        PrecioProm = row.Precio
                        DtoProm = row.Dto

                        Coeficiente = row.Coeficiente

                        ' A coefficient of 0 counts as 1, as in ActualizarStock, so the divisions
                        ' below never divide by zero.
                        If Coeficiente = 0 Then Coeficiente = 1

                        ' Two ways to get the unit cost. Precio 12 with a coefficient of 12 gives
                        ' 1 before discount. Otherwise the discounted Total is split over all base
                        ' units: a Total of 25.5 for 3 units at coefficient 1 gives 8.5. Zero
                        ' units fall back to Precio divided by the coefficient.
                        If No_Dto_Compra_Calculo_Coste Then
                            PrecioUnitario = row.Precio / Coeficiente
                        Else
                            con_Uds_X_Coef = row.Uds * Coeficiente
                            If con_Uds_X_Coef <> 0 Then
                                PrecioUnitario = row.Total / con_Uds_X_Coef
                            Else
                                PrecioUnitario = row.Precio / Coeficiente
                            End If
                        End If

                        ' Negative costs, as on returns, are worked on their absolute value so the
                        ' rounding below treats them like positive ones; the sign is put back
                        ' before the prices are stored.
                        Signo = Math.Sign(PrecioUnitario)
                        PrecioUnitario = Math.Abs(PrecioUnitario)

                        ' Each level applies its own percentage: a cost of 8.5 with a 20 increment
                        ' gives 10.2, and adding a 21 sale tax below gives 12.342.
                        PrecioSinIVAAlbR1 = (1 + Incr1Precio / 100) * PrecioUnitario
                        PrecioSinIVAAlbR2 = (1 + Incr2Precio / 100) * PrecioUnitario
                        PrecioSinIVAAlbR3 = (1 + Incr3Precio / 100) * PrecioUnitario
                        PrecioSinIVAAlbR4 = (1 + Incr4Precio / 100) * PrecioUnitario
                        PrecioSinIVAAlbR5 = (1 + Incr5Precio / 100) * PrecioUnitario

                        If .Anyadir_Incremento_IVA Then

                            ' Sumamos el incremento del IVA a cada uno de los precios.

                            PrecioSinIVAAlbR1 *= (1 + Tasa_Tipo_Iva_Venta / 100)
                            PrecioSinIVAAlbR2 *= (1 + Tasa_Tipo_Iva_Venta / 100)
                            PrecioSinIVAAlbR3 *= (1 + Tasa_Tipo_Iva_Venta / 100)
                            PrecioSinIVAAlbR4 *= (1 + Tasa_Tipo_Iva_Venta / 100)
                            PrecioSinIVAAlbR5 *= (1 + Tasa_Tipo_Iva_Venta / 100)

                        End If

                        ' Mode 2 rounds up to the next multiple and mode 3 rounds down, while mode
                        ' 1, other values and a multiple of 0 leave the price as it is. With a
                        ' multiple of 0.5, 12.342 becomes 12.5 under mode 2 and 12.0 under mode 3,
                        ' and an exact multiple stays unchanged. Mode 2 uses the PrecioSinIVAAlb
                        ' variables only as scratch, since they are overwritten later.
                        Select Case Tipo_Redondeo

                            Case 2
                                If Multiplo_Redondeo <> 0 Then
                                    PrecioSinIVAAlb = Int(PrecioSinIVAAlbR1 / Multiplo_Redondeo) * Multiplo_Redondeo
                                    PrecioSinIVAAlb2 = Int(PrecioSinIVAAlbR2 / Multiplo_Redondeo) * Multiplo_Redondeo
                                    PrecioSinIVAAlb3 = Int(PrecioSinIVAAlbR3 / Multiplo_Redondeo) * Multiplo_Redondeo
                                    PrecioSinIVAAlb4 = Int(PrecioSinIVAAlbR4 / Multiplo_Redondeo) * Multiplo_Redondeo
                                    PrecioSinIVAAlb5 = Int(PrecioSinIVAAlbR5 / Multiplo_Redondeo) * Multiplo_Redondeo
                                    If PrecioSinIVAAlb <> PrecioSinIVAAlbR1 Then
                                        PrecioSinIVAAlbR1 = PrecioSinIVAAlb + Multiplo_Redondeo
                                    End If

                                    If PrecioSinIVAAlb2 <> PrecioSinIVAAlbR2 Then
                                        PrecioSinIVAAlbR2 = PrecioSinIVAAlb2 + Multiplo_Redondeo
                                    End If

                                    If PrecioSinIVAAlb3 <> PrecioSinIVAAlbR3 Then
                                        PrecioSinIVAAlbR3 = PrecioSinIVAAlb3 + Multiplo_Redondeo
                                    End If

                                    If PrecioSinIVAAlb4 <> PrecioSinIVAAlbR4 Then
                                        PrecioSinIVAAlbR4 = PrecioSinIVAAlb4 + Multiplo_Redondeo
                                    End If

                                    If PrecioSinIVAAlb5 <> PrecioSinIVAAlbR5 Then
                                        PrecioSinIVAAlbR5 = PrecioSinIVAAlb5 + Multiplo_Redondeo
                                    End If
                                End If

                            Case 3
                                If Multiplo_Redondeo <> 0 Then
                                    PrecioSinIVAAlbR1 = Int(PrecioSinIVAAlbR1 / Multiplo_Redondeo) * Multiplo_Redondeo
                                    PrecioSinIVAAlbR2 = Int(PrecioSinIVAAlbR2 / Multiplo_Redondeo) * Multiplo_Redondeo
                                    PrecioSinIVAAlbR3 = Int(PrecioSinIVAAlbR3 / Multiplo_Redondeo) * Multiplo_Redondeo
                                    PrecioSinIVAAlbR4 = Int(PrecioSinIVAAlbR4 / Multiplo_Redondeo) * Multiplo_Redondeo
                                    PrecioSinIVAAlbR5 = Int(PrecioSinIVAAlbR5 / Multiplo_Redondeo) * Multiplo_Redondeo
                                End If

                            Case 1

                        End Select

                        ' The fixed amount is added only when the result stays at zero or above:
                        ' 12.5 with -0.01 gives 12.49, while 12.5 with -20 stays 12.5.
                        If PrecioSinIVAAlbR1 + Sumar_Restar_AlFinal >= 0 Then PrecioSinIVAAlbR1 += Sumar_Restar_AlFinal
                        If PrecioSinIVAAlbR2 + Sumar_Restar_AlFinal >= 0 Then PrecioSinIVAAlbR2 += Sumar_Restar_AlFinal
                        If PrecioSinIVAAlbR3 + Sumar_Restar_AlFinal >= 0 Then PrecioSinIVAAlbR3 += Sumar_Restar_AlFinal
                        If PrecioSinIVAAlbR4 + Sumar_Restar_AlFinal >= 0 Then PrecioSinIVAAlbR4 += Sumar_Restar_AlFinal
                        If PrecioSinIVAAlbR5 + Sumar_Restar_AlFinal >= 0 Then PrecioSinIVAAlbR5 += Sumar_Restar_AlFinal

                        Articulo_Actualizar_AlbP = False
                        Articulo_Actualizar_AlbP2 = False
                        Articulo_Actualizar_AlbP3 = False
                        Articulo_Actualizar_AlbP4 = False
                        Articulo_Actualizar_AlbP5 = False

                        ' With Cambiar_Precio_Si_Result_Mayor_Actual set, a level is replaced only
                        ' when the new price is higher than the current one; otherwise every level
                        ' is replaced. The comparison uses the unsigned value.
                        If (Not PVP_Linea_Resultado_Mayor) Or
                            (PVP_Linea_Resultado_Mayor And
                             PrecioSinIVAAlbR1 > .PVP1) Then Articulo_Actualizar_AlbP = True
                        If (Not PVP_Linea_Resultado_Mayor) Or
                            (PVP_Linea_Resultado_Mayor And
                             PrecioSinIVAAlbR2 > .PVP2) Then Articulo_Actualizar_AlbP2 = True
                        If (Not PVP_Linea_Resultado_Mayor) Or
                            (PVP_Linea_Resultado_Mayor And
                             PrecioSinIVAAlbR3 > .PVP3) Then Articulo_Actualizar_AlbP3 = True
                        If (Not PVP_Linea_Resultado_Mayor) Or
                            (PVP_Linea_Resultado_Mayor And
                             PrecioSinIVAAlbR4 > .PVP4) Then Articulo_Actualizar_AlbP4 = True
                        If (Not PVP_Linea_Resultado_Mayor) Or
                            (PVP_Linea_Resultado_Mayor And
                             PrecioSinIVAAlbR5 > .PVP5) Then Articulo_Actualizar_AlbP5 = True

                        PrecioSinIVAAlb = PrecioSinIVAAlbR1 * Signo
                        PrecioSinIVAAlb2 = PrecioSinIVAAlbR2 * Signo
                        PrecioSinIVAAlb3 = PrecioSinIVAAlbR3 * Signo
                        PrecioSinIVAAlb4 = PrecioSinIVAAlbR4 * Signo
                        PrecioSinIVAAlb5 = PrecioSinIVAAlbR5 * Signo

                        ' At the counter only PVP1 is considered, and it is replaced whenever it
                        ' differs, lower or higher, whatever the higher-only setting says.
                        If EsMostrador Then
                            Articulo_Actualizar_AlbP2 = False
                            Articulo_Actualizar_AlbP3 = False
                            Articulo_Actualizar_AlbP4 = False
                            Articulo_Actualizar_AlbP5 = False

                            If PrecioSinIVAAlb <> .PVP1 Then
                                Articulo_Actualizar_AlbP = True
                            Else
                                Articulo_Actualizar_AlbP = False
                            End If

                            ' The dialog appears only when PVP1 is about to change and
                            ' ValidarPrecioMin is set, and any answer other than Yes keeps the old
                            ' price.
                            If Articulo_Actualizar_AlbP And ValidarPrecioMin AndAlso zInterCU.MessageBoxRENVEREL(String.Format(Traduc(5716), .PVP1, PrecioSinIVAAlb), "CONFIRMACIÓN", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.Medio, 0, False) <> DialogResult.Yes Then
                                Articulo_Actualizar_AlbP = False

                            End If
                        End If

                        If Articulo_Actualizar_AlbP Then .PVP1 = PrecioSinIVAAlb
                        If Articulo_Actualizar_AlbP2 Then .PVP2 = PrecioSinIVAAlb2
                        If Articulo_Actualizar_AlbP3 Then .PVP3 = PrecioSinIVAAlb3
                        If Articulo_Actualizar_AlbP4 Then .PVP4 = PrecioSinIVAAlb4
                        If Articulo_Actualizar_AlbP5 Then .PVP5 = PrecioSinIVAAlb5

                        ' The save path is taken when at least one level was replaced, or always
                        ' when the global setting is on.
                        If Articulo_Actualizar_AlbP Or
                               Articulo_Actualizar_AlbP2 Or
                               Articulo_Actualizar_AlbP3 Or
                               Articulo_Actualizar_AlbP4 Or
                               Articulo_Actualizar_AlbP5 OrElse
                               Cambiar_PVP_Entrar_AlbaP Then

                            If NuevoPrecio Then bMB.FijarModo(1)

                            Dim LibreTemp As Decimal
                            Dim LTemp As Decimal

                            ' The reference cost is the first coefficient row's UPC less its UDto:
                            ' UPC 10 with UDto 10 gives 9. With no coefficient rows it stays 0.
                            LibreTemp = 0
                            If bMB.Lin(3).Rows.Count > 0 Then
                                LibreTemp = CType(bMB.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UPC
                                LTemp = CType(bMB.Lin(3).Rows(0), CapaDatos.DsArticulos.Articulos_CoeficientesRow).UDto
                                LibreTemp *= (1 - LTemp / 100)
                            End If

                            ' The note's net price, for example 10 with a 15 discount gives 8.5.
                            ' It is compared with the reference cost by exact decimal equality.
                            Dim PrecioTemp As Decimal
                            PrecioTemp = PrecioProm * (1 - DtoProm / 100)

                            'en el caso de control de precios, libre=no habrá mensaje y simplemente cambiará el artículo libre1
                            If (.Control_Precios_Albaranes AndAlso Not .Libre1) OrElse (.Control_Precios_Albaranes AndAlso .Libre1 AndAlso LibreTemp <> PrecioTemp) Then

                                Dim Cambiar_PVP_Entrar_AlbaP_Divisa As Boolean = False
                                Dim errAux(5) As Decimal

                                'Guardo los precios calculados
                                errAux(1) = PrecioSinIVAAlb
                                errAux(2) = PrecioSinIVAAlb2
                                errAux(3) = PrecioSinIVAAlb3
                                errAux(4) = PrecioSinIVAAlb4
                                errAux(5) = PrecioSinIVAAlb5

                                RaiseEvent eErrorCosteSinPositivo(.Codigo, Traduc(5717), PVPAlbPVieja, errAux, PrecioProm, DtoProm, Cambiar_PVP_Entrar_AlbaP_Divisa)

                                .PVP1 = errAux(1)
                                .PVP2 = errAux(2)
                                .PVP3 = errAux(3)
                                .PVP4 = errAux(4)
                                .PVP5 = errAux(5)

                            End If

                            ' With the global setting on, Libre1 on and the net price equal to the
                            ' reference cost, all five prices go back to the values read, so the
                            ' save below keeps the old prices.
                            If Cambiar_PVP_Entrar_AlbaP And LibreTemp = PrecioTemp And .Libre1 Then

                                .PVP1 = PVPAlbPVieja(1)
                                .PVP2 = PVPAlbPVieja(2)
                                .PVP3 = PVPAlbPVieja(3)
                                .PVP4 = PVPAlbPVieja(4)
                                .PVP5 = PVPAlbPVieja(5)

                            End If

                            ' The article is saved here even when the restore step has put every
                            ' price back.
                            bMB.Grabar(False, True, True, True)

                            If pGrabarLinea_PVP_AlbP Then

                                ' Guardamos los precios con los que ha quedado el artículo.
                                blLinError(Idx) = New PriceRecord
                                ' These are the prices the article was saved with, after any
                                ' handler change or restore.
                                blLinError(Idx).wC_Articulo = .Codigo
                                blLinError(Idx).wNuevoPVP_1 = .PVP1
                                blLinError(Idx).wNuevoPVP_2 = .PVP2
                                blLinError(Idx).wNuevoPVP_3 = .PVP3
                                blLinError(Idx).wNuevoPVP_4 = .PVP4
                                blLinError(Idx).wNuevoPVP_5 = .PVP5

                                ' Same condition as the event above, so previous and computed
                                ' prices are recorded only for lines that went through the event;
                                ' other slots at this Idx stay Nothing.
                                If (.Control_Precios_Albaranes AndAlso Not .Libre1) OrElse (.Control_Precios_Albaranes AndAlso .Libre1 AndAlso LibreTemp <> PrecioTemp) Then

                                    ' Guardamos los precios anteriores y el coste de la línea.
                                    blLinPVP(Idx) = New PriceErrorRecord
                                    blLinPVP(Idx).wC_Articulo = .Codigo
                                    blLinPVP(Idx).wPVP_1 = PVPAlbPVieja(1)
                                    blLinPVP(Idx).wPVP_2 = PVPAlbPVieja(2)
                                    blLinPVP(Idx).wPVP_3 = PVPAlbPVieja(3)
                                    blLinPVP(Idx).wPVP_4 = PVPAlbPVieja(4)
                                    blLinPVP(Idx).wPVP_5 = PVPAlbPVieja(5)
                                    blLinPVP(Idx).wPrecio_Coste_Albaran = PrecioProm
                                    blLinPVP(Idx).wDto_Albaran = DtoProm

                                    ' Y los precios calculados a partir del coste.
                                    bLinSegViaje(Idx) = New PriceRecord
                                    bLinSegViaje(Idx).wC_Articulo = .Codigo
                                    ' The prices computed from cost, with the sign restored,
                                    ' before any change the event handler made.
                                    bLinSegViaje(Idx).wNuevoPVP_1 = PrecioSinIVAAlb
                                    bLinSegViaje(Idx).wNuevoPVP_2 = PrecioSinIVAAlb2
                                    bLinSegViaje(Idx).wNuevoPVP_3 = PrecioSinIVAAlb3
                                    bLinSegViaje(Idx).wNuevoPVP_4 = PrecioSinIVAAlb4
                                    bLinSegViaje(Idx).wNuevoPVP_5 = PrecioSinIVAAlb5

                                End If

                                ' Idx advances only for saved articles, so the records fill the
                                ' arrays from the start and the remaining slots stay Nothing.
                                Idx += 1

                            End If

                        End If
                    End If
                End With
            End If
        Next

        ' The collected records are passed on only when collecting was asked for, which is also
        ' the only case in which they were filled.
        If pGrabarLinea_PVP_AlbP Then

            ProcesarPreciosModificados(blLinError, blLinPVP, bLinSegViaje)

        End If

    End Sub

End Class
