' Turns the captured lines of a comanda into rows of an Order2's line table, one per captured
' line, in capture order. Each article is looked up first in the price-level profile and then in
' the general article table, falling back to the free-description code when neither has it.
' Descriptions, tax, print and cost data are copied, with proportional variants chosen by the
' proportion number. Supplements, comments, components, modifiers, options and validations then
' run in a fixed order, and the first non-Ok result ends the whole call. Derived classes provide
' the header, comment and supplement mapping.
Imports CapaDatos
Imports CapaUtil.zDecimales
Imports CapaDatosProcesos.InterfacesComanda

Partial Public MustInherit Class OrderLineBuilderBase
    Protected IsPendingReview As Boolean
    Protected PendingLineIds As List(Of Integer)
    Protected FinalizationType As EnumTipoFinalizacionComanda
    ''' <summary>
    ''' Article code that replaces any captured code neither lookup finds; a value of zero or less
    ''' turns that fallback off, so an unknown code yields ArticleNotFound.
    ''' </summary>
    Protected FreeDescriptionCode As Decimal
    Private mIsProcessing As Boolean
    Private mCurrentType As Integer
    Private mCurrentRoom As Integer
    Private mCurrentReference As Integer
    Private mCurrentTerminal As Integer
    Private mCurrentTable As Integer
    Private mEmployeeCode As Integer
    Private mCurrentLevel As Integer
    Private mDefaultFinalizationType As EnumTipoFinalizacionComanda
    Private mIsReadOnly As Boolean
    Private mTerminalConfig As PosTerminalConfig
    Private mSeriesCatalog As TerminalSeriesCatalog
    ''' <summary>
    ''' Shared line log; writes to it are serialized by locking this object.
    ''' </summary>
    Private mComandaLines As ComandaLines

    <Serializable>
    Public Enum EnumTipoFinalizacionComanda As Integer
        TalComoVenga = -1
        Automatica = 0
        ComandaIntermedia = 1
    End Enum

    Public Enum DisplayMode As Integer
        Hidden = 0
        Visible = 1
        Compact = 2
        Expanded = 3
    End Enum

    Public Enum PrintStatus As Integer
        Pending = 0
        Printed = 1
        Failed = 2
        Cancelled = 3
    End Enum

    ''' <summary>
    ''' Derived classes supply how a captured header, comment or supplement is written into its
    ''' dataset row.
    ''' </summary>
    Protected MustOverride Sub MapHeader(ByVal cabecera As DsComandas.Comandas_CabeceraRow, ByVal pComanda As Comanda)
    Protected MustOverride Sub MapComment(ByVal comentario As DsComandas.Comandas_ComentariosRow, ByVal linea As DsComandas.Comandas_LineasRow, ByVal comentarioComanda As ComandaComentario)
    Protected MustOverride Sub MapSupplement(ByVal suplemento As DsComandas.Comandas_SuplementosRow, ByVal linea As DsComandas.Comandas_LineasRow, ByVal suplementoComanda As ComandaSuplemento)

    Public ReadOnly Property ReferenceCode As Integer

    Public ReadOnly Property TableNumber As Integer

    Public ReadOnly Property TerminalId As Integer

    Public ReadOnly Property ZoneId As Integer

    Public ReadOnly Property SequenceIndex As Integer

    ''' <summary>
    ''' Price level passed, as a Decimal, to the profile lookup of every captured line.
    ''' </summary>
    Public ReadOnly Property PriceLevel As Integer


    ''' <summary>
    ''' Returns Ok only when every captured line has been built, passed all checks and been
    ''' registered. An empty Lineas collection returns Ok after logging. On any earlier return, the
    ''' rows already added for previous lines, and the current row once it has been added, stay in
    ''' pOrden.
    ''' </summary>
    Private Function AddOrderLines(ByVal pComanda As Comanda, ByRef pOrden As Order2) As FinalizeResult.FinalizeResultCode
        ' The lock on mComandaLines covers only the logging call, not the line building that
        ' follows.
        SyncLock mComandaLines
            mComandaLines.logJuegoTransAdd(pOrden)
        End SyncLock
        Dim lArticPlu As Decimal
        Dim pstRowArtPerf As DsPerfilesTpv.Tpv_ArticulosPerfilRow
        Dim pstRowArt As DsParametrosTpv.Tpv_ArticulosRow
        Dim linComa As DsComandas.Comandas_LineasRow
        Dim descevOConLibreModificada As Boolean = False
        For Each linCap As ComandaLinea In pComanda.Lineas
            lArticPlu = linCap.Codigo
            'Recuperar Datos
            pstRowArtPerf = mTerminalConfig.getRowArticuloPerfil(lArticPlu, CDec(PriceLevel))
            pstRowArt = mTerminalConfig.ObtenerArticulo(lArticPlu)
            ' Reset for every captured line so the "** " prefix applies only to lines that used
            ' the fallback.
            descevOConLibreModificada = False
            If pstRowArtPerf Is Nothing AndAlso pstRowArt Is Nothing Then
                If FreeDescriptionCode > 0 Then 'Valor Descripcion Libre
                    pstRowArtPerf = mTerminalConfig.getRowArticuloPerfil(FreeDescriptionCode, CDec(PriceLevel))
                    pstRowArt = mTerminalConfig.ObtenerArticulo(FreeDescriptionCode)
                    ' Marking the returned rows as free description is what makes the check before
                    ' the captured text is applied treat this line as free text.
                    If pstRowArtPerf IsNot Nothing Then pstRowArtPerf.Descripcion_Libre = True
                    If pstRowArt IsNot Nothing Then pstRowArt.Es_Descripcion_Libre = True
                    lArticPlu = FreeDescriptionCode
                    descevOConLibreModificada = True 'Marcar que se añadirá ** al principio de la descripción
                End If
                ' Both lookups missing, even after the fallback, aborts the whole order build.
                If pstRowArtPerf Is Nothing AndAlso pstRowArt Is Nothing Then
                    Return FinalizeResult.FinalizeResultCode.ArticleNotFound ' No existe el Artículo o el código de Barra
                End If
            End If
            linComa = pOrden.Lin(1).NewRow
            Order2.InitializeLineRow(linComa)
            linComa.Tipo = pOrden.Cabecera.Tipo
            linComa.Salon_Barra = pOrden.Cabecera.Salon_Barra
            linComa.Numero_Referencia = pOrden.Cabecera.Numero_Referencia
            linComa.Terminal = pOrden.Cabecera.Terminal
            linComa.Linea = pOrden.Lineas_MaximoValorEntero(1, "") + 1
            linComa.PLU = lArticPlu
            linComa.Unidades = FUds(linCap.Unidades)
            linComa.Precio = FPrecio(linCap.Precio)
            If linCap.DtoPct Then
                linComa.Dto1_Pct = FPorcentaje(linCap.Dto)
                linComa.Dto1_De_Pct = True
            Else
                linComa.Dto1_Importe = FPrecioParaTotal(linCap.Dto)
                linComa.Dto1_De_Pct = False
            End If
            ' The stored proportion is clamped to 1..9: captured 0 becomes 1, 12 becomes 9, and 4
            ' stays 4.
            linComa.Numero_Proporcion = Math.Min(Math.Max(linCap.NumeroProporcion, 1), 9)
            ' Uses the raw captured value, so a captured 0 is stored as proportion 1 but is not
            ' treated as proportional, while a captured 1 is.
            linComa.Es_Proporcion = linCap.NumeroProporcion > 0
            If pstRowArtPerf IsNot Nothing Then
                linComa.Departamento = pstRowArtPerf.Cod_Depto_Venta
                linComa.Descripcion = pstRowArtPerf.Descripcion
                linComa.Descripcion_Ticket = pstRowArtPerf.Descripcion_Ticket
                linComa.Descripcion_Display = pstRowArtPerf.Descripcion_Display
                linComa.Descripcion_Cocina = pstRowArtPerf.Descripcion_Cocina
                linComa.No_Imprimir_Ticket_Si_Valor_Cero = pstRowArtPerf.No_Imprimir_Ticket_Si_Valor_Cero
                linComa.Precio_Modificable = pstRowArtPerf.Precio_Modificable
                linComa.Confir_Peso_Importe = pstRowArtPerf.Confimacion_Precio
                linComa.No_Avisar_Si_Precio_O_Unid_Cero = pstRowArtPerf.Avisar_Modif_Precio_Peso
                linComa.Tipo_Agrupacion_General = pstRowArtPerf.Tipo_Agrupacion_General
                linComa.Imp_Aux = pstRowArtPerf.Impresoras_Aux
                linComa.Nivel_Impresion = pstRowArtPerf.Nivel_Impresion
                linComa.Codigo_IVA = pstRowArtPerf.Cod_Iva_Venta
                linComa.IVA = pstRowArtPerf.Iva
                'Recuperar descripciones propocionales
                Dim descProp As String = ""
                Dim cantidadPlu As Decimal
                Dim codProp As Decimal
                ' Proportion n reads the profile's _n fields. Proportion 1 reads the _1
                ' description, uses a quantity of 1 and discounts the article's own code.
                Select Case linComa.Numero_Proporcion
                    Case 2
                        descProp = pstRowArtPerf.Descripcion_Proporcion_2
                        cantidadPlu = pstRowArtPerf.Cantidad_Descontar_Proporcion_2
                        codProp = pstRowArtPerf.PLU_Descontar_Proporcion_2
                    Case 3
                        descProp = pstRowArtPerf.Descripcion_Proporcion_3
                        cantidadPlu = pstRowArtPerf.Cantidad_Descontar_Proporcion_3
                        codProp = pstRowArtPerf.PLU_Descontar_Proporcion_3
                    Case 4
                        descProp = pstRowArtPerf.Descripcion_Proporcion_4
                        cantidadPlu = pstRowArtPerf.Cantidad_Descontar_Proporcion_4
                        codProp = pstRowArtPerf.PLU_Descontar_Proporcion_4
                    Case 5
                        descProp = pstRowArtPerf.Descripcion_Proporcion_5
                        cantidadPlu = pstRowArtPerf.Cantidad_Descontar_Proporcion_5
                        codProp = pstRowArtPerf.PLU_Descontar_Proporcion_5
                    Case 6
                        descProp = pstRowArtPerf.Descripcion_Proporcion_6
                        cantidadPlu = pstRowArtPerf.Cantidad_Descontar_Proporcion_6
                        codProp = pstRowArtPerf.PLU_Descontar_Proporcion_6
                    Case 7
                        descProp = pstRowArtPerf.Descripcion_Proporcion_7
                        cantidadPlu = pstRowArtPerf.Cantidad_Descontar_Proporcion_7
                        codProp = pstRowArtPerf.PLU_Descontar_Proporcion_7
                    Case 8
                        descProp = pstRowArtPerf.Descripcion_Proporcion_8
                        cantidadPlu = pstRowArtPerf.Cantidad_Descontar_Proporcion_8
                        codProp = pstRowArtPerf.PLU_Descontar_Proporcion_8
                    Case 9
                        descProp = pstRowArtPerf.Descripcion_Proporcion_9
                        cantidadPlu = pstRowArtPerf.Cantidad_Descontar_Proporcion_9
                        codProp = pstRowArtPerf.PLU_Descontar_Proporcion_9
                    Case Else
                        descProp = pstRowArtPerf.Descripcion_Proporcion_1
                        cantidadPlu = 1
                        codProp = pstRowArtPerf.Cod_Articulo
                End Select
                ' Only proportional lines take the proportion description, and it replaces all
                ' four description fields.
                If linComa.Es_Proporcion Then 'Propor=0 No V Proporcionalmente
                    linComa.Descripcion = descProp
                    linComa.Descripcion_Ticket = descProp
                    linComa.Descripcion_Cocina = descProp
                    linComa.Descripcion_Display = descProp
                End If
                ' Units to discount are the line units times the proportion quantity; for example,
                ' 2 units at 0.5 gives 1.
                linComa.Uds_Proporcion = FUds(linComa.Unidades * cantidadPlu)
                linComa.PLU_Descontar_Proporcion = codProp
                ' Unit costs are scaled by the same quantity, so a half portion carries half the
                ' UPC and PMC.
                linComa.UPC = FPrecioAlmacen(pstRowArtPerf.UPC * cantidadPlu)
                linComa.PMC = FPrecioAlmacen(pstRowArtPerf.PMC * cantidadPlu)
                linComa.Producto_Servicio = pstRowArtPerf.Producto_Servicio
                linComa.RegimenIvaForzado = pstRowArtPerf.RegimenIvaForzado
            Else
                ' Reached only when the profile row is missing, and by then the general article
                ' row is known to exist.
                linComa.Departamento = pstRowArt.Cod_Depto_Venta
                linComa.Descripcion = pstRowArt.Descripcion
                linComa.Descripcion_Ticket = pstRowArt.Descripcion_Ticket
                linComa.Descripcion_Display = pstRowArt.Descripcion_Display
                linComa.Descripcion_Cocina = pstRowArt.Descripcion_Cocina
                linComa.No_Imprimir_Ticket_Si_Valor_Cero = pstRowArt.Es_No_Imprimir_Ticket_Si_Cero
                linComa.Precio_Modificable = pstRowArt.Precio_Modificable
                linComa.Confir_Peso_Importe = pstRowArt.Es_Confirmacion_Precio
                linComa.No_Avisar_Si_Precio_O_Unid_Cero = pstRowArt.Es_Avisar_Modific_Precio_Peso
                linComa.Tipo_Agrupacion_General = pstRowArt.Tipo_Agrupacion_General
                linComa.Imp_Aux = pstRowArt.Impresora_Aux
                linComa.Nivel_Impresion = pstRowArt.Nivel_Impresion
                linComa.Codigo_IVA = pstRowArt.Codigo_IVA_Venta
                linComa.IVA = pstRowArt.Iva
                'Recuperar descripciones propocionales
                Dim descProp As String = ""
                Dim cantidadPlu As Decimal
                Dim codProp As Decimal
                ' Same proportion selection as the profile branch, except that proportion 1
                ' discounts the general article's Codigo.
                Select Case linComa.Numero_Proporcion
                    Case 2
                        descProp = pstRowArt.Descripcion_Proporcion_2
                        cantidadPlu = pstRowArt.Cantidad_Descontar_Proporcion_2
                        codProp = pstRowArt.PLU_Descontar_Proporcion_2
                    Case 3
                        descProp = pstRowArt.Descripcion_Proporcion_3
                        cantidadPlu = pstRowArt.Cantidad_Descontar_Proporcion_3
                        codProp = pstRowArt.PLU_Descontar_Proporcion_3
                    Case 4
                        descProp = pstRowArt.Descripcion_Proporcion_4
                        cantidadPlu = pstRowArt.Cantidad_Descontar_Proporcion_4
                        codProp = pstRowArt.PLU_Descontar_Proporcion_4
                    Case 5
                        descProp = pstRowArt.Descripcion_Proporcion_5
                        cantidadPlu = pstRowArt.Cantidad_Descontar_Proporcion_5
                        codProp = pstRowArt.PLU_Descontar_Proporcion_5
                    Case 6
                        descProp = pstRowArt.Descripcion_Proporcion_6
                        cantidadPlu = pstRowArt.Cantidad_Descontar_Proporcion_6
                        codProp = pstRowArt.PLU_Descontar_Proporcion_6
                    Case 7
                        descProp = pstRowArt.Descripcion_Proporcion_7
                        cantidadPlu = pstRowArt.Cantidad_Descontar_Proporcion_7
                        codProp = pstRowArt.PLU_Descontar_Proporcion_7
                    Case 8
                        descProp = pstRowArt.Descripcion_Proporcion_8
                        cantidadPlu = pstRowArt.Cantidad_Descontar_Proporcion_8
                        codProp = pstRowArt.PLU_Descontar_Proporcion_8
                    Case 9
                        descProp = pstRowArt.Descripcion_Proporcion_9
                        cantidadPlu = pstRowArt.Cantidad_Descontar_Proporcion_9
                        codProp = pstRowArt.PLU_Descontar_Proporcion_9
                    Case Else
                        descProp = pstRowArt.Descripcion_Proporcion_1
                        cantidadPlu = 1
                        codProp = pstRowArt.Codigo
                End Select
                If linComa.Es_Proporcion Then 'Propor=0 No V Proporcionalmente
                    linComa.Descripcion = descProp
                    linComa.Descripcion_Ticket = descProp
                    linComa.Descripcion_Cocina = descProp
                    linComa.Descripcion_Display = descProp
                End If
                linComa.Uds_Proporcion = FUds(linComa.Unidades * cantidadPlu)
                linComa.PLU_Descontar_Proporcion = codProp
                linComa.UPC = FPrecioAlmacen(pstRowArt.UPC * cantidadPlu)
                linComa.PMC = FPrecioAlmacen(pstRowArt.PMC * cantidadPlu)
                linComa.Producto_Servicio = pstRowArt.Producto_Servicio
                linComa.RegimenIvaForzado = pstRowArt.RegimenIvaForzado
            End If
            ' In general VAT mode, the ticket's VAT code and rate replace the per-article values
            ' from either branch.
            If GetVatMode() = CapaUtil.ModTiposTpv.ModosTrabajoIVA.IVAGeneral Then 'Base imponible del ticket
                linComa.Codigo_IVA = GetTicketVatCode()
                linComa.IVA = GetTicketVatRate()
            End If
            linComa.Empleado = mEmployeeCode
            Dim lHra As DateTime = Date.Now
            ' The time keeps the order header's date but takes the current clock time; for
            ' example, a header dated the 5th with the clock at 14:30:10 gives the 5th at
            ' 14:30:10.
            linComa.Hora = New Date(pOrden.Cabecera.Fecha.Year, pOrden.Cabecera.Fecha.Month, pOrden.Cabecera.Fecha.Day, lHra.Hour, lHra.Minute, lHra.Second)
            ' The theoretical price is taken here, before any invitation zeroes Precio.
            linComa.Precio_Teorico_Venta = linComa.Precio
            ' For proportion 1 the units and code to discount are forced back to the line's own
            ' units and PLU, which is FreeDescriptionCode when the fallback was used.
            If linComa.Numero_Proporcion = 1 Then
                linComa.Uds_Proporcion = linComa.Unidades
                linComa.PLU_Descontar_Proporcion = linComa.PLU
            End If
            linComa.Uds_Impre_Cocina = 0
            ' A blank kitchen, ticket or display description falls back to the main description.
            If linComa.Descripcion_Cocina.Trim = "" Then linComa.Descripcion_Cocina = linComa.Descripcion
            If linComa.Descripcion_Ticket.Trim = "" Then linComa.Descripcion_Ticket = linComa.Descripcion
            If linComa.Descripcion_Display.Trim = "" Then linComa.Descripcion_Display = linComa.Descripcion
            ' The first test can read pstRowArt safely because the not-found check guarantees it
            ' exists when the profile row is missing.
            If (pstRowArtPerf Is Nothing AndAlso pstRowArt.Es_Descripcion_Libre) OrElse (pstRowArtPerf IsNot Nothing AndAlso pstRowArtPerf.Descripcion_Libre) Then
                ' A captured description that differs (ignoring surrounding spaces) from the
                ' article's replaces all four descriptions and flags the line as modified.
                If linCap.Descripcion.Trim <> linComa.Descripcion.Trim Then
                    linComa.Descripcion = linCap.Descripcion
                    linComa.Descripcion_Ticket = linComa.Descripcion
                    linComa.Descripcion_Display = linComa.Descripcion
                    linComa.Descripcion_Cocina = linComa.Descripcion
                    linComa.Descripcion_Modificada = True
                End If
            End If
            ' Runs after the captured text has been applied, so a fallback line shows "** " in
            ' front of whatever description it ended with.
            If descevOConLibreModificada Then
                linComa.Descripcion = "** " & linComa.Descripcion
                linComa.Descripcion_Ticket = "** " & linComa.Descripcion_Ticket
                linComa.Descripcion_Display = "** " & linComa.Descripcion_Display
                linComa.Descripcion_Cocina = "** " & linComa.Descripcion_Cocina
                linComa.Descripcion_Modificada = True
            End If
            ' The row is added, with its Linea set, before the helper steps run, so child rows
            ' such as supplements can be matched to it by Linea.
            pOrden.Lin(1).Rows.Add(linComa)
            ' The steps run in this order, and the first non-Ok code is returned as is, leaving
            ' later steps and later captured lines unprocessed.
            Dim resEjec As FinalizeResult.FinalizeResultCode = ValidateLine(linCap)
            If resEjec <> FinalizeResult.FinalizeResultCode.Ok Then Return resEjec
            resEjec = ApplyLineSupplements(pOrden, linComa, pstRowArtPerf, pstRowArt, pComanda, linCap)
            If resEjec <> FinalizeResult.FinalizeResultCode.Ok Then Return resEjec
            resEjec = ApplyLineComments(pOrden, linComa, pstRowArtPerf, pstRowArt, pComanda, linCap)
            If resEjec <> FinalizeResult.FinalizeResultCode.Ok Then Return resEjec
            resEjec = ApplyLineComponents(pOrden, linComa, pstRowArtPerf, pstRowArt, pComanda, linCap)
            If resEjec <> FinalizeResult.FinalizeResultCode.Ok Then Return resEjec
            resEjec = ApplyLineModifiers(pOrden, linComa, linCap)
            If resEjec <> FinalizeResult.FinalizeResultCode.Ok Then Return resEjec
            resEjec = ApplyLineOptions(pOrden, linComa, pstRowArtPerf, pstRowArt, pComanda, linCap)
            If resEjec <> FinalizeResult.FinalizeResultCode.Ok Then Return resEjec
            resEjec = ValidateLineArticle(linComa, linCap, pstRowArt)
            If resEjec <> FinalizeResult.FinalizeResultCode.Ok Then Return resEjec
            ' Totals are recomputed before Suplemento is compared with the captured supplement
            ' amount.
            pOrden.UpdateLineTotals(linComa)
            ' The captured supplement amount is rounded with FPrecioParaTotal before comparison,
            ' so both sides use the same precision.
            If linComa.Suplemento <> FPrecioParaTotal(linCap.Suplemento) Then
                Return FinalizeResult.FinalizeResultCode.SupplementTotalMismatch 'suma de suplementos parece estar mal
            End If
            ' An invitation stores the original price, supplement and discounts in the _Sin_Invita
            ' fields before zeroing them, so the original values are kept.
            If linCap.Invitation Then
                linComa.Invitacion = True
                linComa.EmpleadoQueEfectuaLaInvitacion = linComa.Empleado
                linComa.Motivo_Invitacion = ""
                linComa.Precio_Sin_Invita = linComa.Precio
                linComa.Suplemento_Sin_Invita = linComa.Suplemento
                linComa.Dto1_Pct_Sin_Invita = linComa.Dto1_Pct
                linComa.Dto1_Importe_Sin_Invita = linComa.Dto1_Importe
                linComa.Precio = FPrecio(0)
                linComa.Suplemento = FPrecioParaTotal(0)
                linComa.Dto1_Pct = FPorcentaje(0)
                linComa.Dto1_Importe = FPrecioParaTotal(0)
                'Recorrer los suplementos y marcarlos como Invitados
                For Each linSup As DsComandas.Comandas_SuplementosRow In pOrden.Lin(4).Select(String.Format("Linea_Comandas = {0}", linComa.Linea))
                    linSup.Invitacion = True
                    linSup.Precio_Sin_Invita = linSup.Precio
                    linSup.Precio = FPrecio(0)
                    pOrden.UpdateSupplementTotals(linSup)
                Next
            End If
            ' A second recompute is needed because an invitation may have just zeroed the price,
            ' supplement and discounts used by the first one.
            pOrden.UpdateLineTotals(linComa)
            pOrden.RegisterLine(linComa)
        Next
        ' Reached only after every captured line has gone through every step with Ok.
        Return FinalizeResult.FinalizeResultCode.Ok
    End Function
End Class
