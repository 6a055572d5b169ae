' Builds new order lines and translates the descriptions of existing ones, working on the
' in-memory tables of Order2 objects. To add a line, it takes the item's product data from the
' tariff profile, or from the general article table when the profile has none. It fills a new line
' row and runs a fixed chain of step methods, each of which can stop the insertion with a status.
' It then applies an invitation, which zeroes the line's prices. To translate, it collects the
' PLUs from the line, menu, supplement, fast-food and pack tables of several orders, fetches their
' texts in one call, and writes them back. Comment texts are fetched separately for each order.
Partial Public Class OrderLineService 'Partial Class de Comandas

  Private mode As OrderLineBuilderBase.DisplayMode
  Private session As SessionContext
  Private prices As PriceCatalog
  Private catalog As CatalogIndex
  Private stores As StoreRegistry
  Private menuLoader As MenuDescriptionLoader
  Private labels As LabelBuilder
  Private printer As DocumentPrinter
  Private receipt As ReceiptTemplate
  ''' <summary>
  ''' Used here only to check that the requested language code exists before any translation is
  ''' attempted.
  ''' </summary>
  Private config As ConfigRecord
  ''' <summary>
  ''' Source of the translated article and comment texts read by the translation method.
  ''' </summary>
  Private settings As SettingsReader
  Private logger As CapaUtil.ILog
  Private serviceLock As ServiceLockHolder
  Private syncRoot As Object

'METODOS DE INSERCION de RECURSOS EN LAS LINEAS DE COMANDAS (Se permite pedir platos/artículos)

  Private Function Regs_Inmr_Inr(ByVal Prd As CapaDatosProcesos.InterfacesComanda.ComandaLinea, ByVal Cmd As Order2, ByVal TComanda As CapaUtil.ModTiposTpv.TiposComanda, ByVal Empleado_Pedido As Decimal, ByVal De As PosTerminalConfig, ByVal PerfilTarifa As Integer, ByVal IvaForzado As TerminalSeriesCatalog) As AddOrderItemsCommand.AddOrderItemsStep
    Dim Plu As Decimal = Prd.Codigo()
    ' The profile row is looked up by PLU and tariff profile, while R is the profile-independent
    ' article row; either one alone is enough to build the line.
    Dim RP As CapaDatos.DsPerfilesTpv.Tpv_ArticulosPerfilRow = De.getRowArticuloPerfil(Plu, PerfilTarifa)
    Dim R As CapaDatos.DsParametrosTpv.Tpv_ArticulosRow = De.ObtenerArticulo(Plu)
    If RP Is Nothing AndAlso R Is Nothing Then Return AddOrderItemsCommand.AddOrderItemsStep.PLUInexistente

    Dim RL As CapaDatos.DsComandas.Comandas_LineasRow = DirectCast(Cmd.Lin(1).NewRow, CapaDatos.DsComandas.Comandas_LineasRow)
    Order2.InitializeLineRow(RL)
    RL.Tipo = Cmd.Cabecera.Tipo
    RL.Salon_Barra = Cmd.Cabecera.Salon_Barra
    RL.Numero_Referencia = Cmd.Cabecera.Numero_Referencia
    RL.Terminal = Cmd.Cabecera.Terminal
    RL.Linea = Cmd.Lineas_MaximoValorEntero(1, "") + 1
    RL.PLU = Plu
    RL.Unidades = CapaUtil.zDecimales.FUds(Prd.Unidades)
    RL.Precio = CapaUtil.zDecimales.FPrecio(Prd.Precio)

    ' DtoPct decides whether Dto is a percentage or an amount; only the matching discount field is
    ' set, and the other keeps its initialized value.
    If Prd.DtoPct Then
      RL.Dto1_Pct = CapaUtil.zDecimales.FPorcentaje(Prd.Dto)
      RL.Dto1_De_Pct = True
    Else
      RL.Dto1_Importe = CapaUtil.zDecimales.FPrecioParaTotal(Prd.Dto)
      RL.Dto1_De_Pct = False
    End If

    ' The proportion number is clamped to the range 1 to 9, so a raw 0 stores 1 and a raw 12
    ' stores 9. Es_Proporcion uses the raw value, so a non-proportion line still carries the
    ' number 1.
    RL.Numero_Proporcion = Math.Min(Math.Max(Prd.NumeroProporcion(), 1), 9)
    RL.Es_Proporcion = (Prd.NumeroProporcion() > 0)
    ' Profile values take precedence over article values; the two row types name some columns
    ' differently, for example Confimacion_Precio versus Es_Confirmacion_Precio.
    If RP IsNot Nothing Then
      RL.Departamento = RP.Cod_Depto_Venta
      RL.Descripcion = RP.Descripcion
      RL.Descripcion_Ticket = RP.Descripcion_Ticket
      RL.Descripcion_Display = RP.Descripcion_Display
      RL.Descripcion_Cocina = RP.Descripcion_Cocina

      RL.No_Imprimir_Ticket_Si_Valor_Cero = RP.No_Imprimir_Ticket_Si_Valor_Cero
      RL.Precio_Modificable = RP.Precio_Modificable
      RL.Confir_Peso_Importe = RP.Confimacion_Precio
      RL.No_Avisar_Si_Precio_O_Unid_Cero = RP.Avisar_Modif_Precio_Peso
      RL.UPC = RP.UPC
      RL.PMC = RP.PMC

      RL.Tipo_Agrupacion_General = RP.Tipo_Agrupacion_General
      RL.Imp_Aux = RP.Impresoras_Aux
      RL.Nivel_Impresion = RP.Nivel_Impresion

      RL.Codigo_IVA = RP.Cod_Iva_Venta
      RL.IVA = RP.Iva

      RL.Producto_Servicio = RP.Producto_Servicio

      RL.RegimenIvaForzado = RP.RegimenIvaForzado

    Else
      RL.Departamento = R.Cod_Depto_Venta
      RL.Descripcion = R.Descripcion
      RL.Descripcion_Ticket = R.Descripcion_Ticket
      RL.Descripcion_Display = R.Descripcion_Display
      RL.Descripcion_Cocina = R.Descripcion_Cocina

      RL.No_Imprimir_Ticket_Si_Valor_Cero = R.Es_No_Imprimir_Ticket_Si_Cero
      RL.Precio_Modificable = R.Precio_Modificable
      RL.Confir_Peso_Importe = R.Es_Confirmacion_Precio
      RL.No_Avisar_Si_Precio_O_Unid_Cero = R.Es_Avisar_Modific_Precio_Peso
      RL.UPC = R.UPC
      RL.PMC = R.PMC

      RL.Tipo_Agrupacion_General = R.Tipo_Agrupacion_General
      RL.Imp_Aux = R.Impresora_Aux
      RL.Nivel_Impresion = R.Nivel_Impresion

      RL.Codigo_IVA = R.Codigo_IVA_Venta
      RL.IVA = R.Iva

      RL.Producto_Servicio = R.Producto_Servicio

      RL.RegimenIvaForzado = R.RegimenIvaForzado
    End If

    ' In general VAT mode, the product's own VAT code and rate are replaced by the values chosen
    ' from the order type and the forced series catalog.
    If ModoTrabajoIVA(TComanda, IvaForzado) = CapaUtil.ModTiposTpv.ModosTrabajoIVA.IVAGeneral Then
      RL.Codigo_IVA = Codigo_IVA_Simplificado(TComanda, IvaForzado)
      RL.IVA = IVA_Simplificado(TComanda, IvaForzado)
    End If

    RL.Empleado = Empleado_Pedido
    Dim FH As Date = Date.Now
    ' The date comes from the order header and the time from the clock. For example, a header
    ' dated the 3rd and a current time of 23:10:05 give the 3rd at 23:10:05.
    RL.Hora = New Date(Cmd.Cabecera.Fecha.Year, Cmd.Cabecera.Fecha.Month, Cmd.Cabecera.Fecha.Day, FH.Hour, FH.Minute, FH.Second)

    ' These baseline copies are taken before the step chain, which may still change Precio and
    ' Unidades.
    RL.Precio_Teorico_Venta = RL.Precio

    RL.Precio_Sin_Invita = RL.Precio

    RL.Uds_Proporcion = RL.Unidades
    RL.PLU_Descontar_Proporcion = RL.PLU

    RL.Uds_Impre_Cocina = 0

    ' Descriptions that are empty or contain only spaces fall back to the main description.
    If RL.Descripcion_Cocina.Trim() = "" Then RL.Descripcion_Cocina = RL.Descripcion
    If RL.Descripcion_Ticket.Trim() = "" Then RL.Descripcion_Ticket = RL.Descripcion
    If RL.Descripcion_Display.Trim() = "" Then RL.Descripcion_Display = RL.Descripcion

    ' The row is added to the lines table before the step chain runs, and every step receives both
    ' RL and Cmd.
    Cmd.Lin(1).Rows.Add(RL)

    ' The steps run in a fixed order; the first one that does not return OK ends the insertion,
    ' and the later steps are skipped.
    Dim retval As AddOrderItemsCommand.AddOrderItemsStep = Regs_Inp_Inr(Prd)
    If retval <> AddOrderItemsCommand.AddOrderItemsStep.OK Then Return retval

    retval = Set_Number_Order(Cmd, RL, De, PerfilTarifa, RP, R, Prd)
    If retval <> AddOrderItemsCommand.AddOrderItemsStep.OK Then Return retval

    retval = Set_All_Descriptions(Cmd, RL, RP, R, Prd)
    If retval <> AddOrderItemsCommand.AddOrderItemsStep.OK Then Return retval

    retval = Regs_PrecioCand(Cmd, RL, De, PerfilTarifa, RP, R, Prd)
    If retval <> AddOrderItemsCommand.AddOrderItemsStep.OK Then Return retval

    retval = Set_Extras_Linea(Cmd, RL, Prd)
    If retval <> AddOrderItemsCommand.AddOrderItemsStep.OK Then Return retval

    retval = Set_RcmdTurno(Cmd, RL, TComanda, De, PerfilTarifa, IvaForzado, RP, R, Prd)
    If retval <> AddOrderItemsCommand.AddOrderItemsStep.OK Then Return retval

    retval = Set_RcmdMiscelaneo(RL, Prd, De, R)
    If retval <> AddOrderItemsCommand.AddOrderItemsStep.OK Then Return retval

    ' The row is written before the supplement check so that the supplement rows linked to it can
    ' be compared.
    Cmd.Escribir_Tabla(RL)

    ' The supplement total produced by the steps must equal the requested supplement, rounded the
    ' same way; any difference is reported as a supplement problem.
    If RL.Suplemento <> CapaUtil.zDecimales.FPrecioParaTotal(Prd.Suplemento) Then
      Return AddOrderItemsCommand.AddOrderItemsStep.ProblemaAlAnadirSuplemento
    End If


    ' For an invitation, the values the line had before the invitation are stored, and then its
    ' price, supplement and discounts are zeroed.
    If Prd.Invitation Then

      RL.Invitacion = True
      RL.EmpleadoQueEfectuaLaInvitacion = RL.Empleado
      RL.Motivo_Invitacion = ""

      ' This is captured again because the step chain may have changed Precio since the first copy
      ' was taken.
      RL.Precio_Sin_Invita = RL.Precio

      RL.Suplemento_Sin_Invita = RL.Suplemento

      RL.Dto1_Pct_Sin_Invita = RL.Dto1_Pct
      RL.Dto1_Importe_Sin_Invita = RL.Dto1_Importe

      RL.Precio = CapaUtil.zDecimales.FPrecio(0D)
      RL.Suplemento = CapaUtil.zDecimales.FPrecioParaTotal(0D)

      RL.Dto1_Pct = CapaUtil.zDecimales.FPorcentaje(0D)
      RL.Dto1_Importe = CapaUtil.zDecimales.FPrecioParaTotal(0D)

      ' Each supplement row linked to this line through Linea_Comandas is also marked as invited,
      ' and its price is zeroed.
      For Each Fila As System.Data.DataRow In Cmd.Lin(4).Select(String.Format("Linea_Comandas = {0}", RL.Linea))
        Dim RS As CapaDatos.DsComandas.Comandas_SuplementosRow = DirectCast(Fila, CapaDatos.DsComandas.Comandas_SuplementosRow)

        RS.Invitacion = True

        RS.Precio_Sin_Invita = RS.Precio
        RS.Precio = CapaUtil.zDecimales.FPrecio(0D)

        Cmd.Escribir_Tabla(RS)
      Next

    End If

    ' The row is written a second time so that the invitation changes are stored; the line is
    ' registered only on this successful path.
    Cmd.Escribir_Tabla(RL)
    Cmd.RegisterLine(RL)
    Return AddOrderItemsCommand.AddOrderItemsStep.OK
  End Function

  ''' <summary>
  ''' Replaces descriptions with texts in language P.CodigoIdioma. A zero or unknown code leaves
  ''' everything unchanged and returns OK. DataError is returned only when the article texts cannot
  ''' be fetched.
  ''' </summary>
  Private Function Regs_Inmr_Idm_Im(ByVal P As CapaDatosProcesos.InterfacesComanda.IdentificadorComanda, ByVal Cmd As List(Of Order2)) As MultichannelOrderQuery
    If P.CodigoIdioma > 0 AndAlso Me.config.ObtenerIdiomas(New Decimal() {P.CodigoIdioma}).Datos.Any() Then
      Dim lt As New List(Of Decimal)
      For Each c As Order2 In Cmd
        For Each R As CapaDatos.DsComandas.Comandas_LineasRow In c.Lin(1).Select
          ' Lines that carry an auxiliary combined PLU or a second-half PLU, and lines whose
          ' description was edited by hand, are skipped here and again at write-back.
          If R.PLU_Aux_Combinado = 0 AndAlso R.PLU_Mitad2 = 0 Then
            If Not R.Descripcion_Modificada Then lt.Add(R.PLU)
          End If
        Next
        For Each R As CapaDatos.DsComandas.Comandas_MenusRow In c.Lin(3).Select
          lt.Add(R.PLU)
        Next
        For Each R As CapaDatos.DsComandas.Comandas_SuplementosRow In c.Lin(4).Select
          lt.Add(R.PLU)
        Next
        For Each R As CapaDatos.DsComandas.Comandas_FastfoodRow In c.Lin(5).Select
          lt.Add(R.PLU)
        Next
        For Each R As CapaDatos.DsComandas.Comandas_PacksRow In c.Lin(8).Select
          lt.Add(R.PLU)
        Next
      Next

      ' Distinct keeps each PLU to a single request, although the same article can appear in
      ' several tables or orders.
      Dim r_Plu As ListCommandB = Me.settings.ObtenerDescripcionesArticulos(lt.Distinct, P.CodigoIdioma)
      If r_Plu.Estado <> 0 Then Return New MultichannelOrderQuery(MultichannelOrderQuery.MultichannelOrderKind.DataError)

      Dim lp As List(Of GatewayTextBundle) = r_Plu.Contenido.ToList

      For Each c As Order2 In Cmd
        For Each R As CapaDatos.DsComandas.Comandas_LineasRow In c.Lin(1).Select
          Dim Line As CapaDatos.DsComandas.Comandas_LineasRow = R
          Dim id As GatewayTextBundle = lp.Find(Function(p0) p0.Plu = Line.PLU)
          If id IsNot Nothing AndAlso Line.PLU_Aux_Combinado = 0 AndAlso Line.PLU_Mitad2 = 0 AndAlso Not Line.Descripcion_Modificada Then
            ' For proportion lines, numbers 1 to 9 select TextValue6 to TextValue14; for example,
            ' 3 selects TextValue8. Any other number leaves the description unchanged.
            If Line.Es_Proporcion = True Then
              Select Case Line.Numero_Proporcion
                Case 1 : Line.Descripcion = id.TextValue6
                Case 2 : Line.Descripcion = id.TextValue7
                Case 3 : Line.Descripcion = id.TextValue8
                Case 4 : Line.Descripcion = id.TextValue9
                Case 5 : Line.Descripcion = id.TextValue10
                Case 6 : Line.Descripcion = id.TextValue11
                Case 7 : Line.Descripcion = id.TextValue12
                Case 8 : Line.Descripcion = id.TextValue13
                Case 9 : Line.Descripcion = id.TextValue14
              End Select
            Else
              Line.Descripcion = id.Descripcion
            End If
          End If

        Next

        ' Comment translations are requested once per order rather than in a single batch like the
        ' articles.
        Dim comentarios As CapaDatos.DsComandas.Comandas_ComentariosRow() = DirectCast(c.Lin(2).Select, CapaDatos.DsComandas.Comandas_ComentariosRow())
        Dim r_Coment As ListCommandA = Me.settings.ObtenerDescripcionesComentarios(comentarios.Select(Function(f) f.Codigo), P.CodigoIdioma)
        Dim lc As New List(Of DecimalCodeDescription)
        ' When fetching the comment texts fails, the list stays empty, so the comments keep their
        ' current text without an error being returned.
        If r_Coment.Estado = 0 Then lc = r_Coment.Contenido.ToList

        For Each Comment As CapaDatos.DsComandas.Comandas_ComentariosRow In c.Lin(2).Select
          Dim co As DecimalCodeDescription = lc.Find(Function(p0) p0.Comentario = Comment.Codigo)
          If co IsNot Nothing Then
            Comment.Descripcion = co.DescripcionTraducida
          End If
        Next

        ' Menu, supplement, fast-food and pack rows always take the plain Descripcion, with no
        ' proportion or hand-edit check.
        For Each R As CapaDatos.DsComandas.Comandas_MenusRow In c.Lin(3).Select
          Dim Menu As CapaDatos.DsComandas.Comandas_MenusRow = R
          Dim id As GatewayTextBundle = lp.Find(Function(p0) p0.Plu = Menu.PLU)
          If id IsNot Nothing Then
            Menu.Descripcion = id.Descripcion
          End If
        Next

        For Each R As CapaDatos.DsComandas.Comandas_SuplementosRow In c.Lin(4).Select
          Dim Supplement As CapaDatos.DsComandas.Comandas_SuplementosRow = R
          Dim id As GatewayTextBundle = lp.Find(Function(p0) p0.Plu = Supplement.PLU)
          If id IsNot Nothing Then
            Supplement.Descripcion = id.Descripcion
          End If
        Next

        For Each R As CapaDatos.DsComandas.Comandas_FastfoodRow In c.Lin(5).Select
          Dim Fastfood As CapaDatos.DsComandas.Comandas_FastfoodRow = R
          Dim id As GatewayTextBundle = lp.Find(Function(p0) p0.Plu = Fastfood.PLU)
          If id IsNot Nothing Then
            Fastfood.Descripcion = id.Descripcion
          End If
        Next
        For Each R As CapaDatos.DsComandas.Comandas_PacksRow In c.Lin(8).Select
          Dim Pack As CapaDatos.DsComandas.Comandas_PacksRow = R
          Dim id As GatewayTextBundle = lp.Find(Function(p0) p0.Plu = Pack.PLU)
          If id IsNot Nothing Then
            Pack.Descripcion = id.Descripcion
          End If
        Next
      Next
    Else
      ' The caller's identifier is reset so that later code sees no language selected.
      P.CodigoIdioma = 0
    End If
    Return New MultichannelOrderQuery(MultichannelOrderQuery.MultichannelOrderKind.OK)
  End Function

End Class
